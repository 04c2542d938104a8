<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Expenses_Simple
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Reports_Expenses_Simple))
        Me.B_Search = New System.Windows.Forms.Button()
        Me.B_Print_Report = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.CB_Expense_Type = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DG_DROP = New System.Windows.Forms.DataGridView()
        Me.L_CASH = New System.Windows.Forms.Label()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.T_S_ID = New System.Windows.Forms.TextBox()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderSize = 4
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(1075, 52)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(185, 55)
        Me.B_Search.TabIndex = 273
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
        '
        'B_Print_Report
        '
        Me.B_Print_Report.BackColor = System.Drawing.Color.Gray
        Me.B_Print_Report.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Print_Report.FlatAppearance.BorderSize = 4
        Me.B_Print_Report.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print_Report.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Print_Report.ForeColor = System.Drawing.Color.White
        Me.B_Print_Report.Location = New System.Drawing.Point(137, 773)
        Me.B_Print_Report.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_Print_Report.Name = "B_Print_Report"
        Me.B_Print_Report.Size = New System.Drawing.Size(208, 62)
        Me.B_Print_Report.TabIndex = 279
        Me.B_Print_Report.Text = "Print Report"
        Me.B_Print_Report.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.BackColor = System.Drawing.Color.Gray
        Me.B_Close.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Close.FlatAppearance.BorderSize = 4
        Me.B_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Close.ForeColor = System.Drawing.Color.White
        Me.B_Close.Location = New System.Drawing.Point(1075, 763)
        Me.B_Close.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(201, 68)
        Me.B_Close.TabIndex = 275
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle13
        Me.DG.Location = New System.Drawing.Point(16, 186)
        Me.DG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1352, 561)
        Me.DG.TabIndex = 274
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(717, 39)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 20)
        Me.Label15.TabIndex = 281
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(828, 39)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(181, 26)
        Me.DTP_From.TabIndex = 280
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(717, 87)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 20)
        Me.Label1.TabIndex = 283
        Me.Label1.Text = "TO"
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(828, 86)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(181, 26)
        Me.DTP_TO.TabIndex = 282
        '
        'CB_Expense_Type
        '
        Me.CB_Expense_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Expense_Type.ForeColor = System.Drawing.Color.Black
        Me.CB_Expense_Type.FormattingEnabled = True
        Me.CB_Expense_Type.Location = New System.Drawing.Point(33, 65)
        Me.CB_Expense_Type.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.CB_Expense_Type.Name = "CB_Expense_Type"
        Me.CB_Expense_Type.Size = New System.Drawing.Size(292, 28)
        Me.CB_Expense_Type.TabIndex = 310
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(29, 41)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 20)
        Me.Label5.TabIndex = 311
        Me.Label5.Text = "ExpenseType"
        '
        'DG_DROP
        '
        Me.DG_DROP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_DROP.Location = New System.Drawing.Point(65, 122)
        Me.DG_DROP.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_DROP.Name = "DG_DROP"
        Me.DG_DROP.RowHeadersWidth = 51
        Me.DG_DROP.Size = New System.Drawing.Size(63, 37)
        Me.DG_DROP.TabIndex = 312
        Me.DG_DROP.Visible = False
        '
        'L_CASH
        '
        Me.L_CASH.AutoSize = True
        Me.L_CASH.BackColor = System.Drawing.Color.White
        Me.L_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_CASH.ForeColor = System.Drawing.Color.Black
        Me.L_CASH.Location = New System.Drawing.Point(513, 786)
        Me.L_CASH.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_CASH.Name = "L_CASH"
        Me.L_CASH.Size = New System.Drawing.Size(73, 20)
        Me.L_CASH.TabIndex = 386
        Me.L_CASH.Text = "TOTAL  "
        '
        'T_Total
        '
        Me.T_Total.BackColor = System.Drawing.Color.White
        Me.T_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total.ForeColor = System.Drawing.Color.Black
        Me.T_Total.HideSelection = False
        Me.T_Total.Location = New System.Drawing.Point(599, 786)
        Me.T_Total.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(288, 19)
        Me.T_Total.TabIndex = 385
        Me.T_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_S_ID
        '
        Me.T_S_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_S_ID.Location = New System.Drawing.Point(389, 41)
        Me.T_S_ID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_S_ID.Name = "T_S_ID"
        Me.T_S_ID.Size = New System.Drawing.Size(31, 34)
        Me.T_S_ID.TabIndex = 1876
        Me.T_S_ID.Visible = False
        '
        'Frm_Reports_Expenses_Simple
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1565, 853)
        Me.Controls.Add(Me.T_S_ID)
        Me.Controls.Add(Me.L_CASH)
        Me.Controls.Add(Me.T_Total)
        Me.Controls.Add(Me.DG_DROP)
        Me.Controls.Add(Me.CB_Expense_Type)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DTP_TO)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.B_Print_Report)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.DG)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Frm_Reports_Expenses_Simple"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports -> Expenses"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents B_Search As System.Windows.Forms.Button
    Friend WithEvents B_Print_Report As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DTP_From As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTP_TO As System.Windows.Forms.DateTimePicker
    Friend WithEvents CB_Expense_Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DG_DROP As System.Windows.Forms.DataGridView
    Friend WithEvents L_CASH As System.Windows.Forms.Label
    Friend WithEvents T_Total As System.Windows.Forms.TextBox
    Friend WithEvents T_S_ID As System.Windows.Forms.TextBox
End Class

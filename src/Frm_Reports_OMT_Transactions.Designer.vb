<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_OMT_Transactions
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.B_Search_Simple = New System.Windows.Forms.Button()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.DG_Details = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Cash = New System.Windows.Forms.TextBox()
        Me.L_CASH = New System.Windows.Forms.Label()
        Me.T_Total_USD_Cash = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Total_Transactions = New System.Windows.Forms.TextBox()
        Me.B_Search_Complex = New System.Windows.Forms.Button()
        Me.L_Total_Revenue = New System.Windows.Forms.Label()
        Me.T_Total_Revenue = New System.Windows.Forms.TextBox()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(1198, 34)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(51, 32)
        Me.DG_Temp.TabIndex = 661
        Me.DG_Temp.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(41, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 20)
        Me.Label15.TabIndex = 658
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(152, 12)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(181, 26)
        Me.DTP_From.TabIndex = 657
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(41, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 20)
        Me.Label3.TabIndex = 660
        Me.Label3.Text = "TO"
        '
        'B_Search_Simple
        '
        Me.B_Search_Simple.BackColor = System.Drawing.Color.Gray
        Me.B_Search_Simple.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Search_Simple.FlatAppearance.BorderSize = 4
        Me.B_Search_Simple.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search_Simple.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search_Simple.ForeColor = System.Drawing.Color.White
        Me.B_Search_Simple.Location = New System.Drawing.Point(601, 12)
        Me.B_Search_Simple.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Search_Simple.Name = "B_Search_Simple"
        Me.B_Search_Simple.Size = New System.Drawing.Size(158, 68)
        Me.B_Search_Simple.TabIndex = 656
        Me.B_Search_Simple.Text = "Search"
        Me.B_Search_Simple.UseVisualStyleBackColor = True
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(152, 55)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(181, 26)
        Me.DTP_TO.TabIndex = 659
        '
        'DG_Details
        '
        Me.DG_Details.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Details.BackgroundColor = System.Drawing.Color.White
        Me.DG_Details.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Details.DefaultCellStyle = DataGridViewCellStyle3
        Me.DG_Details.Location = New System.Drawing.Point(25, 91)
        Me.DG_Details.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG_Details.Name = "DG_Details"
        Me.DG_Details.RowHeadersVisible = False
        Me.DG_Details.RowHeadersWidth = 51
        Me.DG_Details.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Details.Size = New System.Drawing.Size(1263, 658)
        Me.DG_Details.TabIndex = 655
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(331, 785)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 20)
        Me.Label2.TabIndex = 665
        Me.Label2.Text = "TOTAL LBP"
        '
        'T_Total_LBP_Cash
        '
        Me.T_Total_LBP_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Cash.HideSelection = False
        Me.T_Total_LBP_Cash.Location = New System.Drawing.Point(320, 809)
        Me.T_Total_LBP_Cash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Total_LBP_Cash.Name = "T_Total_LBP_Cash"
        Me.T_Total_LBP_Cash.Size = New System.Drawing.Size(234, 26)
        Me.T_Total_LBP_Cash.TabIndex = 664
        Me.T_Total_LBP_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_CASH
        '
        Me.L_CASH.AutoSize = True
        Me.L_CASH.BackColor = System.Drawing.Color.White
        Me.L_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_CASH.ForeColor = System.Drawing.Color.Black
        Me.L_CASH.Location = New System.Drawing.Point(19, 785)
        Me.L_CASH.Name = "L_CASH"
        Me.L_CASH.Size = New System.Drawing.Size(77, 20)
        Me.L_CASH.TabIndex = 663
        Me.L_CASH.Text = "TOTAL $"
        '
        'T_Total_USD_Cash
        '
        Me.T_Total_USD_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_USD_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_USD_Cash.HideSelection = False
        Me.T_Total_USD_Cash.Location = New System.Drawing.Point(25, 809)
        Me.T_Total_USD_Cash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Total_USD_Cash.Name = "T_Total_USD_Cash"
        Me.T_Total_USD_Cash.Size = New System.Drawing.Size(234, 26)
        Me.T_Total_USD_Cash.TabIndex = 662
        Me.T_Total_USD_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatAppearance.BorderSize = 4
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1058, 776)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 68)
        Me.Button1.TabIndex = 666
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(597, 785)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 20)
        Me.Label1.TabIndex = 668
        Me.Label1.Text = "Total Transactions"
        '
        'T_Total_Transactions
        '
        Me.T_Total_Transactions.BackColor = System.Drawing.Color.White
        Me.T_Total_Transactions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Transactions.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Transactions.HideSelection = False
        Me.T_Total_Transactions.Location = New System.Drawing.Point(601, 809)
        Me.T_Total_Transactions.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Total_Transactions.Name = "T_Total_Transactions"
        Me.T_Total_Transactions.Size = New System.Drawing.Size(182, 26)
        Me.T_Total_Transactions.TabIndex = 667
        Me.T_Total_Transactions.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Search_Complex
        '
        Me.B_Search_Complex.BackColor = System.Drawing.Color.Gray
        Me.B_Search_Complex.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Search_Complex.FlatAppearance.BorderSize = 4
        Me.B_Search_Complex.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search_Complex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search_Complex.ForeColor = System.Drawing.Color.White
        Me.B_Search_Complex.Location = New System.Drawing.Point(787, 12)
        Me.B_Search_Complex.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Search_Complex.Name = "B_Search_Complex"
        Me.B_Search_Complex.Size = New System.Drawing.Size(158, 68)
        Me.B_Search_Complex.TabIndex = 669
        Me.B_Search_Complex.Text = "Search"
        Me.B_Search_Complex.UseVisualStyleBackColor = True
        '
        'L_Total_Revenue
        '
        Me.L_Total_Revenue.AutoSize = True
        Me.L_Total_Revenue.BackColor = System.Drawing.Color.White
        Me.L_Total_Revenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_Total_Revenue.ForeColor = System.Drawing.Color.Black
        Me.L_Total_Revenue.Location = New System.Drawing.Point(841, 785)
        Me.L_Total_Revenue.Name = "L_Total_Revenue"
        Me.L_Total_Revenue.Size = New System.Drawing.Size(116, 20)
        Me.L_Total_Revenue.TabIndex = 671
        Me.L_Total_Revenue.Text = "Total Revenue"
        '
        'T_Total_Revenue
        '
        Me.T_Total_Revenue.BackColor = System.Drawing.Color.White
        Me.T_Total_Revenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Revenue.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Revenue.HideSelection = False
        Me.T_Total_Revenue.Location = New System.Drawing.Point(827, 809)
        Me.T_Total_Revenue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Total_Revenue.Name = "T_Total_Revenue"
        Me.T_Total_Revenue.Size = New System.Drawing.Size(182, 26)
        Me.T_Total_Revenue.TabIndex = 670
        Me.T_Total_Revenue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frm_Reports_OMT_Transactions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1566, 871)
        Me.Controls.Add(Me.L_Total_Revenue)
        Me.Controls.Add(Me.T_Total_Revenue)
        Me.Controls.Add(Me.B_Search_Complex)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Total_Transactions)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Total_LBP_Cash)
        Me.Controls.Add(Me.L_CASH)
        Me.Controls.Add(Me.T_Total_USD_Cash)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.B_Search_Simple)
        Me.Controls.Add(Me.DTP_TO)
        Me.Controls.Add(Me.DG_Details)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Frm_Reports_OMT_Transactions"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports Money Transfers"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents B_Search_Simple As Button
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents DG_Details As DataGridView
    Friend WithEvents Label2 As Label
    Friend WithEvents T_Total_LBP_Cash As TextBox
    Friend WithEvents L_CASH As Label
    Friend WithEvents T_Total_USD_Cash As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents T_Total_Transactions As TextBox
    Friend WithEvents B_Search_Complex As Button
    Friend WithEvents L_Total_Revenue As Label
    Friend WithEvents T_Total_Revenue As TextBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Stock_Trace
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DG_Drop = New System.Windows.Forms.DataGridView()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CB_ALL_DATES = New System.Windows.Forms.CheckBox()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_S_ID = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.L_General4 = New System.Windows.Forms.Label()
        Me.CB_Source = New System.Windows.Forms.ComboBox()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG_Drop
        '
        Me.DG_Drop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Drop.Location = New System.Drawing.Point(1092, 24)
        Me.DG_Drop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DG_Drop.Name = "DG_Drop"
        Me.DG_Drop.RowHeadersWidth = 51
        Me.DG_Drop.Size = New System.Drawing.Size(40, 26)
        Me.DG_Drop.TabIndex = 1985
        Me.DG_Drop.Visible = False
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderSize = 4
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(898, 46)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(125, 51)
        Me.B_Search.TabIndex = 1984
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(124, 27)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 16)
        Me.Label15.TabIndex = 251
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_ALL_DATES
        '
        Me.CB_ALL_DATES.AutoSize = True
        Me.CB_ALL_DATES.BackColor = System.Drawing.Color.Gray
        Me.CB_ALL_DATES.Checked = True
        Me.CB_ALL_DATES.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_ALL_DATES.ForeColor = System.Drawing.Color.White
        Me.CB_ALL_DATES.Location = New System.Drawing.Point(6, 34)
        Me.CB_ALL_DATES.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CB_ALL_DATES.Name = "CB_ALL_DATES"
        Me.CB_ALL_DATES.Size = New System.Drawing.Size(90, 20)
        Me.CB_ALL_DATES.TabIndex = 254
        Me.CB_ALL_DATES.Text = "All Dates"
        Me.CB_ALL_DATES.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB_ALL_DATES.UseVisualStyleBackColor = True
        '
        'T_Description
        '
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(317, 89)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(348, 22)
        Me.T_Description.TabIndex = 1981
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(314, 11)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 16)
        Me.Label3.TabIndex = 1977
        Me.Label3.Text = "Barcode"
        '
        'T_Barcode
        '
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(314, 29)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(140, 22)
        Me.T_Barcode.TabIndex = 1978
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(313, 69)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 16)
        Me.Label4.TabIndex = 1976
        Me.Label4.Text = "Description"
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(182, 24)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(108, 22)
        Me.DTP_From.TabIndex = 250
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(136, 59)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 16)
        Me.Label1.TabIndex = 253
        Me.Label1.Text = "TO"
        '
        'T_S_ID
        '
        Me.T_S_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_S_ID.ForeColor = System.Drawing.Color.Black
        Me.T_S_ID.Location = New System.Drawing.Point(1054, 24)
        Me.T_S_ID.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.T_S_ID.Name = "T_S_ID"
        Me.T_S_ID.Size = New System.Drawing.Size(32, 29)
        Me.T_S_ID.TabIndex = 608
        Me.T_S_ID.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.CB_ALL_DATES)
        Me.GroupBox1.Controls.Add(Me.DTP_From)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DTP_TO)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(11, 13)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(296, 98)
        Me.GroupBox1.TabIndex = 1973
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Item Entry Date"
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(182, 54)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(108, 22)
        Me.DTP_TO.TabIndex = 252
        '
        'DG
        '
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeight = 29
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(4, 117)
        Me.DG.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1128, 479)
        Me.DG.TabIndex = 1972
        '
        'L_General4
        '
        Me.L_General4.AutoSize = True
        Me.L_General4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_General4.ForeColor = System.Drawing.Color.Black
        Me.L_General4.Location = New System.Drawing.Point(494, 10)
        Me.L_General4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General4.Name = "L_General4"
        Me.L_General4.Size = New System.Drawing.Size(51, 16)
        Me.L_General4.TabIndex = 1987
        Me.L_General4.Text = "Source"
        '
        'CB_Source
        '
        Me.CB_Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Source.ForeColor = System.Drawing.Color.Black
        Me.CB_Source.FormattingEnabled = True
        Me.CB_Source.Location = New System.Drawing.Point(486, 29)
        Me.CB_Source.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CB_Source.Name = "CB_Source"
        Me.CB_Source.Size = New System.Drawing.Size(180, 24)
        Me.CB_Source.TabIndex = 1986
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Gray
        Me.L_Warehouse.Location = New System.Drawing.Point(706, 34)
        Me.L_Warehouse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(100, 20)
        Me.L_Warehouse.TabIndex = 18760
        Me.L_Warehouse.Text = "Warehouse"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(695, 57)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(152, 28)
        Me.CB_Warehouse.TabIndex = 18761
        '
        'B_CLOSE
        '
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.B_CLOSE.FlatAppearance.BorderSize = 0
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(837, 628)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 47)
        Me.B_CLOSE.TabIndex = 18762
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Reports_Stock_Trace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1155, 687)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.L_General4)
        Me.Controls.Add(Me.CB_Source)
        Me.Controls.Add(Me.DG_Drop)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_S_ID)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DG)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "Frm_Reports_Stock_Trace"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports Stock Trace"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG_Drop As DataGridView
    Friend WithEvents B_Search As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents CB_ALL_DATES As CheckBox
    Friend WithEvents T_Description As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Barcode As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents T_S_ID As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents DG As DataGridView
    Friend WithEvents L_General4 As Label
    Friend WithEvents CB_Source As ComboBox
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse As ComboBox
    Friend WithEvents B_CLOSE As Button
End Class

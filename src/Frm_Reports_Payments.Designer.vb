<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Payments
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Reports_Payments))
        Me.DG_Temp1 = New System.Windows.Forms.DataGridView()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Cheques = New System.Windows.Forms.TextBox()
        Me.T_Total_USD_Cheques = New System.Windows.Forms.TextBox()
        Me.B_Print_Report = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Cash = New System.Windows.Forms.TextBox()
        Me.L_CASH = New System.Windows.Forms.Label()
        Me.T_Total_USD_Cash = New System.Windows.Forms.TextBox()
        Me.DG_Details = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Employee = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Shift_ID = New System.Windows.Forms.TextBox()
        Me.T_Operation_Day_Order_ID = New System.Windows.Forms.TextBox()
        Me.T_Entry_D = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.L_Item = New System.Windows.Forms.Label()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        CType(Me.DG_Temp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG_Temp1
        '
        Me.DG_Temp1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp1.Location = New System.Drawing.Point(1201, 12)
        Me.DG_Temp1.Name = "DG_Temp1"
        Me.DG_Temp1.RowHeadersWidth = 51
        Me.DG_Temp1.Size = New System.Drawing.Size(39, 26)
        Me.DG_Temp1.TabIndex = 633
        Me.DG_Temp1.Visible = False
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(1144, 12)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(39, 26)
        Me.DG_Temp.TabIndex = 632
        Me.DG_Temp.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(415, 599)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 16)
        Me.Label7.TabIndex = 631
        Me.Label7.Text = "CHEQUES"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(204, 602)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 16)
        Me.Label5.TabIndex = 629
        Me.Label5.Text = "CASH"
        '
        'T_Total_LBP_Cheques
        '
        Me.T_Total_LBP_Cheques.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Cheques.HideSelection = False
        Me.T_Total_LBP_Cheques.Location = New System.Drawing.Point(374, 651)
        Me.T_Total_LBP_Cheques.Name = "T_Total_LBP_Cheques"
        Me.T_Total_LBP_Cheques.Size = New System.Drawing.Size(176, 22)
        Me.T_Total_LBP_Cheques.TabIndex = 628
        Me.T_Total_LBP_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Total_USD_Cheques
        '
        Me.T_Total_USD_Cheques.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_USD_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_Total_USD_Cheques.HideSelection = False
        Me.T_Total_USD_Cheques.Location = New System.Drawing.Point(374, 620)
        Me.T_Total_USD_Cheques.Name = "T_Total_USD_Cheques"
        Me.T_Total_USD_Cheques.Size = New System.Drawing.Size(176, 22)
        Me.T_Total_USD_Cheques.TabIndex = 627
        Me.T_Total_USD_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Print_Report
        '
        Me.B_Print_Report.BackColor = System.Drawing.Color.Gray
        Me.B_Print_Report.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Print_Report.FlatAppearance.BorderSize = 4
        Me.B_Print_Report.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print_Report.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Print_Report.ForeColor = System.Drawing.Color.White
        Me.B_Print_Report.Location = New System.Drawing.Point(672, 622)
        Me.B_Print_Report.Name = "B_Print_Report"
        Me.B_Print_Report.Size = New System.Drawing.Size(142, 53)
        Me.B_Print_Report.TabIndex = 623
        Me.B_Print_Report.Text = "Print Report"
        Me.B_Print_Report.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(42, 654)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 622
        Me.Label2.Text = "TOTAL LBP"
        '
        'T_Total_LBP_Cash
        '
        Me.T_Total_LBP_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Cash.HideSelection = False
        Me.T_Total_LBP_Cash.Location = New System.Drawing.Point(148, 654)
        Me.T_Total_LBP_Cash.Name = "T_Total_LBP_Cash"
        Me.T_Total_LBP_Cash.Size = New System.Drawing.Size(176, 22)
        Me.T_Total_LBP_Cash.TabIndex = 621
        Me.T_Total_LBP_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_CASH
        '
        Me.L_CASH.AutoSize = True
        Me.L_CASH.BackColor = System.Drawing.Color.White
        Me.L_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_CASH.ForeColor = System.Drawing.Color.Black
        Me.L_CASH.Location = New System.Drawing.Point(42, 622)
        Me.L_CASH.Name = "L_CASH"
        Me.L_CASH.Size = New System.Drawing.Size(62, 16)
        Me.L_CASH.TabIndex = 620
        Me.L_CASH.Text = "TOTAL $"
        '
        'T_Total_USD_Cash
        '
        Me.T_Total_USD_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_USD_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_USD_Cash.HideSelection = False
        Me.T_Total_USD_Cash.Location = New System.Drawing.Point(148, 623)
        Me.T_Total_USD_Cash.Name = "T_Total_USD_Cash"
        Me.T_Total_USD_Cash.Size = New System.Drawing.Size(176, 22)
        Me.T_Total_USD_Cash.TabIndex = 619
        Me.T_Total_USD_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG_Details
        '
        Me.DG_Details.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Details.BackgroundColor = System.Drawing.Color.White
        Me.DG_Details.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Details.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_Details.Enabled = False
        Me.DG_Details.Location = New System.Drawing.Point(31, 61)
        Me.DG_Details.Name = "DG_Details"
        Me.DG_Details.RowHeadersVisible = False
        Me.DG_Details.RowHeadersWidth = 51
        Me.DG_Details.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Details.Size = New System.Drawing.Size(1052, 514)
        Me.DG_Details.TabIndex = 618
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(623, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 18)
        Me.Label3.TabIndex = 641
        Me.Label3.Text = "Employee"
        '
        'T_Employee
        '
        Me.T_Employee.BackColor = System.Drawing.Color.White
        Me.T_Employee.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Employee.ForeColor = System.Drawing.Color.Black
        Me.T_Employee.Location = New System.Drawing.Point(701, 9)
        Me.T_Employee.Name = "T_Employee"
        Me.T_Employee.Size = New System.Drawing.Size(202, 15)
        Me.T_Employee.TabIndex = 640
        Me.T_Employee.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(490, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 18)
        Me.Label4.TabIndex = 639
        Me.Label4.Text = "Shift #"
        '
        'T_Shift_ID
        '
        Me.T_Shift_ID.BackColor = System.Drawing.Color.White
        Me.T_Shift_ID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Shift_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Shift_ID.ForeColor = System.Drawing.Color.Black
        Me.T_Shift_ID.Location = New System.Drawing.Point(541, 9)
        Me.T_Shift_ID.Name = "T_Shift_ID"
        Me.T_Shift_ID.Size = New System.Drawing.Size(59, 15)
        Me.T_Shift_ID.TabIndex = 638
        Me.T_Shift_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Operation_Day_Order_ID
        '
        Me.T_Operation_Day_Order_ID.BackColor = System.Drawing.Color.White
        Me.T_Operation_Day_Order_ID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Operation_Day_Order_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Operation_Day_Order_ID.ForeColor = System.Drawing.Color.Black
        Me.T_Operation_Day_Order_ID.Location = New System.Drawing.Point(394, 9)
        Me.T_Operation_Day_Order_ID.Name = "T_Operation_Day_Order_ID"
        Me.T_Operation_Day_Order_ID.Size = New System.Drawing.Size(84, 15)
        Me.T_Operation_Day_Order_ID.TabIndex = 637
        Me.T_Operation_Day_Order_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Entry_D
        '
        Me.T_Entry_D.BackColor = System.Drawing.Color.White
        Me.T_Entry_D.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Entry_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Entry_D.ForeColor = System.Drawing.Color.Black
        Me.T_Entry_D.Location = New System.Drawing.Point(115, 9)
        Me.T_Entry_D.Name = "T_Entry_D"
        Me.T_Entry_D.Size = New System.Drawing.Size(213, 15)
        Me.T_Entry_D.TabIndex = 636
        Me.T_Entry_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(334, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 18)
        Me.Label1.TabIndex = 635
        Me.Label1.Text = "Order #"
        '
        'L_Item
        '
        Me.L_Item.AutoSize = True
        Me.L_Item.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Item.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Item.ForeColor = System.Drawing.Color.Black
        Me.L_Item.Location = New System.Drawing.Point(12, 9)
        Me.L_Item.Name = "L_Item"
        Me.L_Item.Size = New System.Drawing.Size(97, 18)
        Me.L_Item.TabIndex = 634
        Me.L_Item.Text = "Operation Day"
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
        Me.B_CLOSE.Location = New System.Drawing.Point(927, 622)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 54)
        Me.B_CLOSE.TabIndex = 1896
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Reports_Payments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1155, 687)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Employee)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Shift_ID)
        Me.Controls.Add(Me.T_Operation_Day_Order_ID)
        Me.Controls.Add(Me.T_Entry_D)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.L_Item)
        Me.Controls.Add(Me.DG_Temp1)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Total_LBP_Cheques)
        Me.Controls.Add(Me.T_Total_USD_Cheques)
        Me.Controls.Add(Me.B_Print_Report)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Total_LBP_Cash)
        Me.Controls.Add(Me.L_CASH)
        Me.Controls.Add(Me.T_Total_USD_Cash)
        Me.Controls.Add(Me.DG_Details)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm_Reports_Payments"
        Me.ShowIcon = False
        Me.Text = "Reports Payments"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Temp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DG_Temp1 As DataGridView
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents T_Total_LBP_Cheques As TextBox
    Friend WithEvents T_Total_USD_Cheques As TextBox
    Friend WithEvents B_Print_Report As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents T_Total_LBP_Cash As TextBox
    Friend WithEvents L_CASH As Label
    Friend WithEvents T_Total_USD_Cash As TextBox
    Friend WithEvents DG_Details As DataGridView
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Employee As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Shift_ID As TextBox
    Friend WithEvents T_Operation_Day_Order_ID As TextBox
    Friend WithEvents T_Entry_D As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents L_Item As Label
    Friend WithEvents B_CLOSE As Button
End Class

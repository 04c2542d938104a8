<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Statistics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Reports_Statistics))
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Expense_LBP = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.T_Sales_Discounts = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Sales_Gross_Sales = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Cash = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Visa = New System.Windows.Forms.TextBox()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.T_Sales_After_Returns = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.T_Total_Returns = New System.Windows.Forms.TextBox()
        Me.B_Print = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Total_Cash = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Revenue = New System.Windows.Forms.TextBox()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(336, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 16)
        Me.Label15.TabIndex = 286
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(419, 15)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(137, 22)
        Me.DTP_From.TabIndex = 285
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(336, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 16)
        Me.Label1.TabIndex = 288
        Me.Label1.Text = "TO"
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(419, 53)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(137, 22)
        Me.DTP_TO.TabIndex = 287
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderSize = 4
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(604, 25)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(139, 45)
        Me.B_Search.TabIndex = 284
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.T_Expense_LBP)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 108)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(270, 143)
        Me.GroupBox2.TabIndex = 1878
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Expenses"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 1876
        Me.Label4.Text = "TOTAL LBP"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Expense_LBP
        '
        Me.T_Expense_LBP.BackColor = System.Drawing.Color.White
        Me.T_Expense_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Expense_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_Expense_LBP.Location = New System.Drawing.Point(103, 56)
        Me.T_Expense_LBP.Name = "T_Expense_LBP"
        Me.T_Expense_LBP.Size = New System.Drawing.Size(149, 22)
        Me.T_Expense_LBP.TabIndex = 1877
        Me.T_Expense_LBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.T_Sales_Discounts)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.T_Sales_Gross_Sales)
        Me.GroupBox4.Location = New System.Drawing.Point(296, 108)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(290, 143)
        Me.GroupBox4.TabIndex = 1879
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sales"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(15, 84)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(101, 16)
        Me.Label24.TabIndex = 1878
        Me.Label24.Text = "Total Discounts"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Sales_Discounts
        '
        Me.T_Sales_Discounts.BackColor = System.Drawing.Color.White
        Me.T_Sales_Discounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Sales_Discounts.ForeColor = System.Drawing.Color.Black
        Me.T_Sales_Discounts.Location = New System.Drawing.Point(131, 78)
        Me.T_Sales_Discounts.Name = "T_Sales_Discounts"
        Me.T_Sales_Discounts.Size = New System.Drawing.Size(139, 22)
        Me.T_Sales_Discounts.TabIndex = 1879
        Me.T_Sales_Discounts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(15, 37)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 16)
        Me.Label9.TabIndex = 290
        Me.Label9.Text = "Gross Sales"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Sales_Gross_Sales
        '
        Me.T_Sales_Gross_Sales.BackColor = System.Drawing.Color.White
        Me.T_Sales_Gross_Sales.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Sales_Gross_Sales.ForeColor = System.Drawing.Color.Black
        Me.T_Sales_Gross_Sales.Location = New System.Drawing.Point(131, 34)
        Me.T_Sales_Gross_Sales.Name = "T_Sales_Gross_Sales"
        Me.T_Sales_Gross_Sales.Size = New System.Drawing.Size(139, 22)
        Me.T_Sales_Gross_Sales.TabIndex = 1875
        Me.T_Sales_Gross_Sales.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.T_Total_LBP_Cash)
        Me.GroupBox6.Location = New System.Drawing.Point(24, 257)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(858, 87)
        Me.GroupBox6.TabIndex = 1880
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Receipt Vouchers"
        Me.GroupBox6.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(166, 31)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 16)
        Me.Label18.TabIndex = 624
        Me.Label18.Text = "CASH"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(19, 49)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 16)
        Me.Label20.TabIndex = 617
        Me.Label20.Text = "TOTAL LBP"
        '
        'T_Total_LBP_Cash
        '
        Me.T_Total_LBP_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Cash.HideSelection = False
        Me.T_Total_LBP_Cash.Location = New System.Drawing.Point(125, 50)
        Me.T_Total_LBP_Cash.Name = "T_Total_LBP_Cash"
        Me.T_Total_LBP_Cash.Size = New System.Drawing.Size(130, 22)
        Me.T_Total_LBP_Cash.TabIndex = 616
        Me.T_Total_LBP_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(486, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 16)
        Me.Label16.TabIndex = 625
        Me.Label16.Text = "Total Credit Card"
        '
        'T_Total_LBP_Visa
        '
        Me.T_Total_LBP_Visa.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Visa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Visa.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Visa.HideSelection = False
        Me.T_Total_LBP_Visa.Location = New System.Drawing.Point(601, 77)
        Me.T_Total_LBP_Visa.Name = "T_Total_LBP_Visa"
        Me.T_Total_LBP_Visa.Size = New System.Drawing.Size(130, 22)
        Me.T_Total_LBP_Visa.TabIndex = 620
        Me.T_Total_LBP_Visa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(832, 9)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(81, 35)
        Me.DG_Temp.TabIndex = 1882
        Me.DG_Temp.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.T_Sales_After_Returns)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.T_Total_Returns)
        Me.GroupBox7.Location = New System.Drawing.Point(604, 108)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(278, 143)
        Me.GroupBox7.TabIndex = 1880
        Me.GroupBox7.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(16, 72)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(122, 16)
        Me.Label21.TabIndex = 1876
        Me.Label21.Text = "Sales After Returns"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Sales_After_Returns
        '
        Me.T_Sales_After_Returns.BackColor = System.Drawing.Color.White
        Me.T_Sales_After_Returns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Sales_After_Returns.ForeColor = System.Drawing.Color.Black
        Me.T_Sales_After_Returns.Location = New System.Drawing.Point(153, 70)
        Me.T_Sales_After_Returns.Name = "T_Sales_After_Returns"
        Me.T_Sales_After_Returns.Size = New System.Drawing.Size(121, 22)
        Me.T_Sales_After_Returns.TabIndex = 1877
        Me.T_Sales_After_Returns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(16, 28)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(54, 16)
        Me.Label25.TabIndex = 290
        Me.Label25.Text = "Returns"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Total_Returns
        '
        Me.T_Total_Returns.BackColor = System.Drawing.Color.White
        Me.T_Total_Returns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Returns.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Returns.Location = New System.Drawing.Point(153, 28)
        Me.T_Total_Returns.Name = "T_Total_Returns"
        Me.T_Total_Returns.Size = New System.Drawing.Size(121, 22)
        Me.T_Total_Returns.TabIndex = 1875
        Me.T_Total_Returns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Print
        '
        Me.B_Print.BackColor = System.Drawing.Color.Gray
        Me.B_Print.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Print.FlatAppearance.BorderSize = 4
        Me.B_Print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Print.ForeColor = System.Drawing.Color.White
        Me.B_Print.Location = New System.Drawing.Point(581, 542)
        Me.B_Print.Name = "B_Print"
        Me.B_Print.Size = New System.Drawing.Size(139, 45)
        Me.B_Print.TabIndex = 1884
        Me.B_Print.Text = "Print Report"
        Me.B_Print.UseVisualStyleBackColor = True
        Me.B_Print.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.T_Total_Cash)
        Me.GroupBox1.Controls.Add(Me.T_Total_LBP_Visa)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.T_Revenue)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 350)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(835, 142)
        Me.GroupBox1.TabIndex = 1879
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Revenue"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(493, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 16)
        Me.Label3.TabIndex = 1878
        Me.Label3.Text = "Total Cash LBP"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Total_Cash
        '
        Me.T_Total_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Cash.Location = New System.Drawing.Point(601, 38)
        Me.T_Total_Cash.Name = "T_Total_Cash"
        Me.T_Total_Cash.Size = New System.Drawing.Size(126, 22)
        Me.T_Total_Cash.TabIndex = 1879
        Me.T_Total_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(9, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 16)
        Me.Label2.TabIndex = 1876
        Me.Label2.Text = "Total Revenue"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Revenue
        '
        Me.T_Revenue.BackColor = System.Drawing.Color.White
        Me.T_Revenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Revenue.ForeColor = System.Drawing.Color.Black
        Me.T_Revenue.Location = New System.Drawing.Point(121, 59)
        Me.T_Revenue.Name = "T_Revenue"
        Me.T_Revenue.Size = New System.Drawing.Size(126, 22)
        Me.T_Revenue.TabIndex = 1877
        Me.T_Revenue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.B_CLOSE.Location = New System.Drawing.Point(746, 540)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 47)
        Me.B_CLOSE.TabIndex = 1896
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Reports_Statistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1020, 609)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.B_Print)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DTP_TO)
        Me.Controls.Add(Me.B_Search)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm_Reports_Statistics"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report Statistics"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents B_Search As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Expense_LBP As TextBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label9 As Label
    Friend WithEvents T_Sales_Gross_Sales As TextBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents T_Total_LBP_Visa As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents T_Total_LBP_Cash As TextBox
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents Label24 As Label
    Friend WithEvents T_Sales_Discounts As TextBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label25 As Label
    Friend WithEvents T_Total_Returns As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents T_Sales_After_Returns As TextBox
    Friend WithEvents B_Print As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents T_Revenue As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Total_Cash As TextBox
    Friend WithEvents B_CLOSE As Button
End Class

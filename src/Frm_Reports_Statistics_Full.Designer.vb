<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Statistics_Full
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Reports_Statistics_Full))
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Expense_USD = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Expense_LBP = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_S_CR = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.T_S_DR = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_C_CR = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_C_DR = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.T_Sales_Discounts = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Sales_Gross_Sales = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_PMT_LBP_Cheques = New System.Windows.Forms.TextBox()
        Me.T_PMT_USD_Cheques = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.T_PMT_LBP_Cash = New System.Windows.Forms.TextBox()
        Me.L_CASH = New System.Windows.Forms.Label()
        Me.T_PMT_USD_Cash = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Cheques = New System.Windows.Forms.TextBox()
        Me.T_Total_USD_Cheques = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Visa = New System.Windows.Forms.TextBox()
        Me.T_Total_USD_Visa = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Cash = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.T_Total_USD_Cash = New System.Windows.Forms.TextBox()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_Revenue_Percentage = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Revenues = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Total_Cost = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.T_Sales_After_Returns = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.T_Total_Returns = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.T_Total_Expesnes_USD_PP = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.T_Total_Expesnes_LBP_PP = New System.Windows.Forms.TextBox()
        Me.L_Net_Revenue = New System.Windows.Forms.Label()
        Me.T_Net_Revenue = New System.Windows.Forms.TextBox()
        Me.L_Net_Cash = New System.Windows.Forms.Label()
        Me.T_Net_Cash = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GP_Repairs = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.T_Repairs_Total_Selling_Price = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.T_Repairs_Total_Revenue = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.T_Repairs_Total_Cost = New System.Windows.Forms.TextBox()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GP_Repairs.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(336, 15)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Search.FlatAppearance.BorderSize = 4
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(604, 25)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(139, 45)
        Me.B_Search.TabIndex = 284
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.T_Expense_USD)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.T_Expense_LBP)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(241, 97)
        Me.GroupBox2.TabIndex = 1878
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Expenses"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(25, 67)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 16)
        Me.Label4.TabIndex = 1876
        Me.Label4.Text = "Total USD"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Expense_USD
        '
        Me.T_Expense_USD.BackColor = System.Drawing.Color.White
        Me.T_Expense_USD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Expense_USD.ForeColor = System.Drawing.Color.Black
        Me.T_Expense_USD.Location = New System.Drawing.Point(119, 61)
        Me.T_Expense_USD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Expense_USD.Name = "T_Expense_USD"
        Me.T_Expense_USD.Size = New System.Drawing.Size(114, 22)
        Me.T_Expense_USD.TabIndex = 1877
        Me.T_Expense_USD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(25, 20)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 16)
        Me.Label5.TabIndex = 290
        Me.Label5.Text = "Total LBP"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Expense_LBP
        '
        Me.T_Expense_LBP.BackColor = System.Drawing.Color.White
        Me.T_Expense_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Expense_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_Expense_LBP.Location = New System.Drawing.Point(119, 17)
        Me.T_Expense_LBP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Expense_LBP.Name = "T_Expense_LBP"
        Me.T_Expense_LBP.Size = New System.Drawing.Size(114, 22)
        Me.T_Expense_LBP.TabIndex = 1875
        Me.T_Expense_LBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.T_S_CR)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.T_S_DR)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.T_C_CR)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.T_C_DR)
        Me.GroupBox3.Location = New System.Drawing.Point(28, 358)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(408, 121)
        Me.GroupBox3.TabIndex = 1879
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Adjustments"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(284, 21)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(83, 16)
        Me.Label27.TabIndex = 1882
        Me.Label27.Text = "ACCOUNTS"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(100, 22)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 16)
        Me.Label26.TabIndex = 640
        Me.Label26.Text = "CLIENTS"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(210, 89)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 16)
        Me.Label10.TabIndex = 1880
        Me.Label10.Text = "Total CR"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_S_CR
        '
        Me.T_S_CR.BackColor = System.Drawing.Color.White
        Me.T_S_CR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_S_CR.ForeColor = System.Drawing.Color.Black
        Me.T_S_CR.Location = New System.Drawing.Point(277, 83)
        Me.T_S_CR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_S_CR.Name = "T_S_CR"
        Me.T_S_CR.Size = New System.Drawing.Size(116, 22)
        Me.T_S_CR.TabIndex = 1881
        Me.T_S_CR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(210, 44)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 16)
        Me.Label11.TabIndex = 1878
        Me.Label11.Text = "Total DR"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_S_DR
        '
        Me.T_S_DR.BackColor = System.Drawing.Color.White
        Me.T_S_DR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_S_DR.ForeColor = System.Drawing.Color.Black
        Me.T_S_DR.Location = New System.Drawing.Point(277, 41)
        Me.T_S_DR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_S_DR.Name = "T_S_DR"
        Me.T_S_DR.Size = New System.Drawing.Size(116, 22)
        Me.T_S_DR.TabIndex = 1879
        Me.T_S_DR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(14, 89)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 16)
        Me.Label6.TabIndex = 1876
        Me.Label6.Text = "Total CR"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_C_CR
        '
        Me.T_C_CR.BackColor = System.Drawing.Color.White
        Me.T_C_CR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_C_CR.ForeColor = System.Drawing.Color.Black
        Me.T_C_CR.Location = New System.Drawing.Point(80, 83)
        Me.T_C_CR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_C_CR.Name = "T_C_CR"
        Me.T_C_CR.Size = New System.Drawing.Size(116, 22)
        Me.T_C_CR.TabIndex = 1877
        Me.T_C_CR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(14, 44)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 16)
        Me.Label7.TabIndex = 290
        Me.Label7.Text = "Total DR"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_C_DR
        '
        Me.T_C_DR.BackColor = System.Drawing.Color.White
        Me.T_C_DR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_C_DR.ForeColor = System.Drawing.Color.Black
        Me.T_C_DR.Location = New System.Drawing.Point(80, 41)
        Me.T_C_DR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_C_DR.Name = "T_C_DR"
        Me.T_C_DR.Size = New System.Drawing.Size(116, 22)
        Me.T_C_DR.TabIndex = 1875
        Me.T_C_DR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.T_Sales_Discounts)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.T_Sales_Gross_Sales)
        Me.GroupBox4.Location = New System.Drawing.Point(266, 108)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox4.Size = New System.Drawing.Size(272, 110)
        Me.GroupBox4.TabIndex = 1879
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sales"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(14, 79)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.T_Sales_Discounts.Location = New System.Drawing.Point(131, 73)
        Me.T_Sales_Discounts.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Sales_Discounts.Name = "T_Sales_Discounts"
        Me.T_Sales_Discounts.Size = New System.Drawing.Size(130, 22)
        Me.T_Sales_Discounts.TabIndex = 1879
        Me.T_Sales_Discounts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(14, 37)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.T_Sales_Gross_Sales.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Sales_Gross_Sales.Name = "T_Sales_Gross_Sales"
        Me.T_Sales_Gross_Sales.Size = New System.Drawing.Size(130, 22)
        Me.T_Sales_Gross_Sales.TabIndex = 1875
        Me.T_Sales_Gross_Sales.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.T_PMT_LBP_Cheques)
        Me.GroupBox5.Controls.Add(Me.T_PMT_USD_Cheques)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.T_PMT_LBP_Cash)
        Me.GroupBox5.Controls.Add(Me.L_CASH)
        Me.GroupBox5.Controls.Add(Me.T_PMT_USD_Cash)
        Me.GroupBox5.Location = New System.Drawing.Point(20, 237)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox5.Size = New System.Drawing.Size(416, 115)
        Me.GroupBox5.TabIndex = 1879
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Payment Vouhcers"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(290, 18)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 16)
        Me.Label12.TabIndex = 639
        Me.Label12.Text = "CHEQUES"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(143, 19)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 16)
        Me.Label13.TabIndex = 638
        Me.Label13.Text = "CASH"
        '
        'T_PMT_LBP_Cheques
        '
        Me.T_PMT_LBP_Cheques.BackColor = System.Drawing.Color.White
        Me.T_PMT_LBP_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_PMT_LBP_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_PMT_LBP_Cheques.HideSelection = False
        Me.T_PMT_LBP_Cheques.Location = New System.Drawing.Point(272, 69)
        Me.T_PMT_LBP_Cheques.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_PMT_LBP_Cheques.Name = "T_PMT_LBP_Cheques"
        Me.T_PMT_LBP_Cheques.Size = New System.Drawing.Size(130, 22)
        Me.T_PMT_LBP_Cheques.TabIndex = 637
        Me.T_PMT_LBP_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_PMT_USD_Cheques
        '
        Me.T_PMT_USD_Cheques.BackColor = System.Drawing.Color.White
        Me.T_PMT_USD_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_PMT_USD_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_PMT_USD_Cheques.HideSelection = False
        Me.T_PMT_USD_Cheques.Location = New System.Drawing.Point(272, 38)
        Me.T_PMT_USD_Cheques.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_PMT_USD_Cheques.Name = "T_PMT_USD_Cheques"
        Me.T_PMT_USD_Cheques.Size = New System.Drawing.Size(130, 22)
        Me.T_PMT_USD_Cheques.TabIndex = 636
        Me.T_PMT_USD_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(5, 69)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 16)
        Me.Label17.TabIndex = 635
        Me.Label17.Text = "TOTAL LBP"
        '
        'T_PMT_LBP_Cash
        '
        Me.T_PMT_LBP_Cash.BackColor = System.Drawing.Color.White
        Me.T_PMT_LBP_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_PMT_LBP_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_PMT_LBP_Cash.HideSelection = False
        Me.T_PMT_LBP_Cash.Location = New System.Drawing.Point(110, 69)
        Me.T_PMT_LBP_Cash.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_PMT_LBP_Cash.Name = "T_PMT_LBP_Cash"
        Me.T_PMT_LBP_Cash.Size = New System.Drawing.Size(130, 22)
        Me.T_PMT_LBP_Cash.TabIndex = 634
        Me.T_PMT_LBP_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_CASH
        '
        Me.L_CASH.AutoSize = True
        Me.L_CASH.BackColor = System.Drawing.Color.White
        Me.L_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_CASH.ForeColor = System.Drawing.Color.Black
        Me.L_CASH.Location = New System.Drawing.Point(5, 37)
        Me.L_CASH.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.L_CASH.Name = "L_CASH"
        Me.L_CASH.Size = New System.Drawing.Size(62, 16)
        Me.L_CASH.TabIndex = 633
        Me.L_CASH.Text = "TOTAL $"
        '
        'T_PMT_USD_Cash
        '
        Me.T_PMT_USD_Cash.BackColor = System.Drawing.Color.White
        Me.T_PMT_USD_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_PMT_USD_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_PMT_USD_Cash.HideSelection = False
        Me.T_PMT_USD_Cash.Location = New System.Drawing.Point(110, 38)
        Me.T_PMT_USD_Cash.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_PMT_USD_Cash.Name = "T_PMT_USD_Cash"
        Me.T_PMT_USD_Cash.Size = New System.Drawing.Size(130, 22)
        Me.T_PMT_USD_Cash.TabIndex = 632
        Me.T_PMT_USD_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.T_Total_LBP_Cheques)
        Me.GroupBox6.Controls.Add(Me.T_Total_USD_Cheques)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.T_Total_LBP_Visa)
        Me.GroupBox6.Controls.Add(Me.T_Total_USD_Visa)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.T_Total_LBP_Cash)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.T_Total_USD_Cash)
        Me.GroupBox6.Location = New System.Drawing.Point(454, 237)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox6.Size = New System.Drawing.Size(559, 115)
        Me.GroupBox6.TabIndex = 1880
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Receipt Vouchers"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(426, 27)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 16)
        Me.Label14.TabIndex = 628
        Me.Label14.Text = "CHEQUES"
        '
        'T_Total_LBP_Cheques
        '
        Me.T_Total_LBP_Cheques.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Cheques.HideSelection = False
        Me.T_Total_LBP_Cheques.Location = New System.Drawing.Point(398, 82)
        Me.T_Total_LBP_Cheques.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Total_LBP_Cheques.Name = "T_Total_LBP_Cheques"
        Me.T_Total_LBP_Cheques.Size = New System.Drawing.Size(131, 22)
        Me.T_Total_LBP_Cheques.TabIndex = 627
        Me.T_Total_LBP_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Total_USD_Cheques
        '
        Me.T_Total_USD_Cheques.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_USD_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_Total_USD_Cheques.HideSelection = False
        Me.T_Total_USD_Cheques.Location = New System.Drawing.Point(398, 51)
        Me.T_Total_USD_Cheques.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Total_USD_Cheques.Name = "T_Total_USD_Cheques"
        Me.T_Total_USD_Cheques.Size = New System.Drawing.Size(131, 22)
        Me.T_Total_USD_Cheques.TabIndex = 626
        Me.T_Total_USD_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(259, 31)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(99, 16)
        Me.Label16.TabIndex = 625
        Me.Label16.Text = "CREDIT CARD"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(166, 31)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 16)
        Me.Label18.TabIndex = 624
        Me.Label18.Text = "CASH"
        '
        'T_Total_LBP_Visa
        '
        Me.T_Total_LBP_Visa.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Visa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Visa.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Visa.HideSelection = False
        Me.T_Total_LBP_Visa.Location = New System.Drawing.Point(246, 81)
        Me.T_Total_LBP_Visa.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Total_LBP_Visa.Name = "T_Total_LBP_Visa"
        Me.T_Total_LBP_Visa.Size = New System.Drawing.Size(114, 22)
        Me.T_Total_LBP_Visa.TabIndex = 621
        Me.T_Total_LBP_Visa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Total_USD_Visa
        '
        Me.T_Total_USD_Visa.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Visa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_USD_Visa.ForeColor = System.Drawing.Color.Black
        Me.T_Total_USD_Visa.HideSelection = False
        Me.T_Total_USD_Visa.Location = New System.Drawing.Point(246, 50)
        Me.T_Total_USD_Visa.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Total_USD_Visa.Name = "T_Total_USD_Visa"
        Me.T_Total_USD_Visa.Size = New System.Drawing.Size(114, 22)
        Me.T_Total_USD_Visa.TabIndex = 620
        Me.T_Total_USD_Visa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(19, 81)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 16)
        Me.Label19.TabIndex = 619
        Me.Label19.Text = "TOTAL LBP"
        '
        'T_Total_LBP_Cash
        '
        Me.T_Total_LBP_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Cash.HideSelection = False
        Me.T_Total_LBP_Cash.Location = New System.Drawing.Point(125, 81)
        Me.T_Total_LBP_Cash.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Total_LBP_Cash.Name = "T_Total_LBP_Cash"
        Me.T_Total_LBP_Cash.Size = New System.Drawing.Size(108, 22)
        Me.T_Total_LBP_Cash.TabIndex = 618
        Me.T_Total_LBP_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(19, 49)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 16)
        Me.Label20.TabIndex = 617
        Me.Label20.Text = "TOTAL $"
        '
        'T_Total_USD_Cash
        '
        Me.T_Total_USD_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_USD_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_USD_Cash.HideSelection = False
        Me.T_Total_USD_Cash.Location = New System.Drawing.Point(125, 50)
        Me.T_Total_USD_Cash.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Total_USD_Cash.Name = "T_Total_USD_Cash"
        Me.T_Total_USD_Cash.Size = New System.Drawing.Size(108, 22)
        Me.T_Total_USD_Cash.TabIndex = 616
        Me.T_Total_USD_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(928, 15)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(80, 35)
        Me.DG_Temp.TabIndex = 1882
        Me.DG_Temp.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.T_Revenue_Percentage)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Controls.Add(Me.T_Revenues)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.T_Total_Cost)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.T_Sales_After_Returns)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.T_Total_Returns)
        Me.GroupBox7.Location = New System.Drawing.Point(544, 108)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox7.Size = New System.Drawing.Size(494, 123)
        Me.GroupBox7.TabIndex = 1880
        Me.GroupBox7.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(264, 91)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 16)
        Me.Label8.TabIndex = 1888
        Me.Label8.Text = "Revenue %"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Revenue_Percentage
        '
        Me.T_Revenue_Percentage.BackColor = System.Drawing.Color.White
        Me.T_Revenue_Percentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Revenue_Percentage.ForeColor = System.Drawing.Color.Black
        Me.T_Revenue_Percentage.Location = New System.Drawing.Point(359, 91)
        Me.T_Revenue_Percentage.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Revenue_Percentage.Name = "T_Revenue_Percentage"
        Me.T_Revenue_Percentage.Size = New System.Drawing.Size(110, 22)
        Me.T_Revenue_Percentage.TabIndex = 1889
        Me.T_Revenue_Percentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(264, 59)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 1886
        Me.Label2.Text = "Revenue"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Revenues
        '
        Me.T_Revenues.BackColor = System.Drawing.Color.White
        Me.T_Revenues.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Revenues.ForeColor = System.Drawing.Color.Black
        Me.T_Revenues.Location = New System.Drawing.Point(359, 57)
        Me.T_Revenues.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Revenues.Name = "T_Revenues"
        Me.T_Revenues.Size = New System.Drawing.Size(110, 22)
        Me.T_Revenues.TabIndex = 1887
        Me.T_Revenues.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(262, 26)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 16)
        Me.Label3.TabIndex = 1884
        Me.Label3.Text = "Total Cost"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Total_Cost
        '
        Me.T_Total_Cost.BackColor = System.Drawing.Color.White
        Me.T_Total_Cost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Cost.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Cost.Location = New System.Drawing.Point(359, 25)
        Me.T_Total_Cost.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Total_Cost.Name = "T_Total_Cost"
        Me.T_Total_Cost.Size = New System.Drawing.Size(110, 22)
        Me.T_Total_Cost.TabIndex = 1885
        Me.T_Total_Cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(16, 61)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.T_Sales_After_Returns.Location = New System.Drawing.Point(151, 59)
        Me.T_Sales_After_Returns.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Sales_After_Returns.Name = "T_Sales_After_Returns"
        Me.T_Sales_After_Returns.Size = New System.Drawing.Size(101, 22)
        Me.T_Sales_After_Returns.TabIndex = 1877
        Me.T_Sales_After_Returns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(16, 28)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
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
        Me.T_Total_Returns.Location = New System.Drawing.Point(151, 28)
        Me.T_Total_Returns.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Total_Returns.Name = "T_Total_Returns"
        Me.T_Total_Returns.Size = New System.Drawing.Size(101, 22)
        Me.T_Total_Returns.TabIndex = 1875
        Me.T_Total_Returns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.T_Total_Expesnes_USD_PP)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.T_Total_Expesnes_LBP_PP)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 116)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(248, 102)
        Me.GroupBox1.TabIndex = 1883
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Purchased Products"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(7, 76)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 16)
        Me.Label22.TabIndex = 1876
        Me.Label22.Text = "Total USD"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Total_Expesnes_USD_PP
        '
        Me.T_Total_Expesnes_USD_PP.BackColor = System.Drawing.Color.White
        Me.T_Total_Expesnes_USD_PP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Expesnes_USD_PP.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Expesnes_USD_PP.Location = New System.Drawing.Point(101, 70)
        Me.T_Total_Expesnes_USD_PP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Total_Expesnes_USD_PP.Name = "T_Total_Expesnes_USD_PP"
        Me.T_Total_Expesnes_USD_PP.Size = New System.Drawing.Size(132, 22)
        Me.T_Total_Expesnes_USD_PP.TabIndex = 1877
        Me.T_Total_Expesnes_USD_PP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(7, 38)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 16)
        Me.Label23.TabIndex = 290
        Me.Label23.Text = "Total LBP"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Total_Expesnes_LBP_PP
        '
        Me.T_Total_Expesnes_LBP_PP.BackColor = System.Drawing.Color.White
        Me.T_Total_Expesnes_LBP_PP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Expesnes_LBP_PP.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Expesnes_LBP_PP.Location = New System.Drawing.Point(101, 35)
        Me.T_Total_Expesnes_LBP_PP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Total_Expesnes_LBP_PP.Name = "T_Total_Expesnes_LBP_PP"
        Me.T_Total_Expesnes_LBP_PP.Size = New System.Drawing.Size(132, 22)
        Me.T_Total_Expesnes_LBP_PP.TabIndex = 1875
        Me.T_Total_Expesnes_LBP_PP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Net_Revenue
        '
        Me.L_Net_Revenue.AutoSize = True
        Me.L_Net_Revenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Net_Revenue.ForeColor = System.Drawing.Color.Black
        Me.L_Net_Revenue.Location = New System.Drawing.Point(292, 22)
        Me.L_Net_Revenue.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.L_Net_Revenue.Name = "L_Net_Revenue"
        Me.L_Net_Revenue.Size = New System.Drawing.Size(87, 16)
        Me.L_Net_Revenue.TabIndex = 1890
        Me.L_Net_Revenue.Text = "Net Revenue"
        Me.L_Net_Revenue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Net_Revenue
        '
        Me.T_Net_Revenue.BackColor = System.Drawing.Color.White
        Me.T_Net_Revenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Net_Revenue.ForeColor = System.Drawing.Color.Black
        Me.T_Net_Revenue.Location = New System.Drawing.Point(398, 20)
        Me.T_Net_Revenue.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Net_Revenue.Name = "T_Net_Revenue"
        Me.T_Net_Revenue.Size = New System.Drawing.Size(110, 22)
        Me.T_Net_Revenue.TabIndex = 1891
        Me.T_Net_Revenue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Net_Cash
        '
        Me.L_Net_Cash.AutoSize = True
        Me.L_Net_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Net_Cash.ForeColor = System.Drawing.Color.Black
        Me.L_Net_Cash.Location = New System.Drawing.Point(38, 22)
        Me.L_Net_Cash.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.L_Net_Cash.Name = "L_Net_Cash"
        Me.L_Net_Cash.Size = New System.Drawing.Size(63, 16)
        Me.L_Net_Cash.TabIndex = 1892
        Me.L_Net_Cash.Text = "Net Cash"
        Me.L_Net_Cash.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Net_Cash
        '
        Me.T_Net_Cash.BackColor = System.Drawing.Color.White
        Me.T_Net_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Net_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Net_Cash.Location = New System.Drawing.Point(150, 20)
        Me.T_Net_Cash.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Net_Cash.Name = "T_Net_Cash"
        Me.T_Net_Cash.Size = New System.Drawing.Size(101, 22)
        Me.T_Net_Cash.TabIndex = 1893
        Me.T_Net_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.T_Net_Revenue)
        Me.GroupBox8.Controls.Add(Me.L_Net_Cash)
        Me.GroupBox8.Controls.Add(Me.L_Net_Revenue)
        Me.GroupBox8.Controls.Add(Me.T_Net_Cash)
        Me.GroupBox8.Location = New System.Drawing.Point(454, 366)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox8.Size = New System.Drawing.Size(554, 54)
        Me.GroupBox8.TabIndex = 1890
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Net Values"
        '
        'GP_Repairs
        '
        Me.GP_Repairs.Controls.Add(Me.Label28)
        Me.GP_Repairs.Controls.Add(Me.T_Repairs_Total_Selling_Price)
        Me.GP_Repairs.Controls.Add(Me.Label30)
        Me.GP_Repairs.Controls.Add(Me.T_Repairs_Total_Revenue)
        Me.GP_Repairs.Controls.Add(Me.Label31)
        Me.GP_Repairs.Controls.Add(Me.T_Repairs_Total_Cost)
        Me.GP_Repairs.Location = New System.Drawing.Point(454, 441)
        Me.GP_Repairs.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GP_Repairs.Name = "GP_Repairs"
        Me.GP_Repairs.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GP_Repairs.Size = New System.Drawing.Size(554, 97)
        Me.GP_Repairs.TabIndex = 1894
        Me.GP_Repairs.TabStop = False
        Me.GP_Repairs.Text = "Repair Orders"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(108, 24)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(117, 16)
        Me.Label28.TabIndex = 1894
        Me.Label28.Text = "Total Selling Price"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Repairs_Total_Selling_Price
        '
        Me.T_Repairs_Total_Selling_Price.BackColor = System.Drawing.Color.White
        Me.T_Repairs_Total_Selling_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Repairs_Total_Selling_Price.ForeColor = System.Drawing.Color.Black
        Me.T_Repairs_Total_Selling_Price.Location = New System.Drawing.Point(122, 43)
        Me.T_Repairs_Total_Selling_Price.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Repairs_Total_Selling_Price.Name = "T_Repairs_Total_Selling_Price"
        Me.T_Repairs_Total_Selling_Price.Size = New System.Drawing.Size(110, 22)
        Me.T_Repairs_Total_Selling_Price.TabIndex = 1895
        Me.T_Repairs_Total_Selling_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(434, 24)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(63, 16)
        Me.Label30.TabIndex = 1892
        Me.Label30.Text = "Revenue"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Repairs_Total_Revenue
        '
        Me.T_Repairs_Total_Revenue.BackColor = System.Drawing.Color.White
        Me.T_Repairs_Total_Revenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Repairs_Total_Revenue.ForeColor = System.Drawing.Color.Black
        Me.T_Repairs_Total_Revenue.Location = New System.Drawing.Point(419, 43)
        Me.T_Repairs_Total_Revenue.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Repairs_Total_Revenue.Name = "T_Repairs_Total_Revenue"
        Me.T_Repairs_Total_Revenue.Size = New System.Drawing.Size(110, 22)
        Me.T_Repairs_Total_Revenue.TabIndex = 1893
        Me.T_Repairs_Total_Revenue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(259, 24)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(103, 16)
        Me.Label31.TabIndex = 1890
        Me.Label31.Text = "Total Cost Price"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Repairs_Total_Cost
        '
        Me.T_Repairs_Total_Cost.BackColor = System.Drawing.Color.White
        Me.T_Repairs_Total_Cost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Repairs_Total_Cost.ForeColor = System.Drawing.Color.Black
        Me.T_Repairs_Total_Cost.Location = New System.Drawing.Point(262, 43)
        Me.T_Repairs_Total_Cost.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Repairs_Total_Cost.Name = "T_Repairs_Total_Cost"
        Me.T_Repairs_Total_Cost.Size = New System.Drawing.Size(110, 22)
        Me.T_Repairs_Total_Cost.TabIndex = 1891
        Me.T_Repairs_Total_Cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.B_CLOSE.Location = New System.Drawing.Point(769, 26)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 44)
        Me.B_CLOSE.TabIndex = 1896
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Reports_Statistics_Full
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1155, 602)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.GP_Repairs)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DTP_TO)
        Me.Controls.Add(Me.B_Search)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "Frm_Reports_Statistics_Full"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report Statistics"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GP_Repairs.ResumeLayout(False)
        Me.GP_Repairs.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DTP_From As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTP_TO As System.Windows.Forms.DateTimePicker
    Friend WithEvents B_Search As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_Expense_USD As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_Expense_LBP As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents T_C_CR As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_C_DR As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents T_Sales_Gross_Sales As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_S_CR As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents T_S_DR As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T_PMT_LBP_Cheques As System.Windows.Forms.TextBox
    Friend WithEvents T_PMT_USD_Cheques As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents T_PMT_LBP_Cash As System.Windows.Forms.TextBox
    Friend WithEvents L_CASH As System.Windows.Forms.Label
    Friend WithEvents T_PMT_USD_Cash As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents T_Total_LBP_Visa As System.Windows.Forms.TextBox
    Friend WithEvents T_Total_USD_Visa As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents T_Total_LBP_Cash As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents T_Total_USD_Cash As System.Windows.Forms.TextBox
    Friend WithEvents DG_Temp As System.Windows.Forms.DataGridView
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents T_Sales_Discounts As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents T_Total_Returns As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents T_Sales_After_Returns As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents T_Revenue_Percentage As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Revenues As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Total_Cost As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents T_Total_LBP_Cheques As System.Windows.Forms.TextBox
    Friend WithEvents T_Total_USD_Cheques As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents T_Total_Expesnes_USD_PP As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents T_Total_Expesnes_LBP_PP As System.Windows.Forms.TextBox
    Friend WithEvents L_Net_Revenue As Label
    Friend WithEvents T_Net_Revenue As TextBox
    Friend WithEvents L_Net_Cash As Label
    Friend WithEvents T_Net_Cash As TextBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents GP_Repairs As GroupBox
    Friend WithEvents Label28 As Label
    Friend WithEvents T_Repairs_Total_Selling_Price As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents T_Repairs_Total_Revenue As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents T_Repairs_Total_Cost As TextBox
    Friend WithEvents B_CLOSE As System.Windows.Forms.Button
End Class

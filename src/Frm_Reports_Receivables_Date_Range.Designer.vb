<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Receivables_Date_Range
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Visa = New System.Windows.Forms.TextBox()
        Me.T_Total_USD_Visa = New System.Windows.Forms.TextBox()
        Me.B_Print_Report = New System.Windows.Forms.Button()
        Me.L_Cash_Secondary = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Cash = New System.Windows.Forms.TextBox()
        Me.L_CASH_Main = New System.Windows.Forms.Label()
        Me.T_Total_Main_Cash = New System.Windows.Forms.TextBox()
        Me.DG_Details = New System.Windows.Forms.DataGridView()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Cheques = New System.Windows.Forms.TextBox()
        Me.T_Total_USD_Cheques = New System.Windows.Forms.TextBox()
        Me.RB_PV = New System.Windows.Forms.RadioButton()
        Me.RB_All = New System.Windows.Forms.RadioButton()
        Me.RB_RV = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.P_Secondary = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_TOTAL_MONEY = New System.Windows.Forms.TextBox()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Secondary.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(339, 556)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 16)
        Me.Label6.TabIndex = 625
        Me.Label6.Text = "CREDIT CARD"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(171, 556)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 16)
        Me.Label5.TabIndex = 624
        Me.Label5.Text = "CASH"
        '
        'T_Total_LBP_Visa
        '
        Me.T_Total_LBP_Visa.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Visa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_LBP_Visa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Visa.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Visa.HideSelection = False
        Me.T_Total_LBP_Visa.Location = New System.Drawing.Point(308, 11)
        Me.T_Total_LBP_Visa.Name = "T_Total_LBP_Visa"
        Me.T_Total_LBP_Visa.Size = New System.Drawing.Size(175, 22)
        Me.T_Total_LBP_Visa.TabIndex = 623
        Me.T_Total_LBP_Visa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Total_USD_Visa
        '
        Me.T_Total_USD_Visa.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Visa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_USD_Visa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_USD_Visa.ForeColor = System.Drawing.Color.Black
        Me.T_Total_USD_Visa.HideSelection = False
        Me.T_Total_USD_Visa.Location = New System.Drawing.Point(308, 577)
        Me.T_Total_USD_Visa.Name = "T_Total_USD_Visa"
        Me.T_Total_USD_Visa.Size = New System.Drawing.Size(175, 22)
        Me.T_Total_USD_Visa.TabIndex = 622
        Me.T_Total_USD_Visa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Print_Report
        '
        Me.B_Print_Report.BackColor = System.Drawing.Color.Gray
        Me.B_Print_Report.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Print_Report.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Print_Report.FlatAppearance.BorderSize = 0
        Me.B_Print_Report.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print_Report.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Print_Report.ForeColor = System.Drawing.Color.White
        Me.B_Print_Report.Location = New System.Drawing.Point(734, 609)
        Me.B_Print_Report.Name = "B_Print_Report"
        Me.B_Print_Report.Size = New System.Drawing.Size(142, 53)
        Me.B_Print_Report.TabIndex = 620
        Me.B_Print_Report.Text = "Print Report"
        Me.B_Print_Report.UseVisualStyleBackColor = False
        '
        'L_Cash_Secondary
        '
        Me.L_Cash_Secondary.AutoSize = True
        Me.L_Cash_Secondary.BackColor = System.Drawing.Color.White
        Me.L_Cash_Secondary.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_Cash_Secondary.ForeColor = System.Drawing.Color.Black
        Me.L_Cash_Secondary.Location = New System.Drawing.Point(8, 11)
        Me.L_Cash_Secondary.Name = "L_Cash_Secondary"
        Me.L_Cash_Secondary.Size = New System.Drawing.Size(80, 16)
        Me.L_Cash_Secondary.TabIndex = 619
        Me.L_Cash_Secondary.Text = "TOTAL LBP"
        '
        'T_Total_LBP_Cash
        '
        Me.T_Total_LBP_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_LBP_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Cash.HideSelection = False
        Me.T_Total_LBP_Cash.Location = New System.Drawing.Point(114, 11)
        Me.T_Total_LBP_Cash.Name = "T_Total_LBP_Cash"
        Me.T_Total_LBP_Cash.Size = New System.Drawing.Size(175, 22)
        Me.T_Total_LBP_Cash.TabIndex = 618
        Me.T_Total_LBP_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_CASH_Main
        '
        Me.L_CASH_Main.AutoSize = True
        Me.L_CASH_Main.BackColor = System.Drawing.Color.White
        Me.L_CASH_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_CASH_Main.ForeColor = System.Drawing.Color.Black
        Me.L_CASH_Main.Location = New System.Drawing.Point(9, 576)
        Me.L_CASH_Main.Name = "L_CASH_Main"
        Me.L_CASH_Main.Size = New System.Drawing.Size(62, 16)
        Me.L_CASH_Main.TabIndex = 617
        Me.L_CASH_Main.Text = "TOTAL $"
        '
        'T_Total_Main_Cash
        '
        Me.T_Total_Main_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_Main_Cash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Main_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Main_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Main_Cash.HideSelection = False
        Me.T_Total_Main_Cash.Location = New System.Drawing.Point(115, 577)
        Me.T_Total_Main_Cash.Name = "T_Total_Main_Cash"
        Me.T_Total_Main_Cash.Size = New System.Drawing.Size(175, 22)
        Me.T_Total_Main_Cash.TabIndex = 616
        Me.T_Total_Main_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG_Details
        '
        Me.DG_Details.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Details.BackgroundColor = System.Drawing.Color.White
        Me.DG_Details.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Details.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG_Details.Location = New System.Drawing.Point(1, 84)
        Me.DG_Details.Name = "DG_Details"
        Me.DG_Details.RowHeadersVisible = False
        Me.DG_Details.RowHeadersWidth = 51
        Me.DG_Details.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Details.Size = New System.Drawing.Size(926, 436)
        Me.DG_Details.TabIndex = 615
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(888, 23)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(39, 26)
        Me.DG_Temp.TabIndex = 654
        Me.DG_Temp.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(21, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 16)
        Me.Label15.TabIndex = 651
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(104, 5)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(137, 22)
        Me.DTP_From.TabIndex = 650
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(21, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 16)
        Me.Label3.TabIndex = 653
        Me.Label3.Text = "TO"
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(650, 6)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(118, 55)
        Me.B_Search.TabIndex = 649
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(104, 40)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(137, 22)
        Me.DTP_TO.TabIndex = 652
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(547, 556)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 16)
        Me.Label7.TabIndex = 657
        Me.Label7.Text = "CHEQUES"
        '
        'T_Total_LBP_Cheques
        '
        Me.T_Total_LBP_Cheques.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cheques.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_LBP_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Cheques.HideSelection = False
        Me.T_Total_LBP_Cheques.Location = New System.Drawing.Point(506, 11)
        Me.T_Total_LBP_Cheques.Name = "T_Total_LBP_Cheques"
        Me.T_Total_LBP_Cheques.Size = New System.Drawing.Size(175, 22)
        Me.T_Total_LBP_Cheques.TabIndex = 656
        Me.T_Total_LBP_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Total_USD_Cheques
        '
        Me.T_Total_USD_Cheques.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Cheques.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_USD_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_USD_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_Total_USD_Cheques.HideSelection = False
        Me.T_Total_USD_Cheques.Location = New System.Drawing.Point(506, 576)
        Me.T_Total_USD_Cheques.Name = "T_Total_USD_Cheques"
        Me.T_Total_USD_Cheques.Size = New System.Drawing.Size(175, 22)
        Me.T_Total_USD_Cheques.TabIndex = 655
        Me.T_Total_USD_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_PV
        '
        Me.RB_PV.AutoSize = True
        Me.RB_PV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_PV.ForeColor = System.Drawing.Color.Gray
        Me.RB_PV.Location = New System.Drawing.Point(308, 25)
        Me.RB_PV.Name = "RB_PV"
        Me.RB_PV.Size = New System.Drawing.Size(99, 24)
        Me.RB_PV.TabIndex = 660
        Me.RB_PV.Text = "Payables"
        Me.RB_PV.UseVisualStyleBackColor = True
        '
        'RB_All
        '
        Me.RB_All.AutoSize = True
        Me.RB_All.Checked = True
        Me.RB_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_All.ForeColor = System.Drawing.Color.Gray
        Me.RB_All.Location = New System.Drawing.Point(308, 50)
        Me.RB_All.Name = "RB_All"
        Me.RB_All.Size = New System.Drawing.Size(218, 24)
        Me.RB_All.TabIndex = 659
        Me.RB_All.TabStop = True
        Me.RB_All.Text = "Receivables && Payables"
        Me.RB_All.UseVisualStyleBackColor = True
        '
        'RB_RV
        '
        Me.RB_RV.AutoSize = True
        Me.RB_RV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_RV.ForeColor = System.Drawing.Color.Gray
        Me.RB_RV.Location = New System.Drawing.Point(308, 2)
        Me.RB_RV.Name = "RB_RV"
        Me.RB_RV.Size = New System.Drawing.Size(124, 24)
        Me.RB_RV.TabIndex = 658
        Me.RB_RV.Text = "Receivables"
        Me.RB_RV.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(790, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(176, 55)
        Me.Button1.TabIndex = 661
        Me.Button1.Text = "Load Day By Day Summary"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'P_Secondary
        '
        Me.P_Secondary.Controls.Add(Me.T_Total_LBP_Cash)
        Me.P_Secondary.Controls.Add(Me.L_Cash_Secondary)
        Me.P_Secondary.Controls.Add(Me.T_Total_LBP_Visa)
        Me.P_Secondary.Controls.Add(Me.T_Total_LBP_Cheques)
        Me.P_Secondary.Location = New System.Drawing.Point(1, 614)
        Me.P_Secondary.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.P_Secondary.Name = "P_Secondary"
        Me.P_Secondary.Size = New System.Drawing.Size(692, 43)
        Me.P_Secondary.TabIndex = 662
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(730, 556)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 16)
        Me.Label1.TabIndex = 664
        Me.Label1.Text = "TOTAL CASH && VISA"
        '
        'T_TOTAL_MONEY
        '
        Me.T_TOTAL_MONEY.BackColor = System.Drawing.Color.White
        Me.T_TOTAL_MONEY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_TOTAL_MONEY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_TOTAL_MONEY.ForeColor = System.Drawing.Color.Black
        Me.T_TOTAL_MONEY.HideSelection = False
        Me.T_TOTAL_MONEY.Location = New System.Drawing.Point(711, 574)
        Me.T_TOTAL_MONEY.Name = "T_TOTAL_MONEY"
        Me.T_TOTAL_MONEY.Size = New System.Drawing.Size(175, 22)
        Me.T_TOTAL_MONEY.TabIndex = 663
        Me.T_TOTAL_MONEY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.B_CLOSE.Location = New System.Drawing.Point(914, 609)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 53)
        Me.B_CLOSE.TabIndex = 1896
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Reports_Receivables_Date_Range
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1155, 687)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_TOTAL_MONEY)
        Me.Controls.Add(Me.P_Secondary)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RB_PV)
        Me.Controls.Add(Me.RB_All)
        Me.Controls.Add(Me.RB_RV)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Total_USD_Cheques)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.DTP_TO)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Total_USD_Visa)
        Me.Controls.Add(Me.B_Print_Report)
        Me.Controls.Add(Me.L_CASH_Main)
        Me.Controls.Add(Me.T_Total_Main_Cash)
        Me.Controls.Add(Me.DG_Details)
        Me.Name = "Frm_Reports_Receivables_Date_Range"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cash Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Secondary.ResumeLayout(False)
        Me.P_Secondary.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents T_Total_LBP_Visa As TextBox
    Friend WithEvents T_Total_USD_Visa As TextBox
    Friend WithEvents B_Print_Report As Button
    Friend WithEvents L_Cash_Secondary As Label
    Friend WithEvents T_Total_LBP_Cash As TextBox
    Friend WithEvents L_CASH_Main As Label
    Friend WithEvents T_Total_Main_Cash As TextBox
    Friend WithEvents DG_Details As DataGridView
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents B_Search As Button
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents T_Total_LBP_Cheques As TextBox
    Friend WithEvents T_Total_USD_Cheques As TextBox
    Friend WithEvents RB_PV As RadioButton
    Friend WithEvents RB_All As RadioButton
    Friend WithEvents RB_RV As RadioButton
    Friend WithEvents Button1 As Button
    Friend WithEvents P_Secondary As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents T_TOTAL_MONEY As TextBox
    Friend WithEvents B_CLOSE As Button
End Class

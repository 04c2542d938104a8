<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Account_Client_Payment_Voucher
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Account_Client_Payment_Voucher))
        Me.T_Total_Cheques = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.L_Seconday_Currency = New System.Windows.Forms.Label()
        Me.T_Amount_Secondary = New System.Windows.Forms.TextBox()
        Me.L_Main_Currency = New System.Windows.Forms.Label()
        Me.P_Bank_Account = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CB_Account = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.T_AMOUNT_Main = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GB_Payment_Source = New System.Windows.Forms.GroupBox()
        Me.RB_Bank_Account = New System.Windows.Forms.RadioButton()
        Me.RB_Cashier = New System.Windows.Forms.RadioButton()
        Me.RB_Safe = New System.Windows.Forms.RadioButton()
        Me.CB_Print_Voucher = New System.Windows.Forms.CheckBox()
        Me.T_Amount = New System.Windows.Forms.TextBox()
        Me.DG_Drop = New System.Windows.Forms.DataGridView()
        Me.P1 = New System.Windows.Forms.Panel()
        Me.RB_Cheque = New System.Windows.Forms.RadioButton()
        Me.RB_Cash = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_NAME = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Receipt_Number = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.B_Save_Close = New System.Windows.Forms.Button()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.T_Mobile = New System.Windows.Forms.TextBox()
        Me.T_Address = New System.Windows.Forms.TextBox()
        Me.P_Cheque = New System.Windows.Forms.Panel()
        Me.DTP_Cash_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_Bank = New System.Windows.Forms.ComboBox()
        Me.L_Cheque = New System.Windows.Forms.Label()
        Me.T_ChequeNum = New System.Windows.Forms.TextBox()
        Me.L_Bank = New System.Windows.Forms.Label()
        Me.T_Total_Cash = New System.Windows.Forms.TextBox()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.T_Invoice_txt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DTP_Entry_Date = New System.Windows.Forms.DateTimePicker()
        Me.T_MOF = New System.Windows.Forms.TextBox()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.T_Account_Before = New System.Windows.Forms.TextBox()
        Me.T_Balance_After = New System.Windows.Forms.TextBox()
        Me.T_Balance_Before = New System.Windows.Forms.TextBox()
        Me.DG_TEMP = New System.Windows.Forms.DataGridView()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.T_Entry_D = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.T_Entry_Date = New System.Windows.Forms.TextBox()
        Me.T_Account = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_S_ID = New System.Windows.Forms.TextBox()
        Me.DG_PMT = New System.Windows.Forms.DataGridView()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.P_Bank_Account.SuspendLayout()
        Me.GB_Payment_Source.SuspendLayout()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1.SuspendLayout()
        Me.P_Cheque.SuspendLayout()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_PMT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'T_Total_Cheques
        '
        Me.T_Total_Cheques.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Cheques.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Cheques.Location = New System.Drawing.Point(237, 811)
        Me.T_Total_Cheques.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Cheques.Name = "T_Total_Cheques"
        Me.T_Total_Cheques.Size = New System.Drawing.Size(183, 26)
        Me.T_Total_Cheques.TabIndex = 2027
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(237, 787)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(131, 20)
        Me.Label13.TabIndex = 2026
        Me.Label13.Text = "Total Cheques"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(19, 787)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 20)
        Me.Label14.TabIndex = 2024
        Me.Label14.Text = "Total Cash"
        '
        'L_Seconday_Currency
        '
        Me.L_Seconday_Currency.AutoSize = True
        Me.L_Seconday_Currency.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Seconday_Currency.ForeColor = System.Drawing.Color.Black
        Me.L_Seconday_Currency.Location = New System.Drawing.Point(412, 11)
        Me.L_Seconday_Currency.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Seconday_Currency.Name = "L_Seconday_Currency"
        Me.L_Seconday_Currency.Size = New System.Drawing.Size(43, 20)
        Me.L_Seconday_Currency.TabIndex = 348
        Me.L_Seconday_Currency.Text = "LBP"
        '
        'T_Amount_Secondary
        '
        Me.T_Amount_Secondary.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Amount_Secondary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Amount_Secondary.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Amount_Secondary.ForeColor = System.Drawing.Color.Black
        Me.T_Amount_Secondary.Location = New System.Drawing.Point(364, 34)
        Me.T_Amount_Secondary.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Amount_Secondary.Name = "T_Amount_Secondary"
        Me.T_Amount_Secondary.Size = New System.Drawing.Size(164, 26)
        Me.T_Amount_Secondary.TabIndex = 347
        '
        'L_Main_Currency
        '
        Me.L_Main_Currency.AutoSize = True
        Me.L_Main_Currency.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Main_Currency.ForeColor = System.Drawing.Color.Black
        Me.L_Main_Currency.Location = New System.Drawing.Point(171, 11)
        Me.L_Main_Currency.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Main_Currency.Name = "L_Main_Currency"
        Me.L_Main_Currency.Size = New System.Drawing.Size(46, 20)
        Me.L_Main_Currency.TabIndex = 346
        Me.L_Main_Currency.Text = "USD"
        '
        'P_Bank_Account
        '
        Me.P_Bank_Account.Controls.Add(Me.Label9)
        Me.P_Bank_Account.Controls.Add(Me.Label16)
        Me.P_Bank_Account.Controls.Add(Me.CB_Account)
        Me.P_Bank_Account.Location = New System.Drawing.Point(428, 105)
        Me.P_Bank_Account.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Bank_Account.Name = "P_Bank_Account"
        Me.P_Bank_Account.Size = New System.Drawing.Size(262, 94)
        Me.P_Bank_Account.TabIndex = 2023
        Me.P_Bank_Account.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(484, -52)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 29)
        Me.Label9.TabIndex = 345
        Me.Label9.Text = "Account"
        Me.Label9.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(7, 16)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(153, 20)
        Me.Label16.TabIndex = 1942
        Me.Label16.Text = "BANK ACCOUNT"
        '
        'CB_Account
        '
        Me.CB_Account.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Account.ForeColor = System.Drawing.Color.Black
        Me.CB_Account.FormattingEnabled = True
        Me.CB_Account.Location = New System.Drawing.Point(11, 51)
        Me.CB_Account.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Account.Name = "CB_Account"
        Me.CB_Account.Size = New System.Drawing.Size(244, 28)
        Me.CB_Account.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(484, -52)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 29)
        Me.Label12.TabIndex = 345
        Me.Label12.Text = "Account"
        Me.Label12.Visible = False
        '
        'T_AMOUNT_Main
        '
        Me.T_AMOUNT_Main.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_AMOUNT_Main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_AMOUNT_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_AMOUNT_Main.ForeColor = System.Drawing.Color.Black
        Me.T_AMOUNT_Main.Location = New System.Drawing.Point(123, 34)
        Me.T_AMOUNT_Main.Margin = New System.Windows.Forms.Padding(4)
        Me.T_AMOUNT_Main.Name = "T_AMOUNT_Main"
        Me.T_AMOUNT_Main.Size = New System.Drawing.Size(164, 26)
        Me.T_AMOUNT_Main.TabIndex = 258
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 21)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 20)
        Me.Label3.TabIndex = 214
        Me.Label3.Text = "AMOUNT"
        '
        'GB_Payment_Source
        '
        Me.GB_Payment_Source.Controls.Add(Me.RB_Bank_Account)
        Me.GB_Payment_Source.Controls.Add(Me.RB_Cashier)
        Me.GB_Payment_Source.Controls.Add(Me.RB_Safe)
        Me.GB_Payment_Source.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GB_Payment_Source.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Payment_Source.Location = New System.Drawing.Point(13, 95)
        Me.GB_Payment_Source.Margin = New System.Windows.Forms.Padding(4)
        Me.GB_Payment_Source.Name = "GB_Payment_Source"
        Me.GB_Payment_Source.Padding = New System.Windows.Forms.Padding(4)
        Me.GB_Payment_Source.Size = New System.Drawing.Size(407, 130)
        Me.GB_Payment_Source.TabIndex = 2022
        Me.GB_Payment_Source.TabStop = False
        Me.GB_Payment_Source.Text = "PAYMENT SOURCE"
        '
        'RB_Bank_Account
        '
        Me.RB_Bank_Account.BackColor = System.Drawing.Color.Gray
        Me.RB_Bank_Account.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Bank_Account.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Bank_Account.ForeColor = System.Drawing.Color.White
        Me.RB_Bank_Account.Location = New System.Drawing.Point(158, 98)
        Me.RB_Bank_Account.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Bank_Account.Name = "RB_Bank_Account"
        Me.RB_Bank_Account.Size = New System.Drawing.Size(232, 24)
        Me.RB_Bank_Account.TabIndex = 349
        Me.RB_Bank_Account.Text = "PAY FROM BANK"
        Me.RB_Bank_Account.UseVisualStyleBackColor = False
        '
        'RB_Cashier
        '
        Me.RB_Cashier.BackColor = System.Drawing.Color.Gray
        Me.RB_Cashier.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Cashier.Checked = True
        Me.RB_Cashier.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Cashier.ForeColor = System.Drawing.Color.White
        Me.RB_Cashier.Location = New System.Drawing.Point(158, 62)
        Me.RB_Cashier.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Cashier.Name = "RB_Cashier"
        Me.RB_Cashier.Size = New System.Drawing.Size(232, 24)
        Me.RB_Cashier.TabIndex = 347
        Me.RB_Cashier.TabStop = True
        Me.RB_Cashier.Text = "PAY FROM CASHIER"
        Me.RB_Cashier.UseVisualStyleBackColor = False
        '
        'RB_Safe
        '
        Me.RB_Safe.BackColor = System.Drawing.Color.Gray
        Me.RB_Safe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Safe.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Safe.ForeColor = System.Drawing.Color.White
        Me.RB_Safe.Location = New System.Drawing.Point(158, 26)
        Me.RB_Safe.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Safe.Name = "RB_Safe"
        Me.RB_Safe.Size = New System.Drawing.Size(232, 24)
        Me.RB_Safe.TabIndex = 346
        Me.RB_Safe.Text = "PAY FROM SAFE"
        Me.RB_Safe.UseVisualStyleBackColor = False
        '
        'CB_Print_Voucher
        '
        Me.CB_Print_Voucher.BackColor = System.Drawing.Color.Gray
        Me.CB_Print_Voucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Print_Voucher.Checked = True
        Me.CB_Print_Voucher.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Print_Voucher.FlatAppearance.BorderSize = 0
        Me.CB_Print_Voucher.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Print_Voucher.ForeColor = System.Drawing.Color.White
        Me.CB_Print_Voucher.Location = New System.Drawing.Point(1098, 436)
        Me.CB_Print_Voucher.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CB_Print_Voucher.Name = "CB_Print_Voucher"
        Me.CB_Print_Voucher.Size = New System.Drawing.Size(205, 29)
        Me.CB_Print_Voucher.TabIndex = 2021
        Me.CB_Print_Voucher.Text = "PRINT VOUCHER"
        Me.CB_Print_Voucher.UseVisualStyleBackColor = False
        '
        'T_Amount
        '
        Me.T_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Amount.Location = New System.Drawing.Point(1036, 442)
        Me.T_Amount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Size = New System.Drawing.Size(31, 34)
        Me.T_Amount.TabIndex = 2020
        Me.T_Amount.Visible = False
        '
        'DG_Drop
        '
        Me.DG_Drop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Drop.Location = New System.Drawing.Point(1082, 89)
        Me.DG_Drop.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Drop.Name = "DG_Drop"
        Me.DG_Drop.RowHeadersWidth = 51
        Me.DG_Drop.Size = New System.Drawing.Size(52, 16)
        Me.DG_Drop.TabIndex = 1997
        Me.DG_Drop.Visible = False
        '
        'P1
        '
        Me.P1.Controls.Add(Me.L_Seconday_Currency)
        Me.P1.Controls.Add(Me.T_Amount_Secondary)
        Me.P1.Controls.Add(Me.L_Main_Currency)
        Me.P1.Controls.Add(Me.Label12)
        Me.P1.Controls.Add(Me.T_AMOUNT_Main)
        Me.P1.Controls.Add(Me.Label3)
        Me.P1.Location = New System.Drawing.Point(155, 274)
        Me.P1.Margin = New System.Windows.Forms.Padding(4)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(564, 89)
        Me.P1.TabIndex = 1996
        '
        'RB_Cheque
        '
        Me.RB_Cheque.BackColor = System.Drawing.Color.Gray
        Me.RB_Cheque.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Cheque.FlatAppearance.BorderSize = 0
        Me.RB_Cheque.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Cheque.ForeColor = System.Drawing.Color.White
        Me.RB_Cheque.Location = New System.Drawing.Point(27, 370)
        Me.RB_Cheque.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Cheque.Name = "RB_Cheque"
        Me.RB_Cheque.Size = New System.Drawing.Size(111, 39)
        Me.RB_Cheque.TabIndex = 1995
        Me.RB_Cheque.TabStop = True
        Me.RB_Cheque.Text = "CHEQUE"
        Me.RB_Cheque.UseVisualStyleBackColor = False
        '
        'RB_Cash
        '
        Me.RB_Cash.BackColor = System.Drawing.Color.Gray
        Me.RB_Cash.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Cash.FlatAppearance.BorderSize = 0
        Me.RB_Cash.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Cash.ForeColor = System.Drawing.Color.White
        Me.RB_Cash.Location = New System.Drawing.Point(27, 295)
        Me.RB_Cash.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Cash.Name = "RB_Cash"
        Me.RB_Cash.Size = New System.Drawing.Size(111, 39)
        Me.RB_Cash.TabIndex = 1994
        Me.RB_Cash.TabStop = True
        Me.RB_Cash.Text = "CASH"
        Me.RB_Cash.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(699, 16)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(155, 20)
        Me.Label7.TabIndex = 1993
        Me.Label7.Text = "ACCOUNT NAME"
        '
        'T_NAME
        '
        Me.T_NAME.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_NAME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_NAME.ForeColor = System.Drawing.Color.Black
        Me.T_NAME.Location = New System.Drawing.Point(703, 46)
        Me.T_NAME.Margin = New System.Windows.Forms.Padding(5)
        Me.T_NAME.Name = "T_NAME"
        Me.T_NAME.Size = New System.Drawing.Size(351, 26)
        Me.T_NAME.TabIndex = 1992
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(435, 16)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 20)
        Me.Label6.TabIndex = 1991
        Me.Label6.Text = "PAYMENT#"
        '
        'T_Receipt_Number
        '
        Me.T_Receipt_Number.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Receipt_Number.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Receipt_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Receipt_Number.ForeColor = System.Drawing.Color.Black
        Me.T_Receipt_Number.Location = New System.Drawing.Point(439, 46)
        Me.T_Receipt_Number.Margin = New System.Windows.Forms.Padding(5)
        Me.T_Receipt_Number.Name = "T_Receipt_Number"
        Me.T_Receipt_Number.Size = New System.Drawing.Size(102, 26)
        Me.T_Receipt_Number.TabIndex = 1990
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(15, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 20)
        Me.Label1.TabIndex = 1989
        Me.Label1.Text = "ACCOUNT BALANCE"
        '
        'B_Save_Close
        '
        Me.B_Save_Close.BackColor = System.Drawing.Color.Gray
        Me.B_Save_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save_Close.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_Save_Close.FlatAppearance.BorderSize = 0
        Me.B_Save_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save_Close.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save_Close.ForeColor = System.Drawing.Color.White
        Me.B_Save_Close.Location = New System.Drawing.Point(1095, 561)
        Me.B_Save_Close.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save_Close.Name = "B_Save_Close"
        Me.B_Save_Close.Size = New System.Drawing.Size(217, 49)
        Me.B_Save_Close.TabIndex = 1988
        Me.B_Save_Close.Text = "SAVE && PRINT"
        Me.B_Save_Close.UseVisualStyleBackColor = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "DELETE"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 68
        '
        'T_Mobile
        '
        Me.T_Mobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Mobile.Location = New System.Drawing.Point(1036, 380)
        Me.T_Mobile.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Mobile.Name = "T_Mobile"
        Me.T_Mobile.Size = New System.Drawing.Size(31, 34)
        Me.T_Mobile.TabIndex = 2019
        Me.T_Mobile.Visible = False
        '
        'T_Address
        '
        Me.T_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Address.Location = New System.Drawing.Point(1235, 88)
        Me.T_Address.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Address.Name = "T_Address"
        Me.T_Address.Size = New System.Drawing.Size(10, 34)
        Me.T_Address.TabIndex = 2018
        Me.T_Address.Visible = False
        '
        'P_Cheque
        '
        Me.P_Cheque.Controls.Add(Me.DTP_Cash_Date)
        Me.P_Cheque.Controls.Add(Me.Label4)
        Me.P_Cheque.Controls.Add(Me.CB_Bank)
        Me.P_Cheque.Controls.Add(Me.L_Cheque)
        Me.P_Cheque.Controls.Add(Me.T_ChequeNum)
        Me.P_Cheque.Controls.Add(Me.L_Bank)
        Me.P_Cheque.Location = New System.Drawing.Point(155, 370)
        Me.P_Cheque.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Cheque.Name = "P_Cheque"
        Me.P_Cheque.Size = New System.Drawing.Size(857, 90)
        Me.P_Cheque.TabIndex = 2017
        Me.P_Cheque.Visible = False
        '
        'DTP_Cash_Date
        '
        Me.DTP_Cash_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Cash_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Cash_Date.Location = New System.Drawing.Point(600, 38)
        Me.DTP_Cash_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Cash_Date.Name = "DTP_Cash_Date"
        Me.DTP_Cash_Date.Size = New System.Drawing.Size(240, 26)
        Me.DTP_Cash_Date.TabIndex = 222
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(602, 14)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 20)
        Me.Label4.TabIndex = 221
        Me.Label4.Text = "CASH DATE"
        '
        'CB_Bank
        '
        Me.CB_Bank.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Bank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Bank.ForeColor = System.Drawing.Color.Black
        Me.CB_Bank.FormattingEnabled = True
        Me.CB_Bank.Location = New System.Drawing.Point(316, 38)
        Me.CB_Bank.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Bank.Name = "CB_Bank"
        Me.CB_Bank.Size = New System.Drawing.Size(231, 28)
        Me.CB_Bank.TabIndex = 4
        '
        'L_Cheque
        '
        Me.L_Cheque.AutoSize = True
        Me.L_Cheque.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Cheque.ForeColor = System.Drawing.Color.Black
        Me.L_Cheque.Location = New System.Drawing.Point(30, 11)
        Me.L_Cheque.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Cheque.Name = "L_Cheque"
        Me.L_Cheque.Size = New System.Drawing.Size(165, 20)
        Me.L_Cheque.TabIndex = 219
        Me.L_Cheque.Text = "CHEQUE NUMBER"
        '
        'T_ChequeNum
        '
        Me.T_ChequeNum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_ChequeNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_ChequeNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_ChequeNum.ForeColor = System.Drawing.Color.Black
        Me.T_ChequeNum.Location = New System.Drawing.Point(28, 38)
        Me.T_ChequeNum.Margin = New System.Windows.Forms.Padding(4)
        Me.T_ChequeNum.Name = "T_ChequeNum"
        Me.T_ChequeNum.Size = New System.Drawing.Size(227, 26)
        Me.T_ChequeNum.TabIndex = 3
        '
        'L_Bank
        '
        Me.L_Bank.AutoSize = True
        Me.L_Bank.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Bank.ForeColor = System.Drawing.Color.Black
        Me.L_Bank.Location = New System.Drawing.Point(316, 14)
        Me.L_Bank.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Bank.Name = "L_Bank"
        Me.L_Bank.Size = New System.Drawing.Size(59, 20)
        Me.L_Bank.TabIndex = 220
        Me.L_Bank.Text = "BANK"
        '
        'T_Total_Cash
        '
        Me.T_Total_Cash.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Cash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Cash.Location = New System.Drawing.Point(16, 811)
        Me.T_Total_Cash.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Cash.Name = "T_Total_Cash"
        Me.T_Total_Cash.Size = New System.Drawing.Size(183, 26)
        Me.T_Total_Cash.TabIndex = 2025
        '
        'B_CLOSE
        '
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.B_CLOSE.FlatAppearance.BorderSize = 0
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(1094, 724)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(217, 49)
        Me.B_CLOSE.TabIndex = 2016
        Me.B_CLOSE.Text = "CLOSE PAGE"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'T_Invoice_txt
        '
        Me.T_Invoice_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Invoice_txt.Location = New System.Drawing.Point(1256, 110)
        Me.T_Invoice_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Invoice_txt.Name = "T_Invoice_txt"
        Me.T_Invoice_txt.Size = New System.Drawing.Size(10, 34)
        Me.T_Invoice_txt.TabIndex = 2015
        Me.T_Invoice_txt.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(236, 16)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 20)
        Me.Label2.TabIndex = 2014
        Me.Label2.Text = "ENTRY DATE"
        '
        'DTP_Entry_Date
        '
        Me.DTP_Entry_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Entry_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Entry_Date.Location = New System.Drawing.Point(234, 46)
        Me.DTP_Entry_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Entry_Date.Name = "DTP_Entry_Date"
        Me.DTP_Entry_Date.Size = New System.Drawing.Size(175, 26)
        Me.DTP_Entry_Date.TabIndex = 2013
        '
        'T_MOF
        '
        Me.T_MOF.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_MOF.Location = New System.Drawing.Point(1103, 107)
        Me.T_MOF.Margin = New System.Windows.Forms.Padding(4)
        Me.T_MOF.Name = "T_MOF"
        Me.T_MOF.Size = New System.Drawing.Size(31, 34)
        Me.T_MOF.TabIndex = 2012
        Me.T_MOF.Visible = False
        '
        'T_Total
        '
        Me.T_Total.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total.ForeColor = System.Drawing.Color.Black
        Me.T_Total.Location = New System.Drawing.Point(1095, 509)
        Me.T_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(216, 26)
        Me.T_Total.TabIndex = 2011
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(1094, 483)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 20)
        Me.Label17.TabIndex = 2010
        Me.Label17.Text = "TOTAL RECEIPT"
        '
        'T_Account_Before
        '
        Me.T_Account_Before.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Account_Before.Location = New System.Drawing.Point(1162, 107)
        Me.T_Account_Before.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Account_Before.Name = "T_Account_Before"
        Me.T_Account_Before.Size = New System.Drawing.Size(51, 34)
        Me.T_Account_Before.TabIndex = 2009
        Me.T_Account_Before.Visible = False
        '
        'T_Balance_After
        '
        Me.T_Balance_After.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Balance_After.Location = New System.Drawing.Point(1083, 103)
        Me.T_Balance_After.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Balance_After.Name = "T_Balance_After"
        Me.T_Balance_After.Size = New System.Drawing.Size(51, 34)
        Me.T_Balance_After.TabIndex = 2008
        Me.T_Balance_After.Visible = False
        '
        'T_Balance_Before
        '
        Me.T_Balance_Before.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Balance_Before.Location = New System.Drawing.Point(1098, 103)
        Me.T_Balance_Before.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Balance_Before.Name = "T_Balance_Before"
        Me.T_Balance_Before.Size = New System.Drawing.Size(51, 34)
        Me.T_Balance_Before.TabIndex = 2007
        Me.T_Balance_Before.Visible = False
        '
        'DG_TEMP
        '
        Me.DG_TEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_TEMP.Location = New System.Drawing.Point(1162, 89)
        Me.DG_TEMP.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_TEMP.Name = "DG_TEMP"
        Me.DG_TEMP.RowHeadersWidth = 51
        Me.DG_TEMP.Size = New System.Drawing.Size(52, 16)
        Me.DG_TEMP.TabIndex = 2006
        Me.DG_TEMP.Visible = False
        '
        'B_Add
        '
        Me.B_Add.BackColor = System.Drawing.Color.Gray
        Me.B_Add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_Add.FlatAppearance.BorderSize = 0
        Me.B_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add.ForeColor = System.Drawing.Color.White
        Me.B_Add.Location = New System.Drawing.Point(1095, 361)
        Me.B_Add.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(208, 49)
        Me.B_Add.TabIndex = 2005
        Me.B_Add.Text = "ADD"
        Me.B_Add.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(1221, 123)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 29)
        Me.Label11.TabIndex = 2004
        Me.Label11.Text = "Entry_D"
        Me.Label11.Visible = False
        '
        'T_Entry_D
        '
        Me.T_Entry_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Entry_D.Location = New System.Drawing.Point(1257, 110)
        Me.T_Entry_D.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Entry_D.Name = "T_Entry_D"
        Me.T_Entry_D.Size = New System.Drawing.Size(23, 34)
        Me.T_Entry_D.TabIndex = 2003
        Me.T_Entry_D.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(1163, 55)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(140, 29)
        Me.Label18.TabIndex = 2002
        Me.Label18.Text = "Entry_Date"
        Me.Label18.Visible = False
        '
        'T_Entry_Date
        '
        Me.T_Entry_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Entry_Date.Location = New System.Drawing.Point(1163, 97)
        Me.T_Entry_Date.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Entry_Date.Name = "T_Entry_Date"
        Me.T_Entry_Date.Size = New System.Drawing.Size(51, 34)
        Me.T_Entry_Date.TabIndex = 2001
        Me.T_Entry_Date.Visible = False
        '
        'T_Account
        '
        Me.T_Account.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Account.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Account.ForeColor = System.Drawing.Color.Black
        Me.T_Account.Location = New System.Drawing.Point(12, 46)
        Me.T_Account.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Account.Name = "T_Account"
        Me.T_Account.Size = New System.Drawing.Size(198, 26)
        Me.T_Account.TabIndex = 2000
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(567, 16)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 20)
        Me.Label10.TabIndex = 1999
        Me.Label10.Text = "ACCOUNT ID"
        '
        'T_S_ID
        '
        Me.T_S_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_S_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_S_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_S_ID.ForeColor = System.Drawing.Color.Black
        Me.T_S_ID.Location = New System.Drawing.Point(571, 46)
        Me.T_S_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_S_ID.Name = "T_S_ID"
        Me.T_S_ID.Size = New System.Drawing.Size(112, 26)
        Me.T_S_ID.TabIndex = 1998
        '
        'DG_PMT
        '
        Me.DG_PMT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_PMT.BackgroundColor = System.Drawing.Color.White
        Me.DG_PMT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_PMT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_PMT.DefaultCellStyle = DataGridViewCellStyle7
        Me.DG_PMT.Location = New System.Drawing.Point(19, 496)
        Me.DG_PMT.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_PMT.Name = "DG_PMT"
        Me.DG_PMT.RowHeadersVisible = False
        Me.DG_PMT.RowHeadersWidth = 51
        Me.DG_PMT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_PMT.Size = New System.Drawing.Size(993, 277)
        Me.DG_PMT.TabIndex = 1987
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(699, 129)
        Me.L_Warehouse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(124, 20)
        Me.L_Warehouse.TabIndex = 18686
        Me.L_Warehouse.Text = "WAREHOUSE"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(703, 153)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(351, 28)
        Me.CB_Warehouse.TabIndex = 18687
        '
        'Frm_Account_Client_Payment_Voucher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1371, 849)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.T_Total_Cheques)
        Me.Controls.Add(Me.DTP_Entry_Date)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.P_Bank_Account)
        Me.Controls.Add(Me.GB_Payment_Source)
        Me.Controls.Add(Me.CB_Print_Voucher)
        Me.Controls.Add(Me.T_Amount)
        Me.Controls.Add(Me.DG_Drop)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.RB_Cheque)
        Me.Controls.Add(Me.RB_Cash)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_NAME)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Receipt_Number)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.B_Save_Close)
        Me.Controls.Add(Me.T_Mobile)
        Me.Controls.Add(Me.T_Address)
        Me.Controls.Add(Me.P_Cheque)
        Me.Controls.Add(Me.T_Total_Cash)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.T_Invoice_txt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_MOF)
        Me.Controls.Add(Me.T_Total)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.T_Account_Before)
        Me.Controls.Add(Me.T_Balance_After)
        Me.Controls.Add(Me.T_Balance_Before)
        Me.Controls.Add(Me.DG_TEMP)
        Me.Controls.Add(Me.B_Add)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.T_Entry_D)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.T_Entry_Date)
        Me.Controls.Add(Me.T_Account)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.T_S_ID)
        Me.Controls.Add(Me.DG_PMT)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Account_Client_Payment_Voucher"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Payment Voucher"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.P_Bank_Account.ResumeLayout(False)
        Me.P_Bank_Account.PerformLayout()
        Me.GB_Payment_Source.ResumeLayout(False)
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1.ResumeLayout(False)
        Me.P1.PerformLayout()
        Me.P_Cheque.ResumeLayout(False)
        Me.P_Cheque.PerformLayout()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_PMT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T_Total_Cheques As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents L_Seconday_Currency As Label
    Friend WithEvents T_Amount_Secondary As TextBox
    Friend WithEvents L_Main_Currency As Label
    Friend WithEvents P_Bank_Account As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents CB_Account As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents T_AMOUNT_Main As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents GB_Payment_Source As GroupBox
    Friend WithEvents RB_Bank_Account As RadioButton
    Friend WithEvents RB_Cashier As RadioButton
    Friend WithEvents RB_Safe As RadioButton
    Friend WithEvents CB_Print_Voucher As CheckBox
    Friend WithEvents T_Amount As TextBox
    Friend WithEvents DG_Drop As DataGridView
    Friend WithEvents P1 As Panel
    Friend WithEvents RB_Cheque As RadioButton
    Friend WithEvents RB_Cash As RadioButton
    Friend WithEvents Label7 As Label
    Friend WithEvents T_NAME As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents T_Receipt_Number As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents B_Save_Close As Button
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents T_Mobile As TextBox
    Friend WithEvents T_Address As TextBox
    Friend WithEvents P_Cheque As Panel
    Friend WithEvents DTP_Cash_Date As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents CB_Bank As ComboBox
    Friend WithEvents L_Cheque As Label
    Friend WithEvents T_ChequeNum As TextBox
    Friend WithEvents L_Bank As Label
    Friend WithEvents T_Total_Cash As TextBox
    Friend WithEvents B_CLOSE As Button
    Friend WithEvents T_Invoice_txt As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents DTP_Entry_Date As DateTimePicker
    Friend WithEvents T_MOF As TextBox
    Friend WithEvents T_Total As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents T_Account_Before As TextBox
    Friend WithEvents T_Balance_After As TextBox
    Friend WithEvents T_Balance_Before As TextBox
    Friend WithEvents DG_TEMP As DataGridView
    Friend WithEvents B_Add As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents T_Entry_D As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents T_Entry_Date As TextBox
    Friend WithEvents T_Account As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents T_S_ID As TextBox
    Friend WithEvents DG_PMT As DataGridView
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse As ComboBox
End Class

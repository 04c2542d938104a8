<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Accounts_Client_Payment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Accounts_Client_Payment))
        Me.DG_TEMP = New System.Windows.Forms.DataGridView()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.T_Entry_D = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.T_Entry_Date = New System.Windows.Forms.TextBox()
        Me.T_Account = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_C_ID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DG_PMT = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DG_Drop = New System.Windows.Forms.DataGridView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.P1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.L_Secondary_Currency = New System.Windows.Forms.Label()
        Me.T_Secondary_Currency = New System.Windows.Forms.TextBox()
        Me.L_Main_Currency = New System.Windows.Forms.Label()
        Me.T_MAIN_CURRENCY = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_Client_NAME = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Receipt_Number = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Balance_Before = New System.Windows.Forms.TextBox()
        Me.T_Balance_After = New System.Windows.Forms.TextBox()
        Me.T_Account_Before = New System.Windows.Forms.TextBox()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.T_MOF = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DTP_Entry_Date = New System.Windows.Forms.DateTimePicker()
        Me.T_Invoice_txt = New System.Windows.Forms.TextBox()
        Me.T_Mobile = New System.Windows.Forms.TextBox()
        Me.T_Address = New System.Windows.Forms.TextBox()
        Me.P_Cheque = New System.Windows.Forms.Panel()
        Me.DTP_Cash_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CB_Bank = New System.Windows.Forms.ComboBox()
        Me.L_Cheque = New System.Windows.Forms.Label()
        Me.T_ChequeNum = New System.Windows.Forms.TextBox()
        Me.L_Bank = New System.Windows.Forms.Label()
        Me.P_Card_Ending = New System.Windows.Forms.Panel()
        Me.T_Card_Number = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.P_Credit_Cards = New System.Windows.Forms.Panel()
        Me.CB_Card_Type = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_Total_Cheques = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.T_Total_Cash = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.T_Total_Visa = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.L_Invoice_Total = New System.Windows.Forms.Label()
        Me.L_Balance = New System.Windows.Forms.Label()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.B_Save_Close = New System.Windows.Forms.Button()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.CB_Print_Voucher = New System.Windows.Forms.CheckBox()
        Me.RB_Cheque = New System.Windows.Forms.RadioButton()
        Me.RB_Credit_Card = New System.Windows.Forms.RadioButton()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.RB_Cash = New System.Windows.Forms.RadioButton()
        Me.CB_Gift = New System.Windows.Forms.CheckBox()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_PMT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1.SuspendLayout()
        Me.P_Cheque.SuspendLayout()
        Me.P_Card_Ending.SuspendLayout()
        Me.P_Credit_Cards.SuspendLayout()
        Me.SuspendLayout()
        '
        'DG_TEMP
        '
        Me.DG_TEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_TEMP.Location = New System.Drawing.Point(1125, 763)
        Me.DG_TEMP.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_TEMP.Name = "DG_TEMP"
        Me.DG_TEMP.RowHeadersWidth = 51
        Me.DG_TEMP.Size = New System.Drawing.Size(52, 30)
        Me.DG_TEMP.TabIndex = 375
        Me.DG_TEMP.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(1236, 359)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 29)
        Me.Label11.TabIndex = 373
        Me.Label11.Text = "Entry_D"
        Me.Label11.Visible = False
        '
        'T_Entry_D
        '
        Me.T_Entry_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Entry_D.Location = New System.Drawing.Point(1211, 347)
        Me.T_Entry_D.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Entry_D.Name = "T_Entry_D"
        Me.T_Entry_D.Size = New System.Drawing.Size(51, 34)
        Me.T_Entry_D.TabIndex = 372
        Me.T_Entry_D.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(1186, 752)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(140, 29)
        Me.Label18.TabIndex = 371
        Me.Label18.Text = "Entry_Date"
        Me.Label18.Visible = False
        '
        'T_Entry_Date
        '
        Me.T_Entry_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Entry_Date.Location = New System.Drawing.Point(1253, 303)
        Me.T_Entry_Date.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Entry_Date.Name = "T_Entry_Date"
        Me.T_Entry_Date.Size = New System.Drawing.Size(51, 34)
        Me.T_Entry_Date.TabIndex = 370
        Me.T_Entry_Date.Visible = False
        '
        'T_Account
        '
        Me.T_Account.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Account.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Account.ForeColor = System.Drawing.Color.Black
        Me.T_Account.Location = New System.Drawing.Point(16, 32)
        Me.T_Account.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Account.Name = "T_Account"
        Me.T_Account.Size = New System.Drawing.Size(220, 26)
        Me.T_Account.TabIndex = 368
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(439, 9)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 20)
        Me.Label10.TabIndex = 367
        Me.Label10.Text = "CLIENT ID"
        '
        'T_C_ID
        '
        Me.T_C_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_C_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_C_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_C_ID.ForeColor = System.Drawing.Color.Black
        Me.T_C_ID.Location = New System.Drawing.Point(438, 32)
        Me.T_C_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_C_ID.Name = "T_C_ID"
        Me.T_C_ID.Size = New System.Drawing.Size(126, 26)
        Me.T_C_ID.TabIndex = 366
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(24, 10)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 20)
        Me.Label3.TabIndex = 214
        Me.Label3.Text = "AMOUNT"
        '
        'DG_PMT
        '
        Me.DG_PMT.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_PMT.BackgroundColor = System.Drawing.Color.White
        Me.DG_PMT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_PMT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_PMT.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG_PMT.Location = New System.Drawing.Point(20, 343)
        Me.DG_PMT.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_PMT.Name = "DG_PMT"
        Me.DG_PMT.RowHeadersVisible = False
        Me.DG_PMT.RowHeadersWidth = 51
        Me.DG_PMT.RowTemplate.Height = 35
        Me.DG_PMT.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_PMT.Size = New System.Drawing.Size(989, 431)
        Me.DG_PMT.TabIndex = 346
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "Delete Item"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 25
        '
        'DG_Drop
        '
        Me.DG_Drop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Drop.Location = New System.Drawing.Point(1045, 763)
        Me.DG_Drop.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Drop.Name = "DG_Drop"
        Me.DG_Drop.RowHeadersWidth = 51
        Me.DG_Drop.Size = New System.Drawing.Size(52, 30)
        Me.DG_Drop.TabIndex = 364
        Me.DG_Drop.Visible = False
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
        'P1
        '
        Me.P1.Controls.Add(Me.Label4)
        Me.P1.Controls.Add(Me.L_Secondary_Currency)
        Me.P1.Controls.Add(Me.T_Secondary_Currency)
        Me.P1.Controls.Add(Me.L_Main_Currency)
        Me.P1.Controls.Add(Me.Label12)
        Me.P1.Controls.Add(Me.T_MAIN_CURRENCY)
        Me.P1.Controls.Add(Me.Label3)
        Me.P1.Location = New System.Drawing.Point(180, 135)
        Me.P1.Margin = New System.Windows.Forms.Padding(4)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(547, 89)
        Me.P1.TabIndex = 362
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(323, 10)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 20)
        Me.Label4.TabIndex = 349
        Me.Label4.Text = "AMOUNT"
        '
        'L_Secondary_Currency
        '
        Me.L_Secondary_Currency.AutoSize = True
        Me.L_Secondary_Currency.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Secondary_Currency.ForeColor = System.Drawing.Color.Black
        Me.L_Secondary_Currency.Location = New System.Drawing.Point(428, 10)
        Me.L_Secondary_Currency.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Secondary_Currency.Name = "L_Secondary_Currency"
        Me.L_Secondary_Currency.Size = New System.Drawing.Size(43, 20)
        Me.L_Secondary_Currency.TabIndex = 348
        Me.L_Secondary_Currency.Text = "LBP"
        '
        'T_Secondary_Currency
        '
        Me.T_Secondary_Currency.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Secondary_Currency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Secondary_Currency.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Secondary_Currency.ForeColor = System.Drawing.Color.Black
        Me.T_Secondary_Currency.Location = New System.Drawing.Point(316, 36)
        Me.T_Secondary_Currency.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Secondary_Currency.Name = "T_Secondary_Currency"
        Me.T_Secondary_Currency.Size = New System.Drawing.Size(214, 26)
        Me.T_Secondary_Currency.TabIndex = 347
        '
        'L_Main_Currency
        '
        Me.L_Main_Currency.AutoSize = True
        Me.L_Main_Currency.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Main_Currency.ForeColor = System.Drawing.Color.Black
        Me.L_Main_Currency.Location = New System.Drawing.Point(124, 10)
        Me.L_Main_Currency.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Main_Currency.Name = "L_Main_Currency"
        Me.L_Main_Currency.Size = New System.Drawing.Size(46, 20)
        Me.L_Main_Currency.TabIndex = 346
        Me.L_Main_Currency.Text = "USD"
        '
        'T_MAIN_CURRENCY
        '
        Me.T_MAIN_CURRENCY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_MAIN_CURRENCY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_MAIN_CURRENCY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_MAIN_CURRENCY.ForeColor = System.Drawing.Color.Black
        Me.T_MAIN_CURRENCY.Location = New System.Drawing.Point(24, 36)
        Me.T_MAIN_CURRENCY.Margin = New System.Windows.Forms.Padding(4)
        Me.T_MAIN_CURRENCY.Name = "T_MAIN_CURRENCY"
        Me.T_MAIN_CURRENCY.Size = New System.Drawing.Size(231, 26)
        Me.T_MAIN_CURRENCY.TabIndex = 258
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(599, 9)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 20)
        Me.Label7.TabIndex = 357
        Me.Label7.Text = "NAME"
        '
        'T_Client_NAME
        '
        Me.T_Client_NAME.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Client_NAME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Client_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client_NAME.ForeColor = System.Drawing.Color.Black
        Me.T_Client_NAME.Location = New System.Drawing.Point(599, 32)
        Me.T_Client_NAME.Margin = New System.Windows.Forms.Padding(5)
        Me.T_Client_NAME.Name = "T_Client_NAME"
        Me.T_Client_NAME.Size = New System.Drawing.Size(395, 26)
        Me.T_Client_NAME.TabIndex = 356
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(267, 9)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 20)
        Me.Label6.TabIndex = 355
        Me.Label6.Text = "RECEIPT #"
        '
        'T_Receipt_Number
        '
        Me.T_Receipt_Number.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Receipt_Number.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Receipt_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Receipt_Number.ForeColor = System.Drawing.Color.Black
        Me.T_Receipt_Number.Location = New System.Drawing.Point(268, 32)
        Me.T_Receipt_Number.Margin = New System.Windows.Forms.Padding(5)
        Me.T_Receipt_Number.Name = "T_Receipt_Number"
        Me.T_Receipt_Number.Size = New System.Drawing.Size(135, 26)
        Me.T_Receipt_Number.TabIndex = 354
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 20)
        Me.Label1.TabIndex = 351
        Me.Label1.Text = "ACCOUNT BALANCE"
        '
        'T_Balance_Before
        '
        Me.T_Balance_Before.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Balance_Before.Location = New System.Drawing.Point(1113, 180)
        Me.T_Balance_Before.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Balance_Before.Name = "T_Balance_Before"
        Me.T_Balance_Before.Size = New System.Drawing.Size(51, 34)
        Me.T_Balance_Before.TabIndex = 381
        Me.T_Balance_Before.Visible = False
        '
        'T_Balance_After
        '
        Me.T_Balance_After.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Balance_After.Location = New System.Drawing.Point(1232, 135)
        Me.T_Balance_After.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Balance_After.Name = "T_Balance_After"
        Me.T_Balance_After.Size = New System.Drawing.Size(51, 34)
        Me.T_Balance_After.TabIndex = 382
        Me.T_Balance_After.Visible = False
        '
        'T_Account_Before
        '
        Me.T_Account_Before.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Account_Before.Location = New System.Drawing.Point(1113, 137)
        Me.T_Account_Before.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Account_Before.Name = "T_Account_Before"
        Me.T_Account_Before.Size = New System.Drawing.Size(51, 34)
        Me.T_Account_Before.TabIndex = 383
        Me.T_Account_Before.Visible = False
        '
        'T_Total
        '
        Me.T_Total.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total.ForeColor = System.Drawing.Color.Black
        Me.T_Total.Location = New System.Drawing.Point(1102, 561)
        Me.T_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(224, 26)
        Me.T_Total.TabIndex = 509
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(1101, 531)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(149, 20)
        Me.Label17.TabIndex = 508
        Me.Label17.Text = "TOTAL AMOUNT"
        '
        'T_MOF
        '
        Me.T_MOF.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_MOF.Location = New System.Drawing.Point(1141, 830)
        Me.T_MOF.Margin = New System.Windows.Forms.Padding(4)
        Me.T_MOF.Name = "T_MOF"
        Me.T_MOF.Size = New System.Drawing.Size(31, 34)
        Me.T_MOF.TabIndex = 522
        Me.T_MOF.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(1099, 4)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 20)
        Me.Label2.TabIndex = 524
        Me.Label2.Text = "ENTRY DATE"
        '
        'DTP_Entry_Date
        '
        Me.DTP_Entry_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Entry_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Entry_Date.Location = New System.Drawing.Point(1095, 32)
        Me.DTP_Entry_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Entry_Date.Name = "DTP_Entry_Date"
        Me.DTP_Entry_Date.Size = New System.Drawing.Size(197, 26)
        Me.DTP_Entry_Date.TabIndex = 523
        '
        'T_Invoice_txt
        '
        Me.T_Invoice_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Invoice_txt.Location = New System.Drawing.Point(1180, 837)
        Me.T_Invoice_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Invoice_txt.Name = "T_Invoice_txt"
        Me.T_Invoice_txt.Size = New System.Drawing.Size(31, 34)
        Me.T_Invoice_txt.TabIndex = 525
        Me.T_Invoice_txt.Visible = False
        '
        'T_Mobile
        '
        Me.T_Mobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Mobile.Location = New System.Drawing.Point(1180, 817)
        Me.T_Mobile.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Mobile.Name = "T_Mobile"
        Me.T_Mobile.Size = New System.Drawing.Size(31, 34)
        Me.T_Mobile.TabIndex = 529
        Me.T_Mobile.Visible = False
        '
        'T_Address
        '
        Me.T_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Address.Location = New System.Drawing.Point(1133, 775)
        Me.T_Address.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Address.Name = "T_Address"
        Me.T_Address.Size = New System.Drawing.Size(31, 34)
        Me.T_Address.TabIndex = 528
        Me.T_Address.Visible = False
        '
        'P_Cheque
        '
        Me.P_Cheque.Controls.Add(Me.DTP_Cash_Date)
        Me.P_Cheque.Controls.Add(Me.Label8)
        Me.P_Cheque.Controls.Add(Me.CB_Bank)
        Me.P_Cheque.Controls.Add(Me.L_Cheque)
        Me.P_Cheque.Controls.Add(Me.T_ChequeNum)
        Me.P_Cheque.Controls.Add(Me.L_Bank)
        Me.P_Cheque.Location = New System.Drawing.Point(180, 231)
        Me.P_Cheque.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Cheque.Name = "P_Cheque"
        Me.P_Cheque.Size = New System.Drawing.Size(829, 90)
        Me.P_Cheque.TabIndex = 562
        Me.P_Cheque.Visible = False
        '
        'DTP_Cash_Date
        '
        Me.DTP_Cash_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Cash_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Cash_Date.Location = New System.Drawing.Point(583, 36)
        Me.DTP_Cash_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Cash_Date.Name = "DTP_Cash_Date"
        Me.DTP_Cash_Date.Size = New System.Drawing.Size(231, 26)
        Me.DTP_Cash_Date.TabIndex = 222
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(579, 14)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 20)
        Me.Label8.TabIndex = 221
        Me.Label8.Text = "CASH DATE"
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
        Me.CB_Bank.Size = New System.Drawing.Size(214, 28)
        Me.CB_Bank.TabIndex = 4
        '
        'L_Cheque
        '
        Me.L_Cheque.AutoSize = True
        Me.L_Cheque.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Cheque.ForeColor = System.Drawing.Color.Black
        Me.L_Cheque.Location = New System.Drawing.Point(23, 14)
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
        Me.L_Bank.Location = New System.Drawing.Point(311, 14)
        Me.L_Bank.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Bank.Name = "L_Bank"
        Me.L_Bank.Size = New System.Drawing.Size(59, 20)
        Me.L_Bank.TabIndex = 220
        Me.L_Bank.Text = "BANK"
        '
        'P_Card_Ending
        '
        Me.P_Card_Ending.Controls.Add(Me.T_Card_Number)
        Me.P_Card_Ending.Controls.Add(Me.Label14)
        Me.P_Card_Ending.Controls.Add(Me.Label15)
        Me.P_Card_Ending.Location = New System.Drawing.Point(1086, 134)
        Me.P_Card_Ending.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Card_Ending.Name = "P_Card_Ending"
        Me.P_Card_Ending.Size = New System.Drawing.Size(240, 89)
        Me.P_Card_Ending.TabIndex = 1981
        Me.P_Card_Ending.Visible = False
        '
        'T_Card_Number
        '
        Me.T_Card_Number.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Card_Number.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Card_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Card_Number.ForeColor = System.Drawing.Color.Black
        Me.T_Card_Number.Location = New System.Drawing.Point(10, 37)
        Me.T_Card_Number.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Card_Number.Name = "T_Card_Number"
        Me.T_Card_Number.Size = New System.Drawing.Size(208, 26)
        Me.T_Card_Number.TabIndex = 349
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(6, 11)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(199, 20)
        Me.Label14.TabIndex = 348
        Me.Label14.Text = "CARD ENDING DIGITS"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(484, -52)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(105, 29)
        Me.Label15.TabIndex = 345
        Me.Label15.Text = "Account"
        Me.Label15.Visible = False
        '
        'P_Credit_Cards
        '
        Me.P_Credit_Cards.Controls.Add(Me.CB_Card_Type)
        Me.P_Credit_Cards.Controls.Add(Me.Label9)
        Me.P_Credit_Cards.Controls.Add(Me.Label13)
        Me.P_Credit_Cards.Location = New System.Drawing.Point(735, 134)
        Me.P_Credit_Cards.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Credit_Cards.Name = "P_Credit_Cards"
        Me.P_Credit_Cards.Size = New System.Drawing.Size(274, 89)
        Me.P_Credit_Cards.TabIndex = 1980
        '
        'CB_Card_Type
        '
        Me.CB_Card_Type.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Card_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Card_Type.ForeColor = System.Drawing.Color.Black
        Me.CB_Card_Type.FormattingEnabled = True
        Me.CB_Card_Type.Location = New System.Drawing.Point(28, 34)
        Me.CB_Card_Type.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Card_Type.Name = "CB_Card_Type"
        Me.CB_Card_Type.Size = New System.Drawing.Size(231, 28)
        Me.CB_Card_Type.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(24, 10)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 20)
        Me.Label9.TabIndex = 348
        Me.Label9.Text = "CARD TYPE"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(484, -52)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 29)
        Me.Label13.TabIndex = 345
        Me.Label13.Text = "Account"
        Me.Label13.Visible = False
        '
        'T_Total_Cheques
        '
        Me.T_Total_Cheques.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Cheques.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Cheques.Enabled = False
        Me.T_Total_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Cheques.Location = New System.Drawing.Point(268, 825)
        Me.T_Total_Cheques.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Cheques.Name = "T_Total_Cheques"
        Me.T_Total_Cheques.Size = New System.Drawing.Size(216, 30)
        Me.T_Total_Cheques.TabIndex = 1987
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(263, 796)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(156, 20)
        Me.Label16.TabIndex = 1986
        Me.Label16.Text = "TOTAL CHEQUES"
        '
        'T_Total_Cash
        '
        Me.T_Total_Cash.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Cash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Cash.Enabled = False
        Me.T_Total_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Cash.Location = New System.Drawing.Point(20, 825)
        Me.T_Total_Cash.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Cash.Name = "T_Total_Cash"
        Me.T_Total_Cash.Size = New System.Drawing.Size(216, 30)
        Me.T_Total_Cash.TabIndex = 1985
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(15, 796)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 20)
        Me.Label19.TabIndex = 1984
        Me.Label19.Text = "TOTAL CASH"
        '
        'T_Total_Visa
        '
        Me.T_Total_Visa.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Visa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Visa.Enabled = False
        Me.T_Total_Visa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Visa.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Visa.Location = New System.Drawing.Point(523, 825)
        Me.T_Total_Visa.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Visa.Name = "T_Total_Visa"
        Me.T_Total_Visa.Size = New System.Drawing.Size(216, 30)
        Me.T_Total_Visa.TabIndex = 1989
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(520, 796)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(113, 20)
        Me.Label20.TabIndex = 1988
        Me.Label20.Text = "TOTAL VISA"
        '
        'L_Invoice_Total
        '
        Me.L_Invoice_Total.AutoSize = True
        Me.L_Invoice_Total.BackColor = System.Drawing.Color.White
        Me.L_Invoice_Total.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Invoice_Total.ForeColor = System.Drawing.Color.Gray
        Me.L_Invoice_Total.Location = New System.Drawing.Point(267, 82)
        Me.L_Invoice_Total.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Invoice_Total.Name = "L_Invoice_Total"
        Me.L_Invoice_Total.Size = New System.Drawing.Size(123, 20)
        Me.L_Invoice_Total.TabIndex = 1990
        Me.L_Invoice_Total.Text = "Invoice Total:"
        Me.L_Invoice_Total.Visible = False
        '
        'L_Balance
        '
        Me.L_Balance.AutoSize = True
        Me.L_Balance.BackColor = System.Drawing.Color.White
        Me.L_Balance.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Balance.ForeColor = System.Drawing.Color.Gray
        Me.L_Balance.Location = New System.Drawing.Point(16, 82)
        Me.L_Balance.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Balance.Name = "L_Balance"
        Me.L_Balance.Size = New System.Drawing.Size(82, 20)
        Me.L_Balance.TabIndex = 1991
        Me.L_Balance.Text = "Balance:"
        Me.L_Balance.Visible = False
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(1098, 240)
        Me.L_Warehouse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(124, 20)
        Me.L_Warehouse.TabIndex = 18688
        Me.L_Warehouse.Text = "WAREHOUSE"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(1095, 264)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(208, 33)
        Me.CB_Warehouse.TabIndex = 18689
        '
        'B_Save_Close
        '
        Me.B_Save_Close.BackColor = System.Drawing.Color.Gray
        Me.B_Save_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save_Close.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B_Save_Close.FlatAppearance.BorderSize = 0
        Me.B_Save_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save_Close.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save_Close.ForeColor = System.Drawing.Color.White
        Me.B_Save_Close.Location = New System.Drawing.Point(1102, 605)
        Me.B_Save_Close.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save_Close.Name = "B_Save_Close"
        Me.B_Save_Close.Size = New System.Drawing.Size(224, 64)
        Me.B_Save_Close.TabIndex = 1983
        Me.B_Save_Close.Text = "SAVE && PRINT"
        Me.B_Save_Close.UseVisualStyleBackColor = False
        '
        'B_Add
        '
        Me.B_Add.BackColor = System.Drawing.Color.Gray
        Me.B_Add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B_Add.FlatAppearance.BorderSize = 0
        Me.B_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add.ForeColor = System.Drawing.Color.White
        Me.B_Add.Location = New System.Drawing.Point(1098, 345)
        Me.B_Add.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(228, 64)
        Me.B_Add.TabIndex = 1982
        Me.B_Add.Text = "ADD"
        Me.B_Add.UseVisualStyleBackColor = False
        '
        'CB_Print_Voucher
        '
        Me.CB_Print_Voucher.BackColor = System.Drawing.Color.Gray
        Me.CB_Print_Voucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Print_Voucher.Checked = True
        Me.CB_Print_Voucher.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Print_Voucher.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Print_Voucher.ForeColor = System.Drawing.Color.White
        Me.CB_Print_Voucher.Location = New System.Drawing.Point(1102, 419)
        Me.CB_Print_Voucher.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CB_Print_Voucher.Name = "CB_Print_Voucher"
        Me.CB_Print_Voucher.Size = New System.Drawing.Size(224, 40)
        Me.CB_Print_Voucher.TabIndex = 1979
        Me.CB_Print_Voucher.Text = "PRINT VOUCHER"
        Me.CB_Print_Voucher.UseVisualStyleBackColor = False
        '
        'RB_Cheque
        '
        Me.RB_Cheque.BackColor = System.Drawing.Color.Gray
        Me.RB_Cheque.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Cheque.Font = New System.Drawing.Font("Gotham Bold", 9.2!)
        Me.RB_Cheque.ForeColor = System.Drawing.Color.White
        Me.RB_Cheque.Location = New System.Drawing.Point(10, 267)
        Me.RB_Cheque.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Cheque.Name = "RB_Cheque"
        Me.RB_Cheque.Size = New System.Drawing.Size(162, 41)
        Me.RB_Cheque.TabIndex = 561
        Me.RB_Cheque.TabStop = True
        Me.RB_Cheque.Text = "CHEQUE"
        Me.RB_Cheque.UseVisualStyleBackColor = False
        '
        'RB_Credit_Card
        '
        Me.RB_Credit_Card.BackColor = System.Drawing.Color.Gray
        Me.RB_Credit_Card.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Credit_Card.Font = New System.Drawing.Font("Gotham Bold", 9.2!)
        Me.RB_Credit_Card.ForeColor = System.Drawing.Color.White
        Me.RB_Credit_Card.Location = New System.Drawing.Point(10, 197)
        Me.RB_Credit_Card.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Credit_Card.Name = "RB_Credit_Card"
        Me.RB_Credit_Card.Size = New System.Drawing.Size(162, 41)
        Me.RB_Credit_Card.TabIndex = 530
        Me.RB_Credit_Card.TabStop = True
        Me.RB_Credit_Card.Text = "CREDIT CARD"
        Me.RB_Credit_Card.UseVisualStyleBackColor = False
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
        Me.B_CLOSE.Location = New System.Drawing.Point(1110, 796)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(216, 64)
        Me.B_CLOSE.TabIndex = 526
        Me.B_CLOSE.Text = "CLOSE"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'RB_Cash
        '
        Me.RB_Cash.BackColor = System.Drawing.Color.Gray
        Me.RB_Cash.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Cash.Font = New System.Drawing.Font("Gotham Bold", 9.2!)
        Me.RB_Cash.ForeColor = System.Drawing.Color.White
        Me.RB_Cash.Location = New System.Drawing.Point(10, 136)
        Me.RB_Cash.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Cash.Name = "RB_Cash"
        Me.RB_Cash.Size = New System.Drawing.Size(162, 41)
        Me.RB_Cash.TabIndex = 358
        Me.RB_Cash.TabStop = True
        Me.RB_Cash.Text = "CASH"
        Me.RB_Cash.UseVisualStyleBackColor = False
        '
        'CB_Gift
        '
        Me.CB_Gift.BackColor = System.Drawing.Color.Gray
        Me.CB_Gift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Gift.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Gift.ForeColor = System.Drawing.Color.White
        Me.CB_Gift.Location = New System.Drawing.Point(1102, 474)
        Me.CB_Gift.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CB_Gift.Name = "CB_Gift"
        Me.CB_Gift.Size = New System.Drawing.Size(224, 40)
        Me.CB_Gift.TabIndex = 18690
        Me.CB_Gift.Text = "GIFT VOUCHER"
        Me.CB_Gift.UseVisualStyleBackColor = False
        '
        'Frm_Accounts_Client_Payment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1565, 905)
        Me.Controls.Add(Me.CB_Gift)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.L_Balance)
        Me.Controls.Add(Me.L_Invoice_Total)
        Me.Controls.Add(Me.T_Total_Visa)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.T_Total_Cheques)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.T_Total_Cash)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.B_Save_Close)
        Me.Controls.Add(Me.B_Add)
        Me.Controls.Add(Me.P_Card_Ending)
        Me.Controls.Add(Me.P_Credit_Cards)
        Me.Controls.Add(Me.CB_Print_Voucher)
        Me.Controls.Add(Me.P_Cheque)
        Me.Controls.Add(Me.RB_Cheque)
        Me.Controls.Add(Me.RB_Credit_Card)
        Me.Controls.Add(Me.T_Mobile)
        Me.Controls.Add(Me.T_Address)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.T_Invoice_txt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DTP_Entry_Date)
        Me.Controls.Add(Me.T_MOF)
        Me.Controls.Add(Me.T_Total)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.T_Account_Before)
        Me.Controls.Add(Me.T_Balance_After)
        Me.Controls.Add(Me.T_Balance_Before)
        Me.Controls.Add(Me.DG_TEMP)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.T_Entry_D)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.T_Entry_Date)
        Me.Controls.Add(Me.T_Account)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.T_C_ID)
        Me.Controls.Add(Me.DG_PMT)
        Me.Controls.Add(Me.DG_Drop)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.RB_Cash)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Client_NAME)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Receipt_Number)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Accounts_Client_Payment"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Accounts -> Payment"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_PMT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1.ResumeLayout(False)
        Me.P1.PerformLayout()
        Me.P_Cheque.ResumeLayout(False)
        Me.P_Cheque.PerformLayout()
        Me.P_Card_Ending.ResumeLayout(False)
        Me.P_Card_Ending.PerformLayout()
        Me.P_Credit_Cards.ResumeLayout(False)
        Me.P_Credit_Cards.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG_TEMP As Windows.Forms.DataGridView
    Friend WithEvents Label11 As Windows.Forms.Label
    Friend WithEvents T_Entry_D As Windows.Forms.TextBox
    Friend WithEvents Label18 As Windows.Forms.Label
    Friend WithEvents T_Entry_Date As Windows.Forms.TextBox
    Friend WithEvents T_Account As Windows.Forms.TextBox
    Friend WithEvents Label10 As Windows.Forms.Label
    Friend WithEvents T_C_ID As Windows.Forms.TextBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents DG_PMT As Windows.Forms.DataGridView
    Friend WithEvents DG_Drop As Windows.Forms.DataGridView
    Friend WithEvents Label12 As Windows.Forms.Label
    Friend WithEvents P1 As Windows.Forms.Panel
    Friend WithEvents T_MAIN_CURRENCY As Windows.Forms.TextBox
    Friend WithEvents RB_Cash As Windows.Forms.RadioButton
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents T_Client_NAME As Windows.Forms.TextBox
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents T_Receipt_Number As Windows.Forms.TextBox
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents T_Balance_Before As Windows.Forms.TextBox
    Friend WithEvents T_Balance_After As Windows.Forms.TextBox
    Friend WithEvents T_Account_Before As Windows.Forms.TextBox
    Friend WithEvents T_Total As Windows.Forms.TextBox
    Friend WithEvents Label17 As Windows.Forms.Label
    Friend WithEvents T_MOF As Windows.Forms.TextBox
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents DTP_Entry_Date As Windows.Forms.DateTimePicker
    Friend WithEvents T_Invoice_txt As Windows.Forms.TextBox
    Friend WithEvents B_CLOSE As Windows.Forms.Button
    Friend WithEvents T_Mobile As Windows.Forms.TextBox
    Friend WithEvents T_Address As Windows.Forms.TextBox
    Friend WithEvents RB_Credit_Card As Windows.Forms.RadioButton
    Friend WithEvents Column1 As Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents L_Secondary_Currency As Windows.Forms.Label
    Friend WithEvents T_Secondary_Currency As Windows.Forms.TextBox
    Friend WithEvents P_Cheque As Windows.Forms.Panel
    Friend WithEvents DTP_Cash_Date As Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As Windows.Forms.Label
    Friend WithEvents CB_Bank As Windows.Forms.ComboBox
    Friend WithEvents L_Cheque As Windows.Forms.Label
    Friend WithEvents T_ChequeNum As Windows.Forms.TextBox
    Friend WithEvents L_Bank As Windows.Forms.Label
    Friend WithEvents RB_Cheque As Windows.Forms.RadioButton
    Friend WithEvents CB_Print_Voucher As Windows.Forms.CheckBox
    Friend WithEvents P_Card_Ending As Windows.Forms.Panel
    Friend WithEvents T_Card_Number As Windows.Forms.TextBox
    Friend WithEvents Label14 As Windows.Forms.Label
    Friend WithEvents Label15 As Windows.Forms.Label
    Friend WithEvents P_Credit_Cards As Windows.Forms.Panel
    Friend WithEvents CB_Card_Type As Windows.Forms.ComboBox
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents Label13 As Windows.Forms.Label
    Friend WithEvents B_Add As Windows.Forms.Button
    Friend WithEvents B_Save_Close As Windows.Forms.Button
    Friend WithEvents T_Total_Cheques As Windows.Forms.TextBox
    Friend WithEvents Label16 As Windows.Forms.Label
    Friend WithEvents T_Total_Cash As Windows.Forms.TextBox
    Friend WithEvents Label19 As Windows.Forms.Label
    Friend WithEvents T_Total_Visa As Windows.Forms.TextBox
    Friend WithEvents Label20 As Windows.Forms.Label
    Friend WithEvents L_Invoice_Total As Windows.Forms.Label
    Friend WithEvents L_Balance As Windows.Forms.Label
    Friend WithEvents L_Warehouse As Windows.Forms.Label
    Friend WithEvents CB_Warehouse As Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents L_Main_Currency As System.Windows.Forms.Label
    Friend WithEvents CB_Gift As System.Windows.Forms.CheckBox
End Class

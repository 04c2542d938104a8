<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Expenses_New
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Expenses_New))
        Me.DTP_Expense_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GB_Amounts = New System.Windows.Forms.GroupBox()
        Me.L_Main = New System.Windows.Forms.Label()
        Me.L_Secondary = New System.Windows.Forms.Label()
        Me.T_AMOUNT_LBP = New System.Windows.Forms.TextBox()
        Me.T_AMOUNT_USD = New System.Windows.Forms.TextBox()
        Me.CB_Expense_Type = New System.Windows.Forms.ComboBox()
        Me.L_Expense_Type = New System.Windows.Forms.Label()
        Me.DG_DROP = New System.Windows.Forms.DataGridView()
        Me.T_S_ID = New System.Windows.Forms.TextBox()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.T_Account = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_E_ID = New System.Windows.Forms.TextBox()
        Me.T_Entry_Date_Time = New System.Windows.Forms.TextBox()
        Me.T_Balance_Before = New System.Windows.Forms.TextBox()
        Me.T_Balance_After = New System.Windows.Forms.TextBox()
        Me.T_Account_Gold = New System.Windows.Forms.TextBox()
        Me.CB_Settle_Payment = New System.Windows.Forms.CheckBox()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BP_Load_Client = New System.Windows.Forms.Button()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.GB_Amounts.SuspendLayout()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DTP_Expense_Date
        '
        Me.DTP_Expense_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Expense_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Expense_Date.Location = New System.Drawing.Point(564, 29)
        Me.DTP_Expense_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Expense_Date.Name = "DTP_Expense_Date"
        Me.DTP_Expense_Date.Size = New System.Drawing.Size(175, 27)
        Me.DTP_Expense_Date.TabIndex = 299
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(-144, 193)
        Me.Label10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 29)
        Me.Label10.TabIndex = 302
        Me.Label10.Text = "Entry Date"
        '
        'T_Remarks
        '
        Me.T_Remarks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Remarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Remarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Remarks.ForeColor = System.Drawing.Color.Black
        Me.T_Remarks.Location = New System.Drawing.Point(41, 267)
        Me.T_Remarks.Margin = New System.Windows.Forms.Padding(5)
        Me.T_Remarks.Multiline = True
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Size = New System.Drawing.Size(989, 101)
        Me.T_Remarks.TabIndex = 300
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(-144, 391)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 29)
        Me.Label1.TabIndex = 301
        Me.Label1.Text = "Remarks"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(560, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 20)
        Me.Label2.TabIndex = 306
        Me.Label2.Text = "ENTRY DATE"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(41, 242)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 20)
        Me.Label3.TabIndex = 305
        Me.Label3.Text = "REMARKS"
        '
        'GB_Amounts
        '
        Me.GB_Amounts.Controls.Add(Me.L_Main)
        Me.GB_Amounts.Controls.Add(Me.L_Secondary)
        Me.GB_Amounts.Controls.Add(Me.T_AMOUNT_LBP)
        Me.GB_Amounts.Controls.Add(Me.T_AMOUNT_USD)
        Me.GB_Amounts.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Amounts.ForeColor = System.Drawing.Color.Black
        Me.GB_Amounts.Location = New System.Drawing.Point(564, 82)
        Me.GB_Amounts.Margin = New System.Windows.Forms.Padding(4)
        Me.GB_Amounts.Name = "GB_Amounts"
        Me.GB_Amounts.Padding = New System.Windows.Forms.Padding(4)
        Me.GB_Amounts.Size = New System.Drawing.Size(388, 148)
        Me.GB_Amounts.TabIndex = 307
        Me.GB_Amounts.TabStop = False
        Me.GB_Amounts.Text = "EXPENSE AMOUNT"
        '
        'L_Main
        '
        Me.L_Main.AutoSize = True
        Me.L_Main.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Main.ForeColor = System.Drawing.Color.Black
        Me.L_Main.Location = New System.Drawing.Point(88, 44)
        Me.L_Main.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Main.Name = "L_Main"
        Me.L_Main.Size = New System.Drawing.Size(46, 20)
        Me.L_Main.TabIndex = 54
        Me.L_Main.Text = "USD"
        '
        'L_Secondary
        '
        Me.L_Secondary.AutoSize = True
        Me.L_Secondary.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Secondary.ForeColor = System.Drawing.Color.Black
        Me.L_Secondary.Location = New System.Drawing.Point(88, 98)
        Me.L_Secondary.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Secondary.Name = "L_Secondary"
        Me.L_Secondary.Size = New System.Drawing.Size(43, 20)
        Me.L_Secondary.TabIndex = 53
        Me.L_Secondary.Text = "LBP"
        '
        'T_AMOUNT_LBP
        '
        Me.T_AMOUNT_LBP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_AMOUNT_LBP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_AMOUNT_LBP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_AMOUNT_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_AMOUNT_LBP.Location = New System.Drawing.Point(149, 97)
        Me.T_AMOUNT_LBP.Margin = New System.Windows.Forms.Padding(4)
        Me.T_AMOUNT_LBP.Name = "T_AMOUNT_LBP"
        Me.T_AMOUNT_LBP.Size = New System.Drawing.Size(209, 27)
        Me.T_AMOUNT_LBP.TabIndex = 9
        '
        'T_AMOUNT_USD
        '
        Me.T_AMOUNT_USD.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_AMOUNT_USD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_AMOUNT_USD.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_AMOUNT_USD.ForeColor = System.Drawing.Color.Black
        Me.T_AMOUNT_USD.Location = New System.Drawing.Point(149, 41)
        Me.T_AMOUNT_USD.Margin = New System.Windows.Forms.Padding(4)
        Me.T_AMOUNT_USD.Name = "T_AMOUNT_USD"
        Me.T_AMOUNT_USD.Size = New System.Drawing.Size(209, 27)
        Me.T_AMOUNT_USD.TabIndex = 8
        '
        'CB_Expense_Type
        '
        Me.CB_Expense_Type.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Expense_Type.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Expense_Type.ForeColor = System.Drawing.Color.Black
        Me.CB_Expense_Type.FormattingEnabled = True
        Me.CB_Expense_Type.Location = New System.Drawing.Point(41, 194)
        Me.CB_Expense_Type.Margin = New System.Windows.Forms.Padding(5)
        Me.CB_Expense_Type.Name = "CB_Expense_Type"
        Me.CB_Expense_Type.Size = New System.Drawing.Size(237, 27)
        Me.CB_Expense_Type.TabIndex = 308
        '
        'L_Expense_Type
        '
        Me.L_Expense_Type.AutoSize = True
        Me.L_Expense_Type.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Expense_Type.ForeColor = System.Drawing.Color.Black
        Me.L_Expense_Type.Location = New System.Drawing.Point(41, 168)
        Me.L_Expense_Type.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L_Expense_Type.Name = "L_Expense_Type"
        Me.L_Expense_Type.Size = New System.Drawing.Size(139, 20)
        Me.L_Expense_Type.TabIndex = 309
        Me.L_Expense_Type.Text = "EXPENSE TYPE"
        '
        'DG_DROP
        '
        Me.DG_DROP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_DROP.Location = New System.Drawing.Point(304, 135)
        Me.DG_DROP.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_DROP.Name = "DG_DROP"
        Me.DG_DROP.RowHeadersWidth = 51
        Me.DG_DROP.Size = New System.Drawing.Size(63, 37)
        Me.DG_DROP.TabIndex = 310
        Me.DG_DROP.Visible = False
        '
        'T_S_ID
        '
        Me.T_S_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_S_ID.Location = New System.Drawing.Point(113, 135)
        Me.T_S_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_S_ID.Name = "T_S_ID"
        Me.T_S_ID.Size = New System.Drawing.Size(31, 34)
        Me.T_S_ID.TabIndex = 1866
        Me.T_S_ID.Visible = False
        '
        'T_Name
        '
        Me.T_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Name.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Name.Location = New System.Drawing.Point(41, 99)
        Me.T_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.ReadOnly = True
        Me.T_Name.Size = New System.Drawing.Size(401, 28)
        Me.T_Name.TabIndex = 1864
        Me.T_Name.Text = "SELECT ACCOUNT"
        Me.T_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Account
        '
        Me.T_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Account.Location = New System.Drawing.Point(153, 135)
        Me.T_Account.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Account.Name = "T_Account"
        Me.T_Account.Size = New System.Drawing.Size(141, 34)
        Me.T_Account.TabIndex = 1867
        Me.T_Account.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(41, 7)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 20)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "EXPENSE #"
        '
        'T_E_ID
        '
        Me.T_E_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_E_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_E_ID.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.T_E_ID.ForeColor = System.Drawing.Color.Black
        Me.T_E_ID.Location = New System.Drawing.Point(41, 32)
        Me.T_E_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_E_ID.Name = "T_E_ID"
        Me.T_E_ID.Size = New System.Drawing.Size(120, 27)
        Me.T_E_ID.TabIndex = 55
        '
        'T_Entry_Date_Time
        '
        Me.T_Entry_Date_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Entry_Date_Time.Location = New System.Drawing.Point(411, 137)
        Me.T_Entry_Date_Time.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Entry_Date_Time.Name = "T_Entry_Date_Time"
        Me.T_Entry_Date_Time.Size = New System.Drawing.Size(31, 34)
        Me.T_Entry_Date_Time.TabIndex = 1868
        Me.T_Entry_Date_Time.Visible = False
        '
        'T_Balance_Before
        '
        Me.T_Balance_Before.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Balance_Before.Location = New System.Drawing.Point(41, 135)
        Me.T_Balance_Before.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Balance_Before.Name = "T_Balance_Before"
        Me.T_Balance_Before.Size = New System.Drawing.Size(31, 34)
        Me.T_Balance_Before.TabIndex = 1869
        Me.T_Balance_Before.Visible = False
        '
        'T_Balance_After
        '
        Me.T_Balance_After.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Balance_After.Location = New System.Drawing.Point(451, 137)
        Me.T_Balance_After.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Balance_After.Name = "T_Balance_After"
        Me.T_Balance_After.Size = New System.Drawing.Size(31, 34)
        Me.T_Balance_After.TabIndex = 1870
        Me.T_Balance_After.Visible = False
        '
        'T_Account_Gold
        '
        Me.T_Account_Gold.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Account_Gold.Location = New System.Drawing.Point(624, 441)
        Me.T_Account_Gold.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Account_Gold.Name = "T_Account_Gold"
        Me.T_Account_Gold.Size = New System.Drawing.Size(141, 34)
        Me.T_Account_Gold.TabIndex = 1873
        Me.T_Account_Gold.Visible = False
        '
        'CB_Settle_Payment
        '
        Me.CB_Settle_Payment.BackColor = System.Drawing.Color.Gray
        Me.CB_Settle_Payment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Settle_Payment.Checked = True
        Me.CB_Settle_Payment.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Settle_Payment.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Settle_Payment.ForeColor = System.Drawing.Color.White
        Me.CB_Settle_Payment.Location = New System.Drawing.Point(440, 401)
        Me.CB_Settle_Payment.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Settle_Payment.Name = "CB_Settle_Payment"
        Me.CB_Settle_Payment.Size = New System.Drawing.Size(220, 29)
        Me.CB_Settle_Payment.TabIndex = 1875
        Me.CB_Settle_Payment.Text = "SETTLE PAYMENT"
        Me.CB_Settle_Payment.UseVisualStyleBackColor = False
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(359, 357)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(36, 52)
        Me.DG_Temp.TabIndex = 1876
        Me.DG_Temp.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(810, 441)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(220, 54)
        Me.Button4.TabIndex = 2024
        Me.Button4.Text = "CLOSE"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(440, 438)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(220, 54)
        Me.Button3.TabIndex = 2023
        Me.Button3.Text = "SAVE EXPENSE"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(63, 438)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(220, 54)
        Me.Button2.TabIndex = 2022
        Me.Button2.Text = "SAVE && NEW"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(440, 441)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 51
        Me.DataGridView1.Size = New System.Drawing.Size(36, 52)
        Me.DataGridView1.TabIndex = 2021
        Me.DataGridView1.Visible = False
        '
        'BP_Load_Client
        '
        Me.BP_Load_Client.BackgroundImage = CType(resources.GetObject("BP_Load_Client.BackgroundImage"), System.Drawing.Image)
        Me.BP_Load_Client.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Load_Client.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BP_Load_Client.FlatAppearance.BorderSize = 0
        Me.BP_Load_Client.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Load_Client.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Load_Client.ForeColor = System.Drawing.Color.Black
        Me.BP_Load_Client.Location = New System.Drawing.Point(456, 87)
        Me.BP_Load_Client.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Load_Client.Name = "BP_Load_Client"
        Me.BP_Load_Client.Size = New System.Drawing.Size(55, 48)
        Me.BP_Load_Client.TabIndex = 18635
        Me.BP_Load_Client.UseVisualStyleBackColor = True
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(235, 3)
        Me.L_Warehouse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(124, 20)
        Me.L_Warehouse.TabIndex = 18696
        Me.L_Warehouse.Text = "WAREHOUSE"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(240, 32)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(200, 27)
        Me.CB_Warehouse.TabIndex = 18697
        '
        'Frm_Operations_Expenses_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1058, 521)
        Me.ControlBox = False
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.BP_Load_Client)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.CB_Settle_Payment)
        Me.Controls.Add(Me.T_Account_Gold)
        Me.Controls.Add(Me.T_Balance_After)
        Me.Controls.Add(Me.T_Balance_Before)
        Me.Controls.Add(Me.T_Entry_Date_Time)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Account)
        Me.Controls.Add(Me.T_E_ID)
        Me.Controls.Add(Me.T_S_ID)
        Me.Controls.Add(Me.T_Name)
        Me.Controls.Add(Me.DG_DROP)
        Me.Controls.Add(Me.CB_Expense_Type)
        Me.Controls.Add(Me.L_Expense_Type)
        Me.Controls.Add(Me.GB_Amounts)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DTP_Expense_Date)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.T_Remarks)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Operations_Expenses_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Expenses  Entry"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GB_Amounts.ResumeLayout(False)
        Me.GB_Amounts.PerformLayout()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DTP_Expense_Date As DateTimePicker
    Friend WithEvents Label10 As Label
    Friend WithEvents T_Remarks As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents GB_Amounts As GroupBox
    Friend WithEvents L_Secondary As Label
    Friend WithEvents T_AMOUNT_USD As TextBox
    Friend WithEvents T_AMOUNT_LBP As TextBox
    Friend WithEvents CB_Expense_Type As ComboBox
    Friend WithEvents L_Expense_Type As Label
    Friend WithEvents DG_DROP As DataGridView
    Friend WithEvents T_S_ID As TextBox
    Friend WithEvents T_Name As TextBox
    Friend WithEvents T_Account As TextBox
    Friend WithEvents L_Main As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents T_E_ID As TextBox
    Friend WithEvents T_Entry_Date_Time As TextBox
    Friend WithEvents T_Balance_Before As TextBox
    Friend WithEvents T_Balance_After As TextBox
    Friend WithEvents T_Account_Gold As TextBox
    Friend WithEvents CB_Settle_Payment As CheckBox
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents BP_Load_Client As Button
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse As ComboBox
End Class

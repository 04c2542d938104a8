<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Return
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Return))
        Me.T_Mobile = New System.Windows.Forms.TextBox()
        Me.T_Invoice_Number2 = New System.Windows.Forms.TextBox()
        Me.T_Reg = New System.Windows.Forms.TextBox()
        Me.T_Discount = New System.Windows.Forms.TextBox()
        Me.T_Client = New System.Windows.Forms.TextBox()
        Me.T_Access_Right = New System.Windows.Forms.TextBox()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.B_Save_Close = New System.Windows.Forms.Button()
        Me.T_Balance_After = New System.Windows.Forms.TextBox()
        Me.T_Balance_Before = New System.Windows.Forms.TextBox()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.T_Account = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_Entry_D = New System.Windows.Forms.TextBox()
        Me.T_Entry_Date = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.T_C_ID = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.T_BC = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.T_Final_Price = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_Total_Price = New System.Windows.Forms.TextBox()
        Me.T_Price = New System.Windows.Forms.TextBox()
        Me.T_Invoice_Text = New System.Windows.Forms.TextBox()
        Me.T_Address = New System.Windows.Forms.TextBox()
        Me.T_W_DESCRIPTION = New System.Windows.Forms.TextBox()
        Me.DG_Buffer = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.P_TOTAL = New System.Windows.Forms.Panel()
        Me.T_Total_VAT = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Subtotal = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.T_Invoice_Number = New System.Windows.Forms.TextBox()
        Me.T_Credit = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_ID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_QTY = New System.Windows.Forms.TextBox()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.DG_DROP = New System.Windows.Forms.DataGridView()
        Me.DG_Return_Details = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.T_Return_Number = New System.Windows.Forms.TextBox()
        Me.T_S_ID = New System.Windows.Forms.TextBox()
        Me.T_Item_Qty = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_Client_Name = New System.Windows.Forms.TextBox()
        Me.B_Save_Sale_Order = New System.Windows.Forms.Button()
        Me.BP_Load_Supplier = New System.Windows.Forms.Button()
        Me.P_Discount = New System.Windows.Forms.Panel()
        Me.B_Cancel_Return = New System.Windows.Forms.Button()
        Me.B_Setdiscount = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.T_New_Price = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.T_Item_Discount = New System.Windows.Forms.TextBox()
        Me.B_Save_Refund = New System.Windows.Forms.Button()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        CType(Me.DG_Buffer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_TOTAL.SuspendLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Return_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Discount.SuspendLayout()
        Me.SuspendLayout()
        '
        'T_Mobile
        '
        Me.T_Mobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Mobile.Location = New System.Drawing.Point(657, 571)
        Me.T_Mobile.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Mobile.Name = "T_Mobile"
        Me.T_Mobile.Size = New System.Drawing.Size(41, 34)
        Me.T_Mobile.TabIndex = 1893
        Me.T_Mobile.Visible = False
        '
        'T_Invoice_Number2
        '
        Me.T_Invoice_Number2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Invoice_Number2.Location = New System.Drawing.Point(1132, 0)
        Me.T_Invoice_Number2.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Invoice_Number2.Name = "T_Invoice_Number2"
        Me.T_Invoice_Number2.Size = New System.Drawing.Size(51, 34)
        Me.T_Invoice_Number2.TabIndex = 378
        Me.T_Invoice_Number2.Visible = False
        '
        'T_Reg
        '
        Me.T_Reg.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Reg.Location = New System.Drawing.Point(622, 548)
        Me.T_Reg.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Reg.Name = "T_Reg"
        Me.T_Reg.Size = New System.Drawing.Size(41, 34)
        Me.T_Reg.TabIndex = 1892
        Me.T_Reg.Visible = False
        '
        'T_Discount
        '
        Me.T_Discount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Discount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Discount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.T_Discount.Location = New System.Drawing.Point(175, 59)
        Me.T_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Discount.Name = "T_Discount"
        Me.T_Discount.Size = New System.Drawing.Size(84, 26)
        Me.T_Discount.TabIndex = 292
        '
        'T_Client
        '
        Me.T_Client.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Client.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Client.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client.ForeColor = System.Drawing.Color.Black
        Me.T_Client.Location = New System.Drawing.Point(671, 607)
        Me.T_Client.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Client.Name = "T_Client"
        Me.T_Client.Size = New System.Drawing.Size(230, 28)
        Me.T_Client.TabIndex = 1890
        Me.T_Client.Text = "SELECT CLIENT"
        Me.T_Client.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Access_Right
        '
        Me.T_Access_Right.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Access_Right.Location = New System.Drawing.Point(1037, 15)
        Me.T_Access_Right.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Access_Right.Name = "T_Access_Right"
        Me.T_Access_Right.Size = New System.Drawing.Size(41, 34)
        Me.T_Access_Right.TabIndex = 1889
        Me.T_Access_Right.Visible = False
        '
        'T_Total
        '
        Me.T_Total.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total.ForeColor = System.Drawing.Color.Black
        Me.T_Total.Location = New System.Drawing.Point(284, 59)
        Me.T_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(175, 26)
        Me.T_Total.TabIndex = 294
        '
        'B_Save_Close
        '
        Me.B_Save_Close.BackColor = System.Drawing.Color.Gray
        Me.B_Save_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save_Close.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Save_Close.FlatAppearance.BorderSize = 0
        Me.B_Save_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save_Close.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save_Close.ForeColor = System.Drawing.Color.White
        Me.B_Save_Close.Location = New System.Drawing.Point(909, 557)
        Me.B_Save_Close.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save_Close.Name = "B_Save_Close"
        Me.B_Save_Close.Size = New System.Drawing.Size(131, 68)
        Me.B_Save_Close.TabIndex = 1860
        Me.B_Save_Close.Text = "SAVE && PRINT"
        Me.B_Save_Close.UseVisualStyleBackColor = False
        '
        'T_Balance_After
        '
        Me.T_Balance_After.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Balance_After.Location = New System.Drawing.Point(985, 23)
        Me.T_Balance_After.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Balance_After.Name = "T_Balance_After"
        Me.T_Balance_After.Size = New System.Drawing.Size(10, 34)
        Me.T_Balance_After.TabIndex = 1882
        Me.T_Balance_After.Visible = False
        '
        'T_Balance_Before
        '
        Me.T_Balance_Before.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Balance_Before.Location = New System.Drawing.Point(996, 15)
        Me.T_Balance_Before.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Balance_Before.Name = "T_Balance_Before"
        Me.T_Balance_Before.Size = New System.Drawing.Size(10, 34)
        Me.T_Balance_Before.TabIndex = 1881
        Me.T_Balance_Before.Visible = False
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
        Me.B_CLOSE.Location = New System.Drawing.Point(1058, 635)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(131, 68)
        Me.B_CLOSE.TabIndex = 1858
        Me.B_CLOSE.Text = "CLOSE"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'T_Account
        '
        Me.T_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Account.Location = New System.Drawing.Point(688, 588)
        Me.T_Account.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Account.Name = "T_Account"
        Me.T_Account.Size = New System.Drawing.Size(41, 34)
        Me.T_Account.TabIndex = 1877
        Me.T_Account.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(828, 677)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 29)
        Me.Label19.TabIndex = 1873
        Me.Label19.Text = "Entry_D"
        Me.Label19.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(688, 749)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(140, 29)
        Me.Label18.TabIndex = 1871
        Me.Label18.Text = "Entry_Date"
        Me.Label18.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(280, 28)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 20)
        Me.Label10.TabIndex = 293
        Me.Label10.Text = "TOTAL"
        '
        'T_Entry_D
        '
        Me.T_Entry_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Entry_D.Location = New System.Drawing.Point(576, 588)
        Me.T_Entry_D.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Entry_D.Name = "T_Entry_D"
        Me.T_Entry_D.Size = New System.Drawing.Size(10, 34)
        Me.T_Entry_D.TabIndex = 1872
        Me.T_Entry_D.Visible = False
        '
        'T_Entry_Date
        '
        Me.T_Entry_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Entry_Date.Location = New System.Drawing.Point(707, 596)
        Me.T_Entry_Date.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Entry_Date.Name = "T_Entry_Date"
        Me.T_Entry_Date.Size = New System.Drawing.Size(10, 34)
        Me.T_Entry_Date.TabIndex = 1870
        Me.T_Entry_Date.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(1072, 740)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 29)
        Me.Label17.TabIndex = 1869
        Me.Label17.Text = "Client_ID"
        Me.Label17.Visible = False
        '
        'T_C_ID
        '
        Me.T_C_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_C_ID.Location = New System.Drawing.Point(880, 382)
        Me.T_C_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_C_ID.Name = "T_C_ID"
        Me.T_C_ID.Size = New System.Drawing.Size(10, 34)
        Me.T_C_ID.TabIndex = 1868
        Me.T_C_ID.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(716, 652)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 29)
        Me.Label16.TabIndex = 1867
        Me.Label16.Text = "BC"
        Me.Label16.Visible = False
        '
        'T_BC
        '
        Me.T_BC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_BC.Location = New System.Drawing.Point(594, 500)
        Me.T_BC.Margin = New System.Windows.Forms.Padding(4)
        Me.T_BC.Name = "T_BC"
        Me.T_BC.Size = New System.Drawing.Size(10, 34)
        Me.T_BC.TabIndex = 1866
        Me.T_BC.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(737, 664)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 29)
        Me.Label14.TabIndex = 1865
        Me.Label14.Text = "Final Price"
        Me.Label14.Visible = False
        '
        'T_Final_Price
        '
        Me.T_Final_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Final_Price.Location = New System.Drawing.Point(953, 395)
        Me.T_Final_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Final_Price.Name = "T_Final_Price"
        Me.T_Final_Price.Size = New System.Drawing.Size(10, 34)
        Me.T_Final_Price.TabIndex = 1864
        Me.T_Final_Price.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(772, 731)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(141, 29)
        Me.Label13.TabIndex = 1863
        Me.Label13.Text = "Total Price"
        Me.Label13.Visible = False
        '
        'T_Total_Price
        '
        Me.T_Total_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Price.Location = New System.Drawing.Point(576, 585)
        Me.T_Total_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Price.Name = "T_Total_Price"
        Me.T_Total_Price.Size = New System.Drawing.Size(41, 34)
        Me.T_Total_Price.TabIndex = 1862
        Me.T_Total_Price.Visible = False
        '
        'T_Price
        '
        Me.T_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Price.Location = New System.Drawing.Point(570, 491)
        Me.T_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Price.Name = "T_Price"
        Me.T_Price.Size = New System.Drawing.Size(41, 34)
        Me.T_Price.TabIndex = 1859
        Me.T_Price.Visible = False
        '
        'T_Invoice_Text
        '
        Me.T_Invoice_Text.BackColor = System.Drawing.Color.ForestGreen
        Me.T_Invoice_Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Invoice_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Invoice_Text.ForeColor = System.Drawing.Color.White
        Me.T_Invoice_Text.Location = New System.Drawing.Point(777, 478)
        Me.T_Invoice_Text.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Invoice_Text.Multiline = True
        Me.T_Invoice_Text.Name = "T_Invoice_Text"
        Me.T_Invoice_Text.Size = New System.Drawing.Size(68, 33)
        Me.T_Invoice_Text.TabIndex = 1879
        Me.T_Invoice_Text.Visible = False
        '
        'T_Address
        '
        Me.T_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Address.Location = New System.Drawing.Point(845, 624)
        Me.T_Address.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Address.Name = "T_Address"
        Me.T_Address.Size = New System.Drawing.Size(41, 34)
        Me.T_Address.TabIndex = 1894
        Me.T_Address.Visible = False
        '
        'T_W_DESCRIPTION
        '
        Me.T_W_DESCRIPTION.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_W_DESCRIPTION.ForeColor = System.Drawing.Color.White
        Me.T_W_DESCRIPTION.Location = New System.Drawing.Point(964, 506)
        Me.T_W_DESCRIPTION.Margin = New System.Windows.Forms.Padding(4)
        Me.T_W_DESCRIPTION.Name = "T_W_DESCRIPTION"
        Me.T_W_DESCRIPTION.Size = New System.Drawing.Size(41, 34)
        Me.T_W_DESCRIPTION.TabIndex = 1885
        Me.T_W_DESCRIPTION.Visible = False
        '
        'DG_Buffer
        '
        Me.DG_Buffer.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Buffer.BackgroundColor = System.Drawing.Color.White
        Me.DG_Buffer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Buffer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Buffer.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG_Buffer.Location = New System.Drawing.Point(6, 64)
        Me.DG_Buffer.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Buffer.Name = "DG_Buffer"
        Me.DG_Buffer.RowHeadersVisible = False
        Me.DG_Buffer.RowHeadersWidth = 51
        Me.DG_Buffer.RowTemplate.Height = 40
        Me.DG_Buffer.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Buffer.Size = New System.Drawing.Size(1160, 212)
        Me.DG_Buffer.TabIndex = 1855
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.HeaderText = ""
        Me.DataGridViewButtonColumn1.MinimumWidth = 6
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Text = "RETURN ITEM"
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn1.Width = 25
        '
        'P_TOTAL
        '
        Me.P_TOTAL.Controls.Add(Me.T_Total_VAT)
        Me.P_TOTAL.Controls.Add(Me.Label1)
        Me.P_TOTAL.Controls.Add(Me.T_Invoice_Number2)
        Me.P_TOTAL.Controls.Add(Me.T_Total)
        Me.P_TOTAL.Controls.Add(Me.Label10)
        Me.P_TOTAL.Controls.Add(Me.T_Discount)
        Me.P_TOTAL.Controls.Add(Me.Label9)
        Me.P_TOTAL.Controls.Add(Me.T_Subtotal)
        Me.P_TOTAL.Controls.Add(Me.Label7)
        Me.P_TOTAL.Controls.Add(Me.Label23)
        Me.P_TOTAL.Controls.Add(Me.Label22)
        Me.P_TOTAL.Controls.Add(Me.T_Invoice_Number)
        Me.P_TOTAL.Controls.Add(Me.T_Credit)
        Me.P_TOTAL.Location = New System.Drawing.Point(6, 548)
        Me.P_TOTAL.Margin = New System.Windows.Forms.Padding(4)
        Me.P_TOTAL.Name = "P_TOTAL"
        Me.P_TOTAL.Size = New System.Drawing.Size(657, 145)
        Me.P_TOTAL.TabIndex = 1857
        '
        'T_Total_VAT
        '
        Me.T_Total_VAT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_VAT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_VAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_VAT.ForeColor = System.Drawing.Color.Black
        Me.T_Total_VAT.Location = New System.Drawing.Point(489, 59)
        Me.T_Total_VAT.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_VAT.Name = "T_Total_VAT"
        Me.T_Total_VAT.Size = New System.Drawing.Size(156, 26)
        Me.T_Total_VAT.TabIndex = 380
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(485, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 20)
        Me.Label1.TabIndex = 379
        Me.Label1.Text = "TOTAL VAT"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(171, 28)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 20)
        Me.Label9.TabIndex = 291
        Me.Label9.Text = "DISCOUNT"
        '
        'T_Subtotal
        '
        Me.T_Subtotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Subtotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Subtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Subtotal.ForeColor = System.Drawing.Color.Black
        Me.T_Subtotal.Location = New System.Drawing.Point(12, 59)
        Me.T_Subtotal.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Subtotal.Name = "T_Subtotal"
        Me.T_Subtotal.Size = New System.Drawing.Size(141, 26)
        Me.T_Subtotal.TabIndex = 290
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(12, 26)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 20)
        Me.Label7.TabIndex = 289
        Me.Label7.Text = "SUBTOTAL"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(933, 11)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(84, 29)
        Me.Label23.TabIndex = 351
        Me.Label23.Text = "Credit"
        Me.Label23.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(933, 41)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(117, 29)
        Me.Label22.TabIndex = 349
        Me.Label22.Text = "Invoice #"
        Me.Label22.Visible = False
        '
        'T_Invoice_Number
        '
        Me.T_Invoice_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Invoice_Number.Location = New System.Drawing.Point(939, -12)
        Me.T_Invoice_Number.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Invoice_Number.Name = "T_Invoice_Number"
        Me.T_Invoice_Number.Size = New System.Drawing.Size(51, 34)
        Me.T_Invoice_Number.TabIndex = 348
        Me.T_Invoice_Number.Visible = False
        '
        'T_Credit
        '
        Me.T_Credit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Credit.Location = New System.Drawing.Point(1007, -12)
        Me.T_Credit.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Credit.Name = "T_Credit"
        Me.T_Credit.Size = New System.Drawing.Size(51, 34)
        Me.T_Credit.TabIndex = 350
        Me.T_Credit.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(408, 96)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 29)
        Me.Label5.TabIndex = 1852
        Me.Label5.Text = "ID"
        Me.Label5.Visible = False
        '
        'T_ID
        '
        Me.T_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_ID.Location = New System.Drawing.Point(364, 77)
        Me.T_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_ID.Name = "T_ID"
        Me.T_ID.Size = New System.Drawing.Size(41, 34)
        Me.T_ID.TabIndex = 1851
        Me.T_ID.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(849, 735)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 29)
        Me.Label2.TabIndex = 1848
        Me.Label2.Text = "QTY"
        Me.Label2.Visible = False
        '
        'T_QTY
        '
        Me.T_QTY.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_QTY.Location = New System.Drawing.Point(983, 12)
        Me.T_QTY.Margin = New System.Windows.Forms.Padding(4)
        Me.T_QTY.Name = "T_QTY"
        Me.T_QTY.Size = New System.Drawing.Size(41, 34)
        Me.T_QTY.TabIndex = 1847
        Me.T_QTY.Visible = False
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(644, 590)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(42, 26)
        Me.DG_Temp.TabIndex = 1846
        Me.DG_Temp.Visible = False
        '
        'DG_DROP
        '
        Me.DG_DROP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_DROP.Location = New System.Drawing.Point(596, 590)
        Me.DG_DROP.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_DROP.Name = "DG_DROP"
        Me.DG_DROP.RowHeadersWidth = 51
        Me.DG_DROP.Size = New System.Drawing.Size(42, 26)
        Me.DG_DROP.TabIndex = 1845
        Me.DG_DROP.Visible = False
        '
        'DG_Return_Details
        '
        Me.DG_Return_Details.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Return_Details.BackgroundColor = System.Drawing.Color.White
        Me.DG_Return_Details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Return_Details.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Return_Details.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_Return_Details.Location = New System.Drawing.Point(6, 282)
        Me.DG_Return_Details.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Return_Details.Name = "DG_Return_Details"
        Me.DG_Return_Details.RowHeadersVisible = False
        Me.DG_Return_Details.RowHeadersWidth = 51
        Me.DG_Return_Details.RowTemplate.Height = 40
        Me.DG_Return_Details.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Return_Details.Size = New System.Drawing.Size(904, 195)
        Me.DG_Return_Details.TabIndex = 1895
        '
        'Column1
        '
        Me.Column1.HeaderText = "Select"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 53
        '
        'T_Return_Number
        '
        Me.T_Return_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Return_Number.Location = New System.Drawing.Point(420, 12)
        Me.T_Return_Number.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Return_Number.Name = "T_Return_Number"
        Me.T_Return_Number.Size = New System.Drawing.Size(41, 34)
        Me.T_Return_Number.TabIndex = 1896
        Me.T_Return_Number.Visible = False
        '
        'T_S_ID
        '
        Me.T_S_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_S_ID.Location = New System.Drawing.Point(540, 486)
        Me.T_S_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_S_ID.Name = "T_S_ID"
        Me.T_S_ID.Size = New System.Drawing.Size(41, 34)
        Me.T_S_ID.TabIndex = 1897
        Me.T_S_ID.Visible = False
        '
        'T_Item_Qty
        '
        Me.T_Item_Qty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Item_Qty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Item_Qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Item_Qty.Location = New System.Drawing.Point(22, 35)
        Me.T_Item_Qty.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Item_Qty.Name = "T_Item_Qty"
        Me.T_Item_Qty.Size = New System.Drawing.Size(62, 26)
        Me.T_Item_Qty.TabIndex = 1899
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(27, 3)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 20)
        Me.Label8.TabIndex = 1898
        Me.Label8.Text = "QTY"
        '
        'T_Client_Name
        '
        Me.T_Client_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Client_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Client_Name.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Client_Name.Location = New System.Drawing.Point(222, 21)
        Me.T_Client_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Client_Name.Name = "T_Client_Name"
        Me.T_Client_Name.Size = New System.Drawing.Size(265, 28)
        Me.T_Client_Name.TabIndex = 1900
        Me.T_Client_Name.Text = "Return To Another Client"
        Me.T_Client_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Save_Sale_Order
        '
        Me.B_Save_Sale_Order.BackColor = System.Drawing.Color.Gray
        Me.B_Save_Sale_Order.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save_Sale_Order.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.B_Save_Sale_Order.FlatAppearance.BorderSize = 0
        Me.B_Save_Sale_Order.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save_Sale_Order.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save_Sale_Order.ForeColor = System.Drawing.Color.White
        Me.B_Save_Sale_Order.Location = New System.Drawing.Point(1058, 559)
        Me.B_Save_Sale_Order.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save_Sale_Order.Name = "B_Save_Sale_Order"
        Me.B_Save_Sale_Order.Size = New System.Drawing.Size(131, 68)
        Me.B_Save_Sale_Order.TabIndex = 1902
        Me.B_Save_Sale_Order.Text = "SAVE TO SALES ORDER"
        Me.B_Save_Sale_Order.UseVisualStyleBackColor = False
        '
        'BP_Load_Supplier
        '
        Me.BP_Load_Supplier.BackColor = System.Drawing.Color.White
        Me.BP_Load_Supplier.BackgroundImage = CType(resources.GetObject("BP_Load_Supplier.BackgroundImage"), System.Drawing.Image)
        Me.BP_Load_Supplier.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Load_Supplier.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.BP_Load_Supplier.FlatAppearance.BorderSize = 0
        Me.BP_Load_Supplier.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Load_Supplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Load_Supplier.ForeColor = System.Drawing.Color.White
        Me.BP_Load_Supplier.Location = New System.Drawing.Point(500, 12)
        Me.BP_Load_Supplier.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Load_Supplier.Name = "BP_Load_Supplier"
        Me.BP_Load_Supplier.Size = New System.Drawing.Size(49, 37)
        Me.BP_Load_Supplier.TabIndex = 1970
        Me.BP_Load_Supplier.UseVisualStyleBackColor = False
        '
        'P_Discount
        '
        Me.P_Discount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_Discount.Controls.Add(Me.B_Cancel_Return)
        Me.P_Discount.Controls.Add(Me.B_Setdiscount)
        Me.P_Discount.Controls.Add(Me.Label28)
        Me.P_Discount.Controls.Add(Me.T_New_Price)
        Me.P_Discount.Controls.Add(Me.Label26)
        Me.P_Discount.Controls.Add(Me.T_Item_Discount)
        Me.P_Discount.Location = New System.Drawing.Point(916, 282)
        Me.P_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Discount.Name = "P_Discount"
        Me.P_Discount.Size = New System.Drawing.Size(250, 258)
        Me.P_Discount.TabIndex = 1971
        Me.P_Discount.Visible = False
        '
        'B_Cancel_Return
        '
        Me.B_Cancel_Return.BackColor = System.Drawing.Color.Gray
        Me.B_Cancel_Return.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Cancel_Return.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Cancel_Return.FlatAppearance.BorderSize = 0
        Me.B_Cancel_Return.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Cancel_Return.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Cancel_Return.ForeColor = System.Drawing.Color.White
        Me.B_Cancel_Return.Location = New System.Drawing.Point(11, 181)
        Me.B_Cancel_Return.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Cancel_Return.Name = "B_Cancel_Return"
        Me.B_Cancel_Return.Size = New System.Drawing.Size(169, 55)
        Me.B_Cancel_Return.TabIndex = 18649
        Me.B_Cancel_Return.Text = "CANCEL RETURN"
        Me.B_Cancel_Return.UseVisualStyleBackColor = False
        '
        'B_Setdiscount
        '
        Me.B_Setdiscount.BackColor = System.Drawing.Color.Gray
        Me.B_Setdiscount.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Setdiscount.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Setdiscount.FlatAppearance.BorderSize = 0
        Me.B_Setdiscount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Setdiscount.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Setdiscount.ForeColor = System.Drawing.Color.White
        Me.B_Setdiscount.Location = New System.Drawing.Point(11, 118)
        Me.B_Setdiscount.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Setdiscount.Name = "B_Setdiscount"
        Me.B_Setdiscount.Size = New System.Drawing.Size(169, 55)
        Me.B_Setdiscount.TabIndex = 18641
        Me.B_Setdiscount.Text = "SET DISCOUNT"
        Me.B_Setdiscount.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(12, 3)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(110, 20)
        Me.Label28.TabIndex = 1916
        Me.Label28.Text = "NEW PRICE"
        '
        'T_New_Price
        '
        Me.T_New_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_New_Price.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_New_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_New_Price.ForeColor = System.Drawing.Color.Black
        Me.T_New_Price.Location = New System.Drawing.Point(16, 27)
        Me.T_New_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_New_Price.Name = "T_New_Price"
        Me.T_New_Price.Size = New System.Drawing.Size(164, 26)
        Me.T_New_Price.TabIndex = 1915
        Me.T_New_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(7, 60)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(151, 20)
        Me.Label26.TabIndex = 1914
        Me.Label26.Text = "ITEM DISCOUNT"
        '
        'T_Item_Discount
        '
        Me.T_Item_Discount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Item_Discount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Item_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Item_Discount.ForeColor = System.Drawing.Color.Black
        Me.T_Item_Discount.Location = New System.Drawing.Point(16, 84)
        Me.T_Item_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Item_Discount.Name = "T_Item_Discount"
        Me.T_Item_Discount.Size = New System.Drawing.Size(164, 26)
        Me.T_Item_Discount.TabIndex = 305
        Me.T_Item_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Save_Refund
        '
        Me.B_Save_Refund.BackColor = System.Drawing.Color.Gray
        Me.B_Save_Refund.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save_Refund.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Save_Refund.FlatAppearance.BorderSize = 0
        Me.B_Save_Refund.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save_Refund.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save_Refund.ForeColor = System.Drawing.Color.White
        Me.B_Save_Refund.Location = New System.Drawing.Point(909, 637)
        Me.B_Save_Refund.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save_Refund.Name = "B_Save_Refund"
        Me.B_Save_Refund.Size = New System.Drawing.Size(131, 68)
        Me.B_Save_Refund.TabIndex = 1972
        Me.B_Save_Refund.Text = "SAVE && REFUND MONEY"
        Me.B_Save_Refund.UseVisualStyleBackColor = False
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(605, 3)
        Me.L_Warehouse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(124, 20)
        Me.L_Warehouse.TabIndex = 18758
        Me.L_Warehouse.Text = "WAREHOUSE"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(596, 25)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(160, 28)
        Me.CB_Warehouse.TabIndex = 18759
        '
        'Frm_Operations_Return
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1479, 892)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.B_Save_Refund)
        Me.Controls.Add(Me.P_Discount)
        Me.Controls.Add(Me.BP_Load_Supplier)
        Me.Controls.Add(Me.B_Save_Sale_Order)
        Me.Controls.Add(Me.T_Client_Name)
        Me.Controls.Add(Me.T_Item_Qty)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.T_S_ID)
        Me.Controls.Add(Me.T_Return_Number)
        Me.Controls.Add(Me.DG_Return_Details)
        Me.Controls.Add(Me.T_Mobile)
        Me.Controls.Add(Me.T_Reg)
        Me.Controls.Add(Me.T_Client)
        Me.Controls.Add(Me.T_Access_Right)
        Me.Controls.Add(Me.B_Save_Close)
        Me.Controls.Add(Me.T_Balance_After)
        Me.Controls.Add(Me.T_Balance_Before)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.T_Account)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.T_Entry_D)
        Me.Controls.Add(Me.T_Entry_Date)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.T_C_ID)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.T_BC)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.T_Final_Price)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.T_Total_Price)
        Me.Controls.Add(Me.T_Price)
        Me.Controls.Add(Me.T_Invoice_Text)
        Me.Controls.Add(Me.T_Address)
        Me.Controls.Add(Me.T_W_DESCRIPTION)
        Me.Controls.Add(Me.DG_Buffer)
        Me.Controls.Add(Me.P_TOTAL)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_ID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_QTY)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.DG_DROP)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Operations_Return"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations Return"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Buffer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_TOTAL.ResumeLayout(False)
        Me.P_TOTAL.PerformLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Return_Details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Discount.ResumeLayout(False)
        Me.P_Discount.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T_Mobile As System.Windows.Forms.TextBox
    Friend WithEvents T_Invoice_Number2 As TextBox
    Friend WithEvents T_Reg As System.Windows.Forms.TextBox
    Friend WithEvents T_Discount As System.Windows.Forms.TextBox
    Friend WithEvents T_Client As System.Windows.Forms.TextBox
    Friend WithEvents T_Access_Right As TextBox
    Friend WithEvents T_Total As TextBox
    Friend WithEvents B_Save_Close As Button
    Friend WithEvents T_Balance_After As System.Windows.Forms.TextBox
    Friend WithEvents T_Balance_Before As System.Windows.Forms.TextBox
    Friend WithEvents B_CLOSE As System.Windows.Forms.Button
    Friend WithEvents T_Account As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_Entry_D As System.Windows.Forms.TextBox
    Friend WithEvents T_Entry_Date As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents T_C_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents T_BC As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents T_Final_Price As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T_Total_Price As System.Windows.Forms.TextBox
    Friend WithEvents T_Price As System.Windows.Forms.TextBox
    Friend WithEvents T_Invoice_Text As System.Windows.Forms.TextBox
    Friend WithEvents T_Address As System.Windows.Forms.TextBox
    Friend WithEvents T_W_DESCRIPTION As System.Windows.Forms.TextBox
    Friend WithEvents DG_Buffer As System.Windows.Forms.DataGridView
    Friend WithEvents P_TOTAL As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents T_Subtotal As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents T_Invoice_Number As TextBox
    Friend WithEvents T_Credit As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents T_ID As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents T_QTY As TextBox
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents DG_DROP As DataGridView
    Friend WithEvents DG_Return_Details As DataGridView
    Friend WithEvents DataGridViewButtonColumn1 As DataGridViewButtonColumn
    Friend WithEvents T_Return_Number As TextBox
    Friend WithEvents T_S_ID As TextBox
    Friend WithEvents T_Item_Qty As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents T_Client_Name As TextBox
    Friend WithEvents B_Save_Sale_Order As Button
    Friend WithEvents BP_Load_Supplier As Button
    Friend WithEvents P_Discount As Panel
    Friend WithEvents B_Cancel_Return As Button
    Friend WithEvents B_Setdiscount As Button
    Friend WithEvents Label28 As Label
    Friend WithEvents T_New_Price As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents T_Item_Discount As TextBox
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents B_Save_Refund As Button
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse As ComboBox
    Friend WithEvents T_Total_VAT As TextBox
    Friend WithEvents Label1 As Label
End Class

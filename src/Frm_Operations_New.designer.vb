Partial Class Frm_Operations_New
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_New))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.T_Item_Qty = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.B_CLR = New System.Windows.Forms.Button()
        Me.B_0 = New System.Windows.Forms.Button()
        Me.B_9 = New System.Windows.Forms.Button()
        Me.B_8 = New System.Windows.Forms.Button()
        Me.B_7 = New System.Windows.Forms.Button()
        Me.B_6 = New System.Windows.Forms.Button()
        Me.B_5 = New System.Windows.Forms.Button()
        Me.B_4 = New System.Windows.Forms.Button()
        Me.B_3 = New System.Windows.Forms.Button()
        Me.B_2 = New System.Windows.Forms.Button()
        Me.B_1 = New System.Windows.Forms.Button()
        Me.DG_Menu = New System.Windows.Forms.DataGridView()
        Me.T_Client_Name = New System.Windows.Forms.TextBox()
        Me.L_Order_Number = New System.Windows.Forms.Label()
        Me.B_Submit_Order = New System.Windows.Forms.Button()
        Me.DG_Details = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.L_Main_Curr = New System.Windows.Forms.Label()
        Me.DG_Submit_Order = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.P_Customized = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Customized_Cost_Price = New System.Windows.Forms.TextBox()
        Me.CB_Customized_Description = New System.Windows.Forms.ComboBox()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Customized_Price = New System.Windows.Forms.TextBox()
        Me.CB_Set_Price = New System.Windows.Forms.CheckBox()
        Me.L_Room = New System.Windows.Forms.Label()
        Me.CB_Room = New System.Windows.Forms.ComboBox()
        Me.L_Therapist = New System.Windows.Forms.Label()
        Me.CB_Therapist = New System.Windows.Forms.ComboBox()
        Me.P_Stock_Filter = New System.Windows.Forms.Panel()
        Me.T_Choice2 = New System.Windows.Forms.TextBox()
        Me.L_Choice2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CB_Category = New System.Windows.Forms.ComboBox()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_Stock_Item = New System.Windows.Forms.CheckBox()
        Me.P_Stock_Grid = New System.Windows.Forms.Panel()
        Me.DG_Main = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.P_Discount = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Original_Unit_Price = New System.Windows.Forms.TextBox()
        Me.L_New_Price_Main = New System.Windows.Forms.Label()
        Me.T_New_Price = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.T_Item_Discount = New System.Windows.Forms.TextBox()
        Me.B_Set_Price = New System.Windows.Forms.Button()
        Me.B_Delete_Item = New System.Windows.Forms.Button()
        Me.B_Close_Order = New System.Windows.Forms.Button()
        Me.BP_Load_Supplier = New System.Windows.Forms.Button()
        Me.B_VISA = New System.Windows.Forms.Button()
        Me.B_Cash_2 = New System.Windows.Forms.Button()
        Me.P_Therapist_Room = New System.Windows.Forms.Panel()
        Me.CB_Send_SMS = New System.Windows.Forms.CheckBox()
        Me.L_Balance = New System.Windows.Forms.Label()
        Me.L_PCs = New System.Windows.Forms.Label()
        Me.T_Equivalent_Total = New System.Windows.Forms.TextBox()
        Me.L_Equivalent = New System.Windows.Forms.Label()
        Me.L_Before_Discount = New System.Windows.Forms.Label()
        Me.B_Add_Voucher = New System.Windows.Forms.Button()
        Me.DG_Temp2 = New System.Windows.Forms.DataGridView()
        Me.P_Details = New System.Windows.Forms.Panel()
        Me.P_Sec_Curr = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.T_REMAINING_Sec = New System.Windows.Forms.TextBox()
        Me.L_Remaining_Sec = New System.Windows.Forms.Label()
        Me.L_Paid_Sec = New System.Windows.Forms.Label()
        Me.T_AMOUNT_PAID_Sec = New System.Windows.Forms.TextBox()
        Me.T_REMAINING = New System.Windows.Forms.TextBox()
        Me.L_REMAINING_Main = New System.Windows.Forms.Label()
        Me.T_AMOUNT_PAID = New System.Windows.Forms.TextBox()
        Me.L_Paid_Main = New System.Windows.Forms.Label()
        Me.L_B4_TAX = New System.Windows.Forms.Label()
        Me.T_Total_TTC = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_Total_VAT = New System.Windows.Forms.TextBox()
        Me.P_Invoice_Closure = New System.Windows.Forms.Panel()
        Me.B_Cash_1 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.BP_Scroll_Up = New System.Windows.Forms.Button()
        Me.BP_Scroll_Down = New System.Windows.Forms.Button()
        Me.L_Connection = New System.Windows.Forms.Label()
        Me.Timer_Scale = New System.Windows.Forms.Timer(Me.components)
        Me.DG_FAST_HEADER = New System.Windows.Forms.DataGridView()
        Me.B_Sell_Selected_Rows = New System.Windows.Forms.Button()
        Me.CachedCR_Payables_Date_Range1 = New POS.CachedCR_Payables_Date_Range()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CB_Source = New System.Windows.Forms.ComboBox()
        CType(Me.DG_Menu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Submit_Order, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Customized.SuspendLayout()
        Me.P_Stock_Filter.SuspendLayout()
        Me.P_Stock_Grid.SuspendLayout()
        CType(Me.DG_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Discount.SuspendLayout()
        Me.P_Therapist_Room.SuspendLayout()
        CType(Me.DG_Temp2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Details.SuspendLayout()
        Me.P_Sec_Curr.SuspendLayout()
        Me.P_Invoice_Closure.SuspendLayout()
        CType(Me.DG_FAST_HEADER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'T_Item_Qty
        '
        Me.T_Item_Qty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Item_Qty.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Item_Qty.ForeColor = System.Drawing.Color.Black
        Me.T_Item_Qty.Location = New System.Drawing.Point(66, 145)
        Me.T_Item_Qty.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Item_Qty.Name = "T_Item_Qty"
        Me.T_Item_Qty.Size = New System.Drawing.Size(62, 28)
        Me.T_Item_Qty.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(13, 152)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 20)
        Me.Label8.TabIndex = 589
        Me.Label8.Text = "QTY"
        '
        'B_CLR
        '
        Me.B_CLR.BackColor = System.Drawing.Color.Gray
        Me.B_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_CLR.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_CLR.FlatAppearance.BorderSize = 0
        Me.B_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLR.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLR.ForeColor = System.Drawing.Color.White
        Me.B_CLR.Location = New System.Drawing.Point(897, 137)
        Me.B_CLR.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLR.Name = "B_CLR"
        Me.B_CLR.Size = New System.Drawing.Size(78, 38)
        Me.B_CLR.TabIndex = 588
        Me.B_CLR.Text = "CLR"
        Me.B_CLR.UseVisualStyleBackColor = False
        '
        'B_0
        '
        Me.B_0.BackColor = System.Drawing.Color.Gray
        Me.B_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_0.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_0.FlatAppearance.BorderSize = 0
        Me.B_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_0.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_0.ForeColor = System.Drawing.Color.White
        Me.B_0.Location = New System.Drawing.Point(828, 137)
        Me.B_0.Margin = New System.Windows.Forms.Padding(4)
        Me.B_0.Name = "B_0"
        Me.B_0.Size = New System.Drawing.Size(58, 38)
        Me.B_0.TabIndex = 587
        Me.B_0.Text = "0"
        Me.B_0.UseVisualStyleBackColor = False
        '
        'B_9
        '
        Me.B_9.BackColor = System.Drawing.Color.Gray
        Me.B_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_9.FlatAppearance.BorderSize = 0
        Me.B_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_9.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_9.ForeColor = System.Drawing.Color.White
        Me.B_9.Location = New System.Drawing.Point(758, 137)
        Me.B_9.Margin = New System.Windows.Forms.Padding(4)
        Me.B_9.Name = "B_9"
        Me.B_9.Size = New System.Drawing.Size(58, 38)
        Me.B_9.TabIndex = 586
        Me.B_9.Text = "9"
        Me.B_9.UseVisualStyleBackColor = False
        '
        'B_8
        '
        Me.B_8.BackColor = System.Drawing.Color.Gray
        Me.B_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_8.FlatAppearance.BorderSize = 0
        Me.B_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_8.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_8.ForeColor = System.Drawing.Color.White
        Me.B_8.Location = New System.Drawing.Point(685, 137)
        Me.B_8.Margin = New System.Windows.Forms.Padding(4)
        Me.B_8.Name = "B_8"
        Me.B_8.Size = New System.Drawing.Size(58, 38)
        Me.B_8.TabIndex = 585
        Me.B_8.Text = "8"
        Me.B_8.UseVisualStyleBackColor = False
        '
        'B_7
        '
        Me.B_7.BackColor = System.Drawing.Color.Gray
        Me.B_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_7.FlatAppearance.BorderSize = 0
        Me.B_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_7.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_7.ForeColor = System.Drawing.Color.White
        Me.B_7.Location = New System.Drawing.Point(611, 137)
        Me.B_7.Margin = New System.Windows.Forms.Padding(4)
        Me.B_7.Name = "B_7"
        Me.B_7.Size = New System.Drawing.Size(58, 38)
        Me.B_7.TabIndex = 584
        Me.B_7.Text = "7"
        Me.B_7.UseVisualStyleBackColor = False
        '
        'B_6
        '
        Me.B_6.BackColor = System.Drawing.Color.Gray
        Me.B_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_6.FlatAppearance.BorderSize = 0
        Me.B_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_6.ForeColor = System.Drawing.Color.White
        Me.B_6.Location = New System.Drawing.Point(538, 137)
        Me.B_6.Margin = New System.Windows.Forms.Padding(4)
        Me.B_6.Name = "B_6"
        Me.B_6.Size = New System.Drawing.Size(58, 38)
        Me.B_6.TabIndex = 583
        Me.B_6.Text = "6"
        Me.B_6.UseVisualStyleBackColor = False
        '
        'B_5
        '
        Me.B_5.BackColor = System.Drawing.Color.Gray
        Me.B_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_5.FlatAppearance.BorderSize = 0
        Me.B_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_5.ForeColor = System.Drawing.Color.White
        Me.B_5.Location = New System.Drawing.Point(464, 137)
        Me.B_5.Margin = New System.Windows.Forms.Padding(4)
        Me.B_5.Name = "B_5"
        Me.B_5.Size = New System.Drawing.Size(58, 38)
        Me.B_5.TabIndex = 582
        Me.B_5.Text = "5"
        Me.B_5.UseVisualStyleBackColor = False
        '
        'B_4
        '
        Me.B_4.BackColor = System.Drawing.Color.Gray
        Me.B_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_4.FlatAppearance.BorderSize = 0
        Me.B_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_4.ForeColor = System.Drawing.Color.White
        Me.B_4.Location = New System.Drawing.Point(390, 137)
        Me.B_4.Margin = New System.Windows.Forms.Padding(4)
        Me.B_4.Name = "B_4"
        Me.B_4.Size = New System.Drawing.Size(58, 38)
        Me.B_4.TabIndex = 581
        Me.B_4.Text = "4"
        Me.B_4.UseVisualStyleBackColor = False
        '
        'B_3
        '
        Me.B_3.BackColor = System.Drawing.Color.Gray
        Me.B_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_3.FlatAppearance.BorderSize = 0
        Me.B_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_3.ForeColor = System.Drawing.Color.White
        Me.B_3.Location = New System.Drawing.Point(317, 137)
        Me.B_3.Margin = New System.Windows.Forms.Padding(4)
        Me.B_3.Name = "B_3"
        Me.B_3.Size = New System.Drawing.Size(58, 38)
        Me.B_3.TabIndex = 580
        Me.B_3.Text = "3"
        Me.B_3.UseVisualStyleBackColor = False
        '
        'B_2
        '
        Me.B_2.BackColor = System.Drawing.Color.Gray
        Me.B_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_2.FlatAppearance.BorderSize = 0
        Me.B_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_2.ForeColor = System.Drawing.Color.White
        Me.B_2.Location = New System.Drawing.Point(243, 137)
        Me.B_2.Margin = New System.Windows.Forms.Padding(4)
        Me.B_2.Name = "B_2"
        Me.B_2.Size = New System.Drawing.Size(58, 38)
        Me.B_2.TabIndex = 579
        Me.B_2.Text = "2"
        Me.B_2.UseVisualStyleBackColor = False
        '
        'B_1
        '
        Me.B_1.BackColor = System.Drawing.Color.Gray
        Me.B_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_1.FlatAppearance.BorderSize = 0
        Me.B_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_1.ForeColor = System.Drawing.Color.White
        Me.B_1.Location = New System.Drawing.Point(170, 137)
        Me.B_1.Margin = New System.Windows.Forms.Padding(4)
        Me.B_1.Name = "B_1"
        Me.B_1.Size = New System.Drawing.Size(58, 38)
        Me.B_1.TabIndex = 578
        Me.B_1.Text = "1"
        Me.B_1.UseVisualStyleBackColor = False
        '
        'DG_Menu
        '
        Me.DG_Menu.AllowUserToAddRows = False
        Me.DG_Menu.BackgroundColor = System.Drawing.Color.White
        Me.DG_Menu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Menu.ColumnHeadersHeight = 29
        Me.DG_Menu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DG_Menu.ColumnHeadersVisible = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(144, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Menu.DefaultCellStyle = DataGridViewCellStyle6
        Me.DG_Menu.Location = New System.Drawing.Point(4, 184)
        Me.DG_Menu.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Menu.Name = "DG_Menu"
        Me.DG_Menu.RowHeadersVisible = False
        Me.DG_Menu.RowHeadersWidth = 51
        Me.DG_Menu.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DG_Menu.RowTemplate.Height = 45
        Me.DG_Menu.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DG_Menu.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DG_Menu.Size = New System.Drawing.Size(1177, 240)
        Me.DG_Menu.TabIndex = 577
        '
        'T_Client_Name
        '
        Me.T_Client_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Client_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Client_Name.Location = New System.Drawing.Point(9, 37)
        Me.T_Client_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Client_Name.Name = "T_Client_Name"
        Me.T_Client_Name.Size = New System.Drawing.Size(212, 26)
        Me.T_Client_Name.TabIndex = 1865
        Me.T_Client_Name.Text = "Select Client"
        Me.T_Client_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Order_Number
        '
        Me.L_Order_Number.AutoSize = True
        Me.L_Order_Number.BackColor = System.Drawing.Color.White
        Me.L_Order_Number.Font = New System.Drawing.Font("Gotham Bold", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Order_Number.ForeColor = System.Drawing.Color.Black
        Me.L_Order_Number.Location = New System.Drawing.Point(12, 4)
        Me.L_Order_Number.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Order_Number.Name = "L_Order_Number"
        Me.L_Order_Number.Size = New System.Drawing.Size(101, 29)
        Me.L_Order_Number.TabIndex = 1867
        Me.L_Order_Number.Text = "Order#"
        '
        'B_Submit_Order
        '
        Me.B_Submit_Order.BackColor = System.Drawing.Color.Gray
        Me.B_Submit_Order.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Submit_Order.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Submit_Order.FlatAppearance.BorderSize = 0
        Me.B_Submit_Order.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Submit_Order.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Submit_Order.ForeColor = System.Drawing.Color.White
        Me.B_Submit_Order.Location = New System.Drawing.Point(13, 51)
        Me.B_Submit_Order.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Submit_Order.Name = "B_Submit_Order"
        Me.B_Submit_Order.Size = New System.Drawing.Size(136, 33)
        Me.B_Submit_Order.TabIndex = 1871
        Me.B_Submit_Order.Text = "SUBMIT"
        Me.B_Submit_Order.UseVisualStyleBackColor = False
        Me.B_Submit_Order.Visible = False
        '
        'DG_Details
        '
        Me.DG_Details.AllowUserToAddRows = False
        Me.DG_Details.BackgroundColor = System.Drawing.Color.White
        Me.DG_Details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Details.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Details.DefaultCellStyle = DataGridViewCellStyle7
        Me.DG_Details.Location = New System.Drawing.Point(7, 89)
        Me.DG_Details.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Details.Name = "DG_Details"
        Me.DG_Details.RowHeadersVisible = False
        Me.DG_Details.RowHeadersWidth = 51
        Me.DG_Details.RowTemplate.Height = 40
        Me.DG_Details.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Details.Size = New System.Drawing.Size(976, 257)
        Me.DG_Details.TabIndex = 1869
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.HeaderText = "Select"
        Me.DataGridViewButtonColumn1.MinimumWidth = 6
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Text = "Select"
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn1.Width = 43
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
        Me.B_CLOSE.Location = New System.Drawing.Point(230, 233)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(254, 50)
        Me.B_CLOSE.TabIndex = 1870
        Me.B_CLOSE.Text = "CLOSE PAGE"
        Me.B_CLOSE.UseVisualStyleBackColor = True
        '
        'T_Total
        '
        Me.T_Total.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total.ForeColor = System.Drawing.Color.Black
        Me.T_Total.Location = New System.Drawing.Point(1009, 14)
        Me.T_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(191, 30)
        Me.T_Total.TabIndex = 1873
        '
        'L_Main_Curr
        '
        Me.L_Main_Curr.AutoSize = True
        Me.L_Main_Curr.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.L_Main_Curr.ForeColor = System.Drawing.Color.Black
        Me.L_Main_Curr.Location = New System.Drawing.Point(843, 14)
        Me.L_Main_Curr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Main_Curr.Name = "L_Main_Curr"
        Me.L_Main_Curr.Size = New System.Drawing.Size(84, 25)
        Me.L_Main_Curr.TabIndex = 1874
        Me.L_Main_Curr.Text = "TOTAL"
        '
        'DG_Submit_Order
        '
        Me.DG_Submit_Order.AllowUserToAddRows = False
        Me.DG_Submit_Order.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Submit_Order.BackgroundColor = System.Drawing.Color.White
        Me.DG_Submit_Order.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Submit_Order.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn2})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Submit_Order.DefaultCellStyle = DataGridViewCellStyle8
        Me.DG_Submit_Order.Location = New System.Drawing.Point(13, 94)
        Me.DG_Submit_Order.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Submit_Order.Name = "DG_Submit_Order"
        Me.DG_Submit_Order.RowHeadersVisible = False
        Me.DG_Submit_Order.RowHeadersWidth = 51
        Me.DG_Submit_Order.RowTemplate.Height = 40
        Me.DG_Submit_Order.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Submit_Order.Size = New System.Drawing.Size(260, 238)
        Me.DG_Submit_Order.TabIndex = 1875
        Me.DG_Submit_Order.Visible = False
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.HeaderText = ""
        Me.DataGridViewButtonColumn2.MinimumWidth = 6
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.Text = "Delete Item"
        Me.DataGridViewButtonColumn2.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn2.Width = 6
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(1423, 282)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(52, 32)
        Me.DG_Temp.TabIndex = 1876
        Me.DG_Temp.Visible = False
        '
        'P_Customized
        '
        Me.P_Customized.Controls.Add(Me.Label2)
        Me.P_Customized.Controls.Add(Me.T_Customized_Cost_Price)
        Me.P_Customized.Controls.Add(Me.CB_Customized_Description)
        Me.P_Customized.Controls.Add(Me.B_Add)
        Me.P_Customized.Controls.Add(Me.Label3)
        Me.P_Customized.Controls.Add(Me.Label5)
        Me.P_Customized.Controls.Add(Me.T_Customized_Price)
        Me.P_Customized.Location = New System.Drawing.Point(155, 11)
        Me.P_Customized.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Customized.Name = "P_Customized"
        Me.P_Customized.Size = New System.Drawing.Size(677, 74)
        Me.P_Customized.TabIndex = 1961
        Me.P_Customized.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(279, 13)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 20)
        Me.Label2.TabIndex = 1923
        Me.Label2.Text = "COST PRICE"
        '
        'T_Customized_Cost_Price
        '
        Me.T_Customized_Cost_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Customized_Cost_Price.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Customized_Cost_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Customized_Cost_Price.ForeColor = System.Drawing.Color.Black
        Me.T_Customized_Cost_Price.Location = New System.Drawing.Point(283, 37)
        Me.T_Customized_Cost_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Customized_Cost_Price.Name = "T_Customized_Cost_Price"
        Me.T_Customized_Cost_Price.Size = New System.Drawing.Size(128, 26)
        Me.T_Customized_Cost_Price.TabIndex = 1922
        Me.T_Customized_Cost_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_Customized_Description
        '
        Me.CB_Customized_Description.BackColor = System.Drawing.Color.White
        Me.CB_Customized_Description.ForeColor = System.Drawing.Color.Black
        Me.CB_Customized_Description.FormattingEnabled = True
        Me.CB_Customized_Description.Location = New System.Drawing.Point(13, 38)
        Me.CB_Customized_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Customized_Description.Name = "CB_Customized_Description"
        Me.CB_Customized_Description.Size = New System.Drawing.Size(247, 24)
        Me.CB_Customized_Description.TabIndex = 1921
        '
        'B_Add
        '
        Me.B_Add.BackColor = System.Drawing.Color.Gray
        Me.B_Add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Add.FlatAppearance.BorderSize = 0
        Me.B_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add.ForeColor = System.Drawing.Color.White
        Me.B_Add.Location = New System.Drawing.Point(586, 16)
        Me.B_Add.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(82, 49)
        Me.B_Add.TabIndex = 1917
        Me.B_Add.Text = "ADD"
        Me.B_Add.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(9, 12)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 20)
        Me.Label3.TabIndex = 1920
        Me.Label3.Text = "DESCRIPTION"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(432, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(143, 20)
        Me.Label5.TabIndex = 1918
        Me.Label5.Text = "SELLING PRICE"
        '
        'T_Customized_Price
        '
        Me.T_Customized_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Customized_Price.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Customized_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Customized_Price.ForeColor = System.Drawing.Color.Black
        Me.T_Customized_Price.Location = New System.Drawing.Point(436, 36)
        Me.T_Customized_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Customized_Price.Name = "T_Customized_Price"
        Me.T_Customized_Price.Size = New System.Drawing.Size(128, 26)
        Me.T_Customized_Price.TabIndex = 1917
        Me.T_Customized_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_Set_Price
        '
        Me.CB_Set_Price.BackColor = System.Drawing.Color.Gray
        Me.CB_Set_Price.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Set_Price.FlatAppearance.BorderSize = 0
        Me.CB_Set_Price.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Set_Price.ForeColor = System.Drawing.Color.White
        Me.CB_Set_Price.Location = New System.Drawing.Point(12, 11)
        Me.CB_Set_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Set_Price.Name = "CB_Set_Price"
        Me.CB_Set_Price.Size = New System.Drawing.Size(137, 33)
        Me.CB_Set_Price.TabIndex = 1960
        Me.CB_Set_Price.Text = "SET PRICE"
        Me.CB_Set_Price.UseVisualStyleBackColor = False
        '
        'L_Room
        '
        Me.L_Room.AutoSize = True
        Me.L_Room.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Room.ForeColor = System.Drawing.Color.Black
        Me.L_Room.Location = New System.Drawing.Point(13, 2)
        Me.L_Room.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Room.Name = "L_Room"
        Me.L_Room.Size = New System.Drawing.Size(64, 20)
        Me.L_Room.TabIndex = 1880
        Me.L_Room.Text = "ROOM"
        '
        'CB_Room
        '
        Me.CB_Room.BackColor = System.Drawing.Color.White
        Me.CB_Room.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Room.ForeColor = System.Drawing.Color.White
        Me.CB_Room.FormattingEnabled = True
        Me.CB_Room.Location = New System.Drawing.Point(158, 1)
        Me.CB_Room.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Room.Name = "CB_Room"
        Me.CB_Room.Size = New System.Drawing.Size(164, 25)
        Me.CB_Room.TabIndex = 1879
        '
        'L_Therapist
        '
        Me.L_Therapist.AutoSize = True
        Me.L_Therapist.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Therapist.ForeColor = System.Drawing.Color.Black
        Me.L_Therapist.Location = New System.Drawing.Point(11, 28)
        Me.L_Therapist.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Therapist.Name = "L_Therapist"
        Me.L_Therapist.Size = New System.Drawing.Size(108, 20)
        Me.L_Therapist.TabIndex = 1963
        Me.L_Therapist.Text = "THERAPIST"
        '
        'CB_Therapist
        '
        Me.CB_Therapist.BackColor = System.Drawing.Color.White
        Me.CB_Therapist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Therapist.ForeColor = System.Drawing.Color.White
        Me.CB_Therapist.FormattingEnabled = True
        Me.CB_Therapist.Location = New System.Drawing.Point(158, 28)
        Me.CB_Therapist.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Therapist.Name = "CB_Therapist"
        Me.CB_Therapist.Size = New System.Drawing.Size(164, 25)
        Me.CB_Therapist.TabIndex = 1962
        '
        'P_Stock_Filter
        '
        Me.P_Stock_Filter.Controls.Add(Me.T_Choice2)
        Me.P_Stock_Filter.Controls.Add(Me.L_Choice2)
        Me.P_Stock_Filter.Controls.Add(Me.Label7)
        Me.P_Stock_Filter.Controls.Add(Me.CB_Category)
        Me.P_Stock_Filter.Controls.Add(Me.L_Warehouse)
        Me.P_Stock_Filter.Controls.Add(Me.CB_Warehouse)
        Me.P_Stock_Filter.Controls.Add(Me.B_Search)
        Me.P_Stock_Filter.Controls.Add(Me.T_Barcode)
        Me.P_Stock_Filter.Controls.Add(Me.Label1)
        Me.P_Stock_Filter.Controls.Add(Me.T_Description)
        Me.P_Stock_Filter.Controls.Add(Me.Label4)
        Me.P_Stock_Filter.Location = New System.Drawing.Point(269, 4)
        Me.P_Stock_Filter.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Stock_Filter.Name = "P_Stock_Filter"
        Me.P_Stock_Filter.Size = New System.Drawing.Size(1194, 120)
        Me.P_Stock_Filter.TabIndex = 1965
        Me.P_Stock_Filter.Visible = False
        '
        'T_Choice2
        '
        Me.T_Choice2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Choice2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Choice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Choice2.ForeColor = System.Drawing.Color.Black
        Me.T_Choice2.Location = New System.Drawing.Point(521, 87)
        Me.T_Choice2.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Choice2.Name = "T_Choice2"
        Me.T_Choice2.Size = New System.Drawing.Size(200, 26)
        Me.T_Choice2.TabIndex = 18760
        '
        'L_Choice2
        '
        Me.L_Choice2.AutoSize = True
        Me.L_Choice2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Choice2.ForeColor = System.Drawing.Color.Black
        Me.L_Choice2.Location = New System.Drawing.Point(527, 63)
        Me.L_Choice2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Choice2.Name = "L_Choice2"
        Me.L_Choice2.Size = New System.Drawing.Size(95, 20)
        Me.L_Choice2.TabIndex = 18761
        Me.L_Choice2.Text = "CHOICE 2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(277, 4)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 20)
        Me.Label7.TabIndex = 18759
        Me.Label7.Text = "CATEGORY"
        '
        'CB_Category
        '
        Me.CB_Category.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Category.ForeColor = System.Drawing.Color.Black
        Me.CB_Category.FormattingEnabled = True
        Me.CB_Category.Location = New System.Drawing.Point(268, 30)
        Me.CB_Category.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Category.Name = "CB_Category"
        Me.CB_Category.Size = New System.Drawing.Size(216, 28)
        Me.CB_Category.TabIndex = 3
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(524, 6)
        Me.L_Warehouse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(124, 20)
        Me.L_Warehouse.TabIndex = 18756
        Me.L_Warehouse.Text = "WAREHOUSE"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(521, 30)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(200, 28)
        Me.CB_Warehouse.TabIndex = 4
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(763, 33)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(209, 50)
        Me.B_Search.TabIndex = 1918
        Me.B_Search.Text = "SEARCH"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'T_Barcode
        '
        Me.T_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(4, 30)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(232, 26)
        Me.T_Barcode.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(4, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 20)
        Me.Label1.TabIndex = 1824
        Me.Label1.Text = "BARCODE"
        '
        'T_Description
        '
        Me.T_Description.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(4, 87)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(479, 26)
        Me.T_Description.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(4, 64)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.TabIndex = 1822
        Me.Label4.Text = "DESCRIPTION"
        '
        'CB_Stock_Item
        '
        Me.CB_Stock_Item.BackColor = System.Drawing.Color.Gray
        Me.CB_Stock_Item.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Stock_Item.FlatAppearance.BorderSize = 0
        Me.CB_Stock_Item.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Stock_Item.ForeColor = System.Drawing.Color.White
        Me.CB_Stock_Item.Location = New System.Drawing.Point(8, 91)
        Me.CB_Stock_Item.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Stock_Item.Name = "CB_Stock_Item"
        Me.CB_Stock_Item.Size = New System.Drawing.Size(152, 28)
        Me.CB_Stock_Item.TabIndex = 1966
        Me.CB_Stock_Item.Text = "STOCK ITEMS"
        Me.CB_Stock_Item.UseVisualStyleBackColor = False
        '
        'P_Stock_Grid
        '
        Me.P_Stock_Grid.Controls.Add(Me.DG_Main)
        Me.P_Stock_Grid.Location = New System.Drawing.Point(4, 190)
        Me.P_Stock_Grid.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Stock_Grid.Name = "P_Stock_Grid"
        Me.P_Stock_Grid.Size = New System.Drawing.Size(1344, 238)
        Me.P_Stock_Grid.TabIndex = 6
        Me.P_Stock_Grid.Visible = False
        '
        'DG_Main
        '
        Me.DG_Main.AllowUserToAddRows = False
        Me.DG_Main.BackgroundColor = System.Drawing.Color.White
        Me.DG_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Main.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Main.DefaultCellStyle = DataGridViewCellStyle9
        Me.DG_Main.Location = New System.Drawing.Point(0, 12)
        Me.DG_Main.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Main.Name = "DG_Main"
        Me.DG_Main.RowHeadersVisible = False
        Me.DG_Main.RowHeadersWidth = 51
        Me.DG_Main.RowTemplate.Height = 40
        Me.DG_Main.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Main.Size = New System.Drawing.Size(1653, 285)
        Me.DG_Main.TabIndex = 6
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "ADD"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 25
        '
        'Column2
        '
        Me.Column2.HeaderText = "Image"
        Me.Column2.MinimumWidth = 6
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 52
        '
        'P_Discount
        '
        Me.P_Discount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_Discount.Controls.Add(Me.Label6)
        Me.P_Discount.Controls.Add(Me.T_Original_Unit_Price)
        Me.P_Discount.Controls.Add(Me.L_New_Price_Main)
        Me.P_Discount.Controls.Add(Me.T_New_Price)
        Me.P_Discount.Controls.Add(Me.Label26)
        Me.P_Discount.Controls.Add(Me.T_Item_Discount)
        Me.P_Discount.Controls.Add(Me.B_Set_Price)
        Me.P_Discount.Controls.Add(Me.B_Delete_Item)
        Me.P_Discount.Location = New System.Drawing.Point(4, 9)
        Me.P_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Discount.Name = "P_Discount"
        Me.P_Discount.Size = New System.Drawing.Size(197, 278)
        Me.P_Discount.TabIndex = 1968
        Me.P_Discount.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(-2, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 20)
        Me.Label6.TabIndex = 1918
        Me.Label6.Text = "ORIG UNIT PRICE"
        '
        'T_Original_Unit_Price
        '
        Me.T_Original_Unit_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Original_Unit_Price.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Original_Unit_Price.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Original_Unit_Price.ForeColor = System.Drawing.Color.Black
        Me.T_Original_Unit_Price.Location = New System.Drawing.Point(7, 23)
        Me.T_Original_Unit_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Original_Unit_Price.Name = "T_Original_Unit_Price"
        Me.T_Original_Unit_Price.ReadOnly = True
        Me.T_Original_Unit_Price.Size = New System.Drawing.Size(166, 27)
        Me.T_Original_Unit_Price.TabIndex = 1917
        Me.T_Original_Unit_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_New_Price_Main
        '
        Me.L_New_Price_Main.AutoSize = True
        Me.L_New_Price_Main.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_New_Price_Main.ForeColor = System.Drawing.Color.Black
        Me.L_New_Price_Main.Location = New System.Drawing.Point(9, 108)
        Me.L_New_Price_Main.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_New_Price_Main.Name = "L_New_Price_Main"
        Me.L_New_Price_Main.Size = New System.Drawing.Size(110, 20)
        Me.L_New_Price_Main.TabIndex = 1916
        Me.L_New_Price_Main.Text = "NEW PRICE"
        '
        'T_New_Price
        '
        Me.T_New_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_New_Price.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_New_Price.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_New_Price.ForeColor = System.Drawing.Color.Black
        Me.T_New_Price.Location = New System.Drawing.Point(7, 132)
        Me.T_New_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_New_Price.Name = "T_New_Price"
        Me.T_New_Price.Size = New System.Drawing.Size(166, 27)
        Me.T_New_Price.TabIndex = 1915
        Me.T_New_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(0, 54)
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
        Me.T_Item_Discount.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Item_Discount.ForeColor = System.Drawing.Color.Black
        Me.T_Item_Discount.Location = New System.Drawing.Point(7, 78)
        Me.T_Item_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Item_Discount.Name = "T_Item_Discount"
        Me.T_Item_Discount.Size = New System.Drawing.Size(166, 27)
        Me.T_Item_Discount.TabIndex = 305
        Me.T_Item_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Set_Price
        '
        Me.B_Set_Price.BackColor = System.Drawing.Color.Gray
        Me.B_Set_Price.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Set_Price.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Set_Price.FlatAppearance.BorderSize = 0
        Me.B_Set_Price.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Set_Price.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Set_Price.ForeColor = System.Drawing.Color.White
        Me.B_Set_Price.Location = New System.Drawing.Point(4, 166)
        Me.B_Set_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Set_Price.Name = "B_Set_Price"
        Me.B_Set_Price.Size = New System.Drawing.Size(169, 50)
        Me.B_Set_Price.TabIndex = 304
        Me.B_Set_Price.Text = "SET DISCOUNT"
        Me.B_Set_Price.UseVisualStyleBackColor = False
        '
        'B_Delete_Item
        '
        Me.B_Delete_Item.BackColor = System.Drawing.Color.Gray
        Me.B_Delete_Item.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Delete_Item.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Delete_Item.FlatAppearance.BorderSize = 0
        Me.B_Delete_Item.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Delete_Item.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Delete_Item.ForeColor = System.Drawing.Color.White
        Me.B_Delete_Item.Location = New System.Drawing.Point(4, 222)
        Me.B_Delete_Item.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Delete_Item.Name = "B_Delete_Item"
        Me.B_Delete_Item.Size = New System.Drawing.Size(169, 50)
        Me.B_Delete_Item.TabIndex = 303
        Me.B_Delete_Item.Text = "DELETE"
        Me.B_Delete_Item.UseVisualStyleBackColor = True
        '
        'B_Close_Order
        '
        Me.B_Close_Order.BackColor = System.Drawing.Color.Gray
        Me.B_Close_Order.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Close_Order.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Close_Order.FlatAppearance.BorderSize = 0
        Me.B_Close_Order.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Close_Order.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Close_Order.ForeColor = System.Drawing.Color.White
        Me.B_Close_Order.Location = New System.Drawing.Point(359, 136)
        Me.B_Close_Order.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Close_Order.Name = "B_Close_Order"
        Me.B_Close_Order.Size = New System.Drawing.Size(125, 63)
        Me.B_Close_Order.TabIndex = 1917
        Me.B_Close_Order.Text = "ON ACCOUNT"
        Me.B_Close_Order.UseVisualStyleBackColor = False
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
        Me.BP_Load_Supplier.Location = New System.Drawing.Point(225, 21)
        Me.BP_Load_Supplier.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Load_Supplier.Name = "BP_Load_Supplier"
        Me.BP_Load_Supplier.Size = New System.Drawing.Size(39, 33)
        Me.BP_Load_Supplier.TabIndex = 1969
        Me.BP_Load_Supplier.UseVisualStyleBackColor = False
        '
        'B_VISA
        '
        Me.B_VISA.BackColor = System.Drawing.Color.Gray
        Me.B_VISA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_VISA.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_VISA.FlatAppearance.BorderSize = 0
        Me.B_VISA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_VISA.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_VISA.ForeColor = System.Drawing.Color.White
        Me.B_VISA.Location = New System.Drawing.Point(224, 139)
        Me.B_VISA.Margin = New System.Windows.Forms.Padding(4)
        Me.B_VISA.Name = "B_VISA"
        Me.B_VISA.Size = New System.Drawing.Size(125, 63)
        Me.B_VISA.TabIndex = 1970
        Me.B_VISA.Text = "VISA INVOICE"
        Me.B_VISA.UseVisualStyleBackColor = False
        '
        'B_Cash_2
        '
        Me.B_Cash_2.BackColor = System.Drawing.Color.Gray
        Me.B_Cash_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Cash_2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Cash_2.FlatAppearance.BorderSize = 0
        Me.B_Cash_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Cash_2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Cash_2.ForeColor = System.Drawing.Color.White
        Me.B_Cash_2.Location = New System.Drawing.Point(359, 60)
        Me.B_Cash_2.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Cash_2.Name = "B_Cash_2"
        Me.B_Cash_2.Size = New System.Drawing.Size(125, 63)
        Me.B_Cash_2.TabIndex = 1971
        Me.B_Cash_2.Text = "CASH 2"
        Me.B_Cash_2.UseVisualStyleBackColor = False
        '
        'P_Therapist_Room
        '
        Me.P_Therapist_Room.Controls.Add(Me.CB_Therapist)
        Me.P_Therapist_Room.Controls.Add(Me.L_Room)
        Me.P_Therapist_Room.Controls.Add(Me.L_Therapist)
        Me.P_Therapist_Room.Controls.Add(Me.CB_Room)
        Me.P_Therapist_Room.Location = New System.Drawing.Point(1204, 126)
        Me.P_Therapist_Room.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Therapist_Room.Name = "P_Therapist_Room"
        Me.P_Therapist_Room.Size = New System.Drawing.Size(337, 56)
        Me.P_Therapist_Room.TabIndex = 1972
        Me.P_Therapist_Room.Visible = False
        '
        'CB_Send_SMS
        '
        Me.CB_Send_SMS.BackColor = System.Drawing.Color.Gray
        Me.CB_Send_SMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Send_SMS.FlatAppearance.BorderSize = 0
        Me.CB_Send_SMS.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Send_SMS.ForeColor = System.Drawing.Color.White
        Me.CB_Send_SMS.Location = New System.Drawing.Point(230, 9)
        Me.CB_Send_SMS.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Send_SMS.Name = "CB_Send_SMS"
        Me.CB_Send_SMS.Size = New System.Drawing.Size(254, 33)
        Me.CB_Send_SMS.TabIndex = 1973
        Me.CB_Send_SMS.Text = "SEND SMS"
        Me.CB_Send_SMS.UseVisualStyleBackColor = False
        '
        'L_Balance
        '
        Me.L_Balance.AutoSize = True
        Me.L_Balance.BackColor = System.Drawing.Color.White
        Me.L_Balance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Balance.ForeColor = System.Drawing.Color.Black
        Me.L_Balance.Location = New System.Drawing.Point(8, 67)
        Me.L_Balance.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Balance.Name = "L_Balance"
        Me.L_Balance.Size = New System.Drawing.Size(83, 20)
        Me.L_Balance.TabIndex = 1975
        Me.L_Balance.Text = "Balance:"
        '
        'L_PCs
        '
        Me.L_PCs.AutoSize = True
        Me.L_PCs.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.L_PCs.ForeColor = System.Drawing.Color.Black
        Me.L_PCs.Location = New System.Drawing.Point(1592, 14)
        Me.L_PCs.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_PCs.Name = "L_PCs"
        Me.L_PCs.Size = New System.Drawing.Size(73, 25)
        Me.L_PCs.TabIndex = 1976
        Me.L_PCs.Text = "#PCs:"
        '
        'T_Equivalent_Total
        '
        Me.T_Equivalent_Total.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Equivalent_Total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Equivalent_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Equivalent_Total.ForeColor = System.Drawing.Color.Black
        Me.T_Equivalent_Total.Location = New System.Drawing.Point(1009, 46)
        Me.T_Equivalent_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Equivalent_Total.Name = "T_Equivalent_Total"
        Me.T_Equivalent_Total.Size = New System.Drawing.Size(191, 30)
        Me.T_Equivalent_Total.TabIndex = 1977
        '
        'L_Equivalent
        '
        Me.L_Equivalent.AutoSize = True
        Me.L_Equivalent.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.L_Equivalent.ForeColor = System.Drawing.Color.Black
        Me.L_Equivalent.Location = New System.Drawing.Point(849, 46)
        Me.L_Equivalent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Equivalent.Name = "L_Equivalent"
        Me.L_Equivalent.Size = New System.Drawing.Size(52, 25)
        Me.L_Equivalent.TabIndex = 1978
        Me.L_Equivalent.Text = "eqv"
        '
        'L_Before_Discount
        '
        Me.L_Before_Discount.AutoSize = True
        Me.L_Before_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Before_Discount.ForeColor = System.Drawing.Color.Green
        Me.L_Before_Discount.Location = New System.Drawing.Point(547, 16)
        Me.L_Before_Discount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Before_Discount.Name = "L_Before_Discount"
        Me.L_Before_Discount.Size = New System.Drawing.Size(93, 25)
        Me.L_Before_Discount.TabIndex = 1979
        Me.L_Before_Discount.Text = "B4 Disc:"
        '
        'B_Add_Voucher
        '
        Me.B_Add_Voucher.BackColor = System.Drawing.Color.Gray
        Me.B_Add_Voucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add_Voucher.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Add_Voucher.FlatAppearance.BorderSize = 0
        Me.B_Add_Voucher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add_Voucher.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add_Voucher.ForeColor = System.Drawing.Color.White
        Me.B_Add_Voucher.Location = New System.Drawing.Point(168, 78)
        Me.B_Add_Voucher.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add_Voucher.Name = "B_Add_Voucher"
        Me.B_Add_Voucher.Size = New System.Drawing.Size(87, 50)
        Me.B_Add_Voucher.TabIndex = 1980
        Me.B_Add_Voucher.Text = "ADD GIFT VOUCHER"
        Me.B_Add_Voucher.UseVisualStyleBackColor = False
        '
        'DG_Temp2
        '
        Me.DG_Temp2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp2.Location = New System.Drawing.Point(1733, 351)
        Me.DG_Temp2.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp2.Name = "DG_Temp2"
        Me.DG_Temp2.RowHeadersWidth = 51
        Me.DG_Temp2.Size = New System.Drawing.Size(52, 32)
        Me.DG_Temp2.TabIndex = 1981
        Me.DG_Temp2.Visible = False
        '
        'P_Details
        '
        Me.P_Details.Controls.Add(Me.P_Sec_Curr)
        Me.P_Details.Controls.Add(Me.T_REMAINING)
        Me.P_Details.Controls.Add(Me.L_REMAINING_Main)
        Me.P_Details.Controls.Add(Me.T_AMOUNT_PAID)
        Me.P_Details.Controls.Add(Me.L_Paid_Main)
        Me.P_Details.Controls.Add(Me.L_B4_TAX)
        Me.P_Details.Controls.Add(Me.T_Total_TTC)
        Me.P_Details.Controls.Add(Me.Label9)
        Me.P_Details.Controls.Add(Me.Label10)
        Me.P_Details.Controls.Add(Me.T_Total_VAT)
        Me.P_Details.Controls.Add(Me.P_Invoice_Closure)
        Me.P_Details.Controls.Add(Me.P_Customized)
        Me.P_Details.Controls.Add(Me.DG_Temp2)
        Me.P_Details.Controls.Add(Me.L_Before_Discount)
        Me.P_Details.Controls.Add(Me.T_Equivalent_Total)
        Me.P_Details.Controls.Add(Me.L_Equivalent)
        Me.P_Details.Controls.Add(Me.B_Submit_Order)
        Me.P_Details.Controls.Add(Me.L_PCs)
        Me.P_Details.Controls.Add(Me.L_Main_Curr)
        Me.P_Details.Controls.Add(Me.T_Total)
        Me.P_Details.Controls.Add(Me.DG_Submit_Order)
        Me.P_Details.Controls.Add(Me.DG_Temp)
        Me.P_Details.Controls.Add(Me.CB_Set_Price)
        Me.P_Details.Controls.Add(Me.DG_Details)
        Me.P_Details.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        Me.P_Details.Location = New System.Drawing.Point(4, 432)
        Me.P_Details.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Details.Name = "P_Details"
        Me.P_Details.Size = New System.Drawing.Size(2030, 310)
        Me.P_Details.TabIndex = 1982
        '
        'P_Sec_Curr
        '
        Me.P_Sec_Curr.Controls.Add(Me.Label15)
        Me.P_Sec_Curr.Controls.Add(Me.T_REMAINING_Sec)
        Me.P_Sec_Curr.Controls.Add(Me.L_Remaining_Sec)
        Me.P_Sec_Curr.Controls.Add(Me.L_Paid_Sec)
        Me.P_Sec_Curr.Controls.Add(Me.T_AMOUNT_PAID_Sec)
        Me.P_Sec_Curr.Location = New System.Drawing.Point(1733, 79)
        Me.P_Sec_Curr.Name = "P_Sec_Curr"
        Me.P_Sec_Curr.Size = New System.Drawing.Size(294, 226)
        Me.P_Sec_Curr.TabIndex = 1993
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(4, 169)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 25)
        Me.Label15.TabIndex = 1994
        Me.Label15.Text = "Or"
        '
        'T_REMAINING_Sec
        '
        Me.T_REMAINING_Sec.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_REMAINING_Sec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_REMAINING_Sec.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_REMAINING_Sec.ForeColor = System.Drawing.Color.Black
        Me.T_REMAINING_Sec.Location = New System.Drawing.Point(85, 169)
        Me.T_REMAINING_Sec.Margin = New System.Windows.Forms.Padding(4)
        Me.T_REMAINING_Sec.Name = "T_REMAINING_Sec"
        Me.T_REMAINING_Sec.Size = New System.Drawing.Size(196, 27)
        Me.T_REMAINING_Sec.TabIndex = 1996
        '
        'L_Remaining_Sec
        '
        Me.L_Remaining_Sec.AutoSize = True
        Me.L_Remaining_Sec.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Remaining_Sec.ForeColor = System.Drawing.Color.Black
        Me.L_Remaining_Sec.Location = New System.Drawing.Point(85, 140)
        Me.L_Remaining_Sec.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Remaining_Sec.Name = "L_Remaining_Sec"
        Me.L_Remaining_Sec.Size = New System.Drawing.Size(99, 19)
        Me.L_Remaining_Sec.TabIndex = 1997
        Me.L_Remaining_Sec.Text = "REMAINING"
        '
        'L_Paid_Sec
        '
        Me.L_Paid_Sec.AutoSize = True
        Me.L_Paid_Sec.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Paid_Sec.ForeColor = System.Drawing.Color.Black
        Me.L_Paid_Sec.Location = New System.Drawing.Point(85, 55)
        Me.L_Paid_Sec.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Paid_Sec.Name = "L_Paid_Sec"
        Me.L_Paid_Sec.Size = New System.Drawing.Size(119, 19)
        Me.L_Paid_Sec.TabIndex = 1995
        Me.L_Paid_Sec.Text = "AMOUNT PAID"
        '
        'T_AMOUNT_PAID_Sec
        '
        Me.T_AMOUNT_PAID_Sec.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_AMOUNT_PAID_Sec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_AMOUNT_PAID_Sec.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_AMOUNT_PAID_Sec.ForeColor = System.Drawing.Color.Black
        Me.T_AMOUNT_PAID_Sec.Location = New System.Drawing.Point(85, 84)
        Me.T_AMOUNT_PAID_Sec.Margin = New System.Windows.Forms.Padding(4)
        Me.T_AMOUNT_PAID_Sec.Name = "T_AMOUNT_PAID_Sec"
        Me.T_AMOUNT_PAID_Sec.Size = New System.Drawing.Size(196, 27)
        Me.T_AMOUNT_PAID_Sec.TabIndex = 1994
        '
        'T_REMAINING
        '
        Me.T_REMAINING.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_REMAINING.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_REMAINING.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_REMAINING.ForeColor = System.Drawing.Color.Black
        Me.T_REMAINING.Location = New System.Drawing.Point(1525, 248)
        Me.T_REMAINING.Margin = New System.Windows.Forms.Padding(4)
        Me.T_REMAINING.Name = "T_REMAINING"
        Me.T_REMAINING.Size = New System.Drawing.Size(196, 27)
        Me.T_REMAINING.TabIndex = 1991
        '
        'L_REMAINING_Main
        '
        Me.L_REMAINING_Main.AutoSize = True
        Me.L_REMAINING_Main.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_REMAINING_Main.ForeColor = System.Drawing.Color.Black
        Me.L_REMAINING_Main.Location = New System.Drawing.Point(1525, 219)
        Me.L_REMAINING_Main.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_REMAINING_Main.Name = "L_REMAINING_Main"
        Me.L_REMAINING_Main.Size = New System.Drawing.Size(99, 19)
        Me.L_REMAINING_Main.TabIndex = 1992
        Me.L_REMAINING_Main.Text = "REMAINING"
        '
        'T_AMOUNT_PAID
        '
        Me.T_AMOUNT_PAID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_AMOUNT_PAID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_AMOUNT_PAID.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_AMOUNT_PAID.ForeColor = System.Drawing.Color.Black
        Me.T_AMOUNT_PAID.Location = New System.Drawing.Point(1525, 163)
        Me.T_AMOUNT_PAID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_AMOUNT_PAID.Name = "T_AMOUNT_PAID"
        Me.T_AMOUNT_PAID.Size = New System.Drawing.Size(196, 27)
        Me.T_AMOUNT_PAID.TabIndex = 1989
        '
        'L_Paid_Main
        '
        Me.L_Paid_Main.AutoSize = True
        Me.L_Paid_Main.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Paid_Main.ForeColor = System.Drawing.Color.Black
        Me.L_Paid_Main.Location = New System.Drawing.Point(1525, 134)
        Me.L_Paid_Main.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Paid_Main.Name = "L_Paid_Main"
        Me.L_Paid_Main.Size = New System.Drawing.Size(119, 19)
        Me.L_Paid_Main.TabIndex = 1990
        Me.L_Paid_Main.Text = "AMOUNT PAID"
        '
        'L_B4_TAX
        '
        Me.L_B4_TAX.AutoSize = True
        Me.L_B4_TAX.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.L_B4_TAX.ForeColor = System.Drawing.Color.Black
        Me.L_B4_TAX.Location = New System.Drawing.Point(1594, 46)
        Me.L_B4_TAX.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_B4_TAX.Name = "L_B4_TAX"
        Me.L_B4_TAX.Size = New System.Drawing.Size(91, 25)
        Me.L_B4_TAX.TabIndex = 1988
        Me.L_B4_TAX.Text = "B4 TAX"
        Me.L_B4_TAX.Visible = False
        '
        'T_Total_TTC
        '
        Me.T_Total_TTC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_TTC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_TTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_TTC.ForeColor = System.Drawing.Color.Black
        Me.T_Total_TTC.Location = New System.Drawing.Point(1368, 46)
        Me.T_Total_TTC.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_TTC.Name = "T_Total_TTC"
        Me.T_Total_TTC.Size = New System.Drawing.Size(196, 30)
        Me.T_Total_TTC.TabIndex = 1986
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(1208, 46)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(132, 25)
        Me.Label9.TabIndex = 1987
        Me.Label9.Text = "TOTAL TTC"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(1210, 14)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(134, 25)
        Me.Label10.TabIndex = 1985
        Me.Label10.Text = "TOTAL TAX"
        '
        'T_Total_VAT
        '
        Me.T_Total_VAT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_VAT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_VAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_VAT.ForeColor = System.Drawing.Color.Black
        Me.T_Total_VAT.Location = New System.Drawing.Point(1368, 14)
        Me.T_Total_VAT.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_VAT.Name = "T_Total_VAT"
        Me.T_Total_VAT.Size = New System.Drawing.Size(196, 30)
        Me.T_Total_VAT.TabIndex = 1984
        '
        'P_Invoice_Closure
        '
        Me.P_Invoice_Closure.Controls.Add(Me.P_Discount)
        Me.P_Invoice_Closure.Controls.Add(Me.B_Cash_1)
        Me.P_Invoice_Closure.Controls.Add(Me.Button13)
        Me.P_Invoice_Closure.Controls.Add(Me.B_CLOSE)
        Me.P_Invoice_Closure.Controls.Add(Me.B_Cash_2)
        Me.P_Invoice_Closure.Controls.Add(Me.B_VISA)
        Me.P_Invoice_Closure.Controls.Add(Me.B_Close_Order)
        Me.P_Invoice_Closure.Controls.Add(Me.CB_Send_SMS)
        Me.P_Invoice_Closure.Controls.Add(Me.Button12)
        Me.P_Invoice_Closure.Controls.Add(Me.CheckBox1)
        Me.P_Invoice_Closure.Controls.Add(Me.Button1)
        Me.P_Invoice_Closure.Controls.Add(Me.Button2)
        Me.P_Invoice_Closure.Controls.Add(Me.Button3)
        Me.P_Invoice_Closure.Controls.Add(Me.Button4)
        Me.P_Invoice_Closure.Controls.Add(Me.Button5)
        Me.P_Invoice_Closure.Controls.Add(Me.Button6)
        Me.P_Invoice_Closure.Controls.Add(Me.Button7)
        Me.P_Invoice_Closure.Controls.Add(Me.Button8)
        Me.P_Invoice_Closure.Controls.Add(Me.Button9)
        Me.P_Invoice_Closure.Controls.Add(Me.Button11)
        Me.P_Invoice_Closure.Controls.Add(Me.Button10)
        Me.P_Invoice_Closure.Location = New System.Drawing.Point(991, 79)
        Me.P_Invoice_Closure.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Invoice_Closure.Name = "P_Invoice_Closure"
        Me.P_Invoice_Closure.Size = New System.Drawing.Size(511, 292)
        Me.P_Invoice_Closure.TabIndex = 1983
        '
        'B_Cash_1
        '
        Me.B_Cash_1.BackColor = System.Drawing.Color.Gray
        Me.B_Cash_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Cash_1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Cash_1.FlatAppearance.BorderSize = 0
        Me.B_Cash_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Cash_1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Cash_1.ForeColor = System.Drawing.Color.White
        Me.B_Cash_1.Location = New System.Drawing.Point(224, 60)
        Me.B_Cash_1.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Cash_1.Name = "B_Cash_1"
        Me.B_Cash_1.Size = New System.Drawing.Size(125, 63)
        Me.B_Cash_1.TabIndex = 1982
        Me.B_Cash_1.Text = "CASH 1"
        Me.B_Cash_1.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Gray
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(552, -375)
        Me.Button13.Margin = New System.Windows.Forms.Padding(4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(224, 40)
        Me.Button13.TabIndex = 18760
        Me.Button13.Text = "SELL SELECTION"
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Visible = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Gray
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(-845, -434)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(87, 50)
        Me.Button12.TabIndex = 1980
        Me.Button12.Text = "ADD GIFT VOUCHER"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.BackgroundImage = CType(resources.GetObject("CheckBox1.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox1.FlatAppearance.BorderSize = 0
        Me.CheckBox1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(-1005, -421)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(152, 28)
        Me.CheckBox1.TabIndex = 1966
        Me.CheckBox1.Text = "STOCK ITEMS"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(-843, -375)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 38)
        Me.Button1.TabIndex = 578
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(-770, -375)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(58, 38)
        Me.Button2.TabIndex = 579
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(-696, -375)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(58, 38)
        Me.Button3.TabIndex = 580
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(-623, -375)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(58, 38)
        Me.Button4.TabIndex = 581
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(-549, -375)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(58, 38)
        Me.Button5.TabIndex = 582
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Gray
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(-475, -375)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(58, 38)
        Me.Button6.TabIndex = 583
        Me.Button6.Text = "6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Gray
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(-402, -375)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(58, 38)
        Me.Button7.TabIndex = 584
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Gray
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(-328, -375)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(58, 38)
        Me.Button8.TabIndex = 585
        Me.Button8.Text = "8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Gray
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(-255, -375)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(58, 38)
        Me.Button9.TabIndex = 586
        Me.Button9.Text = "9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Gray
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(-116, -375)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(78, 38)
        Me.Button11.TabIndex = 588
        Me.Button11.Text = "CLR"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Gray
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(-185, -375)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(58, 38)
        Me.Button10.TabIndex = 587
        Me.Button10.Text = "0"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'BP_Scroll_Up
        '
        Me.BP_Scroll_Up.BackColor = System.Drawing.Color.White
        Me.BP_Scroll_Up.BackgroundImage = CType(resources.GetObject("BP_Scroll_Up.BackgroundImage"), System.Drawing.Image)
        Me.BP_Scroll_Up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Scroll_Up.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.BP_Scroll_Up.FlatAppearance.BorderSize = 0
        Me.BP_Scroll_Up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Scroll_Up.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Scroll_Up.ForeColor = System.Drawing.Color.Black
        Me.BP_Scroll_Up.Location = New System.Drawing.Point(1386, 228)
        Me.BP_Scroll_Up.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Scroll_Up.Name = "BP_Scroll_Up"
        Me.BP_Scroll_Up.Size = New System.Drawing.Size(64, 57)
        Me.BP_Scroll_Up.TabIndex = 1983
        Me.BP_Scroll_Up.UseVisualStyleBackColor = True
        '
        'BP_Scroll_Down
        '
        Me.BP_Scroll_Down.BackColor = System.Drawing.Color.White
        Me.BP_Scroll_Down.BackgroundImage = CType(resources.GetObject("BP_Scroll_Down.BackgroundImage"), System.Drawing.Image)
        Me.BP_Scroll_Down.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Scroll_Down.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.BP_Scroll_Down.FlatAppearance.BorderSize = 0
        Me.BP_Scroll_Down.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Scroll_Down.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Scroll_Down.ForeColor = System.Drawing.Color.Black
        Me.BP_Scroll_Down.Location = New System.Drawing.Point(1386, 306)
        Me.BP_Scroll_Down.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Scroll_Down.Name = "BP_Scroll_Down"
        Me.BP_Scroll_Down.Size = New System.Drawing.Size(64, 57)
        Me.BP_Scroll_Down.TabIndex = 1984
        Me.BP_Scroll_Down.UseVisualStyleBackColor = True
        '
        'L_Connection
        '
        Me.L_Connection.AutoSize = True
        Me.L_Connection.BackColor = System.Drawing.Color.White
        Me.L_Connection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Connection.ForeColor = System.Drawing.Color.Black
        Me.L_Connection.Location = New System.Drawing.Point(8, 123)
        Me.L_Connection.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Connection.Name = "L_Connection"
        Me.L_Connection.Size = New System.Drawing.Size(156, 20)
        Me.L_Connection.TabIndex = 1985
        Me.L_Connection.Text = "Scale Connection"
        '
        'Timer_Scale
        '
        Me.Timer_Scale.Enabled = True
        '
        'DG_FAST_HEADER
        '
        Me.DG_FAST_HEADER.BackgroundColor = System.Drawing.Color.White
        Me.DG_FAST_HEADER.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_FAST_HEADER.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_FAST_HEADER.ColumnHeadersVisible = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_FAST_HEADER.DefaultCellStyle = DataGridViewCellStyle10
        Me.DG_FAST_HEADER.Location = New System.Drawing.Point(292, 9)
        Me.DG_FAST_HEADER.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_FAST_HEADER.Name = "DG_FAST_HEADER"
        Me.DG_FAST_HEADER.RowHeadersVisible = False
        Me.DG_FAST_HEADER.RowHeadersWidth = 51
        Me.DG_FAST_HEADER.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DG_FAST_HEADER.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DG_FAST_HEADER.Size = New System.Drawing.Size(1142, 99)
        Me.DG_FAST_HEADER.TabIndex = 1986
        '
        'B_Sell_Selected_Rows
        '
        Me.B_Sell_Selected_Rows.BackColor = System.Drawing.Color.Gray
        Me.B_Sell_Selected_Rows.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Sell_Selected_Rows.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Sell_Selected_Rows.FlatAppearance.BorderSize = 0
        Me.B_Sell_Selected_Rows.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Sell_Selected_Rows.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Sell_Selected_Rows.ForeColor = System.Drawing.Color.White
        Me.B_Sell_Selected_Rows.Location = New System.Drawing.Point(1565, 137)
        Me.B_Sell_Selected_Rows.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Sell_Selected_Rows.Name = "B_Sell_Selected_Rows"
        Me.B_Sell_Selected_Rows.Size = New System.Drawing.Size(224, 40)
        Me.B_Sell_Selected_Rows.TabIndex = 18760
        Me.B_Sell_Selected_Rows.Text = "SELL SELECTION"
        Me.B_Sell_Selected_Rows.UseVisualStyleBackColor = False
        Me.B_Sell_Selected_Rows.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(1003, 126)
        Me.Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 20)
        Me.Label12.TabIndex = 18762
        Me.Label12.Text = "SOURCE"
        '
        'CB_Source
        '
        Me.CB_Source.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Source.ForeColor = System.Drawing.Color.Black
        Me.CB_Source.FormattingEnabled = True
        Me.CB_Source.Location = New System.Drawing.Point(1007, 147)
        Me.CB_Source.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.CB_Source.Name = "CB_Source"
        Me.CB_Source.Size = New System.Drawing.Size(189, 26)
        Me.CB_Source.TabIndex = 18761
        '
        'Frm_Operations_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1924, 1052)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.CB_Source)
        Me.Controls.Add(Me.B_Sell_Selected_Rows)
        Me.Controls.Add(Me.BP_Scroll_Down)
        Me.Controls.Add(Me.BP_Scroll_Up)
        Me.Controls.Add(Me.L_Connection)
        Me.Controls.Add(Me.P_Details)
        Me.Controls.Add(Me.B_Add_Voucher)
        Me.Controls.Add(Me.L_Balance)
        Me.Controls.Add(Me.P_Therapist_Room)
        Me.Controls.Add(Me.P_Stock_Grid)
        Me.Controls.Add(Me.CB_Stock_Item)
        Me.Controls.Add(Me.P_Stock_Filter)
        Me.Controls.Add(Me.L_Order_Number)
        Me.Controls.Add(Me.T_Client_Name)
        Me.Controls.Add(Me.T_Item_Qty)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.B_CLR)
        Me.Controls.Add(Me.B_0)
        Me.Controls.Add(Me.B_9)
        Me.Controls.Add(Me.B_8)
        Me.Controls.Add(Me.B_7)
        Me.Controls.Add(Me.B_6)
        Me.Controls.Add(Me.B_5)
        Me.Controls.Add(Me.B_4)
        Me.Controls.Add(Me.B_3)
        Me.Controls.Add(Me.B_2)
        Me.Controls.Add(Me.B_1)
        Me.Controls.Add(Me.DG_Menu)
        Me.Controls.Add(Me.BP_Load_Supplier)
        Me.Controls.Add(Me.DG_FAST_HEADER)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Operations_New"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales Order"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Menu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Submit_Order, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Customized.ResumeLayout(False)
        Me.P_Customized.PerformLayout()
        Me.P_Stock_Filter.ResumeLayout(False)
        Me.P_Stock_Filter.PerformLayout()
        Me.P_Stock_Grid.ResumeLayout(False)
        CType(Me.DG_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Discount.ResumeLayout(False)
        Me.P_Discount.PerformLayout()
        Me.P_Therapist_Room.ResumeLayout(False)
        Me.P_Therapist_Room.PerformLayout()
        CType(Me.DG_Temp2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Details.ResumeLayout(False)
        Me.P_Details.PerformLayout()
        Me.P_Sec_Curr.ResumeLayout(False)
        Me.P_Sec_Curr.PerformLayout()
        Me.P_Invoice_Closure.ResumeLayout(False)
        CType(Me.DG_FAST_HEADER, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

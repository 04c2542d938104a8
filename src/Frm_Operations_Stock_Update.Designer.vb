Partial Class Frm_Operations_Stock_Update
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Stock_Update))
        Me.B_Search = New System.Windows.Forms.Button()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.T_Description_S = New System.Windows.Forms.TextBox()
        Me.CB_Supplier_S = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_Category_S = New System.Windows.Forms.ComboBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.T_S_ID_S = New System.Windows.Forms.TextBox()
        Me.P_Details = New System.Windows.Forms.Panel()
        Me.T_Minimum_Qty = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_SALES_DISCOUNT = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.P_Optional_Fields = New System.Windows.Forms.Panel()
        Me.T_Choice2 = New System.Windows.Forms.TextBox()
        Me.L_General2 = New System.Windows.Forms.Label()
        Me.CB_General1 = New System.Windows.Forms.ComboBox()
        Me.L_General1 = New System.Windows.Forms.Label()
        Me.CB_General2 = New System.Windows.Forms.ComboBox()
        Me.CB_Choice = New System.Windows.Forms.ComboBox()
        Me.L_Choice1 = New System.Windows.Forms.Label()
        Me.CB_General3 = New System.Windows.Forms.ComboBox()
        Me.L_General3 = New System.Windows.Forms.Label()
        Me.CB_General4 = New System.Windows.Forms.ComboBox()
        Me.L_General4 = New System.Windows.Forms.Label()
        Me.L_Choice2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.T_Weight = New System.Windows.Forms.TextBox()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.L_Secondary_Selling = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.L_Selling_Main = New System.Windows.Forms.Label()
        Me.P_Expiry = New System.Windows.Forms.Panel()
        Me.DTP_Expiry_Date = New System.Windows.Forms.DateTimePicker()
        Me.CB_Expiry = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.T_Qty_Pack = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DG_Multiple_Barcodes = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BP_Add_Multiple_Barcode = New System.Windows.Forms.Button()
        Me.T_Multiple_Barcode = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.P_Cost = New System.Windows.Forms.Panel()
        Me.L_Cost_Main = New System.Windows.Forms.Label()
        Me.T_Cost_Price_Usd = New System.Windows.Forms.TextBox()
        Me.L_Cost_Secondary = New System.Windows.Forms.Label()
        Me.T_Cost_Price_LBP = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CB_UOM = New System.Windows.Forms.ComboBox()
        Me.P_Image = New System.Windows.Forms.Panel()
        Me.BP_Capture_Image = New System.Windows.Forms.Button()
        Me.BP_Upload_Image = New System.Windows.Forms.Button()
        Me.PB_Gallery1 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CB_Brand = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.T_QTY = New System.Windows.Forms.TextBox()
        Me.T_S_ID = New System.Windows.Forms.TextBox()
        Me.CB_Category = New System.Windows.Forms.ComboBox()
        Me.CB_Supplier = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DTP_Entry_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_Selling_Price_LBP = New System.Windows.Forms.TextBox()
        Me.T_Selling_Price_USD = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_Cost_Price_Additional = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.T_Cost_Price_EUR = New System.Windows.Forms.TextBox()
        Me.T_Selling_Price_EUR = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CB_Secondary_Tag = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.T_Qty_Print = New System.Windows.Forms.TextBox()
        Me.B_Print_Barcode = New System.Windows.Forms.Button()
        Me.CB_Supplier_Account_Adjustment = New System.Windows.Forms.CheckBox()
        Me.B_Update = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.T_Count = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CB_Brand_S = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CB_Show_Image = New System.Windows.Forms.CheckBox()
        Me.L_Warehouse_S = New System.Windows.Forms.Label()
        Me.CB_Warehouse_S = New System.Windows.Forms.ComboBox()
        Me.L_Barcode = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RB_QTY_Less_1 = New System.Windows.Forms.RadioButton()
        Me.T_NUM = New System.Windows.Forms.TextBox()
        Me.RB_Qty_All = New System.Windows.Forms.RadioButton()
        Me.RB_QTY_Greater_Zero = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CB_ALL_DATES = New System.Windows.Forms.CheckBox()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.T_S_Choice2 = New System.Windows.Forms.TextBox()
        Me.L_S_Choice2 = New System.Windows.Forms.Label()
        Me.CB_No_Price = New System.Windows.Forms.CheckBox()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Details.SuspendLayout()
        Me.P_Optional_Fields.SuspendLayout()
        Me.P_Expiry.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DG_Multiple_Barcodes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Cost.SuspendLayout()
        Me.P_Image.SuspendLayout()
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(1493, 50)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(200, 69)
        Me.B_Search.TabIndex = 624
        Me.B_Search.Text = "SEARCH"
        Me.B_Search.UseVisualStyleBackColor = False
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
        Me.B_CLOSE.Location = New System.Drawing.Point(1408, 823)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(211, 64)
        Me.B_CLOSE.TabIndex = 623
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'T_Description_S
        '
        Me.T_Description_S.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Description_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description_S.ForeColor = System.Drawing.Color.Black
        Me.T_Description_S.Location = New System.Drawing.Point(408, 85)
        Me.T_Description_S.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description_S.Name = "T_Description_S"
        Me.T_Description_S.Size = New System.Drawing.Size(165, 26)
        Me.T_Description_S.TabIndex = 622
        '
        'CB_Supplier_S
        '
        Me.CB_Supplier_S.BackColor = System.Drawing.Color.White
        Me.CB_Supplier_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Supplier_S.ForeColor = System.Drawing.Color.White
        Me.CB_Supplier_S.FormattingEnabled = True
        Me.CB_Supplier_S.Location = New System.Drawing.Point(590, 85)
        Me.CB_Supplier_S.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Supplier_S.Name = "CB_Supplier_S"
        Me.CB_Supplier_S.Size = New System.Drawing.Size(233, 28)
        Me.CB_Supplier_S.TabIndex = 620
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(592, 63)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 20)
        Me.Label16.TabIndex = 621
        Me.Label16.Text = "SUPPLIER"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(408, 7)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 20)
        Me.Label3.TabIndex = 618
        Me.Label3.Text = "BARCODE"
        '
        'T_Barcode
        '
        Me.T_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(408, 30)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(165, 26)
        Me.T_Barcode.TabIndex = 619
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(408, 63)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.TabIndex = 617
        Me.Label4.Text = "DESCRIPTION"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(586, 7)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 20)
        Me.Label2.TabIndex = 616
        Me.Label2.Text = "CATEGORY"
        '
        'CB_Category_S
        '
        Me.CB_Category_S.BackColor = System.Drawing.Color.White
        Me.CB_Category_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Category_S.ForeColor = System.Drawing.Color.White
        Me.CB_Category_S.FormattingEnabled = True
        Me.CB_Category_S.Location = New System.Drawing.Point(590, 30)
        Me.CB_Category_S.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Category_S.Name = "CB_Category_S"
        Me.CB_Category_S.Size = New System.Drawing.Size(233, 28)
        Me.CB_Category_S.TabIndex = 615
        '
        'DG
        '
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(-1, 123)
        Me.DG.Margin = New System.Windows.Forms.Padding(4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1379, 282)
        Me.DG.TabIndex = 613
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "SELECT"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 22
        '
        'Column2
        '
        Me.Column2.HeaderText = "Image"
        Me.Column2.MinimumWidth = 6
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 42
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(1736, 60)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(13, 32)
        Me.DG_Temp.TabIndex = 626
        Me.DG_Temp.Visible = False
        '
        'T_S_ID_S
        '
        Me.T_S_ID_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_S_ID_S.ForeColor = System.Drawing.Color.Black
        Me.T_S_ID_S.Location = New System.Drawing.Point(124, 58)
        Me.T_S_ID_S.Margin = New System.Windows.Forms.Padding(4)
        Me.T_S_ID_S.Name = "T_S_ID_S"
        Me.T_S_ID_S.Size = New System.Drawing.Size(41, 34)
        Me.T_S_ID_S.TabIndex = 625
        Me.T_S_ID_S.Visible = False
        '
        'P_Details
        '
        Me.P_Details.Controls.Add(Me.T_Minimum_Qty)
        Me.P_Details.Controls.Add(Me.Label6)
        Me.P_Details.Controls.Add(Me.T_SALES_DISCOUNT)
        Me.P_Details.Controls.Add(Me.Label1)
        Me.P_Details.Controls.Add(Me.P_Optional_Fields)
        Me.P_Details.Controls.Add(Me.L_Warehouse)
        Me.P_Details.Controls.Add(Me.L_Secondary_Selling)
        Me.P_Details.Controls.Add(Me.CB_Warehouse)
        Me.P_Details.Controls.Add(Me.L_Selling_Main)
        Me.P_Details.Controls.Add(Me.P_Expiry)
        Me.P_Details.Controls.Add(Me.T_Qty_Pack)
        Me.P_Details.Controls.Add(Me.Label18)
        Me.P_Details.Controls.Add(Me.Panel3)
        Me.P_Details.Controls.Add(Me.P_Cost)
        Me.P_Details.Controls.Add(Me.Label8)
        Me.P_Details.Controls.Add(Me.CB_UOM)
        Me.P_Details.Controls.Add(Me.P_Image)
        Me.P_Details.Controls.Add(Me.Label20)
        Me.P_Details.Controls.Add(Me.CB_Brand)
        Me.P_Details.Controls.Add(Me.Label27)
        Me.P_Details.Controls.Add(Me.T_QTY)
        Me.P_Details.Controls.Add(Me.T_S_ID)
        Me.P_Details.Controls.Add(Me.CB_Category)
        Me.P_Details.Controls.Add(Me.CB_Supplier)
        Me.P_Details.Controls.Add(Me.Label21)
        Me.P_Details.Controls.Add(Me.T_Description)
        Me.P_Details.Controls.Add(Me.Label19)
        Me.P_Details.Controls.Add(Me.DTP_Entry_Date)
        Me.P_Details.Controls.Add(Me.Label13)
        Me.P_Details.Controls.Add(Me.T_Selling_Price_LBP)
        Me.P_Details.Controls.Add(Me.T_Selling_Price_USD)
        Me.P_Details.Controls.Add(Me.Label10)
        Me.P_Details.Enabled = False
        Me.P_Details.Location = New System.Drawing.Point(16, 450)
        Me.P_Details.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Details.Name = "P_Details"
        Me.P_Details.Size = New System.Drawing.Size(1641, 321)
        Me.P_Details.TabIndex = 627
        '
        'T_Minimum_Qty
        '
        Me.T_Minimum_Qty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Minimum_Qty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Minimum_Qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Minimum_Qty.ForeColor = System.Drawing.Color.Black
        Me.T_Minimum_Qty.Location = New System.Drawing.Point(791, 34)
        Me.T_Minimum_Qty.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Minimum_Qty.Name = "T_Minimum_Qty"
        Me.T_Minimum_Qty.Size = New System.Drawing.Size(120, 26)
        Me.T_Minimum_Qty.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(789, 11)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(133, 20)
        Me.Label6.TabIndex = 18779
        Me.Label6.Text = "MINIMUM QTY"
        '
        'T_SALES_DISCOUNT
        '
        Me.T_SALES_DISCOUNT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_SALES_DISCOUNT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_SALES_DISCOUNT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_SALES_DISCOUNT.ForeColor = System.Drawing.Color.Black
        Me.T_SALES_DISCOUNT.Location = New System.Drawing.Point(797, 176)
        Me.T_SALES_DISCOUNT.Margin = New System.Windows.Forms.Padding(4)
        Me.T_SALES_DISCOUNT.Name = "T_SALES_DISCOUNT"
        Me.T_SALES_DISCOUNT.Size = New System.Drawing.Size(249, 26)
        Me.T_SALES_DISCOUNT.TabIndex = 18776
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(797, 152)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 20)
        Me.Label1.TabIndex = 18777
        Me.Label1.Text = "SALES DISCOUNT %"
        '
        'P_Optional_Fields
        '
        Me.P_Optional_Fields.Controls.Add(Me.T_Choice2)
        Me.P_Optional_Fields.Controls.Add(Me.L_General2)
        Me.P_Optional_Fields.Controls.Add(Me.CB_General1)
        Me.P_Optional_Fields.Controls.Add(Me.L_General1)
        Me.P_Optional_Fields.Controls.Add(Me.CB_General2)
        Me.P_Optional_Fields.Controls.Add(Me.CB_Choice)
        Me.P_Optional_Fields.Controls.Add(Me.L_Choice1)
        Me.P_Optional_Fields.Controls.Add(Me.CB_General3)
        Me.P_Optional_Fields.Controls.Add(Me.L_General3)
        Me.P_Optional_Fields.Controls.Add(Me.CB_General4)
        Me.P_Optional_Fields.Controls.Add(Me.L_General4)
        Me.P_Optional_Fields.Controls.Add(Me.L_Choice2)
        Me.P_Optional_Fields.Controls.Add(Me.Label26)
        Me.P_Optional_Fields.Controls.Add(Me.T_Weight)
        Me.P_Optional_Fields.Location = New System.Drawing.Point(4, 68)
        Me.P_Optional_Fields.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Optional_Fields.Name = "P_Optional_Fields"
        Me.P_Optional_Fields.Size = New System.Drawing.Size(1296, 63)
        Me.P_Optional_Fields.TabIndex = 5
        '
        'T_Choice2
        '
        Me.T_Choice2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Choice2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Choice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Choice2.ForeColor = System.Drawing.Color.Black
        Me.T_Choice2.Location = New System.Drawing.Point(1056, 27)
        Me.T_Choice2.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Choice2.Name = "T_Choice2"
        Me.T_Choice2.Size = New System.Drawing.Size(233, 26)
        Me.T_Choice2.TabIndex = 12
        '
        'L_General2
        '
        Me.L_General2.AutoSize = True
        Me.L_General2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General2.ForeColor = System.Drawing.Color.Black
        Me.L_General2.Location = New System.Drawing.Point(316, 2)
        Me.L_General2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General2.Name = "L_General2"
        Me.L_General2.Size = New System.Drawing.Size(45, 20)
        Me.L_General2.TabIndex = 589
        Me.L_General2.Text = "Size"
        '
        'CB_General1
        '
        Me.CB_General1.BackColor = System.Drawing.Color.White
        Me.CB_General1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General1.ForeColor = System.Drawing.Color.Black
        Me.CB_General1.FormattingEnabled = True
        Me.CB_General1.Location = New System.Drawing.Point(160, 27)
        Me.CB_General1.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General1.Name = "CB_General1"
        Me.CB_General1.Size = New System.Drawing.Size(151, 28)
        Me.CB_General1.TabIndex = 7
        '
        'L_General1
        '
        Me.L_General1.AutoSize = True
        Me.L_General1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General1.ForeColor = System.Drawing.Color.Black
        Me.L_General1.Location = New System.Drawing.Point(159, 1)
        Me.L_General1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General1.Name = "L_General1"
        Me.L_General1.Size = New System.Drawing.Size(56, 20)
        Me.L_General1.TabIndex = 588
        Me.L_General1.Text = "Color"
        '
        'CB_General2
        '
        Me.CB_General2.BackColor = System.Drawing.Color.White
        Me.CB_General2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General2.ForeColor = System.Drawing.Color.Black
        Me.CB_General2.FormattingEnabled = True
        Me.CB_General2.Location = New System.Drawing.Point(320, 27)
        Me.CB_General2.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General2.Name = "CB_General2"
        Me.CB_General2.Size = New System.Drawing.Size(136, 28)
        Me.CB_General2.TabIndex = 8
        '
        'CB_Choice
        '
        Me.CB_Choice.BackColor = System.Drawing.Color.White
        Me.CB_Choice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Choice.ForeColor = System.Drawing.Color.Black
        Me.CB_Choice.FormattingEnabled = True
        Me.CB_Choice.Location = New System.Drawing.Point(787, 27)
        Me.CB_Choice.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Choice.Name = "CB_Choice"
        Me.CB_Choice.Size = New System.Drawing.Size(260, 28)
        Me.CB_Choice.TabIndex = 11
        '
        'L_Choice1
        '
        Me.L_Choice1.AutoSize = True
        Me.L_Choice1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Choice1.ForeColor = System.Drawing.Color.Black
        Me.L_Choice1.Location = New System.Drawing.Point(785, 5)
        Me.L_Choice1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Choice1.Name = "L_Choice1"
        Me.L_Choice1.Size = New System.Drawing.Size(69, 20)
        Me.L_Choice1.TabIndex = 1867
        Me.L_Choice1.Text = "Choice"
        '
        'CB_General3
        '
        Me.CB_General3.BackColor = System.Drawing.Color.White
        Me.CB_General3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General3.ForeColor = System.Drawing.Color.Black
        Me.CB_General3.FormattingEnabled = True
        Me.CB_General3.Items.AddRange(New Object() {"Female", "Male", "Unisex"})
        Me.CB_General3.Location = New System.Drawing.Point(463, 27)
        Me.CB_General3.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General3.Name = "CB_General3"
        Me.CB_General3.Size = New System.Drawing.Size(148, 28)
        Me.CB_General3.TabIndex = 9
        '
        'L_General3
        '
        Me.L_General3.AutoSize = True
        Me.L_General3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General3.ForeColor = System.Drawing.Color.Black
        Me.L_General3.Location = New System.Drawing.Point(459, 4)
        Me.L_General3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General3.Name = "L_General3"
        Me.L_General3.Size = New System.Drawing.Size(71, 20)
        Me.L_General3.TabIndex = 1875
        Me.L_General3.Text = "Gender"
        '
        'CB_General4
        '
        Me.CB_General4.BackColor = System.Drawing.Color.White
        Me.CB_General4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General4.ForeColor = System.Drawing.Color.Black
        Me.CB_General4.FormattingEnabled = True
        Me.CB_General4.Items.AddRange(New Object() {"Fall", "Winter", "Spring", "Summer", "All Seasons"})
        Me.CB_General4.Location = New System.Drawing.Point(619, 27)
        Me.CB_General4.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General4.Name = "CB_General4"
        Me.CB_General4.Size = New System.Drawing.Size(145, 28)
        Me.CB_General4.TabIndex = 10
        '
        'L_General4
        '
        Me.L_General4.AutoSize = True
        Me.L_General4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General4.ForeColor = System.Drawing.Color.Black
        Me.L_General4.Location = New System.Drawing.Point(615, 4)
        Me.L_General4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General4.Name = "L_General4"
        Me.L_General4.Size = New System.Drawing.Size(71, 20)
        Me.L_General4.TabIndex = 1877
        Me.L_General4.Text = "Season"
        '
        'L_Choice2
        '
        Me.L_Choice2.AutoSize = True
        Me.L_Choice2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Choice2.ForeColor = System.Drawing.Color.Black
        Me.L_Choice2.Location = New System.Drawing.Point(1052, 5)
        Me.L_Choice2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Choice2.Name = "L_Choice2"
        Me.L_Choice2.Size = New System.Drawing.Size(90, 20)
        Me.L_Choice2.TabIndex = 1976
        Me.L_Choice2.Text = "CHOICE2"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(12, 4)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(110, 20)
        Me.Label26.TabIndex = 1972
        Me.Label26.Text = "WEIGHT(G)"
        '
        'T_Weight
        '
        Me.T_Weight.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Weight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Weight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Weight.ForeColor = System.Drawing.Color.Black
        Me.T_Weight.Location = New System.Drawing.Point(16, 27)
        Me.T_Weight.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Weight.Name = "T_Weight"
        Me.T_Weight.Size = New System.Drawing.Size(133, 26)
        Me.T_Weight.TabIndex = 6
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(1388, 5)
        Me.L_Warehouse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(106, 20)
        Me.L_Warehouse.TabIndex = 18767
        Me.L_Warehouse.Text = "Warehouse"
        '
        'L_Secondary_Selling
        '
        Me.L_Secondary_Selling.AutoSize = True
        Me.L_Secondary_Selling.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Secondary_Selling.ForeColor = System.Drawing.Color.Black
        Me.L_Secondary_Selling.Location = New System.Drawing.Point(470, 269)
        Me.L_Secondary_Selling.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Secondary_Selling.Name = "L_Secondary_Selling"
        Me.L_Secondary_Selling.Size = New System.Drawing.Size(182, 20)
        Me.L_Secondary_Selling.TabIndex = 18775
        Me.L_Secondary_Selling.Text = "SELLING PRICE LBP"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(1392, 29)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(200, 33)
        Me.CB_Warehouse.TabIndex = 18768
        '
        'L_Selling_Main
        '
        Me.L_Selling_Main.AutoSize = True
        Me.L_Selling_Main.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Selling_Main.ForeColor = System.Drawing.Color.Black
        Me.L_Selling_Main.Location = New System.Drawing.Point(16, 268)
        Me.L_Selling_Main.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Selling_Main.Name = "L_Selling_Main"
        Me.L_Selling_Main.Size = New System.Drawing.Size(185, 20)
        Me.L_Selling_Main.TabIndex = 18774
        Me.L_Selling_Main.Text = "SELLING PRICE USD"
        '
        'P_Expiry
        '
        Me.P_Expiry.Controls.Add(Me.DTP_Expiry_Date)
        Me.P_Expiry.Controls.Add(Me.CB_Expiry)
        Me.P_Expiry.Controls.Add(Me.Label28)
        Me.P_Expiry.Location = New System.Drawing.Point(467, 135)
        Me.P_Expiry.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Expiry.Name = "P_Expiry"
        Me.P_Expiry.Size = New System.Drawing.Size(323, 63)
        Me.P_Expiry.TabIndex = 18766
        '
        'DTP_Expiry_Date
        '
        Me.DTP_Expiry_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Expiry_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Expiry_Date.Location = New System.Drawing.Point(153, 31)
        Me.DTP_Expiry_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Expiry_Date.Name = "DTP_Expiry_Date"
        Me.DTP_Expiry_Date.Size = New System.Drawing.Size(148, 27)
        Me.DTP_Expiry_Date.TabIndex = 18643
        '
        'CB_Expiry
        '
        Me.CB_Expiry.BackColor = System.Drawing.Color.Gray
        Me.CB_Expiry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Expiry.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Expiry.ForeColor = System.Drawing.Color.White
        Me.CB_Expiry.Location = New System.Drawing.Point(7, 16)
        Me.CB_Expiry.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Expiry.Name = "CB_Expiry"
        Me.CB_Expiry.Size = New System.Drawing.Size(128, 34)
        Me.CB_Expiry.TabIndex = 18643
        Me.CB_Expiry.Text = "EXPIRY"
        Me.CB_Expiry.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(149, 5)
        Me.Label28.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(123, 20)
        Me.Label28.TabIndex = 18644
        Me.Label28.Text = "EXPIRY DATE"
        '
        'T_Qty_Pack
        '
        Me.T_Qty_Pack.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Qty_Pack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Qty_Pack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Qty_Pack.ForeColor = System.Drawing.Color.Black
        Me.T_Qty_Pack.Location = New System.Drawing.Point(937, 35)
        Me.T_Qty_Pack.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Qty_Pack.Name = "T_Qty_Pack"
        Me.T_Qty_Pack.Size = New System.Drawing.Size(109, 26)
        Me.T_Qty_Pack.TabIndex = 18764
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(937, 10)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(97, 20)
        Me.Label18.TabIndex = 18765
        Me.Label18.Text = "QTY PACK"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.DG_Multiple_Barcodes)
        Me.Panel3.Controls.Add(Me.BP_Add_Multiple_Barcode)
        Me.Panel3.Controls.Add(Me.T_Multiple_Barcode)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Location = New System.Drawing.Point(1303, 66)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(335, 252)
        Me.Panel3.TabIndex = 18642
        Me.Panel3.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(4, 9)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 20)
        Me.Label17.TabIndex = 18643
        Me.Label17.Text = "Multiple"
        '
        'DG_Multiple_Barcodes
        '
        Me.DG_Multiple_Barcodes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Multiple_Barcodes.BackgroundColor = System.Drawing.Color.White
        Me.DG_Multiple_Barcodes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Multiple_Barcodes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn2})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Multiple_Barcodes.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_Multiple_Barcodes.Location = New System.Drawing.Point(4, 62)
        Me.DG_Multiple_Barcodes.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Multiple_Barcodes.Name = "DG_Multiple_Barcodes"
        Me.DG_Multiple_Barcodes.RowHeadersVisible = False
        Me.DG_Multiple_Barcodes.RowHeadersWidth = 51
        Me.DG_Multiple_Barcodes.RowTemplate.Height = 35
        Me.DG_Multiple_Barcodes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Multiple_Barcodes.Size = New System.Drawing.Size(327, 187)
        Me.DG_Multiple_Barcodes.TabIndex = 18642
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.HeaderText = "Delete"
        Me.DataGridViewButtonColumn2.MinimumWidth = 6
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.Text = ""
        Me.DataGridViewButtonColumn2.Width = 55
        '
        'BP_Add_Multiple_Barcode
        '
        Me.BP_Add_Multiple_Barcode.BackgroundImage = CType(resources.GetObject("BP_Add_Multiple_Barcode.BackgroundImage"), System.Drawing.Image)
        Me.BP_Add_Multiple_Barcode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Add_Multiple_Barcode.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_Add_Multiple_Barcode.FlatAppearance.BorderSize = 0
        Me.BP_Add_Multiple_Barcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Add_Multiple_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Add_Multiple_Barcode.ForeColor = System.Drawing.Color.Black
        Me.BP_Add_Multiple_Barcode.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BP_Add_Multiple_Barcode.Location = New System.Drawing.Point(275, 4)
        Me.BP_Add_Multiple_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Add_Multiple_Barcode.Name = "BP_Add_Multiple_Barcode"
        Me.BP_Add_Multiple_Barcode.Size = New System.Drawing.Size(56, 53)
        Me.BP_Add_Multiple_Barcode.TabIndex = 18639
        Me.BP_Add_Multiple_Barcode.UseVisualStyleBackColor = True
        '
        'T_Multiple_Barcode
        '
        Me.T_Multiple_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Multiple_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Multiple_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Multiple_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Multiple_Barcode.Location = New System.Drawing.Point(92, 17)
        Me.T_Multiple_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Multiple_Barcode.Name = "T_Multiple_Barcode"
        Me.T_Multiple_Barcode.Size = New System.Drawing.Size(175, 26)
        Me.T_Multiple_Barcode.TabIndex = 18640
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(4, 30)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(89, 20)
        Me.Label24.TabIndex = 18641
        Me.Label24.Text = "Barcodes"
        '
        'P_Cost
        '
        Me.P_Cost.Controls.Add(Me.L_Cost_Main)
        Me.P_Cost.Controls.Add(Me.T_Cost_Price_Usd)
        Me.P_Cost.Controls.Add(Me.L_Cost_Secondary)
        Me.P_Cost.Controls.Add(Me.T_Cost_Price_LBP)
        Me.P_Cost.Location = New System.Drawing.Point(13, 199)
        Me.P_Cost.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Cost.Name = "P_Cost"
        Me.P_Cost.Size = New System.Drawing.Size(777, 68)
        Me.P_Cost.TabIndex = 14
        '
        'L_Cost_Main
        '
        Me.L_Cost_Main.AutoSize = True
        Me.L_Cost_Main.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Cost_Main.ForeColor = System.Drawing.Color.Black
        Me.L_Cost_Main.Location = New System.Drawing.Point(3, 9)
        Me.L_Cost_Main.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Cost_Main.Name = "L_Cost_Main"
        Me.L_Cost_Main.Size = New System.Drawing.Size(158, 20)
        Me.L_Cost_Main.TabIndex = 18772
        Me.L_Cost_Main.Text = "COST PRICE USD"
        '
        'T_Cost_Price_Usd
        '
        Me.T_Cost_Price_Usd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Cost_Price_Usd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Cost_Price_Usd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_Usd.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_Usd.Location = New System.Drawing.Point(4, 30)
        Me.T_Cost_Price_Usd.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_Usd.Name = "T_Cost_Price_Usd"
        Me.T_Cost_Price_Usd.Size = New System.Drawing.Size(298, 26)
        Me.T_Cost_Price_Usd.TabIndex = 15
        '
        'L_Cost_Secondary
        '
        Me.L_Cost_Secondary.AutoSize = True
        Me.L_Cost_Secondary.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Cost_Secondary.ForeColor = System.Drawing.Color.Black
        Me.L_Cost_Secondary.Location = New System.Drawing.Point(454, 17)
        Me.L_Cost_Secondary.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Cost_Secondary.Name = "L_Cost_Secondary"
        Me.L_Cost_Secondary.Size = New System.Drawing.Size(155, 20)
        Me.L_Cost_Secondary.TabIndex = 18773
        Me.L_Cost_Secondary.Text = "COST PRICE LBP"
        '
        'T_Cost_Price_LBP
        '
        Me.T_Cost_Price_LBP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Cost_Price_LBP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Cost_Price_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_LBP.Location = New System.Drawing.Point(454, 38)
        Me.T_Cost_Price_LBP.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_LBP.Name = "T_Cost_Price_LBP"
        Me.T_Cost_Price_LBP.Size = New System.Drawing.Size(301, 26)
        Me.T_Cost_Price_LBP.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(627, 9)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 20)
        Me.Label8.TabIndex = 1982
        Me.Label8.Text = "UOM"
        '
        'CB_UOM
        '
        Me.CB_UOM.BackColor = System.Drawing.Color.White
        Me.CB_UOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_UOM.ForeColor = System.Drawing.Color.White
        Me.CB_UOM.FormattingEnabled = True
        Me.CB_UOM.Items.AddRange(New Object() {"pc", "kg", "g", "gm", "cm", "m", "lot", "pack", "roll"})
        Me.CB_UOM.Location = New System.Drawing.Point(625, 34)
        Me.CB_UOM.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_UOM.Name = "CB_UOM"
        Me.CB_UOM.Size = New System.Drawing.Size(60, 28)
        Me.CB_UOM.TabIndex = 1981
        '
        'P_Image
        '
        Me.P_Image.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_Image.Controls.Add(Me.BP_Capture_Image)
        Me.P_Image.Controls.Add(Me.BP_Upload_Image)
        Me.P_Image.Controls.Add(Me.PB_Gallery1)
        Me.P_Image.Location = New System.Drawing.Point(811, 208)
        Me.P_Image.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Image.Name = "P_Image"
        Me.P_Image.Size = New System.Drawing.Size(473, 107)
        Me.P_Image.TabIndex = 1974
        '
        'BP_Capture_Image
        '
        Me.BP_Capture_Image.BackgroundImage = CType(resources.GetObject("BP_Capture_Image.BackgroundImage"), System.Drawing.Image)
        Me.BP_Capture_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Capture_Image.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_Capture_Image.FlatAppearance.BorderSize = 0
        Me.BP_Capture_Image.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Capture_Image.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Capture_Image.ForeColor = System.Drawing.Color.Black
        Me.BP_Capture_Image.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BP_Capture_Image.Location = New System.Drawing.Point(362, 12)
        Me.BP_Capture_Image.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Capture_Image.Name = "BP_Capture_Image"
        Me.BP_Capture_Image.Size = New System.Drawing.Size(73, 71)
        Me.BP_Capture_Image.TabIndex = 18638
        Me.BP_Capture_Image.UseVisualStyleBackColor = True
        '
        'BP_Upload_Image
        '
        Me.BP_Upload_Image.BackgroundImage = CType(resources.GetObject("BP_Upload_Image.BackgroundImage"), System.Drawing.Image)
        Me.BP_Upload_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Upload_Image.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_Upload_Image.FlatAppearance.BorderSize = 0
        Me.BP_Upload_Image.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Upload_Image.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Upload_Image.ForeColor = System.Drawing.Color.Black
        Me.BP_Upload_Image.Location = New System.Drawing.Point(250, 12)
        Me.BP_Upload_Image.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Upload_Image.Name = "BP_Upload_Image"
        Me.BP_Upload_Image.Size = New System.Drawing.Size(88, 68)
        Me.BP_Upload_Image.TabIndex = 18637
        Me.BP_Upload_Image.UseVisualStyleBackColor = True
        '
        'PB_Gallery1
        '
        Me.PB_Gallery1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_Gallery1.Location = New System.Drawing.Point(18, 2)
        Me.PB_Gallery1.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_Gallery1.Name = "PB_Gallery1"
        Me.PB_Gallery1.Size = New System.Drawing.Size(163, 90)
        Me.PB_Gallery1.TabIndex = 1873
        Me.PB_Gallery1.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(16, 128)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 20)
        Me.Label20.TabIndex = 1879
        Me.Label20.Text = "BRAND"
        '
        'CB_Brand
        '
        Me.CB_Brand.BackColor = System.Drawing.Color.White
        Me.CB_Brand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Brand.ForeColor = System.Drawing.Color.Black
        Me.CB_Brand.FormattingEnabled = True
        Me.CB_Brand.Location = New System.Drawing.Point(20, 151)
        Me.CB_Brand.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Brand.Name = "CB_Brand"
        Me.CB_Brand.Size = New System.Drawing.Size(295, 28)
        Me.CB_Brand.TabIndex = 13
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(701, 9)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 20)
        Me.Label27.TabIndex = 1864
        Me.Label27.Text = "QTY"
        '
        'T_QTY
        '
        Me.T_QTY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_QTY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_QTY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_QTY.ForeColor = System.Drawing.Color.Black
        Me.T_QTY.Location = New System.Drawing.Point(700, 36)
        Me.T_QTY.Margin = New System.Windows.Forms.Padding(4)
        Me.T_QTY.Name = "T_QTY"
        Me.T_QTY.Size = New System.Drawing.Size(68, 26)
        Me.T_QTY.TabIndex = 3
        '
        'T_S_ID
        '
        Me.T_S_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_S_ID.ForeColor = System.Drawing.Color.MidnightBlue
        Me.T_S_ID.Location = New System.Drawing.Point(1593, 9)
        Me.T_S_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_S_ID.Name = "T_S_ID"
        Me.T_S_ID.Size = New System.Drawing.Size(41, 34)
        Me.T_S_ID.TabIndex = 631
        Me.T_S_ID.Visible = False
        '
        'CB_Category
        '
        Me.CB_Category.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Category.ForeColor = System.Drawing.Color.Black
        Me.CB_Category.FormattingEnabled = True
        Me.CB_Category.Location = New System.Drawing.Point(383, 34)
        Me.CB_Category.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Category.Name = "CB_Category"
        Me.CB_Category.Size = New System.Drawing.Size(232, 28)
        Me.CB_Category.TabIndex = 2
        '
        'CB_Supplier
        '
        Me.CB_Supplier.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Supplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Supplier.ForeColor = System.Drawing.Color.Black
        Me.CB_Supplier.FormattingEnabled = True
        Me.CB_Supplier.Location = New System.Drawing.Point(1060, 34)
        Me.CB_Supplier.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Supplier.Name = "CB_Supplier"
        Me.CB_Supplier.Size = New System.Drawing.Size(239, 28)
        Me.CB_Supplier.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(1058, 9)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(95, 20)
        Me.Label21.TabIndex = 630
        Me.Label21.Text = "SUPPLIER"
        '
        'T_Description
        '
        Me.T_Description.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(17, 34)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(354, 26)
        Me.T_Description.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(1058, 145)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 20)
        Me.Label19.TabIndex = 605
        Me.Label19.Text = "ITEM DATE"
        '
        'DTP_Entry_Date
        '
        Me.DTP_Entry_Date.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_Entry_Date.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_Entry_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Entry_Date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_Entry_Date.Location = New System.Drawing.Point(1062, 172)
        Me.DTP_Entry_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Entry_Date.Name = "DTP_Entry_Date"
        Me.DTP_Entry_Date.Size = New System.Drawing.Size(137, 26)
        Me.DTP_Entry_Date.TabIndex = 604
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(13, 9)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 20)
        Me.Label13.TabIndex = 598
        Me.Label13.Text = "DESCRIPTION"
        '
        'T_Selling_Price_LBP
        '
        Me.T_Selling_Price_LBP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Selling_Price_LBP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Selling_Price_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_LBP.Location = New System.Drawing.Point(471, 291)
        Me.T_Selling_Price_LBP.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_LBP.Name = "T_Selling_Price_LBP"
        Me.T_Selling_Price_LBP.Size = New System.Drawing.Size(297, 26)
        Me.T_Selling_Price_LBP.TabIndex = 18
        '
        'T_Selling_Price_USD
        '
        Me.T_Selling_Price_USD.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Selling_Price_USD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Selling_Price_USD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_USD.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_USD.Location = New System.Drawing.Point(13, 291)
        Me.T_Selling_Price_USD.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_USD.Name = "T_Selling_Price_USD"
        Me.T_Selling_Price_USD.Size = New System.Drawing.Size(302, 26)
        Me.T_Selling_Price_USD.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(379, 9)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 20)
        Me.Label10.TabIndex = 591
        Me.Label10.Text = "CATEGORY"
        '
        'T_Cost_Price_Additional
        '
        Me.T_Cost_Price_Additional.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_Additional.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_Additional.Location = New System.Drawing.Point(1675, 708)
        Me.T_Cost_Price_Additional.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_Additional.Name = "T_Cost_Price_Additional"
        Me.T_Cost_Price_Additional.Size = New System.Drawing.Size(155, 26)
        Me.T_Cost_Price_Additional.TabIndex = 1983
        Me.T_Cost_Price_Additional.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(1678, 714)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(191, 20)
        Me.Label9.TabIndex = 1984
        Me.Label9.Text = "Cost Price Additional"
        Me.Label9.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(1683, 708)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(138, 20)
        Me.Label14.TabIndex = 1869
        Me.Label14.Text = "Cost Price EUR"
        Me.Label14.Visible = False
        '
        'T_Cost_Price_EUR
        '
        Me.T_Cost_Price_EUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_EUR.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_EUR.Location = New System.Drawing.Point(1687, 732)
        Me.T_Cost_Price_EUR.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_EUR.Name = "T_Cost_Price_EUR"
        Me.T_Cost_Price_EUR.Size = New System.Drawing.Size(155, 26)
        Me.T_Cost_Price_EUR.TabIndex = 15
        Me.T_Cost_Price_EUR.Visible = False
        '
        'T_Selling_Price_EUR
        '
        Me.T_Selling_Price_EUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_EUR.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_EUR.Location = New System.Drawing.Point(1682, 772)
        Me.T_Selling_Price_EUR.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_EUR.Name = "T_Selling_Price_EUR"
        Me.T_Selling_Price_EUR.Size = New System.Drawing.Size(155, 26)
        Me.T_Selling_Price_EUR.TabIndex = 19
        Me.T_Selling_Price_EUR.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(1676, 748)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(161, 20)
        Me.Label23.TabIndex = 1871
        Me.Label23.Text = "Selling Price EUR "
        Me.Label23.Visible = False
        '
        'CB_Secondary_Tag
        '
        Me.CB_Secondary_Tag.BackColor = System.Drawing.Color.Gray
        Me.CB_Secondary_Tag.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Secondary_Tag.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Secondary_Tag.ForeColor = System.Drawing.Color.White
        Me.CB_Secondary_Tag.Location = New System.Drawing.Point(33, 780)
        Me.CB_Secondary_Tag.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Secondary_Tag.Name = "CB_Secondary_Tag"
        Me.CB_Secondary_Tag.Size = New System.Drawing.Size(298, 28)
        Me.CB_Secondary_Tag.TabIndex = 1973
        Me.CB_Secondary_Tag.Text = "SECONDARY TAG"
        Me.CB_Secondary_Tag.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(1079, 772)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(132, 20)
        Me.Label25.TabIndex = 1970
        Me.Label25.Text = "QTY TO PRINT"
        '
        'T_Qty_Print
        '
        Me.T_Qty_Print.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Qty_Print.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Qty_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Qty_Print.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.T_Qty_Print.Location = New System.Drawing.Point(1083, 793)
        Me.T_Qty_Print.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Qty_Print.Name = "T_Qty_Print"
        Me.T_Qty_Print.Size = New System.Drawing.Size(213, 26)
        Me.T_Qty_Print.TabIndex = 1969
        '
        'B_Print_Barcode
        '
        Me.B_Print_Barcode.BackColor = System.Drawing.Color.Gray
        Me.B_Print_Barcode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Print_Barcode.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.B_Print_Barcode.FlatAppearance.BorderSize = 0
        Me.B_Print_Barcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print_Barcode.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Print_Barcode.ForeColor = System.Drawing.Color.White
        Me.B_Print_Barcode.Location = New System.Drawing.Point(1076, 830)
        Me.B_Print_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Print_Barcode.Name = "B_Print_Barcode"
        Me.B_Print_Barcode.Size = New System.Drawing.Size(220, 59)
        Me.B_Print_Barcode.TabIndex = 1968
        Me.B_Print_Barcode.Text = "Print Barcode"
        Me.B_Print_Barcode.UseVisualStyleBackColor = False
        '
        'CB_Supplier_Account_Adjustment
        '
        Me.CB_Supplier_Account_Adjustment.BackColor = System.Drawing.Color.Gray
        Me.CB_Supplier_Account_Adjustment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Supplier_Account_Adjustment.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Supplier_Account_Adjustment.ForeColor = System.Drawing.Color.White
        Me.CB_Supplier_Account_Adjustment.Location = New System.Drawing.Point(483, 780)
        Me.CB_Supplier_Account_Adjustment.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Supplier_Account_Adjustment.Name = "CB_Supplier_Account_Adjustment"
        Me.CB_Supplier_Account_Adjustment.Size = New System.Drawing.Size(301, 30)
        Me.CB_Supplier_Account_Adjustment.TabIndex = 1967
        Me.CB_Supplier_Account_Adjustment.Text = "SUPPLIER ADJUSTMENT"
        Me.CB_Supplier_Account_Adjustment.UseVisualStyleBackColor = False
        '
        'B_Update
        '
        Me.B_Update.BackColor = System.Drawing.Color.Gray
        Me.B_Update.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Update.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Update.FlatAppearance.BorderSize = 0
        Me.B_Update.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Update.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Update.ForeColor = System.Drawing.Color.White
        Me.B_Update.Location = New System.Drawing.Point(483, 830)
        Me.B_Update.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Update.Name = "B_Update"
        Me.B_Update.Size = New System.Drawing.Size(301, 69)
        Me.B_Update.TabIndex = 19
        Me.B_Update.Text = "Update Item"
        Me.B_Update.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(28, 823)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(303, 69)
        Me.Button1.TabIndex = 1971
        Me.Button1.Text = "Delete Item"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'T_Count
        '
        Me.T_Count.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Count.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.T_Count.ForeColor = System.Drawing.Color.Black
        Me.T_Count.Location = New System.Drawing.Point(497, 409)
        Me.T_Count.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Count.Name = "T_Count"
        Me.T_Count.Size = New System.Drawing.Size(93, 21)
        Me.T_Count.TabIndex = 1964
        Me.T_Count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(403, 409)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 20)
        Me.Label5.TabIndex = 1965
        Me.Label5.Text = "COUNT"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(839, 7)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 20)
        Me.Label22.TabIndex = 1971
        Me.Label22.Text = "BRAND"
        '
        'CB_Brand_S
        '
        Me.CB_Brand_S.BackColor = System.Drawing.Color.White
        Me.CB_Brand_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Brand_S.ForeColor = System.Drawing.Color.White
        Me.CB_Brand_S.FormattingEnabled = True
        Me.CB_Brand_S.Location = New System.Drawing.Point(832, 30)
        Me.CB_Brand_S.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Brand_S.Name = "CB_Brand_S"
        Me.CB_Brand_S.Size = New System.Drawing.Size(230, 28)
        Me.CB_Brand_S.TabIndex = 1970
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1409, 321)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(199, 69)
        Me.Button2.TabIndex = 1974
        Me.Button2.Text = "Print All Barcodes in the Grid"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'CB_Show_Image
        '
        Me.CB_Show_Image.BackColor = System.Drawing.Color.Gray
        Me.CB_Show_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Show_Image.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.CB_Show_Image.ForeColor = System.Drawing.Color.White
        Me.CB_Show_Image.Location = New System.Drawing.Point(1493, 12)
        Me.CB_Show_Image.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Show_Image.Name = "CB_Show_Image"
        Me.CB_Show_Image.Size = New System.Drawing.Size(200, 28)
        Me.CB_Show_Image.TabIndex = 1975
        Me.CB_Show_Image.Text = "SHOW IMAGE"
        Me.CB_Show_Image.UseVisualStyleBackColor = False
        '
        'L_Warehouse_S
        '
        Me.L_Warehouse_S.AutoSize = True
        Me.L_Warehouse_S.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.L_Warehouse_S.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse_S.Location = New System.Drawing.Point(838, 63)
        Me.L_Warehouse_S.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse_S.Name = "L_Warehouse_S"
        Me.L_Warehouse_S.Size = New System.Drawing.Size(124, 20)
        Me.L_Warehouse_S.TabIndex = 18769
        Me.L_Warehouse_S.Text = "WAREHOUSE"
        '
        'CB_Warehouse_S
        '
        Me.CB_Warehouse_S.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse_S.BackColor = System.Drawing.Color.White
        Me.CB_Warehouse_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Warehouse_S.ForeColor = System.Drawing.Color.White
        Me.CB_Warehouse_S.FormattingEnabled = True
        Me.CB_Warehouse_S.Location = New System.Drawing.Point(834, 85)
        Me.CB_Warehouse_S.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse_S.Name = "CB_Warehouse_S"
        Me.CB_Warehouse_S.Size = New System.Drawing.Size(228, 28)
        Me.CB_Warehouse_S.TabIndex = 18770
        '
        'L_Barcode
        '
        Me.L_Barcode.AutoSize = True
        Me.L_Barcode.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.L_Barcode.ForeColor = System.Drawing.Color.Black
        Me.L_Barcode.Location = New System.Drawing.Point(24, 409)
        Me.L_Barcode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Barcode.Name = "L_Barcode"
        Me.L_Barcode.Size = New System.Drawing.Size(80, 20)
        Me.L_Barcode.TabIndex = 18771
        Me.L_Barcode.Text = "Barcode"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RB_QTY_Less_1)
        Me.GroupBox2.Controls.Add(Me.T_NUM)
        Me.GroupBox2.Controls.Add(Me.RB_Qty_All)
        Me.GroupBox2.Controls.Add(Me.RB_QTY_Greater_Zero)
        Me.GroupBox2.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(1303, 23)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(181, 92)
        Me.GroupBox2.TabIndex = 18772
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "QUANTITY"
        '
        'RB_QTY_Less_1
        '
        Me.RB_QTY_Less_1.AutoSize = True
        Me.RB_QTY_Less_1.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.RB_QTY_Less_1.ForeColor = System.Drawing.Color.Black
        Me.RB_QTY_Less_1.Location = New System.Drawing.Point(31, 53)
        Me.RB_QTY_Less_1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.RB_QTY_Less_1.Name = "RB_QTY_Less_1"
        Me.RB_QTY_Less_1.Size = New System.Drawing.Size(52, 24)
        Me.RB_QTY_Less_1.TabIndex = 301
        Me.RB_QTY_Less_1.Text = "<="
        Me.RB_QTY_Less_1.UseVisualStyleBackColor = True
        '
        'T_NUM
        '
        Me.T_NUM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_NUM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_NUM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_NUM.ForeColor = System.Drawing.Color.Black
        Me.T_NUM.Location = New System.Drawing.Point(96, 53)
        Me.T_NUM.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.T_NUM.Name = "T_NUM"
        Me.T_NUM.Size = New System.Drawing.Size(51, 26)
        Me.T_NUM.TabIndex = 300
        '
        'RB_Qty_All
        '
        Me.RB_Qty_All.AutoSize = True
        Me.RB_Qty_All.Checked = True
        Me.RB_Qty_All.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.RB_Qty_All.ForeColor = System.Drawing.Color.Black
        Me.RB_Qty_All.Location = New System.Drawing.Point(96, 27)
        Me.RB_Qty_All.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.RB_Qty_All.Name = "RB_Qty_All"
        Me.RB_Qty_All.Size = New System.Drawing.Size(65, 24)
        Me.RB_Qty_All.TabIndex = 267
        Me.RB_Qty_All.TabStop = True
        Me.RB_Qty_All.Text = "ALL"
        Me.RB_Qty_All.UseVisualStyleBackColor = True
        '
        'RB_QTY_Greater_Zero
        '
        Me.RB_QTY_Greater_Zero.AutoSize = True
        Me.RB_QTY_Greater_Zero.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.RB_QTY_Greater_Zero.ForeColor = System.Drawing.Color.Black
        Me.RB_QTY_Greater_Zero.Location = New System.Drawing.Point(31, 28)
        Me.RB_QTY_Greater_Zero.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.RB_QTY_Greater_Zero.Name = "RB_QTY_Greater_Zero"
        Me.RB_QTY_Greater_Zero.Size = New System.Drawing.Size(58, 24)
        Me.RB_QTY_Greater_Zero.TabIndex = 265
        Me.RB_QTY_Greater_Zero.Text = "> 0"
        Me.RB_QTY_Greater_Zero.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.CB_ALL_DATES)
        Me.GroupBox1.Controls.Add(Me.DTP_From)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.DTP_TO)
        Me.GroupBox1.Controls.Add(Me.T_S_ID_S)
        Me.GroupBox1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(1, 8)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(395, 107)
        Me.GroupBox1.TabIndex = 18759
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ITEM CREATION DATE"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(165, 33)
        Me.Label36.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(61, 20)
        Me.Label36.TabIndex = 251
        Me.Label36.Text = "FROM"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_ALL_DATES
        '
        Me.CB_ALL_DATES.AutoSize = True
        Me.CB_ALL_DATES.BackColor = System.Drawing.Color.Gray
        Me.CB_ALL_DATES.Checked = True
        Me.CB_ALL_DATES.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_ALL_DATES.ForeColor = System.Drawing.Color.White
        Me.CB_ALL_DATES.Location = New System.Drawing.Point(8, 42)
        Me.CB_ALL_DATES.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.CB_ALL_DATES.Name = "CB_ALL_DATES"
        Me.CB_ALL_DATES.Size = New System.Drawing.Size(127, 24)
        Me.CB_ALL_DATES.TabIndex = 254
        Me.CB_ALL_DATES.Text = "ALL DATES"
        Me.CB_ALL_DATES.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB_ALL_DATES.UseVisualStyleBackColor = True
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(243, 30)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(143, 26)
        Me.DTP_From.TabIndex = 250
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(181, 73)
        Me.Label40.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(33, 20)
        Me.Label40.TabIndex = 253
        Me.Label40.Text = "TO"
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(243, 66)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(143, 26)
        Me.DTP_TO.TabIndex = 252
        '
        'T_S_Choice2
        '
        Me.T_S_Choice2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_S_Choice2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_S_Choice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_S_Choice2.ForeColor = System.Drawing.Color.Black
        Me.T_S_Choice2.Location = New System.Drawing.Point(1083, 30)
        Me.T_S_Choice2.Margin = New System.Windows.Forms.Padding(4)
        Me.T_S_Choice2.Name = "T_S_Choice2"
        Me.T_S_Choice2.Size = New System.Drawing.Size(200, 26)
        Me.T_S_Choice2.TabIndex = 18773
        '
        'L_S_Choice2
        '
        Me.L_S_Choice2.AutoSize = True
        Me.L_S_Choice2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_S_Choice2.ForeColor = System.Drawing.Color.Black
        Me.L_S_Choice2.Location = New System.Drawing.Point(1089, 6)
        Me.L_S_Choice2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_S_Choice2.Name = "L_S_Choice2"
        Me.L_S_Choice2.Size = New System.Drawing.Size(95, 20)
        Me.L_S_Choice2.TabIndex = 18774
        Me.L_S_Choice2.Text = "CHOICE 2"
        '
        'CB_No_Price
        '
        Me.CB_No_Price.BackColor = System.Drawing.Color.Gray
        Me.CB_No_Price.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_No_Price.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_No_Price.ForeColor = System.Drawing.Color.White
        Me.CB_No_Price.Location = New System.Drawing.Point(827, 791)
        Me.CB_No_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_No_Price.Name = "CB_No_Price"
        Me.CB_No_Price.Size = New System.Drawing.Size(235, 28)
        Me.CB_No_Price.TabIndex = 18775
        Me.CB_No_Price.Text = "Tag No Price"
        Me.CB_No_Price.UseVisualStyleBackColor = False
        '
        'Frm_Operations_Stock_Update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1827, 902)
        Me.Controls.Add(Me.CB_No_Price)
        Me.Controls.Add(Me.T_S_Choice2)
        Me.Controls.Add(Me.L_S_Choice2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.L_Barcode)
        Me.Controls.Add(Me.T_Cost_Price_Additional)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.L_Warehouse_S)
        Me.Controls.Add(Me.CB_Warehouse_S)
        Me.Controls.Add(Me.CB_Show_Image)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.T_Cost_Price_EUR)
        Me.Controls.Add(Me.CB_Secondary_Tag)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.CB_Brand_S)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.T_Count)
        Me.Controls.Add(Me.T_Selling_Price_EUR)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.T_Qty_Print)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.B_Print_Barcode)
        Me.Controls.Add(Me.CB_Supplier_Account_Adjustment)
        Me.Controls.Add(Me.P_Details)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.T_Description_S)
        Me.Controls.Add(Me.CB_Supplier_S)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CB_Category_S)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.B_Update)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Operations_Stock_Update"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations -> Stock Update"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Details.ResumeLayout(False)
        Me.P_Details.PerformLayout()
        Me.P_Optional_Fields.ResumeLayout(False)
        Me.P_Optional_Fields.PerformLayout()
        Me.P_Expiry.ResumeLayout(False)
        Me.P_Expiry.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DG_Multiple_Barcodes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Cost.ResumeLayout(False)
        Me.P_Cost.PerformLayout()
        Me.P_Image.ResumeLayout(False)
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

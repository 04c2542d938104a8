Partial Class Frm_Operations_PO_New
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_PO_New))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.T_Supplier_Name = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.T_Minimum_Qty = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.T_SALES_DISCOUNT = New System.Windows.Forms.TextBox()
        Me.T_Weight = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_Cost_Price_EUR = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.P_Optional_Fields = New System.Windows.Forms.Panel()
        Me.L_General1 = New System.Windows.Forms.Label()
        Me.L_General2 = New System.Windows.Forms.Label()
        Me.CB_General1 = New System.Windows.Forms.ComboBox()
        Me.CB_General2 = New System.Windows.Forms.ComboBox()
        Me.CB_Choice = New System.Windows.Forms.ComboBox()
        Me.L_Choice1 = New System.Windows.Forms.Label()
        Me.CB_General3 = New System.Windows.Forms.ComboBox()
        Me.L_General3 = New System.Windows.Forms.Label()
        Me.CB_General4 = New System.Windows.Forms.ComboBox()
        Me.L_General4 = New System.Windows.Forms.Label()
        Me.T_Choice2 = New System.Windows.Forms.TextBox()
        Me.L_Choice2 = New System.Windows.Forms.Label()
        Me.T_Qty_Pack = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.T_Cost_Price_Unit_Discount = New System.Windows.Forms.TextBox()
        Me.CB_Brand = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CB_Multiple_Barcodes = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TP_Multiple_Barcodes = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.DG_Multiple_Barcodes = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.B_Add_Multiple_Barcode = New System.Windows.Forms.Button()
        Me.T_Multiple_Barcode = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TP_Multiple_Qty = New System.Windows.Forms.TabPage()
        Me.P_Multiple_Qty = New System.Windows.Forms.Panel()
        Me.CB_General1_1 = New System.Windows.Forms.ComboBox()
        Me.L_General1_1 = New System.Windows.Forms.Label()
        Me.DG_Multiple_QTY = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.B_Add1 = New System.Windows.Forms.Button()
        Me.T_Qty1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CB_General2_1 = New System.Windows.Forms.ComboBox()
        Me.L_General2_1 = New System.Windows.Forms.Label()
        Me.P_Expiry = New System.Windows.Forms.Panel()
        Me.DTP_Expiry_Date = New System.Windows.Forms.DateTimePicker()
        Me.CB_Expiry = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.P_Cost = New System.Windows.Forms.Panel()
        Me.L_Cost_Main = New System.Windows.Forms.Label()
        Me.T_Cost_Price_Usd = New System.Windows.Forms.TextBox()
        Me.L_Cost_Secondary = New System.Windows.Forms.Label()
        Me.T_Cost_Price_LBP = New System.Windows.Forms.TextBox()
        Me.B_Calculate_Cost = New System.Windows.Forms.Button()
        Me.T_Percentage_Inc = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CB_Multiple_Qty = New System.Windows.Forms.CheckBox()
        Me.B_Copy = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CB_UOM = New System.Windows.Forms.ComboBox()
        Me.P_Image = New System.Windows.Forms.Panel()
        Me.BP_Capture_Image = New System.Windows.Forms.Button()
        Me.BP_Upload_Image = New System.Windows.Forms.Button()
        Me.PB_Gallery1 = New System.Windows.Forms.PictureBox()
        Me.CB_Secondary_Tag = New System.Windows.Forms.CheckBox()
        Me.B_New_Barcode = New System.Windows.Forms.Button()
        Me.B_Check_Barcode = New System.Windows.Forms.Button()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.B_Calculate_Selling = New System.Windows.Forms.Button()
        Me.T_Selling_Price_EUR = New System.Windows.Forms.TextBox()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.T_Selling_Price_LBP = New System.Windows.Forms.TextBox()
        Me.L_Secondary_Selling = New System.Windows.Forms.Label()
        Me.T_Selling_Price_USD = New System.Windows.Forms.TextBox()
        Me.L_Selling_Main = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_QTY = New System.Windows.Forms.TextBox()
        Me.CB_Category = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.T_VAT_Price_Override = New System.Windows.Forms.TextBox()
        Me.L_Override_VAT = New System.Windows.Forms.Label()
        Me.T_Override_Price = New System.Windows.Forms.TextBox()
        Me.L_Override_Price = New System.Windows.Forms.Label()
        Me.T_Total_Cost_Price_Equivalent = New System.Windows.Forms.TextBox()
        Me.L_Equivalent_Cost = New System.Windows.Forms.Label()
        Me.T_Total_Qty = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CB_Add_Cost_Account = New System.Windows.Forms.CheckBox()
        Me.B_Save1 = New System.Windows.Forms.Button()
        Me.T_Total_Cost_Price = New System.Windows.Forms.TextBox()
        Me.L_Cost = New System.Windows.Forms.Label()
        Me.DTP_Entry_Date = New System.Windows.Forms.DateTimePicker()
        Me.BP_Load_Supplier = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.T_Supplier_Invoice_Number = New System.Windows.Forms.TextBox()
        Me.CB_Consignment = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.T_PO_ID = New System.Windows.Forms.TextBox()
        Me.BP_Button1 = New System.Windows.Forms.Button()
        Me.T_Buying_Exchange_Rate = New System.Windows.Forms.TextBox()
        Me.L_buying_Exchange_Rate = New System.Windows.Forms.Label()
        Me.T_Supplier_Invoice_Discount = New System.Windows.Forms.TextBox()
        Me.T_Total_Before_Discount = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.T_Total_Discounted_Amount = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.T_Total_VAT_Amount = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CB_No_Price = New System.Windows.Forms.CheckBox()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.P_Optional_Fields.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TP_Multiple_Barcodes.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DG_Multiple_Barcodes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Multiple_Qty.SuspendLayout()
        Me.P_Multiple_Qty.SuspendLayout()
        CType(Me.DG_Multiple_QTY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Expiry.SuspendLayout()
        Me.P_Cost.SuspendLayout()
        Me.P_Image.SuspendLayout()
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(1828, 21)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(52, 32)
        Me.DG_Temp.TabIndex = 604
        Me.DG_Temp.Visible = False
        '
        'T_Supplier_Name
        '
        Me.T_Supplier_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Supplier_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Supplier_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Supplier_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Supplier_Name.Location = New System.Drawing.Point(139, 33)
        Me.T_Supplier_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Supplier_Name.Name = "T_Supplier_Name"
        Me.T_Supplier_Name.ReadOnly = True
        Me.T_Supplier_Name.Size = New System.Drawing.Size(359, 26)
        Me.T_Supplier_Name.TabIndex = 602
        Me.T_Supplier_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CB_No_Price)
        Me.Panel1.Controls.Add(Me.T_Minimum_Qty)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.T_SALES_DISCOUNT)
        Me.Panel1.Controls.Add(Me.T_Weight)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.T_Cost_Price_EUR)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.P_Optional_Fields)
        Me.Panel1.Controls.Add(Me.T_Cost_Price_Unit_Discount)
        Me.Panel1.Controls.Add(Me.CB_Brand)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CB_Multiple_Barcodes)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Controls.Add(Me.P_Expiry)
        Me.Panel1.Controls.Add(Me.L_Warehouse)
        Me.Panel1.Controls.Add(Me.CB_Warehouse)
        Me.Panel1.Controls.Add(Me.P_Cost)
        Me.Panel1.Controls.Add(Me.CB_Multiple_Qty)
        Me.Panel1.Controls.Add(Me.B_Copy)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.CB_UOM)
        Me.Panel1.Controls.Add(Me.P_Image)
        Me.Panel1.Controls.Add(Me.CB_Secondary_Tag)
        Me.Panel1.Controls.Add(Me.B_New_Barcode)
        Me.Panel1.Controls.Add(Me.B_Check_Barcode)
        Me.Panel1.Controls.Add(Me.T_Barcode)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.B_Calculate_Selling)
        Me.Panel1.Controls.Add(Me.T_Selling_Price_EUR)
        Me.Panel1.Controls.Add(Me.T_Description)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.T_Selling_Price_LBP)
        Me.Panel1.Controls.Add(Me.L_Secondary_Selling)
        Me.Panel1.Controls.Add(Me.T_Selling_Price_USD)
        Me.Panel1.Controls.Add(Me.L_Selling_Main)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.T_QTY)
        Me.Panel1.Controls.Add(Me.CB_Category)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.B_Add)
        Me.Panel1.Location = New System.Drawing.Point(16, 74)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1864, 420)
        Me.Panel1.TabIndex = 608
        '
        'T_Minimum_Qty
        '
        Me.T_Minimum_Qty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Minimum_Qty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Minimum_Qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Minimum_Qty.ForeColor = System.Drawing.Color.Black
        Me.T_Minimum_Qty.Location = New System.Drawing.Point(1279, 34)
        Me.T_Minimum_Qty.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Minimum_Qty.Name = "T_Minimum_Qty"
        Me.T_Minimum_Qty.Size = New System.Drawing.Size(120, 26)
        Me.T_Minimum_Qty.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(1277, 11)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(133, 20)
        Me.Label16.TabIndex = 18765
        Me.Label16.Text = "MINIMUM QTY"
        '
        'T_SALES_DISCOUNT
        '
        Me.T_SALES_DISCOUNT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_SALES_DISCOUNT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_SALES_DISCOUNT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_SALES_DISCOUNT.ForeColor = System.Drawing.Color.Black
        Me.T_SALES_DISCOUNT.Location = New System.Drawing.Point(1005, 191)
        Me.T_SALES_DISCOUNT.Margin = New System.Windows.Forms.Padding(4)
        Me.T_SALES_DISCOUNT.Name = "T_SALES_DISCOUNT"
        Me.T_SALES_DISCOUNT.Size = New System.Drawing.Size(249, 26)
        Me.T_SALES_DISCOUNT.TabIndex = 1975
        '
        'T_Weight
        '
        Me.T_Weight.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Weight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Weight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Weight.ForeColor = System.Drawing.Color.Black
        Me.T_Weight.Location = New System.Drawing.Point(1273, 191)
        Me.T_Weight.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Weight.Name = "T_Weight"
        Me.T_Weight.Size = New System.Drawing.Size(120, 26)
        Me.T_Weight.TabIndex = 1908
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(1277, 167)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 20)
        Me.Label15.TabIndex = 1909
        Me.Label15.Text = "WEIGHT (G)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(1005, 167)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(185, 20)
        Me.Label10.TabIndex = 1976
        Me.Label10.Text = "SALES DISCOUNT %"
        '
        'T_Cost_Price_EUR
        '
        Me.T_Cost_Price_EUR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Cost_Price_EUR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Cost_Price_EUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_EUR.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_EUR.Location = New System.Drawing.Point(466, 391)
        Me.T_Cost_Price_EUR.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_EUR.Name = "T_Cost_Price_EUR"
        Me.T_Cost_Price_EUR.Size = New System.Drawing.Size(50, 26)
        Me.T_Cost_Price_EUR.TabIndex = 15
        Me.T_Cost_Price_EUR.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(434, 176)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(179, 20)
        Me.Label17.TabIndex = 1905
        Me.Label17.Text = "COST PRICE DISC%"
        '
        'P_Optional_Fields
        '
        Me.P_Optional_Fields.Controls.Add(Me.L_General1)
        Me.P_Optional_Fields.Controls.Add(Me.L_General2)
        Me.P_Optional_Fields.Controls.Add(Me.CB_General1)
        Me.P_Optional_Fields.Controls.Add(Me.CB_General2)
        Me.P_Optional_Fields.Controls.Add(Me.CB_Choice)
        Me.P_Optional_Fields.Controls.Add(Me.L_Choice1)
        Me.P_Optional_Fields.Controls.Add(Me.CB_General3)
        Me.P_Optional_Fields.Controls.Add(Me.L_General3)
        Me.P_Optional_Fields.Controls.Add(Me.CB_General4)
        Me.P_Optional_Fields.Controls.Add(Me.L_General4)
        Me.P_Optional_Fields.Controls.Add(Me.T_Choice2)
        Me.P_Optional_Fields.Controls.Add(Me.L_Choice2)
        Me.P_Optional_Fields.Controls.Add(Me.T_Qty_Pack)
        Me.P_Optional_Fields.Controls.Add(Me.Label12)
        Me.P_Optional_Fields.Location = New System.Drawing.Point(8, 76)
        Me.P_Optional_Fields.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Optional_Fields.Name = "P_Optional_Fields"
        Me.P_Optional_Fields.Size = New System.Drawing.Size(1391, 75)
        Me.P_Optional_Fields.TabIndex = 5
        '
        'L_General1
        '
        Me.L_General1.AutoSize = True
        Me.L_General1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General1.ForeColor = System.Drawing.Color.Black
        Me.L_General1.Location = New System.Drawing.Point(8, 9)
        Me.L_General1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General1.Name = "L_General1"
        Me.L_General1.Size = New System.Drawing.Size(72, 20)
        Me.L_General1.TabIndex = 1883
        Me.L_General1.Text = "COLOR"
        '
        'L_General2
        '
        Me.L_General2.AutoSize = True
        Me.L_General2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General2.ForeColor = System.Drawing.Color.Black
        Me.L_General2.Location = New System.Drawing.Point(224, 9)
        Me.L_General2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General2.Name = "L_General2"
        Me.L_General2.Size = New System.Drawing.Size(49, 20)
        Me.L_General2.TabIndex = 1884
        Me.L_General2.Text = "SIZE"
        '
        'CB_General1
        '
        Me.CB_General1.BackColor = System.Drawing.Color.White
        Me.CB_General1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General1.ForeColor = System.Drawing.Color.Black
        Me.CB_General1.FormattingEnabled = True
        Me.CB_General1.Location = New System.Drawing.Point(8, 33)
        Me.CB_General1.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General1.Name = "CB_General1"
        Me.CB_General1.Size = New System.Drawing.Size(186, 28)
        Me.CB_General1.TabIndex = 5
        '
        'CB_General2
        '
        Me.CB_General2.BackColor = System.Drawing.Color.White
        Me.CB_General2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General2.ForeColor = System.Drawing.Color.Black
        Me.CB_General2.FormattingEnabled = True
        Me.CB_General2.Location = New System.Drawing.Point(218, 33)
        Me.CB_General2.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General2.Name = "CB_General2"
        Me.CB_General2.Size = New System.Drawing.Size(195, 28)
        Me.CB_General2.TabIndex = 6
        '
        'CB_Choice
        '
        Me.CB_Choice.BackColor = System.Drawing.Color.White
        Me.CB_Choice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Choice.ForeColor = System.Drawing.Color.Black
        Me.CB_Choice.FormattingEnabled = True
        Me.CB_Choice.Location = New System.Drawing.Point(826, 33)
        Me.CB_Choice.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Choice.Name = "CB_Choice"
        Me.CB_Choice.Size = New System.Drawing.Size(156, 28)
        Me.CB_Choice.TabIndex = 9
        '
        'L_Choice1
        '
        Me.L_Choice1.AutoSize = True
        Me.L_Choice1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Choice1.ForeColor = System.Drawing.Color.Black
        Me.L_Choice1.Location = New System.Drawing.Point(832, 9)
        Me.L_Choice1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Choice1.Name = "L_Choice1"
        Me.L_Choice1.Size = New System.Drawing.Size(91, 20)
        Me.L_Choice1.TabIndex = 1885
        Me.L_Choice1.Text = "CHOICE 1"
        '
        'CB_General3
        '
        Me.CB_General3.BackColor = System.Drawing.Color.White
        Me.CB_General3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General3.ForeColor = System.Drawing.Color.Black
        Me.CB_General3.FormattingEnabled = True
        Me.CB_General3.Location = New System.Drawing.Point(428, 33)
        Me.CB_General3.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General3.Name = "CB_General3"
        Me.CB_General3.Size = New System.Drawing.Size(195, 28)
        Me.CB_General3.TabIndex = 7
        '
        'L_General3
        '
        Me.L_General3.AutoSize = True
        Me.L_General3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General3.ForeColor = System.Drawing.Color.Black
        Me.L_General3.Location = New System.Drawing.Point(426, 9)
        Me.L_General3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General3.Name = "L_General3"
        Me.L_General3.Size = New System.Drawing.Size(82, 20)
        Me.L_General3.TabIndex = 1886
        Me.L_General3.Text = "GENDER"
        '
        'CB_General4
        '
        Me.CB_General4.BackColor = System.Drawing.Color.White
        Me.CB_General4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General4.ForeColor = System.Drawing.Color.Black
        Me.CB_General4.FormattingEnabled = True
        Me.CB_General4.Location = New System.Drawing.Point(638, 33)
        Me.CB_General4.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General4.Name = "CB_General4"
        Me.CB_General4.Size = New System.Drawing.Size(173, 28)
        Me.CB_General4.TabIndex = 8
        '
        'L_General4
        '
        Me.L_General4.AutoSize = True
        Me.L_General4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General4.ForeColor = System.Drawing.Color.Black
        Me.L_General4.Location = New System.Drawing.Point(642, 9)
        Me.L_General4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General4.Name = "L_General4"
        Me.L_General4.Size = New System.Drawing.Size(82, 20)
        Me.L_General4.TabIndex = 1887
        Me.L_General4.Text = "SEASON"
        '
        'T_Choice2
        '
        Me.T_Choice2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Choice2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Choice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Choice2.ForeColor = System.Drawing.Color.Black
        Me.T_Choice2.Location = New System.Drawing.Point(997, 33)
        Me.T_Choice2.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Choice2.Name = "T_Choice2"
        Me.T_Choice2.Size = New System.Drawing.Size(249, 26)
        Me.T_Choice2.TabIndex = 10
        '
        'L_Choice2
        '
        Me.L_Choice2.AutoSize = True
        Me.L_Choice2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Choice2.ForeColor = System.Drawing.Color.Black
        Me.L_Choice2.Location = New System.Drawing.Point(1003, 9)
        Me.L_Choice2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Choice2.Name = "L_Choice2"
        Me.L_Choice2.Size = New System.Drawing.Size(95, 20)
        Me.L_Choice2.TabIndex = 1974
        Me.L_Choice2.Text = "CHOICE 2"
        '
        'T_Qty_Pack
        '
        Me.T_Qty_Pack.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Qty_Pack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Qty_Pack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Qty_Pack.ForeColor = System.Drawing.Color.Black
        Me.T_Qty_Pack.Location = New System.Drawing.Point(1269, 33)
        Me.T_Qty_Pack.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Qty_Pack.Name = "T_Qty_Pack"
        Me.T_Qty_Pack.Size = New System.Drawing.Size(120, 26)
        Me.T_Qty_Pack.TabIndex = 18762
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(1267, 10)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 20)
        Me.Label12.TabIndex = 18763
        Me.Label12.Text = "QTY IN PACK"
        '
        'T_Cost_Price_Unit_Discount
        '
        Me.T_Cost_Price_Unit_Discount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Cost_Price_Unit_Discount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Cost_Price_Unit_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_Unit_Discount.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_Unit_Discount.Location = New System.Drawing.Point(438, 200)
        Me.T_Cost_Price_Unit_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_Unit_Discount.Name = "T_Cost_Price_Unit_Discount"
        Me.T_Cost_Price_Unit_Discount.Size = New System.Drawing.Size(193, 26)
        Me.T_Cost_Price_Unit_Discount.TabIndex = 1904
        '
        'CB_Brand
        '
        Me.CB_Brand.BackColor = System.Drawing.Color.White
        Me.CB_Brand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Brand.ForeColor = System.Drawing.Color.Black
        Me.CB_Brand.FormattingEnabled = True
        Me.CB_Brand.Location = New System.Drawing.Point(13, 198)
        Me.CB_Brand.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Brand.Name = "CB_Brand"
        Me.CB_Brand.Size = New System.Drawing.Size(408, 28)
        Me.CB_Brand.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(500, 390)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(138, 20)
        Me.Label4.TabIndex = 1894
        Me.Label4.Text = "Cost Price EUR"
        Me.Label4.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(11, 172)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 20)
        Me.Label1.TabIndex = 1877
        Me.Label1.Text = "BRAND"
        '
        'CB_Multiple_Barcodes
        '
        Me.CB_Multiple_Barcodes.BackColor = System.Drawing.Color.Gray
        Me.CB_Multiple_Barcodes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Multiple_Barcodes.Font = New System.Drawing.Font("Gotham Bold", 10.0!)
        Me.CB_Multiple_Barcodes.ForeColor = System.Drawing.Color.White
        Me.CB_Multiple_Barcodes.Location = New System.Drawing.Point(1418, 4)
        Me.CB_Multiple_Barcodes.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Multiple_Barcodes.Name = "CB_Multiple_Barcodes"
        Me.CB_Multiple_Barcodes.Size = New System.Drawing.Size(228, 56)
        Me.CB_Multiple_Barcodes.TabIndex = 18765
        Me.CB_Multiple_Barcodes.Text = "MULTIPLE BARCODES"
        Me.CB_Multiple_Barcodes.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TP_Multiple_Barcodes)
        Me.TabControl1.Controls.Add(Me.TP_Multiple_Qty)
        Me.TabControl1.Font = New System.Drawing.Font("Gotham Bold", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(1401, 66)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(393, 314)
        Me.TabControl1.TabIndex = 18764
        '
        'TP_Multiple_Barcodes
        '
        Me.TP_Multiple_Barcodes.Controls.Add(Me.Panel3)
        Me.TP_Multiple_Barcodes.Location = New System.Drawing.Point(4, 25)
        Me.TP_Multiple_Barcodes.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TP_Multiple_Barcodes.Name = "TP_Multiple_Barcodes"
        Me.TP_Multiple_Barcodes.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TP_Multiple_Barcodes.Size = New System.Drawing.Size(385, 285)
        Me.TP_Multiple_Barcodes.TabIndex = 0
        Me.TP_Multiple_Barcodes.Text = "Multiple Barcodes"
        Me.TP_Multiple_Barcodes.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.DG_Multiple_Barcodes)
        Me.Panel3.Controls.Add(Me.B_Add_Multiple_Barcode)
        Me.Panel3.Controls.Add(Me.T_Multiple_Barcode)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Location = New System.Drawing.Point(25, 6)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(335, 273)
        Me.Panel3.TabIndex = 18641
        '
        'DG_Multiple_Barcodes
        '
        Me.DG_Multiple_Barcodes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Multiple_Barcodes.BackgroundColor = System.Drawing.Color.White
        Me.DG_Multiple_Barcodes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Multiple_Barcodes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn2})
        Me.DG_Multiple_Barcodes.Location = New System.Drawing.Point(4, 62)
        Me.DG_Multiple_Barcodes.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Multiple_Barcodes.Name = "DG_Multiple_Barcodes"
        Me.DG_Multiple_Barcodes.RowHeadersVisible = False
        Me.DG_Multiple_Barcodes.RowHeadersWidth = 51
        Me.DG_Multiple_Barcodes.RowTemplate.Height = 35
        Me.DG_Multiple_Barcodes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Multiple_Barcodes.Size = New System.Drawing.Size(327, 209)
        Me.DG_Multiple_Barcodes.TabIndex = 18642
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.HeaderText = "Delete"
        Me.DataGridViewButtonColumn2.MinimumWidth = 6
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.Text = ""
        Me.DataGridViewButtonColumn2.Width = 62
        '
        'B_Add_Multiple_Barcode
        '
        Me.B_Add_Multiple_Barcode.BackColor = System.Drawing.Color.Gray
        Me.B_Add_Multiple_Barcode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add_Multiple_Barcode.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_Add_Multiple_Barcode.FlatAppearance.BorderSize = 0
        Me.B_Add_Multiple_Barcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add_Multiple_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add_Multiple_Barcode.ForeColor = System.Drawing.Color.White
        Me.B_Add_Multiple_Barcode.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.B_Add_Multiple_Barcode.Location = New System.Drawing.Point(275, 4)
        Me.B_Add_Multiple_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add_Multiple_Barcode.Name = "B_Add_Multiple_Barcode"
        Me.B_Add_Multiple_Barcode.Size = New System.Drawing.Size(56, 53)
        Me.B_Add_Multiple_Barcode.TabIndex = 18639
        Me.B_Add_Multiple_Barcode.UseVisualStyleBackColor = True
        '
        'T_Multiple_Barcode
        '
        Me.T_Multiple_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Multiple_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Multiple_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Multiple_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Multiple_Barcode.Location = New System.Drawing.Point(109, 17)
        Me.T_Multiple_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Multiple_Barcode.Name = "T_Multiple_Barcode"
        Me.T_Multiple_Barcode.Size = New System.Drawing.Size(158, 26)
        Me.T_Multiple_Barcode.TabIndex = 18640
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(4, 21)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(97, 20)
        Me.Label24.TabIndex = 18641
        Me.Label24.Text = "BARCODE"
        '
        'TP_Multiple_Qty
        '
        Me.TP_Multiple_Qty.Controls.Add(Me.P_Multiple_Qty)
        Me.TP_Multiple_Qty.Location = New System.Drawing.Point(4, 25)
        Me.TP_Multiple_Qty.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TP_Multiple_Qty.Name = "TP_Multiple_Qty"
        Me.TP_Multiple_Qty.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TP_Multiple_Qty.Size = New System.Drawing.Size(385, 285)
        Me.TP_Multiple_Qty.TabIndex = 1
        Me.TP_Multiple_Qty.Text = "Multiple Qty"
        Me.TP_Multiple_Qty.UseVisualStyleBackColor = True
        '
        'P_Multiple_Qty
        '
        Me.P_Multiple_Qty.Controls.Add(Me.CB_General1_1)
        Me.P_Multiple_Qty.Controls.Add(Me.L_General1_1)
        Me.P_Multiple_Qty.Controls.Add(Me.DG_Multiple_QTY)
        Me.P_Multiple_Qty.Controls.Add(Me.B_Add1)
        Me.P_Multiple_Qty.Controls.Add(Me.T_Qty1)
        Me.P_Multiple_Qty.Controls.Add(Me.Label6)
        Me.P_Multiple_Qty.Controls.Add(Me.CB_General2_1)
        Me.P_Multiple_Qty.Controls.Add(Me.L_General2_1)
        Me.P_Multiple_Qty.Location = New System.Drawing.Point(25, 6)
        Me.P_Multiple_Qty.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Multiple_Qty.Name = "P_Multiple_Qty"
        Me.P_Multiple_Qty.Size = New System.Drawing.Size(335, 273)
        Me.P_Multiple_Qty.TabIndex = 18640
        '
        'CB_General1_1
        '
        Me.CB_General1_1.BackColor = System.Drawing.Color.Gray
        Me.CB_General1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General1_1.ForeColor = System.Drawing.Color.White
        Me.CB_General1_1.FormattingEnabled = True
        Me.CB_General1_1.Location = New System.Drawing.Point(80, 39)
        Me.CB_General1_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General1_1.Name = "CB_General1_1"
        Me.CB_General1_1.Size = New System.Drawing.Size(130, 28)
        Me.CB_General1_1.TabIndex = 18643
        '
        'L_General1_1
        '
        Me.L_General1_1.AutoSize = True
        Me.L_General1_1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General1_1.ForeColor = System.Drawing.Color.Black
        Me.L_General1_1.Location = New System.Drawing.Point(2, 43)
        Me.L_General1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General1_1.Name = "L_General1_1"
        Me.L_General1_1.Size = New System.Drawing.Size(72, 20)
        Me.L_General1_1.TabIndex = 18644
        Me.L_General1_1.Text = "COLOR"
        '
        'DG_Multiple_QTY
        '
        Me.DG_Multiple_QTY.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Multiple_QTY.BackgroundColor = System.Drawing.Color.White
        Me.DG_Multiple_QTY.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Multiple_QTY.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1})
        Me.DG_Multiple_QTY.Location = New System.Drawing.Point(4, 85)
        Me.DG_Multiple_QTY.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Multiple_QTY.Name = "DG_Multiple_QTY"
        Me.DG_Multiple_QTY.RowHeadersVisible = False
        Me.DG_Multiple_QTY.RowHeadersWidth = 51
        Me.DG_Multiple_QTY.RowTemplate.Height = 35
        Me.DG_Multiple_QTY.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Multiple_QTY.Size = New System.Drawing.Size(327, 185)
        Me.DG_Multiple_QTY.TabIndex = 18642
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.HeaderText = "Delete"
        Me.DataGridViewButtonColumn1.MinimumWidth = 6
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Text = ""
        Me.DataGridViewButtonColumn1.Width = 62
        '
        'B_Add1
        '
        Me.B_Add1.BackColor = System.Drawing.Color.Gray
        Me.B_Add1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_Add1.FlatAppearance.BorderSize = 0
        Me.B_Add1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add1.ForeColor = System.Drawing.Color.White
        Me.B_Add1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.B_Add1.Location = New System.Drawing.Point(275, 4)
        Me.B_Add1.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add1.Name = "B_Add1"
        Me.B_Add1.Size = New System.Drawing.Size(56, 53)
        Me.B_Add1.TabIndex = 18639
        Me.B_Add1.UseVisualStyleBackColor = True
        '
        'T_Qty1
        '
        Me.T_Qty1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Qty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Qty1.ForeColor = System.Drawing.Color.Black
        Me.T_Qty1.Location = New System.Drawing.Point(216, 34)
        Me.T_Qty1.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Qty1.Name = "T_Qty1"
        Me.T_Qty1.Size = New System.Drawing.Size(51, 26)
        Me.T_Qty1.TabIndex = 18640
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(219, 7)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 20)
        Me.Label6.TabIndex = 18641
        Me.Label6.Text = "QTY"
        '
        'CB_General2_1
        '
        Me.CB_General2_1.BackColor = System.Drawing.Color.Gray
        Me.CB_General2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General2_1.ForeColor = System.Drawing.Color.White
        Me.CB_General2_1.FormattingEnabled = True
        Me.CB_General2_1.Location = New System.Drawing.Point(80, 4)
        Me.CB_General2_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General2_1.Name = "CB_General2_1"
        Me.CB_General2_1.Size = New System.Drawing.Size(130, 28)
        Me.CB_General2_1.TabIndex = 18640
        '
        'L_General2_1
        '
        Me.L_General2_1.AutoSize = True
        Me.L_General2_1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General2_1.ForeColor = System.Drawing.Color.Black
        Me.L_General2_1.Location = New System.Drawing.Point(3, 7)
        Me.L_General2_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General2_1.Name = "L_General2_1"
        Me.L_General2_1.Size = New System.Drawing.Size(49, 20)
        Me.L_General2_1.TabIndex = 18641
        Me.L_General2_1.Text = "SIZE"
        '
        'P_Expiry
        '
        Me.P_Expiry.Controls.Add(Me.DTP_Expiry_Date)
        Me.P_Expiry.Controls.Add(Me.CB_Expiry)
        Me.P_Expiry.Controls.Add(Me.Label14)
        Me.P_Expiry.Location = New System.Drawing.Point(646, 158)
        Me.P_Expiry.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Expiry.Name = "P_Expiry"
        Me.P_Expiry.Size = New System.Drawing.Size(191, 92)
        Me.P_Expiry.TabIndex = 111
        '
        'DTP_Expiry_Date
        '
        Me.DTP_Expiry_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Expiry_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Expiry_Date.Location = New System.Drawing.Point(5, 62)
        Me.DTP_Expiry_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Expiry_Date.Name = "DTP_Expiry_Date"
        Me.DTP_Expiry_Date.Size = New System.Drawing.Size(175, 27)
        Me.DTP_Expiry_Date.TabIndex = 18643
        '
        'CB_Expiry
        '
        Me.CB_Expiry.BackColor = System.Drawing.Color.Gray
        Me.CB_Expiry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Expiry.Font = New System.Drawing.Font("Gotham Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Expiry.ForeColor = System.Drawing.Color.White
        Me.CB_Expiry.Location = New System.Drawing.Point(9, 7)
        Me.CB_Expiry.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Expiry.Name = "CB_Expiry"
        Me.CB_Expiry.Size = New System.Drawing.Size(171, 28)
        Me.CB_Expiry.TabIndex = 18643
        Me.CB_Expiry.Text = "EXPIRY ITEM"
        Me.CB_Expiry.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(5, 39)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(123, 20)
        Me.Label14.TabIndex = 18644
        Me.Label14.Text = "EXPIRY DATE"
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(663, 332)
        Me.L_Warehouse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(124, 20)
        Me.L_Warehouse.TabIndex = 18760
        Me.L_Warehouse.Text = "WAREHOUSE"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(655, 359)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(200, 28)
        Me.CB_Warehouse.TabIndex = 18761
        '
        'P_Cost
        '
        Me.P_Cost.Controls.Add(Me.L_Cost_Main)
        Me.P_Cost.Controls.Add(Me.T_Cost_Price_Usd)
        Me.P_Cost.Controls.Add(Me.L_Cost_Secondary)
        Me.P_Cost.Controls.Add(Me.T_Cost_Price_LBP)
        Me.P_Cost.Controls.Add(Me.B_Calculate_Cost)
        Me.P_Cost.Controls.Add(Me.T_Percentage_Inc)
        Me.P_Cost.Controls.Add(Me.Label21)
        Me.P_Cost.Location = New System.Drawing.Point(4, 256)
        Me.P_Cost.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Cost.Name = "P_Cost"
        Me.P_Cost.Size = New System.Drawing.Size(864, 65)
        Me.P_Cost.TabIndex = 12
        '
        'L_Cost_Main
        '
        Me.L_Cost_Main.AutoSize = True
        Me.L_Cost_Main.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Cost_Main.ForeColor = System.Drawing.Color.Black
        Me.L_Cost_Main.Location = New System.Drawing.Point(218, 7)
        Me.L_Cost_Main.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Cost_Main.Name = "L_Cost_Main"
        Me.L_Cost_Main.Size = New System.Drawing.Size(144, 20)
        Me.L_Cost_Main.TabIndex = 1892
        Me.L_Cost_Main.Text = "Cost Price USD "
        '
        'T_Cost_Price_Usd
        '
        Me.T_Cost_Price_Usd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Cost_Price_Usd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Cost_Price_Usd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_Usd.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_Usd.Location = New System.Drawing.Point(222, 31)
        Me.T_Cost_Price_Usd.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_Usd.Name = "T_Cost_Price_Usd"
        Me.T_Cost_Price_Usd.Size = New System.Drawing.Size(195, 26)
        Me.T_Cost_Price_Usd.TabIndex = 13
        '
        'L_Cost_Secondary
        '
        Me.L_Cost_Secondary.AutoSize = True
        Me.L_Cost_Secondary.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Cost_Secondary.ForeColor = System.Drawing.Color.Black
        Me.L_Cost_Secondary.Location = New System.Drawing.Point(430, 7)
        Me.L_Cost_Secondary.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Cost_Secondary.Name = "L_Cost_Secondary"
        Me.L_Cost_Secondary.Size = New System.Drawing.Size(136, 20)
        Me.L_Cost_Secondary.TabIndex = 1893
        Me.L_Cost_Secondary.Text = "Cost Price LBP"
        '
        'T_Cost_Price_LBP
        '
        Me.T_Cost_Price_LBP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Cost_Price_LBP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Cost_Price_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_LBP.Location = New System.Drawing.Point(434, 31)
        Me.T_Cost_Price_LBP.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_LBP.Name = "T_Cost_Price_LBP"
        Me.T_Cost_Price_LBP.Size = New System.Drawing.Size(193, 26)
        Me.T_Cost_Price_LBP.TabIndex = 14
        '
        'B_Calculate_Cost
        '
        Me.B_Calculate_Cost.BackColor = System.Drawing.Color.Gray
        Me.B_Calculate_Cost.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Calculate_Cost.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Calculate_Cost.FlatAppearance.BorderSize = 0
        Me.B_Calculate_Cost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Calculate_Cost.Font = New System.Drawing.Font("Gotham Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Calculate_Cost.ForeColor = System.Drawing.Color.White
        Me.B_Calculate_Cost.Location = New System.Drawing.Point(9, 4)
        Me.B_Calculate_Cost.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Calculate_Cost.Name = "B_Calculate_Cost"
        Me.B_Calculate_Cost.Size = New System.Drawing.Size(129, 60)
        Me.B_Calculate_Cost.TabIndex = 1891
        Me.B_Calculate_Cost.Text = "CALCULATE COST"
        Me.B_Calculate_Cost.UseVisualStyleBackColor = False
        '
        'T_Percentage_Inc
        '
        Me.T_Percentage_Inc.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Percentage_Inc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Percentage_Inc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Percentage_Inc.ForeColor = System.Drawing.Color.Black
        Me.T_Percentage_Inc.Location = New System.Drawing.Point(651, 31)
        Me.T_Percentage_Inc.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Percentage_Inc.Name = "T_Percentage_Inc"
        Me.T_Percentage_Inc.Size = New System.Drawing.Size(85, 26)
        Me.T_Percentage_Inc.TabIndex = 1902
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(654, 7)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 20)
        Me.Label21.TabIndex = 1903
        Me.Label21.Text = "% Inc"
        '
        'CB_Multiple_Qty
        '
        Me.CB_Multiple_Qty.BackColor = System.Drawing.Color.Gray
        Me.CB_Multiple_Qty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Multiple_Qty.Font = New System.Drawing.Font("Gotham Bold", 10.0!)
        Me.CB_Multiple_Qty.ForeColor = System.Drawing.Color.White
        Me.CB_Multiple_Qty.Location = New System.Drawing.Point(1673, 5)
        Me.CB_Multiple_Qty.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Multiple_Qty.Name = "CB_Multiple_Qty"
        Me.CB_Multiple_Qty.Size = New System.Drawing.Size(160, 55)
        Me.CB_Multiple_Qty.TabIndex = 1971
        Me.CB_Multiple_Qty.Text = "MULTIPLE QTY"
        Me.CB_Multiple_Qty.UseVisualStyleBackColor = False
        '
        'B_Copy
        '
        Me.B_Copy.BackColor = System.Drawing.Color.Gray
        Me.B_Copy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Copy.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.B_Copy.FlatAppearance.BorderSize = 0
        Me.B_Copy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Copy.Font = New System.Drawing.Font("Gotham Bold", 8.5!)
        Me.B_Copy.ForeColor = System.Drawing.Color.White
        Me.B_Copy.Location = New System.Drawing.Point(437, 6)
        Me.B_Copy.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Copy.Name = "B_Copy"
        Me.B_Copy.Size = New System.Drawing.Size(106, 57)
        Me.B_Copy.TabIndex = 1980
        Me.B_Copy.Text = "COPY BARCODE"
        Me.B_Copy.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(1119, 14)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 20)
        Me.Label3.TabIndex = 1979
        Me.Label3.Text = "UOM"
        '
        'CB_UOM
        '
        Me.CB_UOM.BackColor = System.Drawing.Color.Gray
        Me.CB_UOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_UOM.ForeColor = System.Drawing.Color.White
        Me.CB_UOM.FormattingEnabled = True
        Me.CB_UOM.Items.AddRange(New Object() {"pc", "kg", "box", "g", "gm", "cm", "m", "lot", "pack", "roll"})
        Me.CB_UOM.Location = New System.Drawing.Point(1116, 37)
        Me.CB_UOM.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_UOM.Name = "CB_UOM"
        Me.CB_UOM.Size = New System.Drawing.Size(60, 28)
        Me.CB_UOM.TabIndex = 1978
        '
        'P_Image
        '
        Me.P_Image.Controls.Add(Me.BP_Capture_Image)
        Me.P_Image.Controls.Add(Me.BP_Upload_Image)
        Me.P_Image.Controls.Add(Me.PB_Gallery1)
        Me.P_Image.Location = New System.Drawing.Point(920, 226)
        Me.P_Image.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Image.Name = "P_Image"
        Me.P_Image.Size = New System.Drawing.Size(473, 136)
        Me.P_Image.TabIndex = 1972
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
        Me.BP_Capture_Image.Location = New System.Drawing.Point(365, 21)
        Me.BP_Capture_Image.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Capture_Image.Name = "BP_Capture_Image"
        Me.BP_Capture_Image.Size = New System.Drawing.Size(79, 71)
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
        Me.BP_Upload_Image.Location = New System.Drawing.Point(257, 21)
        Me.BP_Upload_Image.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Upload_Image.Name = "BP_Upload_Image"
        Me.BP_Upload_Image.Size = New System.Drawing.Size(87, 71)
        Me.BP_Upload_Image.TabIndex = 18637
        Me.BP_Upload_Image.UseVisualStyleBackColor = True
        '
        'PB_Gallery1
        '
        Me.PB_Gallery1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_Gallery1.Location = New System.Drawing.Point(4, 4)
        Me.PB_Gallery1.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_Gallery1.Name = "PB_Gallery1"
        Me.PB_Gallery1.Size = New System.Drawing.Size(174, 127)
        Me.PB_Gallery1.TabIndex = 1873
        Me.PB_Gallery1.TabStop = False
        '
        'CB_Secondary_Tag
        '
        Me.CB_Secondary_Tag.BackColor = System.Drawing.Color.Gray
        Me.CB_Secondary_Tag.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Secondary_Tag.Font = New System.Drawing.Font("Gotham Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Secondary_Tag.ForeColor = System.Drawing.Color.White
        Me.CB_Secondary_Tag.Location = New System.Drawing.Point(868, 367)
        Me.CB_Secondary_Tag.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Secondary_Tag.Name = "CB_Secondary_Tag"
        Me.CB_Secondary_Tag.Size = New System.Drawing.Size(192, 47)
        Me.CB_Secondary_Tag.TabIndex = 1971
        Me.CB_Secondary_Tag.Text = "SECONDARY TAG"
        Me.CB_Secondary_Tag.UseVisualStyleBackColor = False
        '
        'B_New_Barcode
        '
        Me.B_New_Barcode.BackColor = System.Drawing.Color.Gray
        Me.B_New_Barcode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_New_Barcode.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.B_New_Barcode.FlatAppearance.BorderSize = 0
        Me.B_New_Barcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_New_Barcode.Font = New System.Drawing.Font("Gotham Bold", 8.5!)
        Me.B_New_Barcode.ForeColor = System.Drawing.Color.White
        Me.B_New_Barcode.Location = New System.Drawing.Point(324, 7)
        Me.B_New_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.B_New_Barcode.Name = "B_New_Barcode"
        Me.B_New_Barcode.Size = New System.Drawing.Size(106, 57)
        Me.B_New_Barcode.TabIndex = 1907
        Me.B_New_Barcode.Text = "GET NEW BARCODE"
        Me.B_New_Barcode.UseVisualStyleBackColor = False
        '
        'B_Check_Barcode
        '
        Me.B_Check_Barcode.BackColor = System.Drawing.Color.Gray
        Me.B_Check_Barcode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Check_Barcode.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Check_Barcode.FlatAppearance.BorderSize = 0
        Me.B_Check_Barcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Check_Barcode.Font = New System.Drawing.Font("Gotham Bold", 8.5!)
        Me.B_Check_Barcode.ForeColor = System.Drawing.Color.White
        Me.B_Check_Barcode.Location = New System.Drawing.Point(212, 7)
        Me.B_Check_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Check_Barcode.Name = "B_Check_Barcode"
        Me.B_Check_Barcode.Size = New System.Drawing.Size(106, 57)
        Me.B_Check_Barcode.TabIndex = 1906
        Me.B_Check_Barcode.Text = "EXISTING BARCODE"
        Me.B_Check_Barcode.UseVisualStyleBackColor = False
        '
        'T_Barcode
        '
        Me.T_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(9, 37)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(193, 26)
        Me.T_Barcode.TabIndex = 1904
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(9, 14)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(162, 20)
        Me.Label11.TabIndex = 1905
        Me.Label11.Text = "BARCODE / REF#"
        '
        'B_Calculate_Selling
        '
        Me.B_Calculate_Selling.BackColor = System.Drawing.Color.Gray
        Me.B_Calculate_Selling.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Calculate_Selling.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Calculate_Selling.FlatAppearance.BorderSize = 0
        Me.B_Calculate_Selling.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Calculate_Selling.Font = New System.Drawing.Font("Gotham Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Calculate_Selling.ForeColor = System.Drawing.Color.White
        Me.B_Calculate_Selling.Location = New System.Drawing.Point(13, 330)
        Me.B_Calculate_Selling.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Calculate_Selling.Name = "B_Calculate_Selling"
        Me.B_Calculate_Selling.Size = New System.Drawing.Size(129, 60)
        Me.B_Calculate_Selling.TabIndex = 1901
        Me.B_Calculate_Selling.Text = "CALCULATE SELLING"
        Me.B_Calculate_Selling.UseVisualStyleBackColor = False
        '
        'T_Selling_Price_EUR
        '
        Me.T_Selling_Price_EUR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Selling_Price_EUR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Selling_Price_EUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_EUR.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_EUR.Location = New System.Drawing.Point(755, 388)
        Me.T_Selling_Price_EUR.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_EUR.Name = "T_Selling_Price_EUR"
        Me.T_Selling_Price_EUR.Size = New System.Drawing.Size(56, 26)
        Me.T_Selling_Price_EUR.TabIndex = 18
        Me.T_Selling_Price_EUR.Visible = False
        '
        'T_Description
        '
        Me.T_Description.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(774, 36)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(334, 26)
        Me.T_Description.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(772, 13)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 20)
        Me.Label13.TabIndex = 1876
        Me.Label13.Text = "DESCRIPTION"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(605, 398)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(156, 20)
        Me.Label18.TabIndex = 1900
        Me.Label18.Text = "Selling Price EUR"
        Me.Label18.Visible = False
        '
        'T_Selling_Price_LBP
        '
        Me.T_Selling_Price_LBP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Selling_Price_LBP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Selling_Price_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_LBP.Location = New System.Drawing.Point(438, 357)
        Me.T_Selling_Price_LBP.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_LBP.Name = "T_Selling_Price_LBP"
        Me.T_Selling_Price_LBP.Size = New System.Drawing.Size(193, 26)
        Me.T_Selling_Price_LBP.TabIndex = 17
        '
        'L_Secondary_Selling
        '
        Me.L_Secondary_Selling.AutoSize = True
        Me.L_Secondary_Selling.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Secondary_Selling.ForeColor = System.Drawing.Color.Black
        Me.L_Secondary_Selling.Location = New System.Drawing.Point(441, 335)
        Me.L_Secondary_Selling.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Secondary_Selling.Name = "L_Secondary_Selling"
        Me.L_Secondary_Selling.Size = New System.Drawing.Size(154, 20)
        Me.L_Secondary_Selling.TabIndex = 1899
        Me.L_Secondary_Selling.Text = "Selling Price LBP"
        '
        'T_Selling_Price_USD
        '
        Me.T_Selling_Price_USD.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Selling_Price_USD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Selling_Price_USD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_USD.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_USD.Location = New System.Drawing.Point(226, 357)
        Me.T_Selling_Price_USD.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_USD.Name = "T_Selling_Price_USD"
        Me.T_Selling_Price_USD.Size = New System.Drawing.Size(195, 26)
        Me.T_Selling_Price_USD.TabIndex = 16
        '
        'L_Selling_Main
        '
        Me.L_Selling_Main.AutoSize = True
        Me.L_Selling_Main.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Selling_Main.ForeColor = System.Drawing.Color.Black
        Me.L_Selling_Main.Location = New System.Drawing.Point(228, 335)
        Me.L_Selling_Main.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Selling_Main.Name = "L_Selling_Main"
        Me.L_Selling_Main.Size = New System.Drawing.Size(157, 20)
        Me.L_Selling_Main.TabIndex = 1898
        Me.L_Selling_Main.Text = "Selling Price USD"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(551, 11)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 20)
        Me.Label2.TabIndex = 1875
        Me.Label2.Text = "CATEGORY"
        '
        'T_QTY
        '
        Me.T_QTY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_QTY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_QTY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_QTY.ForeColor = System.Drawing.Color.Black
        Me.T_QTY.Location = New System.Drawing.Point(1185, 37)
        Me.T_QTY.Margin = New System.Windows.Forms.Padding(4)
        Me.T_QTY.Name = "T_QTY"
        Me.T_QTY.Size = New System.Drawing.Size(67, 26)
        Me.T_QTY.TabIndex = 3
        '
        'CB_Category
        '
        Me.CB_Category.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Category.ForeColor = System.Drawing.Color.Black
        Me.CB_Category.FormattingEnabled = True
        Me.CB_Category.Location = New System.Drawing.Point(552, 35)
        Me.CB_Category.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Category.Name = "CB_Category"
        Me.CB_Category.Size = New System.Drawing.Size(209, 28)
        Me.CB_Category.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(1187, 14)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 20)
        Me.Label9.TabIndex = 1874
        Me.Label9.Text = "QTY"
        '
        'B_Add
        '
        Me.B_Add.BackColor = System.Drawing.Color.Gray
        Me.B_Add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.B_Add.FlatAppearance.BorderSize = 0
        Me.B_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add.Font = New System.Drawing.Font("Gotham Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add.ForeColor = System.Drawing.Color.White
        Me.B_Add.Location = New System.Drawing.Point(1239, 368)
        Me.B_Add.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(153, 47)
        Me.B_Add.TabIndex = 19
        Me.B_Add.Text = "ADD"
        Me.B_Add.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.T_VAT_Price_Override)
        Me.Panel2.Controls.Add(Me.L_Override_VAT)
        Me.Panel2.Controls.Add(Me.T_Override_Price)
        Me.Panel2.Controls.Add(Me.L_Override_Price)
        Me.Panel2.Controls.Add(Me.T_Total_Cost_Price_Equivalent)
        Me.Panel2.Controls.Add(Me.L_Equivalent_Cost)
        Me.Panel2.Controls.Add(Me.T_Total_Qty)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.CB_Add_Cost_Account)
        Me.Panel2.Controls.Add(Me.B_Save1)
        Me.Panel2.Controls.Add(Me.T_Total_Cost_Price)
        Me.Panel2.Controls.Add(Me.L_Cost)
        Me.Panel2.Location = New System.Drawing.Point(27, 809)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1605, 79)
        Me.Panel2.TabIndex = 1918
        '
        'T_VAT_Price_Override
        '
        Me.T_VAT_Price_Override.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_VAT_Price_Override.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_VAT_Price_Override.Enabled = False
        Me.T_VAT_Price_Override.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_VAT_Price_Override.ForeColor = System.Drawing.Color.Black
        Me.T_VAT_Price_Override.Location = New System.Drawing.Point(1228, 28)
        Me.T_VAT_Price_Override.Margin = New System.Windows.Forms.Padding(4)
        Me.T_VAT_Price_Override.Name = "T_VAT_Price_Override"
        Me.T_VAT_Price_Override.Size = New System.Drawing.Size(140, 26)
        Me.T_VAT_Price_Override.TabIndex = 1977
        '
        'L_Override_VAT
        '
        Me.L_Override_VAT.AutoSize = True
        Me.L_Override_VAT.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Override_VAT.ForeColor = System.Drawing.Color.Black
        Me.L_Override_VAT.Location = New System.Drawing.Point(1232, 5)
        Me.L_Override_VAT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Override_VAT.Name = "L_Override_VAT"
        Me.L_Override_VAT.Size = New System.Drawing.Size(126, 20)
        Me.L_Override_VAT.TabIndex = 1978
        Me.L_Override_VAT.Text = "VAT AMOUNT"
        '
        'T_Override_Price
        '
        Me.T_Override_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Override_Price.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Override_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Override_Price.ForeColor = System.Drawing.Color.Black
        Me.T_Override_Price.Location = New System.Drawing.Point(1036, 28)
        Me.T_Override_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Override_Price.Name = "T_Override_Price"
        Me.T_Override_Price.Size = New System.Drawing.Size(172, 26)
        Me.T_Override_Price.TabIndex = 1975
        '
        'L_Override_Price
        '
        Me.L_Override_Price.AutoSize = True
        Me.L_Override_Price.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Override_Price.ForeColor = System.Drawing.Color.Black
        Me.L_Override_Price.Location = New System.Drawing.Point(1040, 4)
        Me.L_Override_Price.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Override_Price.Name = "L_Override_Price"
        Me.L_Override_Price.Size = New System.Drawing.Size(158, 20)
        Me.L_Override_Price.TabIndex = 1976
        Me.L_Override_Price.Text = "OVERRIDE PRICE"
        '
        'T_Total_Cost_Price_Equivalent
        '
        Me.T_Total_Cost_Price_Equivalent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Cost_Price_Equivalent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Cost_Price_Equivalent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Cost_Price_Equivalent.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Cost_Price_Equivalent.Location = New System.Drawing.Point(454, 28)
        Me.T_Total_Cost_Price_Equivalent.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Cost_Price_Equivalent.Name = "T_Total_Cost_Price_Equivalent"
        Me.T_Total_Cost_Price_Equivalent.ReadOnly = True
        Me.T_Total_Cost_Price_Equivalent.Size = New System.Drawing.Size(191, 26)
        Me.T_Total_Cost_Price_Equivalent.TabIndex = 1973
        '
        'L_Equivalent_Cost
        '
        Me.L_Equivalent_Cost.AutoSize = True
        Me.L_Equivalent_Cost.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Equivalent_Cost.ForeColor = System.Drawing.Color.Black
        Me.L_Equivalent_Cost.Location = New System.Drawing.Point(449, 5)
        Me.L_Equivalent_Cost.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Equivalent_Cost.Name = "L_Equivalent_Cost"
        Me.L_Equivalent_Cost.Size = New System.Drawing.Size(177, 20)
        Me.L_Equivalent_Cost.TabIndex = 1974
        Me.L_Equivalent_Cost.Text = "TOTAL COST PRICE"
        '
        'T_Total_Qty
        '
        Me.T_Total_Qty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Qty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Qty.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Qty.Location = New System.Drawing.Point(5, 27)
        Me.T_Total_Qty.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Qty.Name = "T_Total_Qty"
        Me.T_Total_Qty.ReadOnly = True
        Me.T_Total_Qty.Size = New System.Drawing.Size(154, 26)
        Me.T_Total_Qty.TabIndex = 1971
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(1, 4)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 20)
        Me.Label5.TabIndex = 1972
        Me.Label5.Text = "TOTAL QTY"
        '
        'CB_Add_Cost_Account
        '
        Me.CB_Add_Cost_Account.BackColor = System.Drawing.Color.Gray
        Me.CB_Add_Cost_Account.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Add_Cost_Account.Font = New System.Drawing.Font("Gotham Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Add_Cost_Account.ForeColor = System.Drawing.Color.White
        Me.CB_Add_Cost_Account.Location = New System.Drawing.Point(716, 10)
        Me.CB_Add_Cost_Account.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Add_Cost_Account.Name = "CB_Add_Cost_Account"
        Me.CB_Add_Cost_Account.Size = New System.Drawing.Size(293, 48)
        Me.CB_Add_Cost_Account.TabIndex = 1970
        Me.CB_Add_Cost_Account.Text = "ADD COST TO SUPPLIER ACCT"
        Me.CB_Add_Cost_Account.UseVisualStyleBackColor = False
        '
        'B_Save1
        '
        Me.B_Save1.BackColor = System.Drawing.Color.Gray
        Me.B_Save1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Save1.FlatAppearance.BorderSize = 0
        Me.B_Save1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save1.Font = New System.Drawing.Font("Gotham Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save1.ForeColor = System.Drawing.Color.White
        Me.B_Save1.Location = New System.Drawing.Point(1418, 5)
        Me.B_Save1.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save1.Name = "B_Save1"
        Me.B_Save1.Size = New System.Drawing.Size(179, 60)
        Me.B_Save1.TabIndex = 1910
        Me.B_Save1.Text = "SAVE"
        Me.B_Save1.UseVisualStyleBackColor = False
        '
        'T_Total_Cost_Price
        '
        Me.T_Total_Cost_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Cost_Price.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Cost_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Cost_Price.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Cost_Price.Location = New System.Drawing.Point(214, 27)
        Me.T_Total_Cost_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Cost_Price.Name = "T_Total_Cost_Price"
        Me.T_Total_Cost_Price.ReadOnly = True
        Me.T_Total_Cost_Price.Size = New System.Drawing.Size(195, 26)
        Me.T_Total_Cost_Price.TabIndex = 1859
        '
        'L_Cost
        '
        Me.L_Cost.AutoSize = True
        Me.L_Cost.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Cost.ForeColor = System.Drawing.Color.Black
        Me.L_Cost.Location = New System.Drawing.Point(210, 4)
        Me.L_Cost.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Cost.Name = "L_Cost"
        Me.L_Cost.Size = New System.Drawing.Size(177, 20)
        Me.L_Cost.TabIndex = 1860
        Me.L_Cost.Text = "TOTAL COST PRICE"
        '
        'DTP_Entry_Date
        '
        Me.DTP_Entry_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Entry_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Entry_Date.Location = New System.Drawing.Point(950, 30)
        Me.DTP_Entry_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Entry_Date.Name = "DTP_Entry_Date"
        Me.DTP_Entry_Date.Size = New System.Drawing.Size(175, 27)
        Me.DTP_Entry_Date.TabIndex = 1923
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
        Me.BP_Load_Supplier.Location = New System.Drawing.Point(518, 21)
        Me.BP_Load_Supplier.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Load_Supplier.Name = "BP_Load_Supplier"
        Me.BP_Load_Supplier.Size = New System.Drawing.Size(42, 37)
        Me.BP_Load_Supplier.TabIndex = 1925
        Me.BP_Load_Supplier.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Blue
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(106, 4)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 51
        Me.DataGridView1.Size = New System.Drawing.Size(28, 23)
        Me.DataGridView1.TabIndex = 1966
        Me.DataGridView1.Visible = False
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
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(23, 502)
        Me.DG.Margin = New System.Windows.Forms.Padding(4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1352, 305)
        Me.DG.TabIndex = 1968
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "Delete Item"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 22
        '
        'Column2
        '
        Me.Column2.HeaderText = "Image"
        Me.Column2.MinimumWidth = 6
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 125
        '
        'T_Supplier_Invoice_Number
        '
        Me.T_Supplier_Invoice_Number.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Supplier_Invoice_Number.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Supplier_Invoice_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Supplier_Invoice_Number.ForeColor = System.Drawing.Color.Black
        Me.T_Supplier_Invoice_Number.Location = New System.Drawing.Point(591, 34)
        Me.T_Supplier_Invoice_Number.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Supplier_Invoice_Number.Name = "T_Supplier_Invoice_Number"
        Me.T_Supplier_Invoice_Number.Size = New System.Drawing.Size(187, 26)
        Me.T_Supplier_Invoice_Number.TabIndex = 1876
        '
        'CB_Consignment
        '
        Me.CB_Consignment.BackColor = System.Drawing.Color.Gray
        Me.CB_Consignment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Consignment.Font = New System.Drawing.Font("Gotham Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Consignment.ForeColor = System.Drawing.Color.White
        Me.CB_Consignment.Location = New System.Drawing.Point(1140, 21)
        Me.CB_Consignment.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Consignment.Name = "CB_Consignment"
        Me.CB_Consignment.Size = New System.Drawing.Size(266, 45)
        Me.CB_Consignment.TabIndex = 1969
        Me.CB_Consignment.Text = "CONSIGNMENT"
        Me.CB_Consignment.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Gotham Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1681, 820)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(188, 60)
        Me.Button2.TabIndex = 1911
        Me.Button2.Text = "CLOSE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'T_PO_ID
        '
        Me.T_PO_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_PO_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_PO_ID.Enabled = False
        Me.T_PO_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_PO_ID.ForeColor = System.Drawing.Color.Black
        Me.T_PO_ID.Location = New System.Drawing.Point(16, 33)
        Me.T_PO_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_PO_ID.Name = "T_PO_ID"
        Me.T_PO_ID.Size = New System.Drawing.Size(84, 26)
        Me.T_PO_ID.TabIndex = 1970
        '
        'BP_Button1
        '
        Me.BP_Button1.BackgroundImage = CType(resources.GetObject("BP_Button1.BackgroundImage"), System.Drawing.Image)
        Me.BP_Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Button1.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BP_Button1.FlatAppearance.BorderSize = 0
        Me.BP_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Button1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Button1.ForeColor = System.Drawing.Color.White
        Me.BP_Button1.Location = New System.Drawing.Point(1747, 10)
        Me.BP_Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Button1.Name = "BP_Button1"
        Me.BP_Button1.Size = New System.Drawing.Size(60, 57)
        Me.BP_Button1.TabIndex = 18640
        Me.BP_Button1.UseVisualStyleBackColor = True
        '
        'T_Buying_Exchange_Rate
        '
        Me.T_Buying_Exchange_Rate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Buying_Exchange_Rate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Buying_Exchange_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.T_Buying_Exchange_Rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.T_Buying_Exchange_Rate.Location = New System.Drawing.Point(1429, 30)
        Me.T_Buying_Exchange_Rate.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Buying_Exchange_Rate.Name = "T_Buying_Exchange_Rate"
        Me.T_Buying_Exchange_Rate.Size = New System.Drawing.Size(228, 26)
        Me.T_Buying_Exchange_Rate.TabIndex = 18641
        '
        'L_buying_Exchange_Rate
        '
        Me.L_buying_Exchange_Rate.AutoSize = True
        Me.L_buying_Exchange_Rate.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.L_buying_Exchange_Rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L_buying_Exchange_Rate.Location = New System.Drawing.Point(1425, 4)
        Me.L_buying_Exchange_Rate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_buying_Exchange_Rate.Name = "L_buying_Exchange_Rate"
        Me.L_buying_Exchange_Rate.Size = New System.Drawing.Size(181, 20)
        Me.L_buying_Exchange_Rate.TabIndex = 18642
        Me.L_buying_Exchange_Rate.Text = "BUYING EXCH RATE"
        '
        'T_Supplier_Invoice_Discount
        '
        Me.T_Supplier_Invoice_Discount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Supplier_Invoice_Discount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Supplier_Invoice_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Supplier_Invoice_Discount.ForeColor = System.Drawing.Color.Black
        Me.T_Supplier_Invoice_Discount.Location = New System.Drawing.Point(791, 33)
        Me.T_Supplier_Invoice_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Supplier_Invoice_Discount.Name = "T_Supplier_Invoice_Discount"
        Me.T_Supplier_Invoice_Discount.Size = New System.Drawing.Size(148, 26)
        Me.T_Supplier_Invoice_Discount.TabIndex = 18643
        '
        'T_Total_Before_Discount
        '
        Me.T_Total_Before_Discount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Before_Discount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Before_Discount.Enabled = False
        Me.T_Total_Before_Discount.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Before_Discount.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Before_Discount.Location = New System.Drawing.Point(1681, 646)
        Me.T_Total_Before_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Before_Discount.Name = "T_Total_Before_Discount"
        Me.T_Total_Before_Discount.Size = New System.Drawing.Size(188, 28)
        Me.T_Total_Before_Discount.TabIndex = 1979
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(1451, 650)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(194, 20)
        Me.Label20.TabIndex = 1980
        Me.Label20.Text = "Total Before Discount"
        '
        'T_Total_Discounted_Amount
        '
        Me.T_Total_Discounted_Amount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Discounted_Amount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Discounted_Amount.Enabled = False
        Me.T_Total_Discounted_Amount.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Discounted_Amount.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Discounted_Amount.Location = New System.Drawing.Point(1681, 697)
        Me.T_Total_Discounted_Amount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Discounted_Amount.Name = "T_Total_Discounted_Amount"
        Me.T_Total_Discounted_Amount.Size = New System.Drawing.Size(188, 28)
        Me.T_Total_Discounted_Amount.TabIndex = 18645
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(1451, 700)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(181, 20)
        Me.Label22.TabIndex = 18646
        Me.Label22.Text = "Discounted Amount"
        '
        'T_Total_VAT_Amount
        '
        Me.T_Total_VAT_Amount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_VAT_Amount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_VAT_Amount.Enabled = False
        Me.T_Total_VAT_Amount.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_VAT_Amount.ForeColor = System.Drawing.Color.Black
        Me.T_Total_VAT_Amount.Location = New System.Drawing.Point(1681, 751)
        Me.T_Total_VAT_Amount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_VAT_Amount.Name = "T_Total_VAT_Amount"
        Me.T_Total_VAT_Amount.Size = New System.Drawing.Size(188, 28)
        Me.T_Total_VAT_Amount.TabIndex = 18647
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(1451, 754)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(163, 20)
        Me.Label23.TabIndex = 18648
        Me.Label23.Text = "Total VAT Amount"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(134, 9)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(353, 20)
        Me.Label19.TabIndex = 18689
        Me.Label19.Text = "CLICK ON LOUPE TO SELECT SUPPLIER"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(959, 5)
        Me.Label25.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(118, 20)
        Me.Label25.TabIndex = 18688
        Me.Label25.Text = "ENTRY DATE"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(17, 10)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 20)
        Me.Label26.TabIndex = 18687
        Me.Label26.Text = "PO#"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(587, 4)
        Me.Label8.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 20)
        Me.Label8.TabIndex = 18690
        Me.Label8.Text = "SUPPLIER INV#"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(787, 4)
        Me.Label7.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 20)
        Me.Label7.TabIndex = 18691
        Me.Label7.Text = "INVOICE DISC %"
        '
        'CB_No_Price
        '
        Me.CB_No_Price.BackColor = System.Drawing.Color.Gray
        Me.CB_No_Price.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_No_Price.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_No_Price.ForeColor = System.Drawing.Color.White
        Me.CB_No_Price.Location = New System.Drawing.Point(1070, 368)
        Me.CB_No_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_No_Price.Name = "CB_No_Price"
        Me.CB_No_Price.Size = New System.Drawing.Size(152, 46)
        Me.CB_No_Price.TabIndex = 18776
        Me.CB_No_Price.Text = "Tag No Price"
        Me.CB_No_Price.UseVisualStyleBackColor = False
        '
        'Frm_Operations_PO_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1924, 918)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.T_Total_VAT_Amount)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.T_Total_Discounted_Amount)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.T_Total_Before_Discount)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.T_Supplier_Invoice_Discount)
        Me.Controls.Add(Me.T_Buying_Exchange_Rate)
        Me.Controls.Add(Me.L_buying_Exchange_Rate)
        Me.Controls.Add(Me.BP_Button1)
        Me.Controls.Add(Me.T_PO_ID)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CB_Consignment)
        Me.Controls.Add(Me.T_Supplier_Invoice_Number)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BP_Load_Supplier)
        Me.Controls.Add(Me.DTP_Entry_Date)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.T_Supplier_Name)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Operations_PO_New"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gold Stock Purchase"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.P_Optional_Fields.ResumeLayout(False)
        Me.P_Optional_Fields.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TP_Multiple_Barcodes.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DG_Multiple_Barcodes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_Multiple_Qty.ResumeLayout(False)
        Me.P_Multiple_Qty.ResumeLayout(False)
        Me.P_Multiple_Qty.PerformLayout()
        CType(Me.DG_Multiple_QTY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Expiry.ResumeLayout(False)
        Me.P_Expiry.PerformLayout()
        Me.P_Cost.ResumeLayout(False)
        Me.P_Cost.PerformLayout()
        Me.P_Image.ResumeLayout(False)
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

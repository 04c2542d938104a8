Partial Class Frm_Operations_Purchase_Order
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Purchase_Order))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.P_Image = New System.Windows.Forms.Panel()
        Me.BP_Capture_Image = New System.Windows.Forms.Button()
        Me.BP_Upload_Image = New System.Windows.Forms.Button()
        Me.PB_Gallery1 = New System.Windows.Forms.PictureBox()
        Me.T_Choice2 = New System.Windows.Forms.TextBox()
        Me.T_Total_Cost_Price_Equivalent = New System.Windows.Forms.TextBox()
        Me.L_Equivalent_Cost = New System.Windows.Forms.Label()
        Me.T_Total_Qty = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CB_UOM = New System.Windows.Forms.ComboBox()
        Me.B_Save1 = New System.Windows.Forms.Button()
        Me.CB_Multiple_Qty = New System.Windows.Forms.CheckBox()
        Me.T_Total_Cost_Price = New System.Windows.Forms.TextBox()
        Me.L_Choice2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.L_Cost = New System.Windows.Forms.Label()
        Me.P_Multiple_Qty = New System.Windows.Forms.Panel()
        Me.CB_General1_1 = New System.Windows.Forms.ComboBox()
        Me.L_General1_1 = New System.Windows.Forms.Label()
        Me.DG_Multiple_QTY = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BP_Add1 = New System.Windows.Forms.Button()
        Me.T_Qty1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CB_General2_1 = New System.Windows.Forms.ComboBox()
        Me.L_General2_1 = New System.Windows.Forms.Label()
        Me.B_Copy = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_Weight = New System.Windows.Forms.TextBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.T_Supplier_Invoice_Number = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.B_New_Barcode = New System.Windows.Forms.Button()
        Me.B_Check_Barcode = New System.Windows.Forms.Button()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.T_Percentage_Inc = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.B_Calculate_Selling = New System.Windows.Forms.Button()
        Me.T_Selling_Price_EUR = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.T_Selling_Price_LBP = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CB_Consignment = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.T_Selling_Price_USD = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.B_Calculate_Cost = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Cost_Price_LBP = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BP_Load_Supplier = New System.Windows.Forms.Button()
        Me.DTP_Entry_Date = New System.Windows.Forms.DateTimePicker()
        Me.T_Cost_Price_EUR = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_Cost_Price_Usd = New System.Windows.Forms.TextBox()
        Me.T_PO_ID = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.P_Expiry = New System.Windows.Forms.Panel()
        Me.DTP_Expiry_Date = New System.Windows.Forms.DateTimePicker()
        Me.CB_Expiry = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.T_Qty_Pack = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.P_Cost = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.L_General4 = New System.Windows.Forms.Label()
        Me.CB_General4 = New System.Windows.Forms.ComboBox()
        Me.L_General3 = New System.Windows.Forms.Label()
        Me.CB_General3 = New System.Windows.Forms.ComboBox()
        Me.L_Choice1 = New System.Windows.Forms.Label()
        Me.CB_Choice = New System.Windows.Forms.ComboBox()
        Me.CB_General2 = New System.Windows.Forms.ComboBox()
        Me.L_General1 = New System.Windows.Forms.Label()
        Me.CB_General1 = New System.Windows.Forms.ComboBox()
        Me.L_General2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CB_Brand = New System.Windows.Forms.ComboBox()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_QTY = New System.Windows.Forms.TextBox()
        Me.CB_Category = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.T_Supplier_Name = New System.Windows.Forms.TextBox()
        Me.T_Filter = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.P_Image.SuspendLayout()
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.P_Multiple_Qty.SuspendLayout()
        CType(Me.DG_Multiple_QTY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.P_Expiry.SuspendLayout()
        Me.P_Cost.SuspendLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P_Image
        '
        Me.P_Image.Controls.Add(Me.BP_Capture_Image)
        Me.P_Image.Controls.Add(Me.BP_Upload_Image)
        Me.P_Image.Controls.Add(Me.PB_Gallery1)
        Me.P_Image.Location = New System.Drawing.Point(764, 154)
        Me.P_Image.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Image.Name = "P_Image"
        Me.P_Image.Size = New System.Drawing.Size(473, 160)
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
        Me.BP_Capture_Image.Location = New System.Drawing.Point(372, 34)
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
        Me.BP_Upload_Image.Location = New System.Drawing.Point(272, 34)
        Me.BP_Upload_Image.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Upload_Image.Name = "BP_Upload_Image"
        Me.BP_Upload_Image.Size = New System.Drawing.Size(84, 71)
        Me.BP_Upload_Image.TabIndex = 18637
        Me.BP_Upload_Image.UseVisualStyleBackColor = True
        '
        'PB_Gallery1
        '
        Me.PB_Gallery1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_Gallery1.Location = New System.Drawing.Point(4, 4)
        Me.PB_Gallery1.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_Gallery1.Name = "PB_Gallery1"
        Me.PB_Gallery1.Size = New System.Drawing.Size(248, 153)
        Me.PB_Gallery1.TabIndex = 1873
        Me.PB_Gallery1.TabStop = False
        '
        'T_Choice2
        '
        Me.T_Choice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Choice2.ForeColor = System.Drawing.Color.Black
        Me.T_Choice2.Location = New System.Drawing.Point(9, 185)
        Me.T_Choice2.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Choice2.Multiline = True
        Me.T_Choice2.Name = "T_Choice2"
        Me.T_Choice2.Size = New System.Drawing.Size(271, 57)
        Me.T_Choice2.TabIndex = 10
        '
        'T_Total_Cost_Price_Equivalent
        '
        Me.T_Total_Cost_Price_Equivalent.BackColor = System.Drawing.Color.White
        Me.T_Total_Cost_Price_Equivalent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Cost_Price_Equivalent.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Cost_Price_Equivalent.Location = New System.Drawing.Point(337, 27)
        Me.T_Total_Cost_Price_Equivalent.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Cost_Price_Equivalent.Name = "T_Total_Cost_Price_Equivalent"
        Me.T_Total_Cost_Price_Equivalent.ReadOnly = True
        Me.T_Total_Cost_Price_Equivalent.Size = New System.Drawing.Size(165, 26)
        Me.T_Total_Cost_Price_Equivalent.TabIndex = 1973
        '
        'L_Equivalent_Cost
        '
        Me.L_Equivalent_Cost.AutoSize = True
        Me.L_Equivalent_Cost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_Equivalent_Cost.ForeColor = System.Drawing.Color.Black
        Me.L_Equivalent_Cost.Location = New System.Drawing.Point(332, 4)
        Me.L_Equivalent_Cost.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Equivalent_Cost.Name = "L_Equivalent_Cost"
        Me.L_Equivalent_Cost.Size = New System.Drawing.Size(130, 20)
        Me.L_Equivalent_Cost.TabIndex = 1974
        Me.L_Equivalent_Cost.Text = "Total Cost Price"
        '
        'T_Total_Qty
        '
        Me.T_Total_Qty.BackColor = System.Drawing.Color.White
        Me.T_Total_Qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Qty.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Qty.Location = New System.Drawing.Point(5, 27)
        Me.T_Total_Qty.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Qty.Name = "T_Total_Qty"
        Me.T_Total_Qty.ReadOnly = True
        Me.T_Total_Qty.Size = New System.Drawing.Size(83, 26)
        Me.T_Total_Qty.TabIndex = 1971
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(1, 4)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 20)
        Me.Label5.TabIndex = 1972
        Me.Label5.Text = "Total QTY"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(1119, 6)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.TabIndex = 1979
        Me.Label3.Text = "UOM"
        '
        'CB_UOM
        '
        Me.CB_UOM.BackColor = System.Drawing.Color.Gray
        Me.CB_UOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_UOM.ForeColor = System.Drawing.Color.White
        Me.CB_UOM.FormattingEnabled = True
        Me.CB_UOM.Items.AddRange(New Object() {"pc", "kg", "g", "gm", "cm", "m", "lot", "pack", "roll"})
        Me.CB_UOM.Location = New System.Drawing.Point(1116, 31)
        Me.CB_UOM.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_UOM.Name = "CB_UOM"
        Me.CB_UOM.Size = New System.Drawing.Size(60, 28)
        Me.CB_UOM.TabIndex = 1978
        '
        'B_Save1
        '
        Me.B_Save1.BackColor = System.Drawing.Color.Gray
        Me.B_Save1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Save1.FlatAppearance.BorderSize = 0
        Me.B_Save1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save1.ForeColor = System.Drawing.Color.White
        Me.B_Save1.Location = New System.Drawing.Point(588, 7)
        Me.B_Save1.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save1.Name = "B_Save1"
        Me.B_Save1.Size = New System.Drawing.Size(124, 60)
        Me.B_Save1.TabIndex = 1910
        Me.B_Save1.Text = "Save"
        Me.B_Save1.UseVisualStyleBackColor = True
        '
        'CB_Multiple_Qty
        '
        Me.CB_Multiple_Qty.AutoSize = True
        Me.CB_Multiple_Qty.BackColor = System.Drawing.Color.Gray
        Me.CB_Multiple_Qty.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Multiple_Qty.ForeColor = System.Drawing.Color.White
        Me.CB_Multiple_Qty.Location = New System.Drawing.Point(1495, 30)
        Me.CB_Multiple_Qty.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Multiple_Qty.Name = "CB_Multiple_Qty"
        Me.CB_Multiple_Qty.Size = New System.Drawing.Size(160, 28)
        Me.CB_Multiple_Qty.TabIndex = 1971
        Me.CB_Multiple_Qty.Text = "Multiple QTY"
        Me.CB_Multiple_Qty.UseVisualStyleBackColor = True
        '
        'T_Total_Cost_Price
        '
        Me.T_Total_Cost_Price.BackColor = System.Drawing.Color.White
        Me.T_Total_Cost_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Cost_Price.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Cost_Price.Location = New System.Drawing.Point(115, 27)
        Me.T_Total_Cost_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Cost_Price.Name = "T_Total_Cost_Price"
        Me.T_Total_Cost_Price.ReadOnly = True
        Me.T_Total_Cost_Price.Size = New System.Drawing.Size(184, 26)
        Me.T_Total_Cost_Price.TabIndex = 1859
        '
        'L_Choice2
        '
        Me.L_Choice2.AutoSize = True
        Me.L_Choice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_Choice2.ForeColor = System.Drawing.Color.Black
        Me.L_Choice2.Location = New System.Drawing.Point(24, 161)
        Me.L_Choice2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Choice2.Name = "L_Choice2"
        Me.L_Choice2.Size = New System.Drawing.Size(70, 20)
        Me.L_Choice2.TabIndex = 1974
        Me.L_Choice2.Text = "Choice2"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.T_Total_Cost_Price_Equivalent)
        Me.Panel2.Controls.Add(Me.L_Equivalent_Cost)
        Me.Panel2.Controls.Add(Me.T_Total_Qty)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.B_Save1)
        Me.Panel2.Controls.Add(Me.T_Total_Cost_Price)
        Me.Panel2.Controls.Add(Me.L_Cost)
        Me.Panel2.Location = New System.Drawing.Point(24, 800)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(763, 70)
        Me.Panel2.TabIndex = 18648
        '
        'L_Cost
        '
        Me.L_Cost.AutoSize = True
        Me.L_Cost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_Cost.ForeColor = System.Drawing.Color.Black
        Me.L_Cost.Location = New System.Drawing.Point(111, 4)
        Me.L_Cost.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Cost.Name = "L_Cost"
        Me.L_Cost.Size = New System.Drawing.Size(130, 20)
        Me.L_Cost.TabIndex = 1860
        Me.L_Cost.Text = "Total Cost Price"
        '
        'P_Multiple_Qty
        '
        Me.P_Multiple_Qty.Controls.Add(Me.CB_General1_1)
        Me.P_Multiple_Qty.Controls.Add(Me.L_General1_1)
        Me.P_Multiple_Qty.Controls.Add(Me.DG_Multiple_QTY)
        Me.P_Multiple_Qty.Controls.Add(Me.BP_Add1)
        Me.P_Multiple_Qty.Controls.Add(Me.T_Qty1)
        Me.P_Multiple_Qty.Controls.Add(Me.Label6)
        Me.P_Multiple_Qty.Controls.Add(Me.CB_General2_1)
        Me.P_Multiple_Qty.Controls.Add(Me.L_General2_1)
        Me.P_Multiple_Qty.Location = New System.Drawing.Point(1413, 63)
        Me.P_Multiple_Qty.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Multiple_Qty.Name = "P_Multiple_Qty"
        Me.P_Multiple_Qty.Size = New System.Drawing.Size(335, 273)
        Me.P_Multiple_Qty.TabIndex = 18639
        Me.P_Multiple_Qty.Visible = False
        '
        'CB_General1_1
        '
        Me.CB_General1_1.BackColor = System.Drawing.Color.White
        Me.CB_General1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General1_1.ForeColor = System.Drawing.Color.Black
        Me.CB_General1_1.FormattingEnabled = True
        Me.CB_General1_1.Location = New System.Drawing.Point(53, 39)
        Me.CB_General1_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General1_1.Name = "CB_General1_1"
        Me.CB_General1_1.Size = New System.Drawing.Size(157, 28)
        Me.CB_General1_1.TabIndex = 18643
        '
        'L_General1_1
        '
        Me.L_General1_1.AutoSize = True
        Me.L_General1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_General1_1.ForeColor = System.Drawing.Color.Black
        Me.L_General1_1.Location = New System.Drawing.Point(4, 43)
        Me.L_General1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General1_1.Name = "L_General1_1"
        Me.L_General1_1.Size = New System.Drawing.Size(49, 20)
        Me.L_General1_1.TabIndex = 18644
        Me.L_General1_1.Text = "Color"
        '
        'DG_Multiple_QTY
        '
        Me.DG_Multiple_QTY.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Multiple_QTY.BackgroundColor = System.Drawing.Color.White
        Me.DG_Multiple_QTY.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Multiple_QTY.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Multiple_QTY.DefaultCellStyle = DataGridViewCellStyle1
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
        Me.DataGridViewButtonColumn1.Width = 55
        '
        'BP_Add1
        '
        Me.BP_Add1.BackgroundImage = CType(resources.GetObject("BP_Add1.BackgroundImage"), System.Drawing.Image)
        Me.BP_Add1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Add1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_Add1.FlatAppearance.BorderSize = 0
        Me.BP_Add1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Add1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Add1.ForeColor = System.Drawing.Color.Black
        Me.BP_Add1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BP_Add1.Location = New System.Drawing.Point(275, 4)
        Me.BP_Add1.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Add1.Name = "BP_Add1"
        Me.BP_Add1.Size = New System.Drawing.Size(56, 53)
        Me.BP_Add1.TabIndex = 18639
        Me.BP_Add1.UseVisualStyleBackColor = True
        '
        'T_Qty1
        '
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
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(219, 7)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 20)
        Me.Label6.TabIndex = 18641
        Me.Label6.Text = "Qty"
        '
        'CB_General2_1
        '
        Me.CB_General2_1.BackColor = System.Drawing.Color.White
        Me.CB_General2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General2_1.ForeColor = System.Drawing.Color.Black
        Me.CB_General2_1.FormattingEnabled = True
        Me.CB_General2_1.Location = New System.Drawing.Point(53, 4)
        Me.CB_General2_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General2_1.Name = "CB_General2_1"
        Me.CB_General2_1.Size = New System.Drawing.Size(157, 28)
        Me.CB_General2_1.TabIndex = 18640
        '
        'L_General2_1
        '
        Me.L_General2_1.AutoSize = True
        Me.L_General2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_General2_1.ForeColor = System.Drawing.Color.Black
        Me.L_General2_1.Location = New System.Drawing.Point(4, 7)
        Me.L_General2_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General2_1.Name = "L_General2_1"
        Me.L_General2_1.Size = New System.Drawing.Size(42, 20)
        Me.L_General2_1.TabIndex = 18641
        Me.L_General2_1.Text = "Size"
        '
        'B_Copy
        '
        Me.B_Copy.BackColor = System.Drawing.Color.Gray
        Me.B_Copy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Copy.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.B_Copy.FlatAppearance.BorderSize = 0
        Me.B_Copy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Copy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Copy.ForeColor = System.Drawing.Color.White
        Me.B_Copy.Location = New System.Drawing.Point(420, 6)
        Me.B_Copy.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Copy.Name = "B_Copy"
        Me.B_Copy.Size = New System.Drawing.Size(87, 57)
        Me.B_Copy.TabIndex = 1980
        Me.B_Copy.Text = "Copy Barcode"
        Me.B_Copy.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(22, 6)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 20)
        Me.Label8.TabIndex = 18644
        Me.Label8.Text = "PO#"
        '
        'T_Weight
        '
        Me.T_Weight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Weight.ForeColor = System.Drawing.Color.Black
        Me.T_Weight.Location = New System.Drawing.Point(328, 215)
        Me.T_Weight.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Weight.Name = "T_Weight"
        Me.T_Weight.Size = New System.Drawing.Size(133, 26)
        Me.T_Weight.TabIndex = 1908
        '
        'DG
        '
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG.Location = New System.Drawing.Point(12, 529)
        Me.DG.Margin = New System.Windows.Forms.Padding(4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1632, 263)
        Me.DG.TabIndex = 18653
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
        Me.T_Supplier_Invoice_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Supplier_Invoice_Number.ForeColor = System.Drawing.Color.Black
        Me.T_Supplier_Invoice_Number.Location = New System.Drawing.Point(598, 33)
        Me.T_Supplier_Invoice_Number.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Supplier_Invoice_Number.Name = "T_Supplier_Invoice_Number"
        Me.T_Supplier_Invoice_Number.Size = New System.Drawing.Size(173, 26)
        Me.T_Supplier_Invoice_Number.TabIndex = 18645
        Me.T_Supplier_Invoice_Number.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(343, 192)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 20)
        Me.Label15.TabIndex = 1909
        Me.Label15.Text = "Weight (g)"
        '
        'B_New_Barcode
        '
        Me.B_New_Barcode.BackColor = System.Drawing.Color.Gray
        Me.B_New_Barcode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_New_Barcode.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.B_New_Barcode.FlatAppearance.BorderSize = 0
        Me.B_New_Barcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_New_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_New_Barcode.ForeColor = System.Drawing.Color.White
        Me.B_New_Barcode.Location = New System.Drawing.Point(321, 7)
        Me.B_New_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.B_New_Barcode.Name = "B_New_Barcode"
        Me.B_New_Barcode.Size = New System.Drawing.Size(92, 57)
        Me.B_New_Barcode.TabIndex = 1907
        Me.B_New_Barcode.Text = "Get New Barcode"
        Me.B_New_Barcode.UseVisualStyleBackColor = False
        '
        'B_Check_Barcode
        '
        Me.B_Check_Barcode.BackColor = System.Drawing.Color.Gray
        Me.B_Check_Barcode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Check_Barcode.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Check_Barcode.FlatAppearance.BorderSize = 0
        Me.B_Check_Barcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Check_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Check_Barcode.ForeColor = System.Drawing.Color.White
        Me.B_Check_Barcode.Location = New System.Drawing.Point(221, 7)
        Me.B_Check_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Check_Barcode.Name = "B_Check_Barcode"
        Me.B_Check_Barcode.Size = New System.Drawing.Size(89, 57)
        Me.B_Check_Barcode.TabIndex = 1906
        Me.B_Check_Barcode.Text = "Existing Barcode"
        Me.B_Check_Barcode.UseVisualStyleBackColor = False
        '
        'T_Barcode
        '
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(9, 37)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(203, 26)
        Me.T_Barcode.TabIndex = 1904
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(4, 14)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(127, 20)
        Me.Label11.TabIndex = 1905
        Me.Label11.Text = " Barcode / Ref#"
        '
        'T_Percentage_Inc
        '
        Me.T_Percentage_Inc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Percentage_Inc.ForeColor = System.Drawing.Color.Black
        Me.T_Percentage_Inc.Location = New System.Drawing.Point(669, 33)
        Me.T_Percentage_Inc.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Percentage_Inc.Name = "T_Percentage_Inc"
        Me.T_Percentage_Inc.Size = New System.Drawing.Size(85, 26)
        Me.T_Percentage_Inc.TabIndex = 1902
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(677, 10)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 20)
        Me.Label21.TabIndex = 1903
        Me.Label21.Text = "% Inc"
        '
        'B_Calculate_Selling
        '
        Me.B_Calculate_Selling.BackColor = System.Drawing.Color.Gray
        Me.B_Calculate_Selling.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Calculate_Selling.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Calculate_Selling.FlatAppearance.BorderSize = 0
        Me.B_Calculate_Selling.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Calculate_Selling.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Calculate_Selling.ForeColor = System.Drawing.Color.White
        Me.B_Calculate_Selling.Location = New System.Drawing.Point(7, 332)
        Me.B_Calculate_Selling.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Calculate_Selling.Name = "B_Calculate_Selling"
        Me.B_Calculate_Selling.Size = New System.Drawing.Size(128, 63)
        Me.B_Calculate_Selling.TabIndex = 1901
        Me.B_Calculate_Selling.Text = "Calculate Selling -->"
        Me.B_Calculate_Selling.UseVisualStyleBackColor = False
        '
        'T_Selling_Price_EUR
        '
        Me.T_Selling_Price_EUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_EUR.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_EUR.Location = New System.Drawing.Point(513, 354)
        Me.T_Selling_Price_EUR.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_EUR.Name = "T_Selling_Price_EUR"
        Me.T_Selling_Price_EUR.Size = New System.Drawing.Size(148, 26)
        Me.T_Selling_Price_EUR.TabIndex = 18
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(509, 332)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(143, 20)
        Me.Label18.TabIndex = 1900
        Me.Label18.Text = "Selling Price EUR"
        '
        'T_Selling_Price_LBP
        '
        Me.T_Selling_Price_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_LBP.Location = New System.Drawing.Point(337, 354)
        Me.T_Selling_Price_LBP.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_LBP.Name = "T_Selling_Price_LBP"
        Me.T_Selling_Price_LBP.Size = New System.Drawing.Size(151, 26)
        Me.T_Selling_Price_LBP.TabIndex = 17
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1352, 14)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(132, 57)
        Me.Button1.TabIndex = 18656
        Me.Button1.Text = "Refresh"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(848, 806)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(173, 60)
        Me.Button2.TabIndex = 18647
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CB_Consignment
        '
        Me.CB_Consignment.AutoSize = True
        Me.CB_Consignment.BackColor = System.Drawing.Color.Gray
        Me.CB_Consignment.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Consignment.ForeColor = System.Drawing.Color.White
        Me.CB_Consignment.Location = New System.Drawing.Point(1027, 29)
        Me.CB_Consignment.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Consignment.Name = "CB_Consignment"
        Me.CB_Consignment.Size = New System.Drawing.Size(164, 28)
        Me.CB_Consignment.TabIndex = 18654
        Me.CB_Consignment.Text = "Consignment"
        Me.CB_Consignment.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(602, 6)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(136, 20)
        Me.Label16.TabIndex = 18646
        Me.Label16.Text = "Supplier Invoice#"
        Me.Label16.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(340, 332)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(141, 20)
        Me.Label19.TabIndex = 1899
        Me.Label19.Text = "Selling Price LBP"
        '
        'T_Selling_Price_USD
        '
        Me.T_Selling_Price_USD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Selling_Price_USD.ForeColor = System.Drawing.Color.Black
        Me.T_Selling_Price_USD.Location = New System.Drawing.Point(163, 354)
        Me.T_Selling_Price_USD.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Selling_Price_USD.Name = "T_Selling_Price_USD"
        Me.T_Selling_Price_USD.Size = New System.Drawing.Size(155, 26)
        Me.T_Selling_Price_USD.TabIndex = 16
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(165, 332)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(144, 20)
        Me.Label20.TabIndex = 1898
        Me.Label20.Text = "Selling Price USD"
        '
        'B_Calculate_Cost
        '
        Me.B_Calculate_Cost.BackColor = System.Drawing.Color.Gray
        Me.B_Calculate_Cost.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Calculate_Cost.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Calculate_Cost.FlatAppearance.BorderSize = 0
        Me.B_Calculate_Cost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Calculate_Cost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Calculate_Cost.ForeColor = System.Drawing.Color.White
        Me.B_Calculate_Cost.Location = New System.Drawing.Point(12, 14)
        Me.B_Calculate_Cost.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Calculate_Cost.Name = "B_Calculate_Cost"
        Me.B_Calculate_Cost.Size = New System.Drawing.Size(129, 60)
        Me.B_Calculate_Cost.TabIndex = 1891
        Me.B_Calculate_Cost.Text = "Calculate Cost -->"
        Me.B_Calculate_Cost.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(513, 10)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 20)
        Me.Label4.TabIndex = 1894
        Me.Label4.Text = "Cost Price EUR"
        '
        'T_Cost_Price_LBP
        '
        Me.T_Cost_Price_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_LBP.Location = New System.Drawing.Point(341, 33)
        Me.T_Cost_Price_LBP.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_LBP.Name = "T_Cost_Price_LBP"
        Me.T_Cost_Price_LBP.Size = New System.Drawing.Size(149, 26)
        Me.T_Cost_Price_LBP.TabIndex = 14
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Blue
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(104, 3)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 51
        Me.DataGridView1.Size = New System.Drawing.Size(28, 23)
        Me.DataGridView1.TabIndex = 18652
        Me.DataGridView1.Visible = False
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
        Me.BP_Load_Supplier.Location = New System.Drawing.Point(494, 16)
        Me.BP_Load_Supplier.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Load_Supplier.Name = "BP_Load_Supplier"
        Me.BP_Load_Supplier.Size = New System.Drawing.Size(49, 41)
        Me.BP_Load_Supplier.TabIndex = 18651
        Me.BP_Load_Supplier.UseVisualStyleBackColor = False
        '
        'DTP_Entry_Date
        '
        Me.DTP_Entry_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Entry_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Entry_Date.Location = New System.Drawing.Point(814, 30)
        Me.DTP_Entry_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Entry_Date.Name = "DTP_Entry_Date"
        Me.DTP_Entry_Date.Size = New System.Drawing.Size(175, 27)
        Me.DTP_Entry_Date.TabIndex = 18649
        '
        'T_Cost_Price_EUR
        '
        Me.T_Cost_Price_EUR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_EUR.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_EUR.Location = New System.Drawing.Point(517, 33)
        Me.T_Cost_Price_EUR.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_EUR.Name = "T_Cost_Price_EUR"
        Me.T_Cost_Price_EUR.Size = New System.Drawing.Size(139, 26)
        Me.T_Cost_Price_EUR.TabIndex = 15
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(810, 3)
        Me.Label51.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(90, 21)
        Me.Label51.TabIndex = 18650
        Me.Label51.Text = "Entry Date"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(337, 10)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(126, 20)
        Me.Label7.TabIndex = 1893
        Me.Label7.Text = "Cost Price LBP"
        '
        'T_Cost_Price_Usd
        '
        Me.T_Cost_Price_Usd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Cost_Price_Usd.ForeColor = System.Drawing.Color.Black
        Me.T_Cost_Price_Usd.Location = New System.Drawing.Point(161, 33)
        Me.T_Cost_Price_Usd.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cost_Price_Usd.Name = "T_Cost_Price_Usd"
        Me.T_Cost_Price_Usd.Size = New System.Drawing.Size(152, 26)
        Me.T_Cost_Price_Usd.TabIndex = 13
        '
        'T_PO_ID
        '
        Me.T_PO_ID.Enabled = False
        Me.T_PO_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_PO_ID.ForeColor = System.Drawing.Color.Black
        Me.T_PO_ID.Location = New System.Drawing.Point(13, 30)
        Me.T_PO_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_PO_ID.Name = "T_PO_ID"
        Me.T_PO_ID.Size = New System.Drawing.Size(84, 26)
        Me.T_PO_ID.TabIndex = 18655
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.L_Warehouse)
        Me.Panel1.Controls.Add(Me.CB_Warehouse)
        Me.Panel1.Controls.Add(Me.P_Expiry)
        Me.Panel1.Controls.Add(Me.T_Qty_Pack)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.P_Cost)
        Me.Panel1.Controls.Add(Me.P_Multiple_Qty)
        Me.Panel1.Controls.Add(Me.CB_Multiple_Qty)
        Me.Panel1.Controls.Add(Me.B_Copy)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.CB_UOM)
        Me.Panel1.Controls.Add(Me.T_Choice2)
        Me.Panel1.Controls.Add(Me.L_Choice2)
        Me.Panel1.Controls.Add(Me.P_Image)
        Me.Panel1.Controls.Add(Me.T_Weight)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.B_New_Barcode)
        Me.Panel1.Controls.Add(Me.B_Check_Barcode)
        Me.Panel1.Controls.Add(Me.T_Barcode)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.B_Calculate_Selling)
        Me.Panel1.Controls.Add(Me.T_Selling_Price_EUR)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.T_Selling_Price_LBP)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.T_Selling_Price_USD)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.L_General4)
        Me.Panel1.Controls.Add(Me.CB_General4)
        Me.Panel1.Controls.Add(Me.L_General3)
        Me.Panel1.Controls.Add(Me.CB_General3)
        Me.Panel1.Controls.Add(Me.L_Choice1)
        Me.Panel1.Controls.Add(Me.CB_Choice)
        Me.Panel1.Controls.Add(Me.CB_General2)
        Me.Panel1.Controls.Add(Me.L_General1)
        Me.Panel1.Controls.Add(Me.CB_General1)
        Me.Panel1.Controls.Add(Me.L_General2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CB_Brand)
        Me.Panel1.Controls.Add(Me.T_Description)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.T_QTY)
        Me.Panel1.Controls.Add(Me.CB_Category)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.B_Add)
        Me.Panel1.Location = New System.Drawing.Point(13, 86)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1765, 399)
        Me.Panel1.TabIndex = 18643
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Gray
        Me.L_Warehouse.Location = New System.Drawing.Point(895, 325)
        Me.L_Warehouse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(123, 25)
        Me.L_Warehouse.TabIndex = 18769
        Me.L_Warehouse.Text = "Warehouse"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(879, 354)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(200, 33)
        Me.CB_Warehouse.TabIndex = 18770
        '
        'P_Expiry
        '
        Me.P_Expiry.Controls.Add(Me.DTP_Expiry_Date)
        Me.P_Expiry.Controls.Add(Me.CB_Expiry)
        Me.P_Expiry.Controls.Add(Me.Label14)
        Me.P_Expiry.Location = New System.Drawing.Point(513, 150)
        Me.P_Expiry.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Expiry.Name = "P_Expiry"
        Me.P_Expiry.Size = New System.Drawing.Size(191, 92)
        Me.P_Expiry.TabIndex = 18768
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
        Me.CB_Expiry.AutoSize = True
        Me.CB_Expiry.BackColor = System.Drawing.Color.Gray
        Me.CB_Expiry.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Expiry.ForeColor = System.Drawing.Color.White
        Me.CB_Expiry.Location = New System.Drawing.Point(28, 7)
        Me.CB_Expiry.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Expiry.Name = "CB_Expiry"
        Me.CB_Expiry.Size = New System.Drawing.Size(96, 28)
        Me.CB_Expiry.TabIndex = 18643
        Me.CB_Expiry.Text = "Expiry"
        Me.CB_Expiry.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(23, 37)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 21)
        Me.Label14.TabIndex = 18644
        Me.Label14.Text = "Expiry Date"
        '
        'T_Qty_Pack
        '
        Me.T_Qty_Pack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Qty_Pack.ForeColor = System.Drawing.Color.Black
        Me.T_Qty_Pack.Location = New System.Drawing.Point(1272, 31)
        Me.T_Qty_Pack.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Qty_Pack.Name = "T_Qty_Pack"
        Me.T_Qty_Pack.Size = New System.Drawing.Size(120, 26)
        Me.T_Qty_Pack.TabIndex = 18766
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(1281, 6)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(95, 20)
        Me.Label22.TabIndex = 18767
        Me.Label22.Text = "Qty in Pack"
        '
        'P_Cost
        '
        Me.P_Cost.Controls.Add(Me.B_Calculate_Cost)
        Me.P_Cost.Controls.Add(Me.Label17)
        Me.P_Cost.Controls.Add(Me.T_Cost_Price_Usd)
        Me.P_Cost.Controls.Add(Me.Label7)
        Me.P_Cost.Controls.Add(Me.T_Cost_Price_LBP)
        Me.P_Cost.Controls.Add(Me.Label4)
        Me.P_Cost.Controls.Add(Me.T_Cost_Price_EUR)
        Me.P_Cost.Controls.Add(Me.T_Percentage_Inc)
        Me.P_Cost.Controls.Add(Me.Label21)
        Me.P_Cost.Location = New System.Drawing.Point(-3, 254)
        Me.P_Cost.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Cost.Name = "P_Cost"
        Me.P_Cost.Size = New System.Drawing.Size(759, 75)
        Me.P_Cost.TabIndex = 18640
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(157, 10)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(134, 20)
        Me.Label17.TabIndex = 1892
        Me.Label17.Text = "Cost Price USD "
        '
        'L_General4
        '
        Me.L_General4.AutoSize = True
        Me.L_General4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_General4.ForeColor = System.Drawing.Color.Black
        Me.L_General4.Location = New System.Drawing.Point(867, 86)
        Me.L_General4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General4.Name = "L_General4"
        Me.L_General4.Size = New System.Drawing.Size(65, 20)
        Me.L_General4.TabIndex = 1887
        Me.L_General4.Text = "Season"
        '
        'CB_General4
        '
        Me.CB_General4.BackColor = System.Drawing.Color.White
        Me.CB_General4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General4.ForeColor = System.Drawing.Color.Black
        Me.CB_General4.FormattingEnabled = True
        Me.CB_General4.Location = New System.Drawing.Point(869, 110)
        Me.CB_General4.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General4.Name = "CB_General4"
        Me.CB_General4.Size = New System.Drawing.Size(195, 28)
        Me.CB_General4.TabIndex = 8
        '
        'L_General3
        '
        Me.L_General3.AutoSize = True
        Me.L_General3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_General3.ForeColor = System.Drawing.Color.Black
        Me.L_General3.Location = New System.Drawing.Point(663, 86)
        Me.L_General3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General3.Name = "L_General3"
        Me.L_General3.Size = New System.Drawing.Size(64, 20)
        Me.L_General3.TabIndex = 1886
        Me.L_General3.Text = "Gender"
        '
        'CB_General3
        '
        Me.CB_General3.BackColor = System.Drawing.Color.White
        Me.CB_General3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General3.ForeColor = System.Drawing.Color.Black
        Me.CB_General3.FormattingEnabled = True
        Me.CB_General3.Location = New System.Drawing.Point(668, 110)
        Me.CB_General3.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General3.Name = "CB_General3"
        Me.CB_General3.Size = New System.Drawing.Size(195, 28)
        Me.CB_General3.TabIndex = 7
        '
        'L_Choice1
        '
        Me.L_Choice1.AutoSize = True
        Me.L_Choice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_Choice1.ForeColor = System.Drawing.Color.Black
        Me.L_Choice1.Location = New System.Drawing.Point(1068, 86)
        Me.L_Choice1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Choice1.Name = "L_Choice1"
        Me.L_Choice1.Size = New System.Drawing.Size(70, 20)
        Me.L_Choice1.TabIndex = 1885
        Me.L_Choice1.Text = "Choice1"
        '
        'CB_Choice
        '
        Me.CB_Choice.BackColor = System.Drawing.Color.White
        Me.CB_Choice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Choice.ForeColor = System.Drawing.Color.Black
        Me.CB_Choice.FormattingEnabled = True
        Me.CB_Choice.Location = New System.Drawing.Point(1072, 110)
        Me.CB_Choice.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Choice.Name = "CB_Choice"
        Me.CB_Choice.Size = New System.Drawing.Size(195, 28)
        Me.CB_Choice.TabIndex = 9
        '
        'CB_General2
        '
        Me.CB_General2.BackColor = System.Drawing.Color.White
        Me.CB_General2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General2.ForeColor = System.Drawing.Color.Black
        Me.CB_General2.FormattingEnabled = True
        Me.CB_General2.Location = New System.Drawing.Point(460, 110)
        Me.CB_General2.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General2.Name = "CB_General2"
        Me.CB_General2.Size = New System.Drawing.Size(195, 28)
        Me.CB_General2.TabIndex = 6
        '
        'L_General1
        '
        Me.L_General1.AutoSize = True
        Me.L_General1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_General1.ForeColor = System.Drawing.Color.Black
        Me.L_General1.Location = New System.Drawing.Point(245, 85)
        Me.L_General1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General1.Name = "L_General1"
        Me.L_General1.Size = New System.Drawing.Size(49, 20)
        Me.L_General1.TabIndex = 1883
        Me.L_General1.Text = "Color"
        '
        'CB_General1
        '
        Me.CB_General1.BackColor = System.Drawing.Color.White
        Me.CB_General1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General1.ForeColor = System.Drawing.Color.Black
        Me.CB_General1.FormattingEnabled = True
        Me.CB_General1.Location = New System.Drawing.Point(247, 110)
        Me.CB_General1.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General1.Name = "CB_General1"
        Me.CB_General1.Size = New System.Drawing.Size(195, 28)
        Me.CB_General1.TabIndex = 5
        '
        'L_General2
        '
        Me.L_General2.AutoSize = True
        Me.L_General2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_General2.ForeColor = System.Drawing.Color.Black
        Me.L_General2.Location = New System.Drawing.Point(473, 89)
        Me.L_General2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General2.Name = "L_General2"
        Me.L_General2.Size = New System.Drawing.Size(42, 20)
        Me.L_General2.TabIndex = 1884
        Me.L_General2.Text = "Size"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(7, 85)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 20)
        Me.Label1.TabIndex = 1877
        Me.Label1.Text = "Brand"
        '
        'CB_Brand
        '
        Me.CB_Brand.BackColor = System.Drawing.Color.White
        Me.CB_Brand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Brand.ForeColor = System.Drawing.Color.Black
        Me.CB_Brand.FormattingEnabled = True
        Me.CB_Brand.Location = New System.Drawing.Point(12, 110)
        Me.CB_Brand.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Brand.Name = "CB_Brand"
        Me.CB_Brand.Size = New System.Drawing.Size(225, 28)
        Me.CB_Brand.TabIndex = 4
        '
        'T_Description
        '
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(524, 31)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(344, 26)
        Me.T_Description.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(524, 7)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 20)
        Me.Label13.TabIndex = 1876
        Me.Label13.Text = "Description"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(919, 7)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 20)
        Me.Label2.TabIndex = 1875
        Me.Label2.Text = "Category"
        '
        'T_QTY
        '
        Me.T_QTY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_QTY.ForeColor = System.Drawing.Color.Black
        Me.T_QTY.Location = New System.Drawing.Point(1185, 31)
        Me.T_QTY.Margin = New System.Windows.Forms.Padding(4)
        Me.T_QTY.Name = "T_QTY"
        Me.T_QTY.Size = New System.Drawing.Size(67, 26)
        Me.T_QTY.TabIndex = 3
        '
        'CB_Category
        '
        Me.CB_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Category.ForeColor = System.Drawing.Color.Black
        Me.CB_Category.FormattingEnabled = True
        Me.CB_Category.Location = New System.Drawing.Point(891, 31)
        Me.CB_Category.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Category.Name = "CB_Category"
        Me.CB_Category.Size = New System.Drawing.Size(216, 28)
        Me.CB_Category.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(1197, 7)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 20)
        Me.Label9.TabIndex = 1874
        Me.Label9.Text = "Qty"
        '
        'B_Add
        '
        Me.B_Add.BackColor = System.Drawing.Color.Gray
        Me.B_Add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.B_Add.FlatAppearance.BorderSize = 0
        Me.B_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add.ForeColor = System.Drawing.Color.White
        Me.B_Add.Location = New System.Drawing.Point(1203, 341)
        Me.B_Add.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(248, 50)
        Me.B_Add.TabIndex = 19
        Me.B_Add.Text = "Add"
        Me.B_Add.UseVisualStyleBackColor = False
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(1551, 12)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(52, 32)
        Me.DG_Temp.TabIndex = 18642
        Me.DG_Temp.Visible = False
        '
        'T_Supplier_Name
        '
        Me.T_Supplier_Name.BackColor = System.Drawing.Color.White
        Me.T_Supplier_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Supplier_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Supplier_Name.Location = New System.Drawing.Point(129, 30)
        Me.T_Supplier_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Supplier_Name.Name = "T_Supplier_Name"
        Me.T_Supplier_Name.ReadOnly = True
        Me.T_Supplier_Name.Size = New System.Drawing.Size(359, 26)
        Me.T_Supplier_Name.TabIndex = 18641
        Me.T_Supplier_Name.Text = "Select Supplier"
        Me.T_Supplier_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Filter
        '
        Me.T_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Filter.ForeColor = System.Drawing.Color.Black
        Me.T_Filter.Location = New System.Drawing.Point(309, 495)
        Me.T_Filter.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Filter.Name = "T_Filter"
        Me.T_Filter.Size = New System.Drawing.Size(344, 26)
        Me.T_Filter.TabIndex = 18640
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(23, 498)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(245, 20)
        Me.Label10.TabIndex = 18641
        Me.Label10.Text = "Filter By Description / Remarks"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(660, 491)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(144, 33)
        Me.Button3.TabIndex = 18640
        Me.Button3.Text = "Filter"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(135, 6)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(353, 20)
        Me.Label12.TabIndex = 18687
        Me.Label12.Text = "CLICK ON LOUPE TO SELECT SUPPLIER"
        '
        'Frm_Operations_Purchase_Order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1827, 750)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.T_Filter)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.T_Supplier_Invoice_Number)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CB_Consignment)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BP_Load_Supplier)
        Me.Controls.Add(Me.DTP_Entry_Date)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.T_PO_ID)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.T_Supplier_Name)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "Frm_Operations_Purchase_Order"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Order"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.P_Image.ResumeLayout(False)
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.P_Multiple_Qty.ResumeLayout(False)
        Me.P_Multiple_Qty.PerformLayout()
        CType(Me.DG_Multiple_QTY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.P_Expiry.ResumeLayout(False)
        Me.P_Expiry.PerformLayout()
        Me.P_Cost.ResumeLayout(False)
        Me.P_Cost.PerformLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

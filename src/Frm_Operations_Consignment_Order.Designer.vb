Partial Class Frm_Operations_Consignment_Order
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Consignment_Order))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.P_Stock_Filter = New System.Windows.Forms.Panel()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.L_Before_Discount = New System.Windows.Forms.Label()
        Me.P_Stock_Grid = New System.Windows.Forms.Panel()
        Me.DG_Main = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CB_Stock_Item = New System.Windows.Forms.CheckBox()
        Me.P_Discount = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.T_New_Price = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.T_Item_Discount = New System.Windows.Forms.TextBox()
        Me.B_Set_Price = New System.Windows.Forms.Button()
        Me.B_Delete_Item = New System.Windows.Forms.Button()
        Me.T_Equivalent_Total = New System.Windows.Forms.TextBox()
        Me.L_Equivalent = New System.Windows.Forms.Label()
        Me.L_PCs = New System.Windows.Forms.Label()
        Me.L_Balance = New System.Windows.Forms.Label()
        Me.CB_Send_Email = New System.Windows.Forms.CheckBox()
        Me.CB_Send_SMS = New System.Windows.Forms.CheckBox()
        Me.P_Therapist_Room = New System.Windows.Forms.Panel()
        Me.CB_Therapist = New System.Windows.Forms.ComboBox()
        Me.L_Room = New System.Windows.Forms.Label()
        Me.L_Therapist = New System.Windows.Forms.Label()
        Me.CB_Room = New System.Windows.Forms.ComboBox()
        Me.B_Close_Order = New System.Windows.Forms.Button()
        Me.BP_Load_Supplier = New System.Windows.Forms.Button()
        Me.B_Add_Voucher = New System.Windows.Forms.Button()
        Me.CB_Set_Price = New System.Windows.Forms.CheckBox()
        Me.B_Submit_Order = New System.Windows.Forms.Button()
        Me.DG_Details = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.L_Order_Number = New System.Windows.Forms.Label()
        Me.T_Client_Name = New System.Windows.Forms.TextBox()
        Me.P_Customized = New System.Windows.Forms.Panel()
        Me.CB_Customized_Description = New System.Windows.Forms.ComboBox()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Customized_Price = New System.Windows.Forms.TextBox()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.DG_Submit_Order = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.L_Main_Curr = New System.Windows.Forms.Label()
        Me.BP_CLOSE = New System.Windows.Forms.Button()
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
        Me.DG_FAST_HEADER = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.P_Stock_Filter.SuspendLayout()
        Me.P_Stock_Grid.SuspendLayout()
        CType(Me.DG_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Discount.SuspendLayout()
        Me.P_Therapist_Room.SuspendLayout()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Customized.SuspendLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Submit_Order, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Menu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_FAST_HEADER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P_Stock_Filter
        '
        Me.P_Stock_Filter.Controls.Add(Me.B_Search)
        Me.P_Stock_Filter.Controls.Add(Me.T_Barcode)
        Me.P_Stock_Filter.Controls.Add(Me.Label1)
        Me.P_Stock_Filter.Controls.Add(Me.T_Description)
        Me.P_Stock_Filter.Controls.Add(Me.Label4)
        Me.P_Stock_Filter.Location = New System.Drawing.Point(337, 39)
        Me.P_Stock_Filter.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Stock_Filter.Name = "P_Stock_Filter"
        Me.P_Stock_Filter.Size = New System.Drawing.Size(1159, 150)
        Me.P_Stock_Filter.TabIndex = 2008
        Me.P_Stock_Filter.Visible = False
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(697, 43)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(149, 50)
        Me.B_Search.TabIndex = 1918
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
        '
        'T_Barcode
        '
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(31, 54)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(232, 26)
        Me.T_Barcode.TabIndex = 1825
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(27, 25)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 20)
        Me.Label1.TabIndex = 1824
        Me.Label1.Text = "Barcode"
        '
        'T_Description
        '
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(295, 55)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(347, 26)
        Me.T_Description.TabIndex = 1823
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(291, 26)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 20)
        Me.Label4.TabIndex = 1822
        Me.Label4.Text = "Description"
        '
        'L_Before_Discount
        '
        Me.L_Before_Discount.AutoSize = True
        Me.L_Before_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Before_Discount.ForeColor = System.Drawing.Color.Green
        Me.L_Before_Discount.Location = New System.Drawing.Point(989, 622)
        Me.L_Before_Discount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Before_Discount.Name = "L_Before_Discount"
        Me.L_Before_Discount.Size = New System.Drawing.Size(93, 25)
        Me.L_Before_Discount.TabIndex = 2022
        Me.L_Before_Discount.Text = "B4 Disc:"
        '
        'P_Stock_Grid
        '
        Me.P_Stock_Grid.Controls.Add(Me.DG_Main)
        Me.P_Stock_Grid.Location = New System.Drawing.Point(12, 274)
        Me.P_Stock_Grid.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Stock_Grid.Name = "P_Stock_Grid"
        Me.P_Stock_Grid.Size = New System.Drawing.Size(1483, 306)
        Me.P_Stock_Grid.TabIndex = 2010
        Me.P_Stock_Grid.Visible = False
        '
        'DG_Main
        '
        Me.DG_Main.BackgroundColor = System.Drawing.Color.White
        Me.DG_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Main.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Main.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG_Main.Location = New System.Drawing.Point(5, 4)
        Me.DG_Main.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Main.Name = "DG_Main"
        Me.DG_Main.RowHeadersVisible = False
        Me.DG_Main.RowHeadersWidth = 51
        Me.DG_Main.RowTemplate.Height = 40
        Me.DG_Main.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Main.Size = New System.Drawing.Size(1467, 295)
        Me.DG_Main.TabIndex = 1826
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
        'CB_Stock_Item
        '
        Me.CB_Stock_Item.AutoSize = True
        Me.CB_Stock_Item.BackColor = System.Drawing.Color.Gray
        Me.CB_Stock_Item.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Stock_Item.ForeColor = System.Drawing.Color.White
        Me.CB_Stock_Item.Location = New System.Drawing.Point(15, 150)
        Me.CB_Stock_Item.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Stock_Item.Name = "CB_Stock_Item"
        Me.CB_Stock_Item.Size = New System.Drawing.Size(170, 33)
        Me.CB_Stock_Item.TabIndex = 2009
        Me.CB_Stock_Item.Text = "Stock Items"
        Me.CB_Stock_Item.UseVisualStyleBackColor = False
        '
        'P_Discount
        '
        Me.P_Discount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_Discount.Controls.Add(Me.Label28)
        Me.P_Discount.Controls.Add(Me.T_New_Price)
        Me.P_Discount.Controls.Add(Me.Label26)
        Me.P_Discount.Controls.Add(Me.T_Item_Discount)
        Me.P_Discount.Controls.Add(Me.B_Set_Price)
        Me.P_Discount.Controls.Add(Me.B_Delete_Item)
        Me.P_Discount.Location = New System.Drawing.Point(988, 667)
        Me.P_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Discount.Name = "P_Discount"
        Me.P_Discount.Size = New System.Drawing.Size(172, 229)
        Me.P_Discount.TabIndex = 2011
        Me.P_Discount.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(29, 55)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(86, 20)
        Me.Label28.TabIndex = 1916
        Me.Label28.Text = "New Price"
        '
        'T_New_Price
        '
        Me.T_New_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_New_Price.ForeColor = System.Drawing.Color.Black
        Me.T_New_Price.Location = New System.Drawing.Point(17, 80)
        Me.T_New_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_New_Price.Name = "T_New_Price"
        Me.T_New_Price.Size = New System.Drawing.Size(128, 26)
        Me.T_New_Price.TabIndex = 1915
        Me.T_New_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(19, 2)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(113, 20)
        Me.Label26.TabIndex = 1914
        Me.Label26.Text = "Item Discount"
        '
        'T_Item_Discount
        '
        Me.T_Item_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Item_Discount.ForeColor = System.Drawing.Color.Black
        Me.T_Item_Discount.Location = New System.Drawing.Point(16, 26)
        Me.T_Item_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Item_Discount.Name = "T_Item_Discount"
        Me.T_Item_Discount.Size = New System.Drawing.Size(128, 26)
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
        Me.B_Set_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Set_Price.ForeColor = System.Drawing.Color.White
        Me.B_Set_Price.Location = New System.Drawing.Point(3, 114)
        Me.B_Set_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Set_Price.Name = "B_Set_Price"
        Me.B_Set_Price.Size = New System.Drawing.Size(149, 50)
        Me.B_Set_Price.TabIndex = 304
        Me.B_Set_Price.Text = "Set Discount"
        Me.B_Set_Price.UseVisualStyleBackColor = True
        '
        'B_Delete_Item
        '
        Me.B_Delete_Item.BackColor = System.Drawing.Color.Gray
        Me.B_Delete_Item.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Delete_Item.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Delete_Item.FlatAppearance.BorderSize = 0
        Me.B_Delete_Item.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Delete_Item.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Delete_Item.ForeColor = System.Drawing.Color.White
        Me.B_Delete_Item.Location = New System.Drawing.Point(4, 170)
        Me.B_Delete_Item.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Delete_Item.Name = "B_Delete_Item"
        Me.B_Delete_Item.Size = New System.Drawing.Size(149, 50)
        Me.B_Delete_Item.TabIndex = 303
        Me.B_Delete_Item.Text = "Delete"
        Me.B_Delete_Item.UseVisualStyleBackColor = True
        '
        'T_Equivalent_Total
        '
        Me.T_Equivalent_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Equivalent_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Equivalent_Total.ForeColor = System.Drawing.Color.Green
        Me.T_Equivalent_Total.Location = New System.Drawing.Point(1395, 668)
        Me.T_Equivalent_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Equivalent_Total.Name = "T_Equivalent_Total"
        Me.T_Equivalent_Total.Size = New System.Drawing.Size(196, 23)
        Me.T_Equivalent_Total.TabIndex = 2020
        '
        'L_Equivalent
        '
        Me.L_Equivalent.AutoSize = True
        Me.L_Equivalent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Equivalent.ForeColor = System.Drawing.Color.Green
        Me.L_Equivalent.Location = New System.Drawing.Point(1279, 666)
        Me.L_Equivalent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Equivalent.Name = "L_Equivalent"
        Me.L_Equivalent.Size = New System.Drawing.Size(47, 25)
        Me.L_Equivalent.TabIndex = 2021
        Me.L_Equivalent.Text = "eqv"
        '
        'L_PCs
        '
        Me.L_PCs.AutoSize = True
        Me.L_PCs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_PCs.ForeColor = System.Drawing.Color.Green
        Me.L_PCs.Location = New System.Drawing.Point(1273, 587)
        Me.L_PCs.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_PCs.Name = "L_PCs"
        Me.L_PCs.Size = New System.Drawing.Size(72, 25)
        Me.L_PCs.TabIndex = 2019
        Me.L_PCs.Text = "#PCs:"
        '
        'L_Balance
        '
        Me.L_Balance.AutoSize = True
        Me.L_Balance.BackColor = System.Drawing.Color.White
        Me.L_Balance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Balance.ForeColor = System.Drawing.Color.Gray
        Me.L_Balance.Location = New System.Drawing.Point(16, 110)
        Me.L_Balance.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Balance.Name = "L_Balance"
        Me.L_Balance.Size = New System.Drawing.Size(83, 20)
        Me.L_Balance.TabIndex = 2018
        Me.L_Balance.Text = "Balance:"
        '
        'CB_Send_Email
        '
        Me.CB_Send_Email.AutoSize = True
        Me.CB_Send_Email.BackColor = System.Drawing.Color.Gray
        Me.CB_Send_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Send_Email.ForeColor = System.Drawing.Color.White
        Me.CB_Send_Email.Location = New System.Drawing.Point(1201, 725)
        Me.CB_Send_Email.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Send_Email.Name = "CB_Send_Email"
        Me.CB_Send_Email.Size = New System.Drawing.Size(144, 29)
        Me.CB_Send_Email.TabIndex = 2017
        Me.CB_Send_Email.Text = "Send Email"
        Me.CB_Send_Email.UseVisualStyleBackColor = False
        '
        'CB_Send_SMS
        '
        Me.CB_Send_SMS.AutoSize = True
        Me.CB_Send_SMS.BackColor = System.Drawing.Color.Gray
        Me.CB_Send_SMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Send_SMS.ForeColor = System.Drawing.Color.White
        Me.CB_Send_SMS.Location = New System.Drawing.Point(1201, 695)
        Me.CB_Send_SMS.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Send_SMS.Name = "CB_Send_SMS"
        Me.CB_Send_SMS.Size = New System.Drawing.Size(139, 29)
        Me.CB_Send_SMS.TabIndex = 2016
        Me.CB_Send_SMS.Text = "Send SMS"
        Me.CB_Send_SMS.UseVisualStyleBackColor = False
        '
        'P_Therapist_Room
        '
        Me.P_Therapist_Room.Controls.Add(Me.CB_Therapist)
        Me.P_Therapist_Room.Controls.Add(Me.L_Room)
        Me.P_Therapist_Room.Controls.Add(Me.L_Therapist)
        Me.P_Therapist_Room.Controls.Add(Me.CB_Room)
        Me.P_Therapist_Room.Location = New System.Drawing.Point(1145, 198)
        Me.P_Therapist_Room.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Therapist_Room.Name = "P_Therapist_Room"
        Me.P_Therapist_Room.Size = New System.Drawing.Size(335, 70)
        Me.P_Therapist_Room.TabIndex = 2015
        '
        'CB_Therapist
        '
        Me.CB_Therapist.BackColor = System.Drawing.Color.White
        Me.CB_Therapist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Therapist.ForeColor = System.Drawing.Color.White
        Me.CB_Therapist.FormattingEnabled = True
        Me.CB_Therapist.Location = New System.Drawing.Point(104, 37)
        Me.CB_Therapist.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Therapist.Name = "CB_Therapist"
        Me.CB_Therapist.Size = New System.Drawing.Size(208, 28)
        Me.CB_Therapist.TabIndex = 1962
        '
        'L_Room
        '
        Me.L_Room.AutoSize = True
        Me.L_Room.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Room.ForeColor = System.Drawing.Color.Black
        Me.L_Room.Location = New System.Drawing.Point(8, 6)
        Me.L_Room.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Room.Name = "L_Room"
        Me.L_Room.Size = New System.Drawing.Size(57, 20)
        Me.L_Room.TabIndex = 1880
        Me.L_Room.Text = "Room"
        '
        'L_Therapist
        '
        Me.L_Therapist.AutoSize = True
        Me.L_Therapist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Therapist.ForeColor = System.Drawing.Color.Black
        Me.L_Therapist.Location = New System.Drawing.Point(4, 39)
        Me.L_Therapist.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Therapist.Name = "L_Therapist"
        Me.L_Therapist.Size = New System.Drawing.Size(88, 20)
        Me.L_Therapist.TabIndex = 1963
        Me.L_Therapist.Text = "Therapist"
        '
        'CB_Room
        '
        Me.CB_Room.BackColor = System.Drawing.Color.White
        Me.CB_Room.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Room.ForeColor = System.Drawing.Color.White
        Me.CB_Room.FormattingEnabled = True
        Me.CB_Room.Location = New System.Drawing.Point(101, 4)
        Me.CB_Room.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Room.Name = "CB_Room"
        Me.CB_Room.Size = New System.Drawing.Size(208, 28)
        Me.CB_Room.TabIndex = 1879
        '
        'B_Close_Order
        '
        Me.B_Close_Order.BackColor = System.Drawing.Color.Gray
        Me.B_Close_Order.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Close_Order.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Close_Order.FlatAppearance.BorderSize = 0
        Me.B_Close_Order.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Close_Order.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Close_Order.ForeColor = System.Drawing.Color.White
        Me.B_Close_Order.Location = New System.Drawing.Point(1201, 759)
        Me.B_Close_Order.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Close_Order.Name = "B_Close_Order"
        Me.B_Close_Order.Size = New System.Drawing.Size(149, 50)
        Me.B_Close_Order.TabIndex = 2005
        Me.B_Close_Order.Text = "Save Order"
        Me.B_Close_Order.UseVisualStyleBackColor = True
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
        Me.BP_Load_Supplier.Location = New System.Drawing.Point(279, 41)
        Me.BP_Load_Supplier.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Load_Supplier.Name = "BP_Load_Supplier"
        Me.BP_Load_Supplier.Size = New System.Drawing.Size(49, 41)
        Me.BP_Load_Supplier.TabIndex = 2012
        Me.BP_Load_Supplier.UseVisualStyleBackColor = False
        '
        'B_Add_Voucher
        '
        Me.B_Add_Voucher.BackColor = System.Drawing.Color.Gray
        Me.B_Add_Voucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add_Voucher.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Add_Voucher.FlatAppearance.BorderSize = 0
        Me.B_Add_Voucher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add_Voucher.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add_Voucher.ForeColor = System.Drawing.Color.White
        Me.B_Add_Voucher.Location = New System.Drawing.Point(219, 137)
        Me.B_Add_Voucher.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add_Voucher.Name = "B_Add_Voucher"
        Me.B_Add_Voucher.Size = New System.Drawing.Size(109, 63)
        Me.B_Add_Voucher.TabIndex = 2023
        Me.B_Add_Voucher.Text = "Add  Gift Voucher"
        Me.B_Add_Voucher.UseVisualStyleBackColor = True
        '
        'CB_Set_Price
        '
        Me.CB_Set_Price.AutoSize = True
        Me.CB_Set_Price.BackColor = System.Drawing.Color.Gray
        Me.CB_Set_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Set_Price.ForeColor = System.Drawing.Color.White
        Me.CB_Set_Price.Location = New System.Drawing.Point(20, 582)
        Me.CB_Set_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Set_Price.Name = "CB_Set_Price"
        Me.CB_Set_Price.Size = New System.Drawing.Size(122, 29)
        Me.CB_Set_Price.TabIndex = 2006
        Me.CB_Set_Price.Text = "Set Price"
        Me.CB_Set_Price.UseVisualStyleBackColor = False
        '
        'B_Submit_Order
        '
        Me.B_Submit_Order.BackColor = System.Drawing.Color.Gray
        Me.B_Submit_Order.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Submit_Order.FlatAppearance.BorderSize = 4
        Me.B_Submit_Order.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Submit_Order.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Submit_Order.ForeColor = System.Drawing.Color.White
        Me.B_Submit_Order.Location = New System.Drawing.Point(23, 613)
        Me.B_Submit_Order.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Submit_Order.Name = "B_Submit_Order"
        Me.B_Submit_Order.Size = New System.Drawing.Size(136, 33)
        Me.B_Submit_Order.TabIndex = 2000
        Me.B_Submit_Order.Text = "Submit Order"
        Me.B_Submit_Order.UseVisualStyleBackColor = False
        Me.B_Submit_Order.Visible = False
        '
        'DG_Details
        '
        Me.DG_Details.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Details.BackgroundColor = System.Drawing.Color.White
        Me.DG_Details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Details.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Details.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_Details.Location = New System.Drawing.Point(289, 665)
        Me.DG_Details.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Details.Name = "DG_Details"
        Me.DG_Details.RowHeadersVisible = False
        Me.DG_Details.RowHeadersWidth = 51
        Me.DG_Details.RowTemplate.Height = 40
        Me.DG_Details.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Details.Size = New System.Drawing.Size(691, 238)
        Me.DG_Details.TabIndex = 1998
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.HeaderText = "Select"
        Me.DataGridViewButtonColumn1.MinimumWidth = 6
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Text = "Select"
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn1.Width = 53
        '
        'L_Order_Number
        '
        Me.L_Order_Number.AutoSize = True
        Me.L_Order_Number.BackColor = System.Drawing.Color.White
        Me.L_Order_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Order_Number.ForeColor = System.Drawing.Color.Gray
        Me.L_Order_Number.Location = New System.Drawing.Point(23, 43)
        Me.L_Order_Number.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Order_Number.Name = "L_Order_Number"
        Me.L_Order_Number.Size = New System.Drawing.Size(95, 29)
        Me.L_Order_Number.TabIndex = 1997
        Me.L_Order_Number.Text = "Order#"
        '
        'T_Client_Name
        '
        Me.T_Client_Name.BackColor = System.Drawing.Color.White
        Me.T_Client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Client_Name.Location = New System.Drawing.Point(15, 78)
        Me.T_Client_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Client_Name.Name = "T_Client_Name"
        Me.T_Client_Name.Size = New System.Drawing.Size(265, 26)
        Me.T_Client_Name.TabIndex = 1996
        Me.T_Client_Name.Text = "Select Client"
        Me.T_Client_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P_Customized
        '
        Me.P_Customized.Controls.Add(Me.CB_Customized_Description)
        Me.P_Customized.Controls.Add(Me.B_Add)
        Me.P_Customized.Controls.Add(Me.Label3)
        Me.P_Customized.Controls.Add(Me.Label5)
        Me.P_Customized.Controls.Add(Me.T_Customized_Price)
        Me.P_Customized.Location = New System.Drawing.Point(164, 582)
        Me.P_Customized.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Customized.Name = "P_Customized"
        Me.P_Customized.Size = New System.Drawing.Size(507, 74)
        Me.P_Customized.TabIndex = 2007
        Me.P_Customized.Visible = False
        '
        'CB_Customized_Description
        '
        Me.CB_Customized_Description.BackColor = System.Drawing.Color.White
        Me.CB_Customized_Description.ForeColor = System.Drawing.Color.Black
        Me.CB_Customized_Description.FormattingEnabled = True
        Me.CB_Customized_Description.Location = New System.Drawing.Point(13, 28)
        Me.CB_Customized_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Customized_Description.Name = "CB_Customized_Description"
        Me.CB_Customized_Description.Size = New System.Drawing.Size(247, 24)
        Me.CB_Customized_Description.TabIndex = 1921
        '
        'B_Add
        '
        Me.B_Add.BackColor = System.Drawing.Color.Gray
        Me.B_Add.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Add.FlatAppearance.BorderSize = 4
        Me.B_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.B_Add.ForeColor = System.Drawing.Color.White
        Me.B_Add.Location = New System.Drawing.Point(409, 15)
        Me.B_Add.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(72, 49)
        Me.B_Add.TabIndex = 1917
        Me.B_Add.Text = "Add"
        Me.B_Add.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(9, 2)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 20)
        Me.Label3.TabIndex = 1920
        Me.Label3.Text = "Description"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(275, 4)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 20)
        Me.Label5.TabIndex = 1918
        Me.Label5.Text = "Price"
        '
        'T_Customized_Price
        '
        Me.T_Customized_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Customized_Price.ForeColor = System.Drawing.Color.Black
        Me.T_Customized_Price.Location = New System.Drawing.Point(269, 27)
        Me.T_Customized_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Customized_Price.Name = "T_Customized_Price"
        Me.T_Customized_Price.Size = New System.Drawing.Size(128, 26)
        Me.T_Customized_Price.TabIndex = 1917
        Me.T_Customized_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(705, 910)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(52, 32)
        Me.DG_Temp.TabIndex = 2004
        Me.DG_Temp.Visible = False
        '
        'DG_Submit_Order
        '
        Me.DG_Submit_Order.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Submit_Order.BackgroundColor = System.Drawing.Color.White
        Me.DG_Submit_Order.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Submit_Order.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn2})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Submit_Order.DefaultCellStyle = DataGridViewCellStyle3
        Me.DG_Submit_Order.Location = New System.Drawing.Point(20, 663)
        Me.DG_Submit_Order.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Submit_Order.Name = "DG_Submit_Order"
        Me.DG_Submit_Order.RowHeadersVisible = False
        Me.DG_Submit_Order.RowHeadersWidth = 51
        Me.DG_Submit_Order.RowTemplate.Height = 40
        Me.DG_Submit_Order.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Submit_Order.Size = New System.Drawing.Size(260, 238)
        Me.DG_Submit_Order.TabIndex = 2003
        Me.DG_Submit_Order.Visible = False
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.HeaderText = ""
        Me.DataGridViewButtonColumn2.MinimumWidth = 6
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.Text = "Delete Item"
        Me.DataGridViewButtonColumn2.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn2.Width = 24
        '
        'T_Total
        '
        Me.T_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total.ForeColor = System.Drawing.Color.Green
        Me.T_Total.Location = New System.Drawing.Point(1395, 623)
        Me.T_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(196, 23)
        Me.T_Total.TabIndex = 2001
        '
        'L_Main_Curr
        '
        Me.L_Main_Curr.AutoSize = True
        Me.L_Main_Curr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Main_Curr.ForeColor = System.Drawing.Color.Green
        Me.L_Main_Curr.Location = New System.Drawing.Point(1279, 622)
        Me.L_Main_Curr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Main_Curr.Name = "L_Main_Curr"
        Me.L_Main_Curr.Size = New System.Drawing.Size(61, 25)
        Me.L_Main_Curr.TabIndex = 2002
        Me.L_Main_Curr.Text = "Total"
        '
        'BP_CLOSE
        '
        Me.BP_CLOSE.BackgroundImage = CType(resources.GetObject("BP_CLOSE.BackgroundImage"), System.Drawing.Image)
        Me.BP_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BP_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.BP_CLOSE.FlatAppearance.BorderSize = 0
        Me.BP_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_CLOSE.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_CLOSE.ForeColor = System.Drawing.Color.White
        Me.BP_CLOSE.Location = New System.Drawing.Point(1216, 817)
        Me.BP_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_CLOSE.Name = "BP_CLOSE"
        Me.BP_CLOSE.Size = New System.Drawing.Size(79, 87)
        Me.BP_CLOSE.TabIndex = 1999
        Me.BP_CLOSE.UseVisualStyleBackColor = True
        '
        'T_Item_Qty
        '
        Me.T_Item_Qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Item_Qty.ForeColor = System.Drawing.Color.Black
        Me.T_Item_Qty.Location = New System.Drawing.Point(15, 222)
        Me.T_Item_Qty.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Item_Qty.Name = "T_Item_Qty"
        Me.T_Item_Qty.Size = New System.Drawing.Size(77, 34)
        Me.T_Item_Qty.TabIndex = 1995
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(24, 188)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 29)
        Me.Label8.TabIndex = 1994
        Me.Label8.Text = "QTY"
        '
        'B_CLR
        '
        Me.B_CLR.BackColor = System.Drawing.Color.Gray
        Me.B_CLR.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_CLR.FlatAppearance.BorderSize = 4
        Me.B_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLR.ForeColor = System.Drawing.Color.White
        Me.B_CLR.Location = New System.Drawing.Point(1023, 209)
        Me.B_CLR.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLR.Name = "B_CLR"
        Me.B_CLR.Size = New System.Drawing.Size(97, 48)
        Me.B_CLR.TabIndex = 1993
        Me.B_CLR.Text = "CLR"
        Me.B_CLR.UseVisualStyleBackColor = False
        '
        'B_0
        '
        Me.B_0.BackColor = System.Drawing.Color.Gray
        Me.B_0.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_0.FlatAppearance.BorderSize = 4
        Me.B_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_0.ForeColor = System.Drawing.Color.White
        Me.B_0.Location = New System.Drawing.Point(936, 209)
        Me.B_0.Margin = New System.Windows.Forms.Padding(4)
        Me.B_0.Name = "B_0"
        Me.B_0.Size = New System.Drawing.Size(72, 48)
        Me.B_0.TabIndex = 1992
        Me.B_0.Text = "0"
        Me.B_0.UseVisualStyleBackColor = False
        '
        'B_9
        '
        Me.B_9.BackColor = System.Drawing.Color.Gray
        Me.B_9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_9.FlatAppearance.BorderSize = 4
        Me.B_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_9.ForeColor = System.Drawing.Color.White
        Me.B_9.Location = New System.Drawing.Point(849, 209)
        Me.B_9.Margin = New System.Windows.Forms.Padding(4)
        Me.B_9.Name = "B_9"
        Me.B_9.Size = New System.Drawing.Size(72, 48)
        Me.B_9.TabIndex = 1991
        Me.B_9.Text = "9"
        Me.B_9.UseVisualStyleBackColor = False
        '
        'B_8
        '
        Me.B_8.BackColor = System.Drawing.Color.Gray
        Me.B_8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_8.FlatAppearance.BorderSize = 4
        Me.B_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_8.ForeColor = System.Drawing.Color.White
        Me.B_8.Location = New System.Drawing.Point(756, 209)
        Me.B_8.Margin = New System.Windows.Forms.Padding(4)
        Me.B_8.Name = "B_8"
        Me.B_8.Size = New System.Drawing.Size(72, 48)
        Me.B_8.TabIndex = 1990
        Me.B_8.Text = "8"
        Me.B_8.UseVisualStyleBackColor = False
        '
        'B_7
        '
        Me.B_7.BackColor = System.Drawing.Color.Gray
        Me.B_7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_7.FlatAppearance.BorderSize = 4
        Me.B_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_7.ForeColor = System.Drawing.Color.White
        Me.B_7.Location = New System.Drawing.Point(665, 209)
        Me.B_7.Margin = New System.Windows.Forms.Padding(4)
        Me.B_7.Name = "B_7"
        Me.B_7.Size = New System.Drawing.Size(72, 48)
        Me.B_7.TabIndex = 1989
        Me.B_7.Text = "7"
        Me.B_7.UseVisualStyleBackColor = False
        '
        'B_6
        '
        Me.B_6.BackColor = System.Drawing.Color.Gray
        Me.B_6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_6.FlatAppearance.BorderSize = 4
        Me.B_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_6.ForeColor = System.Drawing.Color.White
        Me.B_6.Location = New System.Drawing.Point(572, 209)
        Me.B_6.Margin = New System.Windows.Forms.Padding(4)
        Me.B_6.Name = "B_6"
        Me.B_6.Size = New System.Drawing.Size(72, 48)
        Me.B_6.TabIndex = 1988
        Me.B_6.Text = "6"
        Me.B_6.UseVisualStyleBackColor = False
        '
        'B_5
        '
        Me.B_5.BackColor = System.Drawing.Color.Gray
        Me.B_5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_5.FlatAppearance.BorderSize = 4
        Me.B_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_5.ForeColor = System.Drawing.Color.White
        Me.B_5.Location = New System.Drawing.Point(481, 209)
        Me.B_5.Margin = New System.Windows.Forms.Padding(4)
        Me.B_5.Name = "B_5"
        Me.B_5.Size = New System.Drawing.Size(72, 48)
        Me.B_5.TabIndex = 1987
        Me.B_5.Text = "5"
        Me.B_5.UseVisualStyleBackColor = False
        '
        'B_4
        '
        Me.B_4.BackColor = System.Drawing.Color.Gray
        Me.B_4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_4.FlatAppearance.BorderSize = 4
        Me.B_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_4.ForeColor = System.Drawing.Color.White
        Me.B_4.Location = New System.Drawing.Point(388, 209)
        Me.B_4.Margin = New System.Windows.Forms.Padding(4)
        Me.B_4.Name = "B_4"
        Me.B_4.Size = New System.Drawing.Size(72, 48)
        Me.B_4.TabIndex = 1986
        Me.B_4.Text = "4"
        Me.B_4.UseVisualStyleBackColor = False
        '
        'B_3
        '
        Me.B_3.BackColor = System.Drawing.Color.Gray
        Me.B_3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_3.FlatAppearance.BorderSize = 4
        Me.B_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_3.ForeColor = System.Drawing.Color.White
        Me.B_3.Location = New System.Drawing.Point(297, 209)
        Me.B_3.Margin = New System.Windows.Forms.Padding(4)
        Me.B_3.Name = "B_3"
        Me.B_3.Size = New System.Drawing.Size(72, 48)
        Me.B_3.TabIndex = 1985
        Me.B_3.Text = "3"
        Me.B_3.UseVisualStyleBackColor = False
        '
        'B_2
        '
        Me.B_2.BackColor = System.Drawing.Color.Gray
        Me.B_2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_2.FlatAppearance.BorderSize = 4
        Me.B_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_2.ForeColor = System.Drawing.Color.White
        Me.B_2.Location = New System.Drawing.Point(204, 209)
        Me.B_2.Margin = New System.Windows.Forms.Padding(4)
        Me.B_2.Name = "B_2"
        Me.B_2.Size = New System.Drawing.Size(72, 48)
        Me.B_2.TabIndex = 1984
        Me.B_2.Text = "2"
        Me.B_2.UseVisualStyleBackColor = False
        '
        'B_1
        '
        Me.B_1.BackColor = System.Drawing.Color.Gray
        Me.B_1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_1.FlatAppearance.BorderSize = 4
        Me.B_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_1.ForeColor = System.Drawing.Color.White
        Me.B_1.Location = New System.Drawing.Point(113, 209)
        Me.B_1.Margin = New System.Windows.Forms.Padding(4)
        Me.B_1.Name = "B_1"
        Me.B_1.Size = New System.Drawing.Size(72, 48)
        Me.B_1.TabIndex = 1983
        Me.B_1.Text = "1"
        Me.B_1.UseVisualStyleBackColor = False
        '
        'DG_Menu
        '
        Me.DG_Menu.BackgroundColor = System.Drawing.Color.White
        Me.DG_Menu.ColumnHeadersHeight = 29
        Me.DG_Menu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DG_Menu.ColumnHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(144, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Menu.DefaultCellStyle = DataGridViewCellStyle4
        Me.DG_Menu.Location = New System.Drawing.Point(15, 270)
        Me.DG_Menu.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Menu.Name = "DG_Menu"
        Me.DG_Menu.RowHeadersVisible = False
        Me.DG_Menu.RowHeadersWidth = 51
        Me.DG_Menu.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DG_Menu.RowTemplate.Height = 45
        Me.DG_Menu.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DG_Menu.Size = New System.Drawing.Size(1471, 300)
        Me.DG_Menu.TabIndex = 1982
        '
        'DG_FAST_HEADER
        '
        Me.DG_FAST_HEADER.BackgroundColor = System.Drawing.Color.White
        Me.DG_FAST_HEADER.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_FAST_HEADER.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_FAST_HEADER.ColumnHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(144, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_FAST_HEADER.DefaultCellStyle = DataGridViewCellStyle5
        Me.DG_FAST_HEADER.Location = New System.Drawing.Point(352, 50)
        Me.DG_FAST_HEADER.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_FAST_HEADER.Name = "DG_FAST_HEADER"
        Me.DG_FAST_HEADER.RowHeadersVisible = False
        Me.DG_FAST_HEADER.RowHeadersWidth = 51
        Me.DG_FAST_HEADER.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DG_FAST_HEADER.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DG_FAST_HEADER.Size = New System.Drawing.Size(1128, 139)
        Me.DG_FAST_HEADER.TabIndex = 1981
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(555, 7)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(304, 29)
        Me.Label2.TabIndex = 2024
        Me.Label2.Text = "CONSIGNMENT ORDER"
        '
        'Frm_Operations_Consignment_Order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1635, 922)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.L_Before_Discount)
        Me.Controls.Add(Me.P_Stock_Filter)
        Me.Controls.Add(Me.P_Stock_Grid)
        Me.Controls.Add(Me.CB_Stock_Item)
        Me.Controls.Add(Me.P_Discount)
        Me.Controls.Add(Me.T_Equivalent_Total)
        Me.Controls.Add(Me.L_Equivalent)
        Me.Controls.Add(Me.L_PCs)
        Me.Controls.Add(Me.L_Balance)
        Me.Controls.Add(Me.CB_Send_Email)
        Me.Controls.Add(Me.CB_Send_SMS)
        Me.Controls.Add(Me.P_Therapist_Room)
        Me.Controls.Add(Me.B_Close_Order)
        Me.Controls.Add(Me.BP_Load_Supplier)
        Me.Controls.Add(Me.B_Add_Voucher)
        Me.Controls.Add(Me.CB_Set_Price)
        Me.Controls.Add(Me.B_Submit_Order)
        Me.Controls.Add(Me.DG_Details)
        Me.Controls.Add(Me.L_Order_Number)
        Me.Controls.Add(Me.T_Client_Name)
        Me.Controls.Add(Me.P_Customized)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.DG_Submit_Order)
        Me.Controls.Add(Me.T_Total)
        Me.Controls.Add(Me.L_Main_Curr)
        Me.Controls.Add(Me.BP_CLOSE)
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
        Me.Controls.Add(Me.DG_FAST_HEADER)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "Frm_Operations_Consignment_Order"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations Consignment Order"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.P_Stock_Filter.ResumeLayout(False)
        Me.P_Stock_Filter.PerformLayout()
        Me.P_Stock_Grid.ResumeLayout(False)
        CType(Me.DG_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Discount.ResumeLayout(False)
        Me.P_Discount.PerformLayout()
        Me.P_Therapist_Room.ResumeLayout(False)
        Me.P_Therapist_Room.PerformLayout()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Customized.ResumeLayout(False)
        Me.P_Customized.PerformLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Submit_Order, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Menu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_FAST_HEADER, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

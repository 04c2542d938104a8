<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Inventory_Validation_New
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Inventory_Validation_New))
        Me.T_S_Barcode = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.T_QTY = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.B_Check = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_To = New System.Windows.Forms.DateTimePicker()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.T_Total_Qty = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Category = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Category_Filter = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.B_Browse = New System.Windows.Forms.Button()
        Me.T_Directory = New System.Windows.Forms.TextBox()
        Me.T_Barcode_Temp = New System.Windows.Forms.TextBox()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'T_S_Barcode
        '
        Me.T_S_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_S_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_S_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_S_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_S_Barcode.Location = New System.Drawing.Point(37, 31)
        Me.T_S_Barcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_S_Barcode.Name = "T_S_Barcode"
        Me.T_S_Barcode.Size = New System.Drawing.Size(317, 26)
        Me.T_S_Barcode.TabIndex = 1935
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(32, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(97, 20)
        Me.Label23.TabIndex = 1936
        Me.Label23.Text = "BARCODE"
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(692, 181)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(51, 32)
        Me.DG_Temp.TabIndex = 1939
        Me.DG_Temp.Visible = False
        '
        'T_QTY
        '
        Me.T_QTY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_QTY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_QTY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_QTY.ForeColor = System.Drawing.Color.Black
        Me.T_QTY.Location = New System.Drawing.Point(37, 101)
        Me.T_QTY.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_QTY.Name = "T_QTY"
        Me.T_QTY.Size = New System.Drawing.Size(318, 26)
        Me.T_QTY.TabIndex = 1940
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(32, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 20)
        Me.Label1.TabIndex = 1941
        Me.Label1.Text = "QTY"
        '
        'B_Check
        '
        Me.B_Check.BackColor = System.Drawing.Color.Gray
        Me.B_Check.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Check.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Check.FlatAppearance.BorderSize = 0
        Me.B_Check.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Check.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Check.ForeColor = System.Drawing.Color.White
        Me.B_Check.Location = New System.Drawing.Point(383, 139)
        Me.B_Check.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Check.Name = "B_Check"
        Me.B_Check.Size = New System.Drawing.Size(261, 68)
        Me.B_Check.TabIndex = 2012
        Me.B_Check.Text = "CHECK"
        Me.B_Check.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1458, 862)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(161, 71)
        Me.Button1.TabIndex = 2013
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG.Location = New System.Drawing.Point(26, 368)
        Me.DG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.RowTemplate.Height = 45
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1608, 486)
        Me.DG.TabIndex = 2014
        '
        'Column1
        '
        Me.Column1.HeaderText = "RETURN"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "RETURN"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 72
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(982, 246)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(186, 58)
        Me.B_Search.TabIndex = 2019
        Me.B_Search.Text = "SEARCH"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(201, 246)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 20)
        Me.Label2.TabIndex = 2018
        Me.Label2.Text = "TO DATE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(22, 246)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(111, 20)
        Me.Label15.TabIndex = 2017
        Me.Label15.Text = "FROM DATE"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_To
        '
        Me.DTP_To.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_To.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_To.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_To.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_To.Location = New System.Drawing.Point(206, 271)
        Me.DTP_To.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_To.Name = "DTP_To"
        Me.DTP_To.Size = New System.Drawing.Size(149, 26)
        Me.DTP_To.TabIndex = 2016
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(26, 271)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(149, 26)
        Me.DTP_From.TabIndex = 2015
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
        Me.Button2.Location = New System.Drawing.Point(1206, 246)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(186, 58)
        Me.Button2.TabIndex = 2020
        Me.Button2.Text = "VIEW DETAILS"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'T_Total_Qty
        '
        Me.T_Total_Qty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Qty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Qty.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Qty.Location = New System.Drawing.Point(1450, 271)
        Me.T_Total_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Total_Qty.Name = "T_Total_Qty"
        Me.T_Total_Qty.Size = New System.Drawing.Size(100, 26)
        Me.T_Total_Qty.TabIndex = 2021
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(1446, 246)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 20)
        Me.Label3.TabIndex = 2022
        Me.Label3.Text = "TOTAL QTY"
        '
        'T_Category
        '
        Me.T_Category.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Category.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Category.ForeColor = System.Drawing.Color.Black
        Me.T_Category.Location = New System.Drawing.Point(37, 181)
        Me.T_Category.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Category.Name = "T_Category"
        Me.T_Category.Size = New System.Drawing.Size(318, 26)
        Me.T_Category.TabIndex = 2023
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(32, 157)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 20)
        Me.Label4.TabIndex = 2024
        Me.Label4.Text = "CATEGORY"
        '
        'T_Category_Filter
        '
        Me.T_Category_Filter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Category_Filter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Category_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.T_Category_Filter.ForeColor = System.Drawing.Color.Black
        Me.T_Category_Filter.Location = New System.Drawing.Point(383, 271)
        Me.T_Category_Filter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Category_Filter.Name = "T_Category_Filter"
        Me.T_Category_Filter.Size = New System.Drawing.Size(279, 26)
        Me.T_Category_Filter.TabIndex = 2025
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(386, 246)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(171, 20)
        Me.Label5.TabIndex = 2026
        Me.Label5.Text = "CATEGORY FILTER"
        '
        'T_Barcode
        '
        Me.T_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(705, 271)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(228, 26)
        Me.T_Barcode.TabIndex = 2027
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(711, 246)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 20)
        Me.Label6.TabIndex = 2028
        Me.Label6.Text = "BARCODE"
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(386, 6)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(124, 20)
        Me.L_Warehouse.TabIndex = 18690
        Me.L_Warehouse.Text = "WAREHOUSE"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(383, 31)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(260, 28)
        Me.CB_Warehouse.TabIndex = 18691
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(1206, 7)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(186, 50)
        Me.Button3.TabIndex = 18694
        Me.Button3.Text = "IMPORT"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'B_Browse
        '
        Me.B_Browse.BackColor = System.Drawing.Color.Gray
        Me.B_Browse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Browse.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Browse.FlatAppearance.BorderSize = 0
        Me.B_Browse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Browse.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.B_Browse.ForeColor = System.Drawing.Color.White
        Me.B_Browse.Location = New System.Drawing.Point(760, 7)
        Me.B_Browse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Browse.Name = "B_Browse"
        Me.B_Browse.Size = New System.Drawing.Size(408, 50)
        Me.B_Browse.TabIndex = 18693
        Me.B_Browse.Text = "BROWSE DATA COLLECTOR TXT FILE"
        Me.B_Browse.UseVisualStyleBackColor = False
        '
        'T_Directory
        '
        Me.T_Directory.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Directory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Directory.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.T_Directory.Location = New System.Drawing.Point(760, 69)
        Me.T_Directory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Directory.Name = "T_Directory"
        Me.T_Directory.Size = New System.Drawing.Size(408, 28)
        Me.T_Directory.TabIndex = 18692
        '
        'T_Barcode_Temp
        '
        Me.T_Barcode_Temp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode_Temp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Barcode_Temp.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode_Temp.Location = New System.Drawing.Point(382, 101)
        Me.T_Barcode_Temp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Barcode_Temp.Name = "T_Barcode_Temp"
        Me.T_Barcode_Temp.Size = New System.Drawing.Size(261, 26)
        Me.T_Barcode_Temp.TabIndex = 18695
        Me.T_Barcode_Temp.Visible = False
        '
        'Frm_Inventory_Validation_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1784, 750)
        Me.Controls.Add(Me.T_Barcode_Temp)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.B_Browse)
        Me.Controls.Add(Me.T_Directory)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Category_Filter)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Category)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Total_Qty)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_To)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.B_Check)
        Me.Controls.Add(Me.T_QTY)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.T_S_Barcode)
        Me.Controls.Add(Me.Label23)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Frm_Inventory_Validation_New"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Validation New"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents T_S_Barcode As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents T_QTY As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents B_Check As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents DG As DataGridView
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents B_Search As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_To As DateTimePicker
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Button2 As Button
    Friend WithEvents T_Total_Qty As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Category As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Category_Filter As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents T_Barcode As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse As ComboBox
    Friend WithEvents Button3 As Button
    Friend WithEvents B_Browse As Button
    Friend WithEvents T_Directory As TextBox
    Friend WithEvents T_Barcode_Temp As TextBox
End Class

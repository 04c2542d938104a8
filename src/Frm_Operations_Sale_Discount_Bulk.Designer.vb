<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Sale_Discount_Bulk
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Sale_Discount_Bulk))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CB_ALL_DATES = New System.Windows.Forms.CheckBox()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.T_S_ID_S = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RB_QTY_Less_1 = New System.Windows.Forms.RadioButton()
        Me.T_NUM = New System.Windows.Forms.TextBox()
        Me.RB_Qty_All = New System.Windows.Forms.RadioButton()
        Me.RB_QTY_Greater_Zero = New System.Windows.Forms.RadioButton()
        Me.L_Warehouse_S = New System.Windows.Forms.Label()
        Me.CB_Warehouse_S = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CB_Brand_S = New System.Windows.Forms.ComboBox()
        Me.T_Description_S = New System.Windows.Forms.TextBox()
        Me.CB_Supplier_S = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_Category_S = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.T_DISCOUNT = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.B_Apply = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GroupBox1.Location = New System.Drawing.Point(5, 13)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(406, 107)
        Me.GroupBox1.TabIndex = 18783
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ITEM CREATION DATE"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(167, 33)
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
        Me.CB_ALL_DATES.ForeColor = System.Drawing.Color.White
        Me.CB_ALL_DATES.Location = New System.Drawing.Point(10, 42)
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
        Me.DTP_From.Location = New System.Drawing.Point(245, 30)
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
        Me.Label40.Location = New System.Drawing.Point(183, 73)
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
        Me.DTP_TO.Location = New System.Drawing.Point(245, 66)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(143, 26)
        Me.DTP_TO.TabIndex = 252
        '
        'T_S_ID_S
        '
        Me.T_S_ID_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_S_ID_S.ForeColor = System.Drawing.Color.Black
        Me.T_S_ID_S.Location = New System.Drawing.Point(126, 58)
        Me.T_S_ID_S.Margin = New System.Windows.Forms.Padding(4)
        Me.T_S_ID_S.Name = "T_S_ID_S"
        Me.T_S_ID_S.Size = New System.Drawing.Size(41, 34)
        Me.T_S_ID_S.TabIndex = 625
        Me.T_S_ID_S.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RB_QTY_Less_1)
        Me.GroupBox2.Controls.Add(Me.T_NUM)
        Me.GroupBox2.Controls.Add(Me.RB_Qty_All)
        Me.GroupBox2.Controls.Add(Me.RB_QTY_Greater_Zero)
        Me.GroupBox2.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(883, 128)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(171, 92)
        Me.GroupBox2.TabIndex = 18786
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "QUANTITY"
        '
        'RB_QTY_Less_1
        '
        Me.RB_QTY_Less_1.AutoSize = True
        Me.RB_QTY_Less_1.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.RB_QTY_Less_1.ForeColor = System.Drawing.Color.Black
        Me.RB_QTY_Less_1.Location = New System.Drawing.Point(14, 58)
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
        Me.T_NUM.Location = New System.Drawing.Point(79, 58)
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
        Me.RB_Qty_All.Location = New System.Drawing.Point(79, 32)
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
        Me.RB_QTY_Greater_Zero.Location = New System.Drawing.Point(14, 33)
        Me.RB_QTY_Greater_Zero.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.RB_QTY_Greater_Zero.Name = "RB_QTY_Greater_Zero"
        Me.RB_QTY_Greater_Zero.Size = New System.Drawing.Size(58, 24)
        Me.RB_QTY_Greater_Zero.TabIndex = 265
        Me.RB_QTY_Greater_Zero.Text = "> 0"
        Me.RB_QTY_Greater_Zero.UseVisualStyleBackColor = True
        '
        'L_Warehouse_S
        '
        Me.L_Warehouse_S.AutoSize = True
        Me.L_Warehouse_S.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.L_Warehouse_S.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse_S.Location = New System.Drawing.Point(431, 158)
        Me.L_Warehouse_S.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse_S.Name = "L_Warehouse_S"
        Me.L_Warehouse_S.Size = New System.Drawing.Size(124, 20)
        Me.L_Warehouse_S.TabIndex = 18784
        Me.L_Warehouse_S.Text = "WAREHOUSE"
        '
        'CB_Warehouse_S
        '
        Me.CB_Warehouse_S.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse_S.BackColor = System.Drawing.Color.White
        Me.CB_Warehouse_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Warehouse_S.ForeColor = System.Drawing.Color.White
        Me.CB_Warehouse_S.FormattingEnabled = True
        Me.CB_Warehouse_S.Location = New System.Drawing.Point(435, 182)
        Me.CB_Warehouse_S.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse_S.Name = "CB_Warehouse_S"
        Me.CB_Warehouse_S.Size = New System.Drawing.Size(391, 28)
        Me.CB_Warehouse_S.TabIndex = 18785
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(22, 159)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 20)
        Me.Label22.TabIndex = 18782
        Me.Label22.Text = "BRAND"
        '
        'CB_Brand_S
        '
        Me.CB_Brand_S.BackColor = System.Drawing.Color.White
        Me.CB_Brand_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Brand_S.ForeColor = System.Drawing.Color.White
        Me.CB_Brand_S.FormattingEnabled = True
        Me.CB_Brand_S.Location = New System.Drawing.Point(15, 182)
        Me.CB_Brand_S.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Brand_S.Name = "CB_Brand_S"
        Me.CB_Brand_S.Size = New System.Drawing.Size(393, 28)
        Me.CB_Brand_S.TabIndex = 18781
        '
        'T_Description_S
        '
        Me.T_Description_S.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Description_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description_S.ForeColor = System.Drawing.Color.Black
        Me.T_Description_S.Location = New System.Drawing.Point(438, 92)
        Me.T_Description_S.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description_S.Name = "T_Description_S"
        Me.T_Description_S.Size = New System.Drawing.Size(165, 26)
        Me.T_Description_S.TabIndex = 18780
        '
        'CB_Supplier_S
        '
        Me.CB_Supplier_S.BackColor = System.Drawing.Color.White
        Me.CB_Supplier_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Supplier_S.ForeColor = System.Drawing.Color.White
        Me.CB_Supplier_S.FormattingEnabled = True
        Me.CB_Supplier_S.Location = New System.Drawing.Point(620, 92)
        Me.CB_Supplier_S.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Supplier_S.Name = "CB_Supplier_S"
        Me.CB_Supplier_S.Size = New System.Drawing.Size(434, 28)
        Me.CB_Supplier_S.TabIndex = 18778
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(622, 70)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 20)
        Me.Label16.TabIndex = 18779
        Me.Label16.Text = "SUPPLIER"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(438, 14)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 20)
        Me.Label3.TabIndex = 18776
        Me.Label3.Text = "BARCODE"
        '
        'T_Barcode
        '
        Me.T_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(438, 37)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(165, 26)
        Me.T_Barcode.TabIndex = 18777
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(438, 70)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.TabIndex = 18775
        Me.Label4.Text = "DESCRIPTION"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(616, 14)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 20)
        Me.Label2.TabIndex = 18774
        Me.Label2.Text = "CATEGORY"
        '
        'CB_Category_S
        '
        Me.CB_Category_S.BackColor = System.Drawing.Color.White
        Me.CB_Category_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Category_S.ForeColor = System.Drawing.Color.White
        Me.CB_Category_S.FormattingEnabled = True
        Me.CB_Category_S.Location = New System.Drawing.Point(620, 37)
        Me.CB_Category_S.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Category_S.Name = "CB_Category_S"
        Me.CB_Category_S.Size = New System.Drawing.Size(434, 28)
        Me.CB_Category_S.TabIndex = 18773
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
        Me.Button2.Location = New System.Drawing.Point(442, 333)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(199, 69)
        Me.Button2.TabIndex = 18788
        Me.Button2.Text = "CHECK"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'T_DISCOUNT
        '
        Me.T_DISCOUNT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_DISCOUNT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_DISCOUNT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_DISCOUNT.ForeColor = System.Drawing.Color.Black
        Me.T_DISCOUNT.Location = New System.Drawing.Point(100, 361)
        Me.T_DISCOUNT.Margin = New System.Windows.Forms.Padding(4)
        Me.T_DISCOUNT.Name = "T_DISCOUNT"
        Me.T_DISCOUNT.Size = New System.Drawing.Size(199, 26)
        Me.T_DISCOUNT.TabIndex = 18787
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(102, 333)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 20)
        Me.Label1.TabIndex = 18789
        Me.Label1.Text = "SALE DISCOUNT %"
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(100, 263)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(13, 32)
        Me.DG_Temp.TabIndex = 18790
        Me.DG_Temp.Visible = False
        '
        'B_Apply
        '
        Me.B_Apply.BackColor = System.Drawing.Color.Gray
        Me.B_Apply.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Apply.Enabled = False
        Me.B_Apply.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.B_Apply.FlatAppearance.BorderSize = 0
        Me.B_Apply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Apply.Font = New System.Drawing.Font("Gotham Bold", 10.2!)
        Me.B_Apply.ForeColor = System.Drawing.Color.White
        Me.B_Apply.Location = New System.Drawing.Point(768, 333)
        Me.B_Apply.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Apply.Name = "B_Apply"
        Me.B_Apply.Size = New System.Drawing.Size(199, 69)
        Me.B_Apply.TabIndex = 18791
        Me.B_Apply.Text = "APPLY DISCOUNT"
        Me.B_Apply.UseVisualStyleBackColor = False
        '
        'Frm_Operations_Sale_Discount_Bulk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1086, 447)
        Me.Controls.Add(Me.B_Apply)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.T_DISCOUNT)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.L_Warehouse_S)
        Me.Controls.Add(Me.CB_Warehouse_S)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.CB_Brand_S)
        Me.Controls.Add(Me.T_Description_S)
        Me.Controls.Add(Me.CB_Supplier_S)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CB_Category_S)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm_Operations_Sale_Discount_Bulk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Apply Sale Discount By Bulk"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents CB_ALL_DATES As System.Windows.Forms.CheckBox
    Friend WithEvents DTP_From As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents DTP_TO As System.Windows.Forms.DateTimePicker
    Friend WithEvents T_S_ID_S As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents RB_QTY_Less_1 As RadioButton
    Friend WithEvents T_NUM As TextBox
    Friend WithEvents RB_Qty_All As RadioButton
    Friend WithEvents RB_QTY_Greater_Zero As RadioButton
    Friend WithEvents L_Warehouse_S As Label
    Friend WithEvents CB_Warehouse_S As ComboBox
    Friend WithEvents Label22 As Label
    Friend WithEvents CB_Brand_S As ComboBox
    Friend WithEvents T_Description_S As TextBox
    Friend WithEvents CB_Supplier_S As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Barcode As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents CB_Category_S As ComboBox
    Friend WithEvents Button2 As Button
    Friend WithEvents T_DISCOUNT As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents B_Apply As Button
End Class

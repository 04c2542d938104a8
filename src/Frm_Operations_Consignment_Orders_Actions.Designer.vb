<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Consignment_Orders_Actions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Consignment_Orders_Actions))
        Me.T_Barcode_Filter = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Description_Filter = New System.Windows.Forms.TextBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DG_Drop = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.B_Load = New System.Windows.Forms.Button()
        Me.BP_Load_Client = New System.Windows.Forms.Button()
        Me.T_Client_Name = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.T_Item_Qty = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.B_Return_To_Stock = New System.Windows.Forms.Button()
        Me.DG_TEMP = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.BP_Button5 = New System.Windows.Forms.Button()
        Me.T_Client_Target = New System.Windows.Forms.TextBox()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'T_Barcode_Filter
        '
        Me.T_Barcode_Filter.BackColor = System.Drawing.Color.White
        Me.T_Barcode_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Barcode_Filter.ForeColor = System.Drawing.Color.Red
        Me.T_Barcode_Filter.Location = New System.Drawing.Point(13, 150)
        Me.T_Barcode_Filter.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode_Filter.Name = "T_Barcode_Filter"
        Me.T_Barcode_Filter.Size = New System.Drawing.Size(364, 26)
        Me.T_Barcode_Filter.TabIndex = 2043
        Me.T_Barcode_Filter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(9, 127)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 20)
        Me.Label2.TabIndex = 2042
        Me.Label2.Text = "Barcode Filter"
        '
        'T_Description_Filter
        '
        Me.T_Description_Filter.BackColor = System.Drawing.Color.White
        Me.T_Description_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Description_Filter.ForeColor = System.Drawing.Color.Red
        Me.T_Description_Filter.Location = New System.Drawing.Point(13, 89)
        Me.T_Description_Filter.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description_Filter.Name = "T_Description_Filter"
        Me.T_Description_Filter.Size = New System.Drawing.Size(364, 26)
        Me.T_Description_Filter.TabIndex = 2032
        Me.T_Description_Filter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(20, 185)
        Me.DG.Margin = New System.Windows.Forms.Padding(4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1377, 618)
        Me.DG.TabIndex = 2027
        '
        'Column1
        '
        Me.Column1.HeaderText = "Select Item"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 83
        '
        'DG_Drop
        '
        Me.DG_Drop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Drop.Location = New System.Drawing.Point(504, 22)
        Me.DG_Drop.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Drop.Name = "DG_Drop"
        Me.DG_Drop.RowHeadersWidth = 51
        Me.DG_Drop.Size = New System.Drawing.Size(52, 32)
        Me.DG_Drop.TabIndex = 2026
        Me.DG_Drop.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 66)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 20)
        Me.Label5.TabIndex = 2025
        Me.Label5.Text = "Description Filter"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(493, 91)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 20)
        Me.Label15.TabIndex = 2022
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(565, 85)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(181, 26)
        Me.DTP_From.TabIndex = 2021
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(493, 134)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 20)
        Me.Label3.TabIndex = 2024
        Me.Label3.Text = "TO"
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(565, 134)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(181, 26)
        Me.DTP_TO.TabIndex = 2023
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1471, 747)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(240, 65)
        Me.Button4.TabIndex = 2041
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'B_Load
        '
        Me.B_Load.BackColor = System.Drawing.Color.Gray
        Me.B_Load.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Load.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Load.FlatAppearance.BorderSize = 0
        Me.B_Load.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Load.ForeColor = System.Drawing.Color.White
        Me.B_Load.Location = New System.Drawing.Point(880, 89)
        Me.B_Load.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Load.Name = "B_Load"
        Me.B_Load.Size = New System.Drawing.Size(351, 65)
        Me.B_Load.TabIndex = 2037
        Me.B_Load.Text = "Load Pending Consignments"
        Me.B_Load.UseVisualStyleBackColor = False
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
        Me.BP_Load_Client.Location = New System.Drawing.Point(320, 9)
        Me.BP_Load_Client.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Load_Client.Name = "BP_Load_Client"
        Me.BP_Load_Client.Size = New System.Drawing.Size(73, 54)
        Me.BP_Load_Client.TabIndex = 18632
        Me.BP_Load_Client.UseVisualStyleBackColor = True
        '
        'T_Client_Name
        '
        Me.T_Client_Name.BackColor = System.Drawing.Color.White
        Me.T_Client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Client_Name.Location = New System.Drawing.Point(20, 22)
        Me.T_Client_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Client_Name.Name = "T_Client_Name"
        Me.T_Client_Name.ReadOnly = True
        Me.T_Client_Name.Size = New System.Drawing.Size(265, 26)
        Me.T_Client_Name.TabIndex = 18631
        Me.T_Client_Name.Text = "Select Consignee"
        Me.T_Client_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.T_Item_Qty)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.B_Return_To_Stock)
        Me.Panel1.Location = New System.Drawing.Point(1420, 255)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(349, 237)
        Me.Panel1.TabIndex = 18633
        Me.Panel1.Visible = False
        '
        'T_Item_Qty
        '
        Me.T_Item_Qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Item_Qty.ForeColor = System.Drawing.Color.Black
        Me.T_Item_Qty.Location = New System.Drawing.Point(132, 119)
        Me.T_Item_Qty.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Item_Qty.Name = "T_Item_Qty"
        Me.T_Item_Qty.Size = New System.Drawing.Size(77, 34)
        Me.T_Item_Qty.TabIndex = 18637
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(133, 86)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 29)
        Me.Label8.TabIndex = 18636
        Me.Label8.Text = "QTY"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(52, 158)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(240, 65)
        Me.Button2.TabIndex = 18635
        Me.Button2.Text = "Sell Item"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'B_Return_To_Stock
        '
        Me.B_Return_To_Stock.BackColor = System.Drawing.Color.Gray
        Me.B_Return_To_Stock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Return_To_Stock.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Return_To_Stock.FlatAppearance.BorderSize = 0
        Me.B_Return_To_Stock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Return_To_Stock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Return_To_Stock.ForeColor = System.Drawing.Color.White
        Me.B_Return_To_Stock.Location = New System.Drawing.Point(52, 9)
        Me.B_Return_To_Stock.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Return_To_Stock.Name = "B_Return_To_Stock"
        Me.B_Return_To_Stock.Size = New System.Drawing.Size(249, 65)
        Me.B_Return_To_Stock.TabIndex = 18634
        Me.B_Return_To_Stock.Text = "Return To Stock"
        Me.B_Return_To_Stock.UseVisualStyleBackColor = False
        '
        'DG_TEMP
        '
        Me.DG_TEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_TEMP.Location = New System.Drawing.Point(1297, 26)
        Me.DG_TEMP.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_TEMP.Name = "DG_TEMP"
        Me.DG_TEMP.RowHeadersWidth = 51
        Me.DG_TEMP.Size = New System.Drawing.Size(63, 37)
        Me.DG_TEMP.TabIndex = 18634
        Me.DG_TEMP.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1471, 537)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(249, 65)
        Me.Button1.TabIndex = 18636
        Me.Button1.Text = "Return All ItemsTo Stock"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(1471, 620)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(240, 65)
        Me.Button3.TabIndex = 18636
        Me.Button3.Text = "Sell All Items"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'BP_Button5
        '
        Me.BP_Button5.BackgroundImage = CType(resources.GetObject("BP_Button5.BackgroundImage"), System.Drawing.Image)
        Me.BP_Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BP_Button5.FlatAppearance.BorderSize = 0
        Me.BP_Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Button5.ForeColor = System.Drawing.Color.Black
        Me.BP_Button5.Location = New System.Drawing.Point(1724, 179)
        Me.BP_Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Button5.Name = "BP_Button5"
        Me.BP_Button5.Size = New System.Drawing.Size(73, 54)
        Me.BP_Button5.TabIndex = 18638
        Me.BP_Button5.UseVisualStyleBackColor = True
        '
        'T_Client_Target
        '
        Me.T_Client_Target.BackColor = System.Drawing.Color.White
        Me.T_Client_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client_Target.ForeColor = System.Drawing.Color.Black
        Me.T_Client_Target.Location = New System.Drawing.Point(1444, 198)
        Me.T_Client_Target.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Client_Target.Name = "T_Client_Target"
        Me.T_Client_Target.ReadOnly = True
        Me.T_Client_Target.Size = New System.Drawing.Size(265, 26)
        Me.T_Client_Target.TabIndex = 18637
        Me.T_Client_Target.Text = "Select Target Client"
        Me.T_Client_Target.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frm_Operations_Consignment_Orders_Actions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1816, 734)
        Me.Controls.Add(Me.BP_Button5)
        Me.Controls.Add(Me.T_Client_Target)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DG_TEMP)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BP_Load_Client)
        Me.Controls.Add(Me.T_Client_Name)
        Me.Controls.Add(Me.T_Barcode_Filter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.B_Load)
        Me.Controls.Add(Me.T_Description_Filter)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.DG_Drop)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DTP_TO)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Operations_Consignment_Orders_Actions"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations Consignment Orders Actions"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T_Barcode_Filter As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents B_Load As Button
    Friend WithEvents T_Description_Filter As TextBox
    Friend WithEvents DG As DataGridView
    Friend WithEvents DG_Drop As DataGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents BP_Load_Client As Button
    Friend WithEvents T_Client_Name As TextBox
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents B_Return_To_Stock As Button
    Friend WithEvents DG_TEMP As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents BP_Button5 As Button
    Friend WithEvents T_Client_Target As TextBox
    Friend WithEvents T_Item_Qty As TextBox
    Friend WithEvents Label8 As Label
End Class

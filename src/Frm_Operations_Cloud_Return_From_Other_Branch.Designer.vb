<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Cloud_Return_From_Other_Branch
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Cloud_Return_From_Other_Branch))
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.T_Invoice_Number = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_To = New System.Windows.Forms.DateTimePicker()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.P_Return = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BP_Button1 = New System.Windows.Forms.Button()
        Me.T_Barcode_Sold = New System.Windows.Forms.TextBox()
        Me.T_Client_Name = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Branch = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Sold_Price = New System.Windows.Forms.TextBox()
        Me.B_Cancel = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.T_New_Price = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.T_Item_Discount = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DG_TEMP = New System.Windows.Forms.DataGridView()
        Me.T_Client = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Return.SuspendLayout()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'T_Barcode
        '
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(371, 2)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(220, 26)
        Me.T_Barcode.TabIndex = 1852
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(287, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 20)
        Me.Label3.TabIndex = 1856
        Me.Label3.Text = "Barcode"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderSize = 4
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(1019, 13)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(221, 59)
        Me.B_Search.TabIndex = 1854
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
        '
        'T_Invoice_Number
        '
        Me.T_Invoice_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Invoice_Number.ForeColor = System.Drawing.Color.Black
        Me.T_Invoice_Number.Location = New System.Drawing.Point(371, 52)
        Me.T_Invoice_Number.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Invoice_Number.Name = "T_Invoice_Number"
        Me.T_Invoice_Number.Size = New System.Drawing.Size(220, 26)
        Me.T_Invoice_Number.TabIndex = 1853
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(287, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 20)
        Me.Label2.TabIndex = 1855
        Me.Label2.Text = "Invoice#"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(11, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 20)
        Me.Label1.TabIndex = 1860
        Me.Label1.Text = "To Date"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(11, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 20)
        Me.Label15.TabIndex = 1859
        Me.Label15.Text = "From Date"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_To
        '
        Me.DTP_To.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_To.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_To.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_To.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_To.Location = New System.Drawing.Point(128, 44)
        Me.DTP_To.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_To.Name = "DTP_To"
        Me.DTP_To.Size = New System.Drawing.Size(149, 26)
        Me.DTP_To.TabIndex = 1858
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(128, 7)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(149, 26)
        Me.DTP_From.TabIndex = 1857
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
        Me.DG.Location = New System.Drawing.Point(6, 102)
        Me.DG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.RowTemplate.Height = 45
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1542, 375)
        Me.DG.TabIndex = 1861
        '
        'Column1
        '
        Me.Column1.HeaderText = "SELECT"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 67
        '
        'P_Return
        '
        Me.P_Return.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_Return.Controls.Add(Me.Button4)
        Me.P_Return.Controls.Add(Me.Label6)
        Me.P_Return.Controls.Add(Me.Button2)
        Me.P_Return.Controls.Add(Me.BP_Button1)
        Me.P_Return.Controls.Add(Me.T_Barcode_Sold)
        Me.P_Return.Controls.Add(Me.T_Client_Name)
        Me.P_Return.Controls.Add(Me.Label5)
        Me.P_Return.Controls.Add(Me.T_Branch)
        Me.P_Return.Controls.Add(Me.Label4)
        Me.P_Return.Controls.Add(Me.T_Sold_Price)
        Me.P_Return.Controls.Add(Me.B_Cancel)
        Me.P_Return.Controls.Add(Me.Label28)
        Me.P_Return.Controls.Add(Me.T_New_Price)
        Me.P_Return.Controls.Add(Me.Label26)
        Me.P_Return.Controls.Add(Me.T_Item_Discount)
        Me.P_Return.Location = New System.Drawing.Point(6, 485)
        Me.P_Return.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.P_Return.Name = "P_Return"
        Me.P_Return.Size = New System.Drawing.Size(1439, 212)
        Me.P_Return.TabIndex = 1944
        Me.P_Return.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button4.FlatAppearance.BorderSize = 4
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(952, 107)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(199, 63)
        Me.Button4.TabIndex = 18649
        Me.Button4.Text = "Return && Sales Order"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(18, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 20)
        Me.Label6.TabIndex = 1923
        Me.Label6.Text = "Barcode"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button2.FlatAppearance.BorderSize = 4
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(952, 21)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(199, 63)
        Me.Button2.TabIndex = 1924
        Me.Button2.Text = "Return && Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BP_Button1
        '
        Me.BP_Button1.BackgroundImage = CType(resources.GetObject("BP_Button1.BackgroundImage"), System.Drawing.Image)
        Me.BP_Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BP_Button1.FlatAppearance.BorderSize = 0
        Me.BP_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Button1.ForeColor = System.Drawing.Color.Black
        Me.BP_Button1.Location = New System.Drawing.Point(641, 32)
        Me.BP_Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BP_Button1.Name = "BP_Button1"
        Me.BP_Button1.Size = New System.Drawing.Size(57, 46)
        Me.BP_Button1.TabIndex = 18648
        Me.BP_Button1.UseVisualStyleBackColor = True
        '
        'T_Barcode_Sold
        '
        Me.T_Barcode_Sold.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Barcode_Sold.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode_Sold.Location = New System.Drawing.Point(8, 25)
        Me.T_Barcode_Sold.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Barcode_Sold.Name = "T_Barcode_Sold"
        Me.T_Barcode_Sold.ReadOnly = True
        Me.T_Barcode_Sold.Size = New System.Drawing.Size(198, 26)
        Me.T_Barcode_Sold.TabIndex = 1922
        Me.T_Barcode_Sold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Client_Name
        '
        Me.T_Client_Name.BackColor = System.Drawing.Color.White
        Me.T_Client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client_Name.ForeColor = System.Drawing.Color.Gray
        Me.T_Client_Name.Location = New System.Drawing.Point(483, 82)
        Me.T_Client_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Client_Name.Name = "T_Client_Name"
        Me.T_Client_Name.ReadOnly = True
        Me.T_Client_Name.Size = New System.Drawing.Size(365, 26)
        Me.T_Client_Name.TabIndex = 18646
        Me.T_Client_Name.Text = "Return To Client"
        Me.T_Client_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(8, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 20)
        Me.Label5.TabIndex = 1921
        Me.Label5.Text = "Sold At Branch"
        '
        'T_Branch
        '
        Me.T_Branch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Branch.ForeColor = System.Drawing.Color.Black
        Me.T_Branch.Location = New System.Drawing.Point(8, 158)
        Me.T_Branch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Branch.Name = "T_Branch"
        Me.T_Branch.ReadOnly = True
        Me.T_Branch.Size = New System.Drawing.Size(198, 26)
        Me.T_Branch.TabIndex = 1920
        Me.T_Branch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(18, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 20)
        Me.Label4.TabIndex = 1919
        Me.Label4.Text = "Sold Price"
        '
        'T_Sold_Price
        '
        Me.T_Sold_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Sold_Price.ForeColor = System.Drawing.Color.Black
        Me.T_Sold_Price.Location = New System.Drawing.Point(7, 82)
        Me.T_Sold_Price.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Sold_Price.Name = "T_Sold_Price"
        Me.T_Sold_Price.ReadOnly = True
        Me.T_Sold_Price.Size = New System.Drawing.Size(198, 26)
        Me.T_Sold_Price.TabIndex = 1918
        Me.T_Sold_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Cancel
        '
        Me.B_Cancel.BackColor = System.Drawing.Color.Gray
        Me.B_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Cancel.FlatAppearance.BorderSize = 4
        Me.B_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Cancel.ForeColor = System.Drawing.Color.White
        Me.B_Cancel.Location = New System.Drawing.Point(1215, 65)
        Me.B_Cancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Cancel.Name = "B_Cancel"
        Me.B_Cancel.Size = New System.Drawing.Size(199, 63)
        Me.B_Cancel.TabIndex = 1917
        Me.B_Cancel.Text = "Cancel"
        Me.B_Cancel.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(306, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(95, 20)
        Me.Label28.TabIndex = 1916
        Me.Label28.Text = "New Price"
        '
        'T_New_Price
        '
        Me.T_New_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_New_Price.ForeColor = System.Drawing.Color.Black
        Me.T_New_Price.Location = New System.Drawing.Point(295, 52)
        Me.T_New_Price.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_New_Price.Name = "T_New_Price"
        Me.T_New_Price.Size = New System.Drawing.Size(127, 26)
        Me.T_New_Price.TabIndex = 1915
        Me.T_New_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(290, 121)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(126, 20)
        Me.Label26.TabIndex = 1914
        Me.Label26.Text = "Item Discount"
        '
        'T_Item_Discount
        '
        Me.T_Item_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Item_Discount.ForeColor = System.Drawing.Color.Black
        Me.T_Item_Discount.Location = New System.Drawing.Point(295, 144)
        Me.T_Item_Discount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Item_Discount.Name = "T_Item_Discount"
        Me.T_Item_Discount.Size = New System.Drawing.Size(127, 26)
        Me.T_Item_Discount.TabIndex = 305
        Me.T_Item_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button3.FlatAppearance.BorderSize = 4
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(1455, 550)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(178, 66)
        Me.Button3.TabIndex = 18649
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DG_TEMP
        '
        Me.DG_TEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_TEMP.Location = New System.Drawing.Point(1485, 32)
        Me.DG_TEMP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG_TEMP.Name = "DG_TEMP"
        Me.DG_TEMP.RowHeadersWidth = 51
        Me.DG_TEMP.Size = New System.Drawing.Size(63, 37)
        Me.DG_TEMP.TabIndex = 18650
        Me.DG_TEMP.Visible = False
        '
        'T_Client
        '
        Me.T_Client.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client.ForeColor = System.Drawing.Color.Black
        Me.T_Client.Location = New System.Drawing.Point(714, 22)
        Me.T_Client.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Client.Name = "T_Client"
        Me.T_Client.Size = New System.Drawing.Size(220, 26)
        Me.T_Client.TabIndex = 18651
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(648, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 20)
        Me.Label7.TabIndex = 18652
        Me.Label7.Text = "Client"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frm_Operations_Cloud_Return_From_Other_Branch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1649, 876)
        Me.Controls.Add(Me.T_Client)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DG_TEMP)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.P_Return)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_To)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.T_Invoice_Number)
        Me.Controls.Add(Me.Label2)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Frm_Operations_Cloud_Return_From_Other_Branch"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Return From Other Branch"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Return.ResumeLayout(False)
        Me.P_Return.PerformLayout()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents T_Barcode As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents B_Search As Button
    Friend WithEvents T_Invoice_Number As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_To As DateTimePicker
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents DG As DataGridView
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents P_Return As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents T_Branch As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Sold_Price As TextBox
    Friend WithEvents B_Cancel As Button
    Friend WithEvents Label28 As Label
    Friend WithEvents T_New_Price As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents T_Item_Discount As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents T_Barcode_Sold As TextBox
    Friend WithEvents BP_Button1 As Button
    Friend WithEvents T_Client_Name As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents DG_TEMP As DataGridView
    Friend WithEvents Button4 As Button
    Friend WithEvents T_Client As TextBox
    Friend WithEvents Label7 As Label
End Class

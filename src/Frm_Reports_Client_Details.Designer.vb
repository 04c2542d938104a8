<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Client_Details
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
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Reports_Client_Details))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Discounted_Amounts = New System.Windows.Forms.TextBox()
        Me.L_CASH = New System.Windows.Forms.Label()
        Me.T_CASH = New System.Windows.Forms.TextBox()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.DG_Drop = New System.Windows.Forms.DataGridView()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.T_Client_Name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Count_Visits = New System.Windows.Forms.TextBox()
        Me.RB_Services = New System.Windows.Forms.RadioButton()
        Me.RB_All = New System.Windows.Forms.RadioButton()
        Me.RB_Stock = New System.Windows.Forms.RadioButton()
        Me.L_General4 = New System.Windows.Forms.Label()
        Me.CB_General4 = New System.Windows.Forms.ComboBox()
        Me.L_General3 = New System.Windows.Forms.Label()
        Me.CB_General3 = New System.Windows.Forms.ComboBox()
        Me.L_Category = New System.Windows.Forms.Label()
        Me.CB_Category = New System.Windows.Forms.ComboBox()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.P_Optional_Fields = New System.Windows.Forms.Panel()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Optional_Fields.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(399, 761)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(227, 27)
        Me.Label6.TabIndex = 1837
        Me.Label6.Text = "TOTAL  DISCOUNTS"
        '
        'T_Discounted_Amounts
        '
        Me.T_Discounted_Amounts.BackColor = System.Drawing.Color.White
        Me.T_Discounted_Amounts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Discounted_Amounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Discounted_Amounts.ForeColor = System.Drawing.Color.Black
        Me.T_Discounted_Amounts.HideSelection = False
        Me.T_Discounted_Amounts.Location = New System.Drawing.Point(380, 794)
        Me.T_Discounted_Amounts.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Discounted_Amounts.Name = "T_Discounted_Amounts"
        Me.T_Discounted_Amounts.Size = New System.Drawing.Size(261, 26)
        Me.T_Discounted_Amounts.TabIndex = 1836
        Me.T_Discounted_Amounts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_CASH
        '
        Me.L_CASH.AutoSize = True
        Me.L_CASH.BackColor = System.Drawing.Color.White
        Me.L_CASH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_CASH.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.L_CASH.ForeColor = System.Drawing.Color.Black
        Me.L_CASH.Location = New System.Drawing.Point(55, 769)
        Me.L_CASH.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_CASH.Name = "L_CASH"
        Me.L_CASH.Size = New System.Drawing.Size(168, 27)
        Me.L_CASH.TabIndex = 1835
        Me.L_CASH.Text = "TOTAL  SALES"
        '
        'T_CASH
        '
        Me.T_CASH.BackColor = System.Drawing.Color.White
        Me.T_CASH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CASH.ForeColor = System.Drawing.Color.Black
        Me.T_CASH.HideSelection = False
        Me.T_CASH.Location = New System.Drawing.Point(55, 795)
        Me.T_CASH.Margin = New System.Windows.Forms.Padding(4)
        Me.T_CASH.Name = "T_CASH"
        Me.T_CASH.Size = New System.Drawing.Size(242, 26)
        Me.T_CASH.TabIndex = 1834
        Me.T_CASH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_CLOSE
        '
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.B_CLOSE.FlatAppearance.BorderSize = 0
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(1139, 761)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(225, 60)
        Me.B_CLOSE.TabIndex = 1832
        Me.B_CLOSE.Text = "CLOSE"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle12
        Me.DG.Location = New System.Drawing.Point(33, 208)
        Me.DG.Margin = New System.Windows.Forms.Padding(4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1429, 529)
        Me.DG.TabIndex = 1831
        '
        'DG_Drop
        '
        Me.DG_Drop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Drop.Location = New System.Drawing.Point(665, 17)
        Me.DG_Drop.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Drop.Name = "DG_Drop"
        Me.DG_Drop.RowHeadersWidth = 51
        Me.DG_Drop.Size = New System.Drawing.Size(52, 32)
        Me.DG_Drop.TabIndex = 1830
        Me.DG_Drop.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(755, 12)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 25)
        Me.Label15.TabIndex = 1826
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(865, 5)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(181, 26)
        Me.DTP_From.TabIndex = 1825
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(755, 55)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 25)
        Me.Label3.TabIndex = 1828
        Me.Label3.Text = "TO"
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(1111, 15)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(230, 68)
        Me.B_Search.TabIndex = 1824
        Me.B_Search.Text = "SEARCH"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(865, 54)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(181, 26)
        Me.DTP_TO.TabIndex = 1827
        '
        'T_Client_Name
        '
        Me.T_Client_Name.BackColor = System.Drawing.Color.White
        Me.T_Client_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Client_Name.ForeColor = System.Drawing.Color.Red
        Me.T_Client_Name.Location = New System.Drawing.Point(253, 16)
        Me.T_Client_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Client_Name.Name = "T_Client_Name"
        Me.T_Client_Name.Size = New System.Drawing.Size(364, 26)
        Me.T_Client_Name.TabIndex = 1840
        Me.T_Client_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(23, 17)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 25)
        Me.Label1.TabIndex = 1839
        Me.Label1.Text = "Client Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(724, 769)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 27)
        Me.Label2.TabIndex = 1842
        Me.Label2.Text = "# OF VISITS"
        '
        'T_Count_Visits
        '
        Me.T_Count_Visits.BackColor = System.Drawing.Color.White
        Me.T_Count_Visits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Count_Visits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Count_Visits.ForeColor = System.Drawing.Color.Black
        Me.T_Count_Visits.HideSelection = False
        Me.T_Count_Visits.Location = New System.Drawing.Point(724, 795)
        Me.T_Count_Visits.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Count_Visits.Name = "T_Count_Visits"
        Me.T_Count_Visits.Size = New System.Drawing.Size(242, 26)
        Me.T_Count_Visits.TabIndex = 1841
        Me.T_Count_Visits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_Services
        '
        Me.RB_Services.BackColor = System.Drawing.Color.Gray
        Me.RB_Services.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Services.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.RB_Services.ForeColor = System.Drawing.Color.White
        Me.RB_Services.Location = New System.Drawing.Point(865, 137)
        Me.RB_Services.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Services.Name = "RB_Services"
        Me.RB_Services.Size = New System.Drawing.Size(181, 34)
        Me.RB_Services.TabIndex = 1907
        Me.RB_Services.Text = "Services"
        Me.RB_Services.UseVisualStyleBackColor = False
        '
        'RB_All
        '
        Me.RB_All.BackColor = System.Drawing.Color.Gray
        Me.RB_All.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_All.Checked = True
        Me.RB_All.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.RB_All.ForeColor = System.Drawing.Color.White
        Me.RB_All.Location = New System.Drawing.Point(1111, 99)
        Me.RB_All.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_All.Name = "RB_All"
        Me.RB_All.Size = New System.Drawing.Size(230, 68)
        Me.RB_All.TabIndex = 1906
        Me.RB_All.TabStop = True
        Me.RB_All.Text = "Stock && Services"
        Me.RB_All.UseVisualStyleBackColor = False
        '
        'RB_Stock
        '
        Me.RB_Stock.BackColor = System.Drawing.Color.Gray
        Me.RB_Stock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Stock.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.RB_Stock.ForeColor = System.Drawing.Color.White
        Me.RB_Stock.Location = New System.Drawing.Point(865, 92)
        Me.RB_Stock.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Stock.Name = "RB_Stock"
        Me.RB_Stock.Size = New System.Drawing.Size(181, 34)
        Me.RB_Stock.TabIndex = 1905
        Me.RB_Stock.Text = "Stock"
        Me.RB_Stock.UseVisualStyleBackColor = False
        '
        'L_General4
        '
        Me.L_General4.AutoSize = True
        Me.L_General4.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.L_General4.ForeColor = System.Drawing.Color.Black
        Me.L_General4.Location = New System.Drawing.Point(344, 11)
        Me.L_General4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General4.Name = "L_General4"
        Me.L_General4.Size = New System.Drawing.Size(107, 25)
        Me.L_General4.TabIndex = 1904
        Me.L_General4.Text = "General4"
        '
        'CB_General4
        '
        Me.CB_General4.BackColor = System.Drawing.Color.White
        Me.CB_General4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General4.ForeColor = System.Drawing.Color.Black
        Me.CB_General4.FormattingEnabled = True
        Me.CB_General4.Location = New System.Drawing.Point(349, 37)
        Me.CB_General4.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General4.Name = "CB_General4"
        Me.CB_General4.Size = New System.Drawing.Size(267, 28)
        Me.CB_General4.TabIndex = 1903
        '
        'L_General3
        '
        Me.L_General3.AutoSize = True
        Me.L_General3.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.L_General3.ForeColor = System.Drawing.Color.Black
        Me.L_General3.Location = New System.Drawing.Point(27, 11)
        Me.L_General3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General3.Name = "L_General3"
        Me.L_General3.Size = New System.Drawing.Size(106, 25)
        Me.L_General3.TabIndex = 1902
        Me.L_General3.Text = "General3"
        '
        'CB_General3
        '
        Me.CB_General3.BackColor = System.Drawing.Color.White
        Me.CB_General3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General3.ForeColor = System.Drawing.Color.White
        Me.CB_General3.FormattingEnabled = True
        Me.CB_General3.Location = New System.Drawing.Point(27, 37)
        Me.CB_General3.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General3.Name = "CB_General3"
        Me.CB_General3.Size = New System.Drawing.Size(294, 28)
        Me.CB_General3.TabIndex = 1901
        '
        'L_Category
        '
        Me.L_Category.AutoSize = True
        Me.L_Category.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.L_Category.ForeColor = System.Drawing.Color.Black
        Me.L_Category.Location = New System.Drawing.Point(29, 102)
        Me.L_Category.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Category.Name = "L_Category"
        Me.L_Category.Size = New System.Drawing.Size(111, 25)
        Me.L_Category.TabIndex = 1900
        Me.L_Category.Text = "Category"
        '
        'CB_Category
        '
        Me.CB_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Category.ForeColor = System.Drawing.Color.Black
        Me.CB_Category.FormattingEnabled = True
        Me.CB_Category.Location = New System.Drawing.Point(253, 94)
        Me.CB_Category.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Category.Name = "CB_Category"
        Me.CB_Category.Size = New System.Drawing.Size(364, 28)
        Me.CB_Category.TabIndex = 1899
        '
        'T_Description
        '
        Me.T_Description.BackColor = System.Drawing.Color.White
        Me.T_Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Description.ForeColor = System.Drawing.Color.Red
        Me.T_Description.Location = New System.Drawing.Point(253, 57)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(364, 26)
        Me.T_Description.TabIndex = 1898
        Me.T_Description.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(665, 57)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 51
        Me.DataGridView1.Size = New System.Drawing.Size(52, 32)
        Me.DataGridView1.TabIndex = 1897
        Me.DataGridView1.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(23, 60)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(198, 25)
        Me.Label5.TabIndex = 1896
        Me.Label5.Text = "Description Filter"
        '
        'P_Optional_Fields
        '
        Me.P_Optional_Fields.Controls.Add(Me.CB_General3)
        Me.P_Optional_Fields.Controls.Add(Me.L_General3)
        Me.P_Optional_Fields.Controls.Add(Me.CB_General4)
        Me.P_Optional_Fields.Controls.Add(Me.L_General4)
        Me.P_Optional_Fields.Location = New System.Drawing.Point(1, 126)
        Me.P_Optional_Fields.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Optional_Fields.Name = "P_Optional_Fields"
        Me.P_Optional_Fields.Size = New System.Drawing.Size(789, 69)
        Me.P_Optional_Fields.TabIndex = 1908
        '
        'Frm_Reports_Client_Details
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1631, 902)
        Me.Controls.Add(Me.P_Optional_Fields)
        Me.Controls.Add(Me.RB_Services)
        Me.Controls.Add(Me.RB_All)
        Me.Controls.Add(Me.RB_Stock)
        Me.Controls.Add(Me.L_Category)
        Me.Controls.Add(Me.CB_Category)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Count_Visits)
        Me.Controls.Add(Me.T_Client_Name)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Discounted_Amounts)
        Me.Controls.Add(Me.L_CASH)
        Me.Controls.Add(Me.T_CASH)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.DG_Drop)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.DTP_TO)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Reports_Client_Details"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report Client Details"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Optional_Fields.ResumeLayout(False)
        Me.P_Optional_Fields.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label6 As Label
    Friend WithEvents T_Discounted_Amounts As TextBox
    Friend WithEvents L_CASH As Label
    Friend WithEvents T_CASH As TextBox
    Friend WithEvents B_CLOSE As Button
    Friend WithEvents DG As DataGridView
    Friend WithEvents DG_Drop As DataGridView
    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents B_Search As Button
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents T_Client_Name As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents T_Count_Visits As TextBox
    Friend WithEvents RB_Services As RadioButton
    Friend WithEvents RB_All As RadioButton
    Friend WithEvents RB_Stock As RadioButton
    Friend WithEvents L_General4 As Label
    Friend WithEvents CB_General4 As ComboBox
    Friend WithEvents L_General3 As Label
    Friend WithEvents CB_General3 As ComboBox
    Friend WithEvents L_Category As Label
    Friend WithEvents CB_Category As ComboBox
    Friend WithEvents T_Description As TextBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents P_Optional_Fields As Panel
End Class

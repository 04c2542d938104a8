Partial Class Frm_Reports_Sales
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Reports_Sales))
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.B_Load_Details = New System.Windows.Forms.Button()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.DG_Drop = New System.Windows.Forms.DataGridView()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.B_Print = New System.Windows.Forms.Button()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.L_Discount = New System.Windows.Forms.Label()
        Me.T_Discounted_Amounts = New System.Windows.Forms.TextBox()
        Me.L_CASH = New System.Windows.Forms.Label()
        Me.T_CASH = New System.Windows.Forms.TextBox()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.B_Load_Sales_Summary = New System.Windows.Forms.Button()
        Me.B_Grouped_Items = New System.Windows.Forms.Button()
        Me.B_Room = New System.Windows.Forms.Button()
        Me.B_Therapist = New System.Windows.Forms.Button()
        Me.B_Employee = New System.Windows.Forms.Button()
        Me.P_Buttons2 = New System.Windows.Forms.Panel()
        Me.B_Employee2 = New System.Windows.Forms.Button()
        Me.L_Category = New System.Windows.Forms.Label()
        Me.CB_Category = New System.Windows.Forms.ComboBox()
        Me.P_Buttons1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Total_Cost = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Total_Revenue = New System.Windows.Forms.TextBox()
        Me.L_General3 = New System.Windows.Forms.Label()
        Me.CB_General3 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Total_Qty = New System.Windows.Forms.TextBox()
        Me.L_General4 = New System.Windows.Forms.Label()
        Me.CB_General4 = New System.Windows.Forms.ComboBox()
        Me.RB_Services = New System.Windows.Forms.RadioButton()
        Me.RB_All = New System.Windows.Forms.RadioButton()
        Me.RB_Stock = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_Supplier = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_Total_TAX = New System.Windows.Forms.TextBox()
        Me.B_Load_Export = New System.Windows.Forms.Button()
        Me.B_Export = New System.Windows.Forms.Button()
        Me.T_Employee = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CB_Source = New System.Windows.Forms.ComboBox()
        Me.B_Load_Per_Category = New System.Windows.Forms.Button()
        Me.B_Group_By_Clients = New System.Windows.Forms.Button()
        Me.B_Group_By_Suppliers = New System.Windows.Forms.Button()
        Me.B_Load_Sales_And_Remaining_QTY = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.B_Load_Sales_Aging = New System.Windows.Forms.Button()
        Me.CB_Therapist = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Buttons2.SuspendLayout()
        Me.P_Buttons1.SuspendLayout()
        Me.SuspendLayout()
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(7, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 20)
        Me.Label5.TabIndex = 427
        Me.Label5.Text = "Description Filter"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(506, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 20)
        Me.Label15.TabIndex = 423
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'DTP_From
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(509, 24)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(105, 22)
        Me.DTP_From.TabIndex = 422
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(637, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 20)
        Me.Label3.TabIndex = 425
        Me.Label3.Text = "TO"
        'B_Load_Details
        Me.B_Load_Details.BackColor = System.Drawing.Color.Gray
        Me.B_Load_Details.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Load_Details.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Load_Details.FlatAppearance.BorderSize = 0
        Me.B_Load_Details.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load_Details.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Load_Details.ForeColor = System.Drawing.Color.White
        Me.B_Load_Details.Location = New System.Drawing.Point(9, 11)
        Me.B_Load_Details.Name = "B_Load_Details"
        Me.B_Load_Details.Size = New System.Drawing.Size(142, 37)
        Me.B_Load_Details.TabIndex = 421
        Me.B_Load_Details.Text = "LOAD SALES DETAILS"
        Me.B_Load_Details.UseVisualStyleBackColor = False
        'DTP_TO
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(630, 24)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(109, 22)
        Me.DTP_TO.TabIndex = 424
        'DG_Drop
        Me.DG_Drop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Drop.Location = New System.Drawing.Point(266, 46)
        Me.DG_Drop.Name = "DG_Drop"
        Me.DG_Drop.RowHeadersWidth = 51
        Me.DG_Drop.Size = New System.Drawing.Size(39, 26)
        Me.DG_Drop.TabIndex = 614
        Me.DG_Drop.Visible = False
        'DG
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(12, 119)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(975, 483)
        Me.DG.TabIndex = 616
        'B_Print
        Me.B_Print.BackColor = System.Drawing.Color.Gray
        Me.B_Print.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Print.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Print.FlatAppearance.BorderSize = 0
        Me.B_Print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Print.ForeColor = System.Drawing.Color.White
        Me.B_Print.Location = New System.Drawing.Point(829, 622)
        Me.B_Print.Name = "B_Print"
        Me.B_Print.Size = New System.Drawing.Size(142, 37)
        Me.B_Print.TabIndex = 620
        Me.B_Print.Text = "Print Report"
        Me.B_Print.UseVisualStyleBackColor = False
        'B_CLOSE
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.B_CLOSE.FlatAppearance.BorderSize = 0
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(1030, 622)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(142, 37)
        Me.B_CLOSE.TabIndex = 617
        Me.B_CLOSE.Text = "CLOSE"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        'L_Discount
        Me.L_Discount.AutoSize = True
        Me.L_Discount.BackColor = System.Drawing.Color.White
        Me.L_Discount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Discount.ForeColor = System.Drawing.Color.Black
        Me.L_Discount.Location = New System.Drawing.Point(10, 661)
        Me.L_Discount.Name = "L_Discount"
        Me.L_Discount.Size = New System.Drawing.Size(163, 22)
        Me.L_Discount.TabIndex = 630
        Me.L_Discount.Text = "TOTAL  DISCOUNTS"
        'T_Discounted_Amounts
        Me.T_Discounted_Amounts.BackColor = System.Drawing.Color.White
        Me.T_Discounted_Amounts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Discounted_Amounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Discounted_Amounts.ForeColor = System.Drawing.Color.Black
        Me.T_Discounted_Amounts.HideSelection = False
        Me.T_Discounted_Amounts.Location = New System.Drawing.Point(10, 685)
        Me.T_Discounted_Amounts.Name = "T_Discounted_Amounts"
        Me.T_Discounted_Amounts.Size = New System.Drawing.Size(162, 21)
        Me.T_Discounted_Amounts.TabIndex = 629
        Me.T_Discounted_Amounts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'L_CASH
        Me.L_CASH.AutoSize = True
        Me.L_CASH.BackColor = System.Drawing.Color.White
        Me.L_CASH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_CASH.ForeColor = System.Drawing.Color.Black
        Me.L_CASH.Location = New System.Drawing.Point(10, 605)
        Me.L_CASH.Name = "L_CASH"
        Me.L_CASH.Size = New System.Drawing.Size(122, 22)
        Me.L_CASH.TabIndex = 622
        Me.L_CASH.Text = "TOTAL  SALES"
        'T_CASH
        Me.T_CASH.BackColor = System.Drawing.Color.White
        Me.T_CASH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CASH.ForeColor = System.Drawing.Color.Black
        Me.T_CASH.HideSelection = False
        Me.T_CASH.Location = New System.Drawing.Point(10, 630)
        Me.T_CASH.Name = "T_CASH"
        Me.T_CASH.Size = New System.Drawing.Size(162, 21)
        Me.T_CASH.TabIndex = 621
        Me.T_CASH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'T_Description
        Me.T_Description.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Description.ForeColor = System.Drawing.Color.Red
        Me.T_Description.Location = New System.Drawing.Point(10, 24)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(274, 22)
        Me.T_Description.TabIndex = 1823
        Me.T_Description.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'B_Load_Sales_Summary
        Me.B_Load_Sales_Summary.BackColor = System.Drawing.Color.Gray
        Me.B_Load_Sales_Summary.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Load_Sales_Summary.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Load_Sales_Summary.FlatAppearance.BorderSize = 0
        Me.B_Load_Sales_Summary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load_Sales_Summary.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Load_Sales_Summary.ForeColor = System.Drawing.Color.White
        Me.B_Load_Sales_Summary.Location = New System.Drawing.Point(9, 109)
        Me.B_Load_Sales_Summary.Name = "B_Load_Sales_Summary"
        Me.B_Load_Sales_Summary.Size = New System.Drawing.Size(142, 37)
        Me.B_Load_Sales_Summary.TabIndex = 1824
        Me.B_Load_Sales_Summary.Text = "LOAD SALES SUMMARY"
        Me.B_Load_Sales_Summary.UseVisualStyleBackColor = False
        'B_Grouped_Items
        Me.B_Grouped_Items.BackColor = System.Drawing.Color.Gray
        Me.B_Grouped_Items.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Grouped_Items.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Grouped_Items.FlatAppearance.BorderSize = 0
        Me.B_Grouped_Items.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Grouped_Items.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Grouped_Items.ForeColor = System.Drawing.Color.White
        Me.B_Grouped_Items.Location = New System.Drawing.Point(9, 60)
        Me.B_Grouped_Items.Name = "B_Grouped_Items"
        Me.B_Grouped_Items.Size = New System.Drawing.Size(142, 37)
        Me.B_Grouped_Items.TabIndex = 1825
        Me.B_Grouped_Items.Text = "LOAD GROUP ITEMS"
        Me.B_Grouped_Items.UseVisualStyleBackColor = False
        'B_Room
        Me.B_Room.BackColor = System.Drawing.Color.Gray
        Me.B_Room.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Room.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Room.FlatAppearance.BorderSize = 0
        Me.B_Room.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Room.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Room.ForeColor = System.Drawing.Color.White
        Me.B_Room.Location = New System.Drawing.Point(9, 6)
        Me.B_Room.Name = "B_Room"
        Me.B_Room.Size = New System.Drawing.Size(142, 37)
        Me.B_Room.TabIndex = 1826
        Me.B_Room.Text = "LOAD SALES PER ROOM"
        Me.B_Room.UseVisualStyleBackColor = False
        'B_Therapist
        Me.B_Therapist.BackColor = System.Drawing.Color.Gray
        Me.B_Therapist.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Therapist.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Therapist.FlatAppearance.BorderSize = 0
        Me.B_Therapist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Therapist.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Therapist.ForeColor = System.Drawing.Color.White
        Me.B_Therapist.Location = New System.Drawing.Point(9, 47)
        Me.B_Therapist.Name = "B_Therapist"
        Me.B_Therapist.Size = New System.Drawing.Size(142, 37)
        Me.B_Therapist.TabIndex = 1827
        Me.B_Therapist.Text = "LOAD SALES PER THERAPIST"
        Me.B_Therapist.UseVisualStyleBackColor = False
        'B_Employee
        Me.B_Employee.BackColor = System.Drawing.Color.Gray
        Me.B_Employee.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Employee.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Employee.FlatAppearance.BorderSize = 0
        Me.B_Employee.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Employee.ForeColor = System.Drawing.Color.White
        Me.B_Employee.Location = New System.Drawing.Point(1058, 167)
        Me.B_Employee.Name = "B_Employee"
        Me.B_Employee.Size = New System.Drawing.Size(142, 37)
        Me.B_Employee.TabIndex = 1828
        Me.B_Employee.Text = "LOAD TOTAL SALES PER EMPLOYEE"
        Me.B_Employee.UseVisualStyleBackColor = False
        'P_Buttons2
        Me.P_Buttons2.Controls.Add(Me.B_Therapist)
        Me.P_Buttons2.Controls.Add(Me.B_Room)
        Me.P_Buttons2.Location = New System.Drawing.Point(1050, 254)
        Me.P_Buttons2.Name = "P_Buttons2"
        Me.P_Buttons2.Size = New System.Drawing.Size(155, 91)
        Me.P_Buttons2.TabIndex = 1829
        'B_Employee2
        Me.B_Employee2.BackColor = System.Drawing.Color.Gray
        Me.B_Employee2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Employee2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Employee2.FlatAppearance.BorderSize = 0
        Me.B_Employee2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Employee2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Employee2.ForeColor = System.Drawing.Color.White
        Me.B_Employee2.Location = New System.Drawing.Point(1059, 210)
        Me.B_Employee2.Name = "B_Employee2"
        Me.B_Employee2.Size = New System.Drawing.Size(142, 37)
        Me.B_Employee2.TabIndex = 1829
        Me.B_Employee2.Text = "LOAD GROUP SALES PER EMPLOYEE"
        Me.B_Employee2.UseVisualStyleBackColor = False
        'L_Category
        Me.L_Category.AutoSize = True
        Me.L_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Category.ForeColor = System.Drawing.Color.Black
        Me.L_Category.Location = New System.Drawing.Point(308, 4)
        Me.L_Category.Name = "L_Category"
        Me.L_Category.Size = New System.Drawing.Size(73, 20)
        Me.L_Category.TabIndex = 1877
        Me.L_Category.Text = "Category"
        'CB_Category
        Me.CB_Category.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Category.ForeColor = System.Drawing.Color.Black
        Me.CB_Category.FormattingEnabled = True
        Me.CB_Category.Location = New System.Drawing.Point(305, 24)
        Me.CB_Category.Name = "CB_Category"
        Me.CB_Category.Size = New System.Drawing.Size(185, 24)
        Me.CB_Category.TabIndex = 1876
        'P_Buttons1
        Me.P_Buttons1.Controls.Add(Me.B_Load_Sales_Summary)
        Me.P_Buttons1.Controls.Add(Me.B_Load_Details)
        Me.P_Buttons1.Controls.Add(Me.B_Grouped_Items)
        Me.P_Buttons1.Location = New System.Drawing.Point(1049, 4)
        Me.P_Buttons1.Name = "P_Buttons1"
        Me.P_Buttons1.Size = New System.Drawing.Size(155, 156)
        Me.P_Buttons1.TabIndex = 1878
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(193, 602)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 22)
        Me.Label1.TabIndex = 1880
        Me.Label1.Text = "TOTAL  COST"
        'T_Total_Cost
        Me.T_Total_Cost.BackColor = System.Drawing.Color.White
        Me.T_Total_Cost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Cost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Cost.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Cost.HideSelection = False
        Me.T_Total_Cost.Location = New System.Drawing.Point(193, 630)
        Me.T_Total_Cost.Name = "T_Total_Cost"
        Me.T_Total_Cost.Size = New System.Drawing.Size(170, 21)
        Me.T_Total_Cost.TabIndex = 1879
        Me.T_Total_Cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(193, 661)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 22)
        Me.Label2.TabIndex = 1882
        Me.Label2.Text = "TOTAL REVENUE"
        'T_Total_Revenue
        Me.T_Total_Revenue.BackColor = System.Drawing.Color.White
        Me.T_Total_Revenue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Revenue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Revenue.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Revenue.HideSelection = False
        Me.T_Total_Revenue.Location = New System.Drawing.Point(193, 685)
        Me.T_Total_Revenue.Name = "T_Total_Revenue"
        Me.T_Total_Revenue.Size = New System.Drawing.Size(170, 21)
        Me.T_Total_Revenue.TabIndex = 1881
        Me.T_Total_Revenue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'L_General3
        Me.L_General3.AutoSize = True
        Me.L_General3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General3.ForeColor = System.Drawing.Color.Black
        Me.L_General3.Location = New System.Drawing.Point(307, 58)
        Me.L_General3.Name = "L_General3"
        Me.L_General3.Size = New System.Drawing.Size(75, 20)
        Me.L_General3.TabIndex = 1884
        Me.L_General3.Text = "General3"
        'CB_General3
        Me.CB_General3.BackColor = System.Drawing.Color.White
        Me.CB_General3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General3.ForeColor = System.Drawing.Color.Black
        Me.CB_General3.FormattingEnabled = True
        Me.CB_General3.Location = New System.Drawing.Point(305, 79)
        Me.CB_General3.Name = "CB_General3"
        Me.CB_General3.Size = New System.Drawing.Size(112, 24)
        Me.CB_General3.TabIndex = 1883
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(399, 602)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 22)
        Me.Label6.TabIndex = 1886
        Me.Label6.Text = "TOTAL  QTY"
        'T_Total_Qty
        Me.T_Total_Qty.BackColor = System.Drawing.Color.White
        Me.T_Total_Qty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Qty.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Qty.HideSelection = False
        Me.T_Total_Qty.Location = New System.Drawing.Point(399, 630)
        Me.T_Total_Qty.Name = "T_Total_Qty"
        Me.T_Total_Qty.Size = New System.Drawing.Size(123, 21)
        Me.T_Total_Qty.TabIndex = 1885
        Me.T_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'L_General4
        Me.L_General4.AutoSize = True
        Me.L_General4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_General4.ForeColor = System.Drawing.Color.Black
        Me.L_General4.Location = New System.Drawing.Point(423, 58)
        Me.L_General4.Name = "L_General4"
        Me.L_General4.Size = New System.Drawing.Size(75, 20)
        Me.L_General4.TabIndex = 1888
        Me.L_General4.Text = "General4"
        'CB_General4
        Me.CB_General4.BackColor = System.Drawing.Color.White
        Me.CB_General4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_General4.ForeColor = System.Drawing.Color.Black
        Me.CB_General4.FormattingEnabled = True
        Me.CB_General4.Location = New System.Drawing.Point(423, 79)
        Me.CB_General4.Name = "CB_General4"
        Me.CB_General4.Size = New System.Drawing.Size(112, 24)
        Me.CB_General4.TabIndex = 1887
        'RB_Services
        Me.RB_Services.BackColor = System.Drawing.Color.Gray
        Me.RB_Services.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Services.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.RB_Services.ForeColor = System.Drawing.Color.White
        Me.RB_Services.Location = New System.Drawing.Point(903, 44)
        Me.RB_Services.Name = "RB_Services"
        Me.RB_Services.Size = New System.Drawing.Size(134, 24)
        Me.RB_Services.TabIndex = 1891
        Me.RB_Services.Text = "Services"
        Me.RB_Services.UseVisualStyleBackColor = False
        'RB_All
        Me.RB_All.BackColor = System.Drawing.Color.Gray
        Me.RB_All.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_All.Checked = True
        Me.RB_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.RB_All.ForeColor = System.Drawing.Color.White
        Me.RB_All.Location = New System.Drawing.Point(903, 80)
        Me.RB_All.Name = "RB_All"
        Me.RB_All.Size = New System.Drawing.Size(134, 24)
        Me.RB_All.TabIndex = 1890
        Me.RB_All.TabStop = True
        Me.RB_All.Text = "Stock && Services"
        Me.RB_All.UseVisualStyleBackColor = False
        'RB_Stock
        Me.RB_Stock.BackColor = System.Drawing.Color.Gray
        Me.RB_Stock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Stock.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.RB_Stock.ForeColor = System.Drawing.Color.White
        Me.RB_Stock.Location = New System.Drawing.Point(903, 11)
        Me.RB_Stock.Name = "RB_Stock"
        Me.RB_Stock.Size = New System.Drawing.Size(134, 24)
        Me.RB_Stock.TabIndex = 1889
        Me.RB_Stock.Text = "Stock"
        Me.RB_Stock.UseVisualStyleBackColor = False
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 20)
        Me.Label4.TabIndex = 1893
        Me.Label4.Text = "Supplier"
        'CB_Supplier
        Me.CB_Supplier.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Supplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Supplier.ForeColor = System.Drawing.Color.Black
        Me.CB_Supplier.FormattingEnabled = True
        Me.CB_Supplier.Location = New System.Drawing.Point(10, 80)
        Me.CB_Supplier.Name = "CB_Supplier"
        Me.CB_Supplier.Size = New System.Drawing.Size(137, 24)
        Me.CB_Supplier.TabIndex = 1892
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(399, 661)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 22)
        Me.Label7.TabIndex = 1895
        Me.Label7.Text = "TOTAL TAX"
        'T_Total_TAX
        Me.T_Total_TAX.BackColor = System.Drawing.Color.White
        Me.T_Total_TAX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_TAX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_TAX.ForeColor = System.Drawing.Color.Black
        Me.T_Total_TAX.HideSelection = False
        Me.T_Total_TAX.Location = New System.Drawing.Point(399, 685)
        Me.T_Total_TAX.Name = "T_Total_TAX"
        Me.T_Total_TAX.Size = New System.Drawing.Size(123, 21)
        Me.T_Total_TAX.TabIndex = 1894
        Me.T_Total_TAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'B_Load_Export
        Me.B_Load_Export.BackColor = System.Drawing.Color.Gray
        Me.B_Load_Export.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Load_Export.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Load_Export.FlatAppearance.BorderSize = 0
        Me.B_Load_Export.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load_Export.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Load_Export.ForeColor = System.Drawing.Color.White
        Me.B_Load_Export.Location = New System.Drawing.Point(1370, 18)
        Me.B_Load_Export.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_Load_Export.Name = "B_Load_Export"
        Me.B_Load_Export.Size = New System.Drawing.Size(142, 37)
        Me.B_Load_Export.TabIndex = 2032
        Me.B_Load_Export.Text = "LOAD TO EXPORT"
        Me.B_Load_Export.UseVisualStyleBackColor = False
        'B_Export
        Me.B_Export.BackColor = System.Drawing.Color.Gray
        Me.B_Export.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Export.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Export.FlatAppearance.BorderSize = 0
        Me.B_Export.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Export.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Export.ForeColor = System.Drawing.Color.White
        Me.B_Export.Location = New System.Drawing.Point(1370, 67)
        Me.B_Export.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_Export.Name = "B_Export"
        Me.B_Export.Size = New System.Drawing.Size(142, 37)
        Me.B_Export.TabIndex = 2031
        Me.B_Export.Text = "EXPORT REPORT"
        Me.B_Export.UseVisualStyleBackColor = False
        'T_Employee
        Me.T_Employee.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Employee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Employee.ForeColor = System.Drawing.Color.Red
        Me.T_Employee.Location = New System.Drawing.Point(541, 79)
        Me.T_Employee.Name = "T_Employee"
        Me.T_Employee.Size = New System.Drawing.Size(198, 22)
        Me.T_Employee.TabIndex = 2034
        Me.T_Employee.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(537, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 20)
        Me.Label8.TabIndex = 2033
        Me.Label8.Text = "Employee Filter"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(742, 10)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 17)
        Me.Label12.TabIndex = 18764
        Me.Label12.Text = "SOURCE"
        'CB_Source
        Me.CB_Source.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Source.ForeColor = System.Drawing.Color.Black
        Me.CB_Source.FormattingEnabled = True
        Me.CB_Source.Location = New System.Drawing.Point(746, 27)
        Me.CB_Source.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CB_Source.Name = "CB_Source"
        Me.CB_Source.Size = New System.Drawing.Size(143, 23)
        Me.CB_Source.TabIndex = 18763
        'B_Load_Per_Category
        Me.B_Load_Per_Category.BackColor = System.Drawing.Color.Gray
        Me.B_Load_Per_Category.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Load_Per_Category.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Load_Per_Category.FlatAppearance.BorderSize = 0
        Me.B_Load_Per_Category.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load_Per_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Load_Per_Category.ForeColor = System.Drawing.Color.White
        Me.B_Load_Per_Category.Location = New System.Drawing.Point(1210, 15)
        Me.B_Load_Per_Category.Name = "B_Load_Per_Category"
        Me.B_Load_Per_Category.Size = New System.Drawing.Size(142, 37)
        Me.B_Load_Per_Category.TabIndex = 1828
        Me.B_Load_Per_Category.Text = "LOAD SALES PER CATEGORY"
        Me.B_Load_Per_Category.UseVisualStyleBackColor = False
        'B_Group_By_Clients
        Me.B_Group_By_Clients.BackColor = System.Drawing.Color.Gray
        Me.B_Group_By_Clients.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Group_By_Clients.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Group_By_Clients.FlatAppearance.BorderSize = 0
        Me.B_Group_By_Clients.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Group_By_Clients.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Group_By_Clients.ForeColor = System.Drawing.Color.White
        Me.B_Group_By_Clients.Location = New System.Drawing.Point(1210, 114)
        Me.B_Group_By_Clients.Name = "B_Group_By_Clients"
        Me.B_Group_By_Clients.Size = New System.Drawing.Size(142, 37)
        Me.B_Group_By_Clients.TabIndex = 18765
        Me.B_Group_By_Clients.Text = "GROUP BY CLIENTS"
        Me.B_Group_By_Clients.UseVisualStyleBackColor = False
        'B_Group_By_Suppliers
        Me.B_Group_By_Suppliers.BackColor = System.Drawing.Color.Gray
        Me.B_Group_By_Suppliers.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Group_By_Suppliers.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Group_By_Suppliers.FlatAppearance.BorderSize = 0
        Me.B_Group_By_Suppliers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Group_By_Suppliers.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Group_By_Suppliers.ForeColor = System.Drawing.Color.White
        Me.B_Group_By_Suppliers.Location = New System.Drawing.Point(1210, 167)
        Me.B_Group_By_Suppliers.Name = "B_Group_By_Suppliers"
        Me.B_Group_By_Suppliers.Size = New System.Drawing.Size(142, 37)
        Me.B_Group_By_Suppliers.TabIndex = 18766
        Me.B_Group_By_Suppliers.Text = "GROUP BY SUPPLIERS"
        Me.B_Group_By_Suppliers.UseVisualStyleBackColor = False
        'B_Load_Sales_And_Remaining_QTY
        Me.B_Load_Sales_And_Remaining_QTY.BackColor = System.Drawing.Color.Gray
        Me.B_Load_Sales_And_Remaining_QTY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Load_Sales_And_Remaining_QTY.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Load_Sales_And_Remaining_QTY.FlatAppearance.BorderSize = 0
        Me.B_Load_Sales_And_Remaining_QTY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load_Sales_And_Remaining_QTY.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!)
        Me.B_Load_Sales_And_Remaining_QTY.ForeColor = System.Drawing.Color.White
        Me.B_Load_Sales_And_Remaining_QTY.Location = New System.Drawing.Point(1210, 64)
        Me.B_Load_Sales_And_Remaining_QTY.Name = "B_Load_Sales_And_Remaining_QTY"
        Me.B_Load_Sales_And_Remaining_QTY.Size = New System.Drawing.Size(142, 37)
        Me.B_Load_Sales_And_Remaining_QTY.TabIndex = 18767
        Me.B_Load_Sales_And_Remaining_QTY.Text = "LOAD SALES AND REMAINING QTY"
        Me.B_Load_Sales_And_Remaining_QTY.UseVisualStyleBackColor = False
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(152, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 20)
        Me.Label9.TabIndex = 18769
        Me.Label9.Text = "Warehouse"
        'CB_Warehouse
        Me.CB_Warehouse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(152, 80)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(132, 24)
        Me.CB_Warehouse.TabIndex = 18768
        'B_Load_Sales_Aging
        Me.B_Load_Sales_Aging.BackColor = System.Drawing.Color.Gray
        Me.B_Load_Sales_Aging.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Load_Sales_Aging.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Load_Sales_Aging.FlatAppearance.BorderSize = 0
        Me.B_Load_Sales_Aging.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load_Sales_Aging.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!)
        Me.B_Load_Sales_Aging.ForeColor = System.Drawing.Color.White
        Me.B_Load_Sales_Aging.Location = New System.Drawing.Point(1210, 210)
        Me.B_Load_Sales_Aging.Name = "B_Load_Sales_Aging"
        Me.B_Load_Sales_Aging.Size = New System.Drawing.Size(142, 37)
        Me.B_Load_Sales_Aging.TabIndex = 1826
        Me.B_Load_Sales_Aging.Text = "LOAD SALES AGING"
        Me.B_Load_Sales_Aging.UseVisualStyleBackColor = False
        'CB_Therapist
        Me.CB_Therapist.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Therapist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Therapist.ForeColor = System.Drawing.Color.Black
        Me.CB_Therapist.FormattingEnabled = True
        Me.CB_Therapist.Location = New System.Drawing.Point(746, 78)
        Me.CB_Therapist.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CB_Therapist.Name = "CB_Therapist"
        Me.CB_Therapist.Size = New System.Drawing.Size(143, 23)
        Me.CB_Therapist.TabIndex = 18770
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(743, 59)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 17)
        Me.Label10.TabIndex = 18771
        Me.Label10.Text = "THERAPIST"
        'Frm_Reports_Sales
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1028, 609)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CB_Therapist)
        Me.Controls.Add(Me.B_Load_Sales_Aging)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.B_Load_Sales_And_Remaining_QTY)
        Me.Controls.Add(Me.B_Group_By_Suppliers)
        Me.Controls.Add(Me.B_Group_By_Clients)
        Me.Controls.Add(Me.B_Load_Per_Category)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.CB_Source)
        Me.Controls.Add(Me.T_Employee)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.B_Employee2)
        Me.Controls.Add(Me.B_Load_Export)
        Me.Controls.Add(Me.B_Employee)
        Me.Controls.Add(Me.B_Export)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Total_TAX)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CB_Supplier)
        Me.Controls.Add(Me.RB_Services)
        Me.Controls.Add(Me.RB_All)
        Me.Controls.Add(Me.RB_Stock)
        Me.Controls.Add(Me.L_General4)
        Me.Controls.Add(Me.CB_General4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Total_Qty)
        Me.Controls.Add(Me.L_General3)
        Me.Controls.Add(Me.CB_General3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Total_Revenue)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Total_Cost)
        Me.Controls.Add(Me.P_Buttons1)
        Me.Controls.Add(Me.L_Category)
        Me.Controls.Add(Me.CB_Category)
        Me.Controls.Add(Me.P_Buttons2)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.L_Discount)
        Me.Controls.Add(Me.T_Discounted_Amounts)
        Me.Controls.Add(Me.L_CASH)
        Me.Controls.Add(Me.T_CASH)
        Me.Controls.Add(Me.B_Print)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.DG_Drop)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DTP_TO)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm_Reports_Sales"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report Sales"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Buttons2.ResumeLayout(False)
        Me.P_Buttons1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

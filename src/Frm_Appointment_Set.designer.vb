Partial Class Frm_Appointment_Set
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Appointment_Set))
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DG_TEMP = New System.Windows.Forms.DataGridView()
        Me.T_Client_Name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.B_Move_To_Orders = New System.Windows.Forms.Button()
        Me.CB_CheckIn = New System.Windows.Forms.CheckBox()
        Me.DGT = New System.Windows.Forms.DataGridView()
        Me.B_Delete = New System.Windows.Forms.Button()
        Me.B_Update = New System.Windows.Forms.Button()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_TO_DATE = New System.Windows.Forms.TextBox()
        Me.T_From_Date = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.T_Duration = New System.Windows.Forms.ComboBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.DG_Details = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RB_CASH_Secondary = New System.Windows.Forms.RadioButton()
        Me.CB_Requested_Therapist = New System.Windows.Forms.CheckBox()
        Me.CB_Discount = New System.Windows.Forms.CheckBox()
        Me.CB_Packages = New System.Windows.Forms.CheckBox()
        Me.RB_Visa = New System.Windows.Forms.RadioButton()
        Me.CB_Complimentary = New System.Windows.Forms.CheckBox()
        Me.RB_Cash_Main = New System.Windows.Forms.RadioButton()
        Me.CB_Confirmed = New System.Windows.Forms.CheckBox()
        Me.CB_CheckOut = New System.Windows.Forms.CheckBox()
        Me.CB_Cancel_Appointment = New System.Windows.Forms.CheckBox()
        Me.CB_General3 = New System.Windows.Forms.CheckBox()
        Me.CB_General2 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_Services = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CB_Room = New System.Windows.Forms.ComboBox()
        Me.T_Therapist = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.P_Cancellation = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CB_Cancellation_Reason = New System.Windows.Forms.ComboBox()
        Me.B_Confirm_Cancellation = New System.Windows.Forms.Button()
        Me.DG_TEMP2 = New System.Windows.Forms.DataGridView()
        Me.B_Confirm_Move = New System.Windows.Forms.Button()
        Me.DG_Room = New System.Windows.Forms.DataGridView()
        Me.T_Client_Remarks = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.L_Modified_By = New System.Windows.Forms.Label()
        Me.L_Last_Modified = New System.Windows.Forms.Label()
        Me.L_Create_Date = New System.Windows.Forms.Label()
        Me.L_Last_Service = New System.Windows.Forms.Label()
        Me.DG_Last_Services = New System.Windows.Forms.DataGridView()
        Me.B_Add_Free_Service = New System.Windows.Forms.Button()
        Me.L_Free_Session = New System.Windows.Forms.Label()
        Me.L_Services = New System.Windows.Forms.Label()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.B_Search_Loyalty = New System.Windows.Forms.Button()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.P_Cancellation.SuspendLayout()
        CType(Me.DG_TEMP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Room, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Last_Services, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(776, 9)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 20)
        Me.Label8.TabIndex = 538
        Me.Label8.Text = "DURATION"
        '
        'DG_TEMP
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_TEMP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DG_TEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_TEMP.DefaultCellStyle = DataGridViewCellStyle3
        Me.DG_TEMP.Location = New System.Drawing.Point(1587, 20)
        Me.DG_TEMP.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_TEMP.Name = "DG_TEMP"
        Me.DG_TEMP.RowHeadersWidth = 57
        Me.DG_TEMP.Size = New System.Drawing.Size(52, 44)
        Me.DG_TEMP.TabIndex = 533
        Me.DG_TEMP.Visible = False
        '
        'T_Client_Name
        '
        Me.T_Client_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Client_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Client_Name.Enabled = False
        Me.T_Client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Client_Name.Location = New System.Drawing.Point(13, 37)
        Me.T_Client_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Client_Name.Name = "T_Client_Name"
        Me.T_Client_Name.Size = New System.Drawing.Size(327, 29)
        Me.T_Client_Name.TabIndex = 525
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(500, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 20)
        Me.Label1.TabIndex = 523
        Me.Label1.Text = "FROM DATE"
        '
        'B_Move_To_Orders
        '
        Me.B_Move_To_Orders.BackColor = System.Drawing.Color.Gray
        Me.B_Move_To_Orders.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Move_To_Orders.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Move_To_Orders.FlatAppearance.BorderSize = 0
        Me.B_Move_To_Orders.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Move_To_Orders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Move_To_Orders.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Move_To_Orders.ForeColor = System.Drawing.Color.White
        Me.B_Move_To_Orders.Location = New System.Drawing.Point(676, 556)
        Me.B_Move_To_Orders.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Move_To_Orders.Name = "B_Move_To_Orders"
        Me.B_Move_To_Orders.Size = New System.Drawing.Size(189, 66)
        Me.B_Move_To_Orders.TabIndex = 545
        Me.B_Move_To_Orders.Text = "CHECK IN"
        Me.B_Move_To_Orders.UseVisualStyleBackColor = False
        '
        'CB_CheckIn
        '
        Me.CB_CheckIn.BackColor = System.Drawing.Color.Gray
        Me.CB_CheckIn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_CheckIn.FlatAppearance.BorderSize = 0
        Me.CB_CheckIn.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_CheckIn.ForeColor = System.Drawing.Color.White
        Me.CB_CheckIn.Location = New System.Drawing.Point(227, 155)
        Me.CB_CheckIn.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_CheckIn.Name = "CB_CheckIn"
        Me.CB_CheckIn.Size = New System.Drawing.Size(277, 35)
        Me.CB_CheckIn.TabIndex = 428
        Me.CB_CheckIn.Text = "CHECKED IN"
        Me.CB_CheckIn.UseVisualStyleBackColor = False
        Me.CB_CheckIn.Visible = False
        '
        'DGT
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGT.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGT.Location = New System.Drawing.Point(1647, 20)
        Me.DGT.Margin = New System.Windows.Forms.Padding(4)
        Me.DGT.Name = "DGT"
        Me.DGT.RowHeadersWidth = 57
        Me.DGT.Size = New System.Drawing.Size(52, 44)
        Me.DGT.TabIndex = 551
        Me.DGT.Visible = False
        '
        'B_Delete
        '
        Me.B_Delete.BackColor = System.Drawing.Color.Gray
        Me.B_Delete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Delete.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Delete.FlatAppearance.BorderSize = 0
        Me.B_Delete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Delete.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Delete.ForeColor = System.Drawing.Color.White
        Me.B_Delete.Location = New System.Drawing.Point(887, 647)
        Me.B_Delete.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(277, 66)
        Me.B_Delete.TabIndex = 542
        Me.B_Delete.Text = "DELETE"
        Me.B_Delete.UseVisualStyleBackColor = False
        '
        'B_Update
        '
        Me.B_Update.BackColor = System.Drawing.Color.Gray
        Me.B_Update.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Update.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Update.FlatAppearance.BorderSize = 0
        Me.B_Update.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Update.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Update.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Update.ForeColor = System.Drawing.Color.White
        Me.B_Update.Location = New System.Drawing.Point(887, 556)
        Me.B_Update.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Update.Name = "B_Update"
        Me.B_Update.Size = New System.Drawing.Size(277, 66)
        Me.B_Update.TabIndex = 541
        Me.B_Update.Text = "UPDATE"
        Me.B_Update.UseVisualStyleBackColor = False
        '
        'B_Save
        '
        Me.B_Save.BackColor = System.Drawing.Color.Gray
        Me.B_Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Save.FlatAppearance.BorderSize = 0
        Me.B_Save.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save.ForeColor = System.Drawing.Color.White
        Me.B_Save.Location = New System.Drawing.Point(676, 643)
        Me.B_Save.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(189, 66)
        Me.B_Save.TabIndex = 539
        Me.B_Save.Text = "SAVE APPOINTMENT"
        Me.B_Save.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(1002, 8)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 20)
        Me.Label4.TabIndex = 547
        Me.Label4.Text = "TO DATE"
        '
        'T_TO_DATE
        '
        Me.T_TO_DATE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_TO_DATE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_TO_DATE.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_TO_DATE.ForeColor = System.Drawing.Color.Black
        Me.T_TO_DATE.Location = New System.Drawing.Point(936, 39)
        Me.T_TO_DATE.Margin = New System.Windows.Forms.Padding(4)
        Me.T_TO_DATE.Name = "T_TO_DATE"
        Me.T_TO_DATE.Size = New System.Drawing.Size(261, 29)
        Me.T_TO_DATE.TabIndex = 546
        '
        'T_From_Date
        '
        Me.T_From_Date.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_From_Date.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_From_Date.Enabled = False
        Me.T_From_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_From_Date.ForeColor = System.Drawing.Color.Black
        Me.T_From_Date.Location = New System.Drawing.Point(499, 37)
        Me.T_From_Date.Margin = New System.Windows.Forms.Padding(4)
        Me.T_From_Date.Name = "T_From_Date"
        Me.T_From_Date.Size = New System.Drawing.Size(238, 29)
        Me.T_From_Date.TabIndex = 549
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(1186, 556)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(273, 66)
        Me.Button3.TabIndex = 552
        Me.Button3.Text = "CLOSE"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'T_Duration
        '
        Me.T_Duration.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Duration.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Duration.ForeColor = System.Drawing.Color.Black
        Me.T_Duration.FormattingEnabled = True
        Me.T_Duration.Items.AddRange(New Object() {"30", "60", "90", "120", "150", "180", "210"})
        Me.T_Duration.Location = New System.Drawing.Point(779, 37)
        Me.T_Duration.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Duration.Name = "T_Duration"
        Me.T_Duration.Size = New System.Drawing.Size(112, 32)
        Me.T_Duration.TabIndex = 553
        '
        'DG
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle12
        Me.DG.Location = New System.Drawing.Point(1647, 84)
        Me.DG.Margin = New System.Windows.Forms.Padding(4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersWidth = 57
        Me.DG.Size = New System.Drawing.Size(63, 37)
        Me.DG.TabIndex = 555
        Me.DG.Visible = False
        '
        'DG_Details
        '
        Me.DG_Details.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Details.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Details.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DG_Details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Details.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Details.DefaultCellStyle = DataGridViewCellStyle18
        Me.DG_Details.Location = New System.Drawing.Point(13, 302)
        Me.DG_Details.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Details.Name = "DG_Details"
        Me.DG_Details.RowHeadersVisible = False
        Me.DG_Details.RowHeadersWidth = 57
        Me.DG_Details.RowTemplate.Height = 40
        Me.DG_Details.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Details.Size = New System.Drawing.Size(606, 226)
        Me.DG_Details.TabIndex = 1870
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.HeaderText = ""
        Me.DataGridViewButtonColumn1.MinimumWidth = 7
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Text = "Delete Service"
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn1.Width = 26
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.RB_CASH_Secondary)
        Me.Panel1.Controls.Add(Me.CB_Requested_Therapist)
        Me.Panel1.Controls.Add(Me.CB_Discount)
        Me.Panel1.Controls.Add(Me.CB_Packages)
        Me.Panel1.Controls.Add(Me.RB_Visa)
        Me.Panel1.Controls.Add(Me.CB_Complimentary)
        Me.Panel1.Controls.Add(Me.RB_Cash_Main)
        Me.Panel1.Controls.Add(Me.CB_Confirmed)
        Me.Panel1.Controls.Add(Me.CB_CheckOut)
        Me.Panel1.Controls.Add(Me.CB_CheckIn)
        Me.Panel1.Controls.Add(Me.CB_Cancel_Appointment)
        Me.Panel1.Location = New System.Drawing.Point(659, 303)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(807, 198)
        Me.Panel1.TabIndex = 1871
        '
        'RB_CASH_Secondary
        '
        Me.RB_CASH_Secondary.BackColor = System.Drawing.Color.Gray
        Me.RB_CASH_Secondary.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_CASH_Secondary.FlatAppearance.BorderSize = 0
        Me.RB_CASH_Secondary.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_CASH_Secondary.ForeColor = System.Drawing.Color.White
        Me.RB_CASH_Secondary.Location = New System.Drawing.Point(16, 59)
        Me.RB_CASH_Secondary.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_CASH_Secondary.Name = "RB_CASH_Secondary"
        Me.RB_CASH_Secondary.Size = New System.Drawing.Size(176, 35)
        Me.RB_CASH_Secondary.TabIndex = 1889
        Me.RB_CASH_Secondary.Text = "CASH LBP"
        Me.RB_CASH_Secondary.UseVisualStyleBackColor = False
        '
        'CB_Requested_Therapist
        '
        Me.CB_Requested_Therapist.BackColor = System.Drawing.Color.Gray
        Me.CB_Requested_Therapist.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Requested_Therapist.FlatAppearance.BorderSize = 0
        Me.CB_Requested_Therapist.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Requested_Therapist.ForeColor = System.Drawing.Color.White
        Me.CB_Requested_Therapist.Location = New System.Drawing.Point(227, 107)
        Me.CB_Requested_Therapist.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Requested_Therapist.Name = "CB_Requested_Therapist"
        Me.CB_Requested_Therapist.Size = New System.Drawing.Size(277, 35)
        Me.CB_Requested_Therapist.TabIndex = 435
        Me.CB_Requested_Therapist.Text = "REQUESTED THERAPIST"
        Me.CB_Requested_Therapist.UseVisualStyleBackColor = False
        '
        'CB_Discount
        '
        Me.CB_Discount.BackColor = System.Drawing.Color.Gray
        Me.CB_Discount.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Discount.FlatAppearance.BorderSize = 0
        Me.CB_Discount.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Discount.ForeColor = System.Drawing.Color.White
        Me.CB_Discount.Location = New System.Drawing.Point(227, 12)
        Me.CB_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Discount.Name = "CB_Discount"
        Me.CB_Discount.Size = New System.Drawing.Size(277, 35)
        Me.CB_Discount.TabIndex = 436
        Me.CB_Discount.Text = "DISCOUNT"
        Me.CB_Discount.UseVisualStyleBackColor = False
        '
        'CB_Packages
        '
        Me.CB_Packages.BackColor = System.Drawing.Color.Gray
        Me.CB_Packages.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Packages.FlatAppearance.BorderSize = 0
        Me.CB_Packages.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Packages.ForeColor = System.Drawing.Color.White
        Me.CB_Packages.Location = New System.Drawing.Point(525, 106)
        Me.CB_Packages.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Packages.Name = "CB_Packages"
        Me.CB_Packages.Size = New System.Drawing.Size(274, 35)
        Me.CB_Packages.TabIndex = 432
        Me.CB_Packages.Text = "PACKAGE"
        Me.CB_Packages.UseVisualStyleBackColor = False
        '
        'RB_Visa
        '
        Me.RB_Visa.BackColor = System.Drawing.Color.Gray
        Me.RB_Visa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Visa.FlatAppearance.BorderSize = 0
        Me.RB_Visa.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Visa.ForeColor = System.Drawing.Color.White
        Me.RB_Visa.Location = New System.Drawing.Point(16, 106)
        Me.RB_Visa.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Visa.Name = "RB_Visa"
        Me.RB_Visa.Size = New System.Drawing.Size(176, 35)
        Me.RB_Visa.TabIndex = 1888
        Me.RB_Visa.Text = "VISA"
        Me.RB_Visa.UseVisualStyleBackColor = False
        '
        'CB_Complimentary
        '
        Me.CB_Complimentary.BackColor = System.Drawing.Color.Gray
        Me.CB_Complimentary.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Complimentary.FlatAppearance.BorderSize = 0
        Me.CB_Complimentary.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Complimentary.ForeColor = System.Drawing.Color.White
        Me.CB_Complimentary.Location = New System.Drawing.Point(525, 59)
        Me.CB_Complimentary.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Complimentary.Name = "CB_Complimentary"
        Me.CB_Complimentary.Size = New System.Drawing.Size(274, 35)
        Me.CB_Complimentary.TabIndex = 431
        Me.CB_Complimentary.Text = "COMPLIMENTARY"
        Me.CB_Complimentary.UseVisualStyleBackColor = False
        '
        'RB_Cash_Main
        '
        Me.RB_Cash_Main.BackColor = System.Drawing.Color.Gray
        Me.RB_Cash_Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_Cash_Main.Checked = True
        Me.RB_Cash_Main.FlatAppearance.BorderSize = 0
        Me.RB_Cash_Main.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Cash_Main.ForeColor = System.Drawing.Color.White
        Me.RB_Cash_Main.Location = New System.Drawing.Point(16, 13)
        Me.RB_Cash_Main.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Cash_Main.Name = "RB_Cash_Main"
        Me.RB_Cash_Main.Size = New System.Drawing.Size(176, 35)
        Me.RB_Cash_Main.TabIndex = 1887
        Me.RB_Cash_Main.TabStop = True
        Me.RB_Cash_Main.Text = "CASH USD"
        Me.RB_Cash_Main.UseVisualStyleBackColor = False
        '
        'CB_Confirmed
        '
        Me.CB_Confirmed.BackColor = System.Drawing.Color.Gray
        Me.CB_Confirmed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Confirmed.FlatAppearance.BorderSize = 0
        Me.CB_Confirmed.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Confirmed.ForeColor = System.Drawing.Color.White
        Me.CB_Confirmed.Location = New System.Drawing.Point(227, 59)
        Me.CB_Confirmed.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Confirmed.Name = "CB_Confirmed"
        Me.CB_Confirmed.Size = New System.Drawing.Size(277, 35)
        Me.CB_Confirmed.TabIndex = 430
        Me.CB_Confirmed.Text = "CONFIRMED"
        Me.CB_Confirmed.UseVisualStyleBackColor = False
        '
        'CB_CheckOut
        '
        Me.CB_CheckOut.BackColor = System.Drawing.Color.Gray
        Me.CB_CheckOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_CheckOut.FlatAppearance.BorderSize = 0
        Me.CB_CheckOut.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_CheckOut.ForeColor = System.Drawing.Color.White
        Me.CB_CheckOut.Location = New System.Drawing.Point(525, 13)
        Me.CB_CheckOut.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_CheckOut.Name = "CB_CheckOut"
        Me.CB_CheckOut.Size = New System.Drawing.Size(274, 35)
        Me.CB_CheckOut.TabIndex = 429
        Me.CB_CheckOut.Text = "CHECKED OUT"
        Me.CB_CheckOut.UseVisualStyleBackColor = False
        '
        'CB_Cancel_Appointment
        '
        Me.CB_Cancel_Appointment.BackColor = System.Drawing.Color.Gray
        Me.CB_Cancel_Appointment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Cancel_Appointment.FlatAppearance.BorderSize = 0
        Me.CB_Cancel_Appointment.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Cancel_Appointment.ForeColor = System.Drawing.Color.White
        Me.CB_Cancel_Appointment.Location = New System.Drawing.Point(525, 155)
        Me.CB_Cancel_Appointment.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Cancel_Appointment.Name = "CB_Cancel_Appointment"
        Me.CB_Cancel_Appointment.Size = New System.Drawing.Size(274, 35)
        Me.CB_Cancel_Appointment.TabIndex = 436
        Me.CB_Cancel_Appointment.Text = "CANCEL APPOINTMENT"
        Me.CB_Cancel_Appointment.UseVisualStyleBackColor = False
        '
        'CB_General3
        '
        Me.CB_General3.AutoSize = True
        Me.CB_General3.BackColor = System.Drawing.Color.Gray
        Me.CB_General3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_General3.ForeColor = System.Drawing.Color.White
        Me.CB_General3.Location = New System.Drawing.Point(1488, 303)
        Me.CB_General3.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General3.Name = "CB_General3"
        Me.CB_General3.Size = New System.Drawing.Size(108, 24)
        Me.CB_General3.TabIndex = 434
        Me.CB_General3.Text = "General3"
        Me.CB_General3.UseVisualStyleBackColor = True
        Me.CB_General3.Visible = False
        '
        'CB_General2
        '
        Me.CB_General2.AutoSize = True
        Me.CB_General2.BackColor = System.Drawing.Color.Gray
        Me.CB_General2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_General2.ForeColor = System.Drawing.Color.White
        Me.CB_General2.Location = New System.Drawing.Point(1488, 332)
        Me.CB_General2.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_General2.Name = "CB_General2"
        Me.CB_General2.Size = New System.Drawing.Size(108, 24)
        Me.CB_General2.TabIndex = 433
        Me.CB_General2.Text = "General2"
        Me.CB_General2.UseVisualStyleBackColor = True
        Me.CB_General2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(932, 83)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 20)
        Me.Label2.TabIndex = 1873
        Me.Label2.Text = "THERAPIST"
        '
        'CB_Services
        '
        Me.CB_Services.BackColor = System.Drawing.Color.White
        Me.CB_Services.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Services.ForeColor = System.Drawing.Color.White
        Me.CB_Services.FormattingEnabled = True
        Me.CB_Services.Location = New System.Drawing.Point(499, 107)
        Me.CB_Services.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Services.Name = "CB_Services"
        Me.CB_Services.Size = New System.Drawing.Size(392, 32)
        Me.CB_Services.TabIndex = 1872
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(13, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 20)
        Me.Label5.TabIndex = 1874
        Me.Label5.Text = "SELECT CLIENT"
        '
        'CB_Room
        '
        Me.CB_Room.BackColor = System.Drawing.Color.White
        Me.CB_Room.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Room.ForeColor = System.Drawing.Color.White
        Me.CB_Room.FormattingEnabled = True
        Me.CB_Room.Location = New System.Drawing.Point(13, 108)
        Me.CB_Room.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Room.Name = "CB_Room"
        Me.CB_Room.Size = New System.Drawing.Size(326, 32)
        Me.CB_Room.TabIndex = 1876
        '
        'T_Therapist
        '
        Me.T_Therapist.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Therapist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Therapist.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Therapist.ForeColor = System.Drawing.Color.Black
        Me.T_Therapist.Location = New System.Drawing.Point(936, 107)
        Me.T_Therapist.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Therapist.Name = "T_Therapist"
        Me.T_Therapist.Size = New System.Drawing.Size(261, 29)
        Me.T_Therapist.TabIndex = 1877
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(17, 84)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 20)
        Me.Label7.TabIndex = 1878
        Me.Label7.Text = "ROOMS"
        '
        'B_Add
        '
        Me.B_Add.BackColor = System.Drawing.Color.Gray
        Me.B_Add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Add.FlatAppearance.BorderSize = 0
        Me.B_Add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add.ForeColor = System.Drawing.Color.White
        Me.B_Add.Location = New System.Drawing.Point(706, 169)
        Me.B_Add.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(185, 66)
        Me.B_Add.TabIndex = 1879
        Me.B_Add.Text = "ADD SERVICE"
        Me.B_Add.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(6, 276)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(217, 20)
        Me.Label9.TabIndex = 1882
        Me.Label9.Text = "APPOINTMENT DETAILS"
        '
        'T_Remarks
        '
        Me.T_Remarks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Remarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Remarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Remarks.ForeColor = System.Drawing.Color.Black
        Me.T_Remarks.Location = New System.Drawing.Point(13, 558)
        Me.T_Remarks.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Remarks.Multiline = True
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Size = New System.Drawing.Size(603, 101)
        Me.T_Remarks.TabIndex = 1885
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(13, 534)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(229, 20)
        Me.Label11.TabIndex = 1884
        Me.Label11.Text = "APPOINTMENT REMARKS"
        '
        'P_Cancellation
        '
        Me.P_Cancellation.Controls.Add(Me.Label3)
        Me.P_Cancellation.Controls.Add(Me.CB_Cancellation_Reason)
        Me.P_Cancellation.Controls.Add(Me.B_Confirm_Cancellation)
        Me.P_Cancellation.Location = New System.Drawing.Point(1474, 364)
        Me.P_Cancellation.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Cancellation.Name = "P_Cancellation"
        Me.P_Cancellation.Size = New System.Drawing.Size(312, 146)
        Me.P_Cancellation.TabIndex = 1886
        Me.P_Cancellation.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(14, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(185, 20)
        Me.Label3.TabIndex = 1889
        Me.Label3.Text = "Cancellation Reason"
        '
        'CB_Cancellation_Reason
        '
        Me.CB_Cancellation_Reason.BackColor = System.Drawing.Color.White
        Me.CB_Cancellation_Reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Cancellation_Reason.ForeColor = System.Drawing.Color.White
        Me.CB_Cancellation_Reason.FormattingEnabled = True
        Me.CB_Cancellation_Reason.Items.AddRange(New Object() {"Client cancelled", "Client did not show up", "Therapist not available", "Rescheduled", "Illness", "Emergency", "Other"})
        Me.CB_Cancellation_Reason.Location = New System.Drawing.Point(18, 37)
        Me.CB_Cancellation_Reason.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Cancellation_Reason.Name = "CB_Cancellation_Reason"
        Me.CB_Cancellation_Reason.Size = New System.Drawing.Size(279, 32)
        Me.CB_Cancellation_Reason.TabIndex = 1888
        '
        'B_Confirm_Cancellation
        '
        Me.B_Confirm_Cancellation.BackColor = System.Drawing.Color.Gray
        Me.B_Confirm_Cancellation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Confirm_Cancellation.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Confirm_Cancellation.FlatAppearance.BorderSize = 0
        Me.B_Confirm_Cancellation.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Confirm_Cancellation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Confirm_Cancellation.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Confirm_Cancellation.ForeColor = System.Drawing.Color.White
        Me.B_Confirm_Cancellation.Location = New System.Drawing.Point(18, 77)
        Me.B_Confirm_Cancellation.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Confirm_Cancellation.Name = "B_Confirm_Cancellation"
        Me.B_Confirm_Cancellation.Size = New System.Drawing.Size(213, 54)
        Me.B_Confirm_Cancellation.TabIndex = 1887
        Me.B_Confirm_Cancellation.Text = "CONFIRM CANCELLATION"
        Me.B_Confirm_Cancellation.UseVisualStyleBackColor = False
        '
        'DG_TEMP2
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_TEMP2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DG_TEMP2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_TEMP2.DefaultCellStyle = DataGridViewCellStyle14
        Me.DG_TEMP2.Location = New System.Drawing.Point(1587, 76)
        Me.DG_TEMP2.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_TEMP2.Name = "DG_TEMP2"
        Me.DG_TEMP2.RowHeadersWidth = 57
        Me.DG_TEMP2.Size = New System.Drawing.Size(52, 44)
        Me.DG_TEMP2.TabIndex = 1889
        Me.DG_TEMP2.Visible = False
        '
        'B_Confirm_Move
        '
        Me.B_Confirm_Move.BackColor = System.Drawing.Color.Gray
        Me.B_Confirm_Move.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Confirm_Move.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Confirm_Move.FlatAppearance.BorderSize = 0
        Me.B_Confirm_Move.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Confirm_Move.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Confirm_Move.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Confirm_Move.ForeColor = System.Drawing.Color.White
        Me.B_Confirm_Move.Location = New System.Drawing.Point(1186, 643)
        Me.B_Confirm_Move.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Confirm_Move.Name = "B_Confirm_Move"
        Me.B_Confirm_Move.Size = New System.Drawing.Size(273, 64)
        Me.B_Confirm_Move.TabIndex = 1890
        Me.B_Confirm_Move.Text = "CONFIRM APPOINTMENT MOVE"
        Me.B_Confirm_Move.UseVisualStyleBackColor = False
        '
        'DG_Room
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Room.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DG_Room.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Room.DefaultCellStyle = DataGridViewCellStyle20
        Me.DG_Room.Location = New System.Drawing.Point(1527, 20)
        Me.DG_Room.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Room.Name = "DG_Room"
        Me.DG_Room.RowHeadersWidth = 57
        Me.DG_Room.Size = New System.Drawing.Size(52, 44)
        Me.DG_Room.TabIndex = 1891
        Me.DG_Room.Visible = False
        '
        'T_Client_Remarks
        '
        Me.T_Client_Remarks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Client_Remarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Client_Remarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client_Remarks.ForeColor = System.Drawing.Color.Black
        Me.T_Client_Remarks.Location = New System.Drawing.Point(16, 695)
        Me.T_Client_Remarks.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Client_Remarks.Multiline = True
        Me.T_Client_Remarks.Name = "T_Client_Remarks"
        Me.T_Client_Remarks.ReadOnly = True
        Me.T_Client_Remarks.Size = New System.Drawing.Size(603, 101)
        Me.T_Client_Remarks.TabIndex = 1972
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 670)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(165, 20)
        Me.Label6.TabIndex = 1971
        Me.Label6.Text = "CLIENT REMARKS"
        '
        'L_Modified_By
        '
        Me.L_Modified_By.AutoSize = True
        Me.L_Modified_By.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Modified_By.ForeColor = System.Drawing.Color.Black
        Me.L_Modified_By.Location = New System.Drawing.Point(17, 202)
        Me.L_Modified_By.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L_Modified_By.Name = "L_Modified_By"
        Me.L_Modified_By.Size = New System.Drawing.Size(116, 20)
        Me.L_Modified_By.TabIndex = 1973
        Me.L_Modified_By.Text = "Modified By:"
        Me.L_Modified_By.Visible = False
        '
        'L_Last_Modified
        '
        Me.L_Last_Modified.AutoSize = True
        Me.L_Last_Modified.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Last_Modified.ForeColor = System.Drawing.Color.Black
        Me.L_Last_Modified.Location = New System.Drawing.Point(17, 240)
        Me.L_Last_Modified.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L_Last_Modified.Name = "L_Last_Modified"
        Me.L_Last_Modified.Size = New System.Drawing.Size(131, 20)
        Me.L_Last_Modified.TabIndex = 1974
        Me.L_Last_Modified.Text = "Last Modified:"
        Me.L_Last_Modified.Visible = False
        '
        'L_Create_Date
        '
        Me.L_Create_Date.AutoSize = True
        Me.L_Create_Date.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Create_Date.ForeColor = System.Drawing.Color.Black
        Me.L_Create_Date.Location = New System.Drawing.Point(17, 169)
        Me.L_Create_Date.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L_Create_Date.Name = "L_Create_Date"
        Me.L_Create_Date.Size = New System.Drawing.Size(116, 20)
        Me.L_Create_Date.TabIndex = 1975
        Me.L_Create_Date.Text = "Create Date:"
        Me.L_Create_Date.Visible = False
        '
        'L_Last_Service
        '
        Me.L_Last_Service.AutoSize = True
        Me.L_Last_Service.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Last_Service.ForeColor = System.Drawing.Color.Black
        Me.L_Last_Service.Location = New System.Drawing.Point(1226, 84)
        Me.L_Last_Service.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L_Last_Service.Name = "L_Last_Service"
        Me.L_Last_Service.Size = New System.Drawing.Size(255, 20)
        Me.L_Last_Service.TabIndex = 1976
        Me.L_Last_Service.Text = "LAST 5 ORDERED SERVICES"
        Me.L_Last_Service.Visible = False
        '
        'DG_Last_Services
        '
        Me.DG_Last_Services.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Last_Services.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Last_Services.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DG_Last_Services.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Last_Services.DefaultCellStyle = DataGridViewCellStyle16
        Me.DG_Last_Services.Location = New System.Drawing.Point(1220, 108)
        Me.DG_Last_Services.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Last_Services.Name = "DG_Last_Services"
        Me.DG_Last_Services.RowHeadersVisible = False
        Me.DG_Last_Services.RowHeadersWidth = 57
        Me.DG_Last_Services.RowTemplate.Height = 40
        Me.DG_Last_Services.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Last_Services.Size = New System.Drawing.Size(410, 177)
        Me.DG_Last_Services.TabIndex = 1977
        '
        'B_Add_Free_Service
        '
        Me.B_Add_Free_Service.BackColor = System.Drawing.Color.Gray
        Me.B_Add_Free_Service.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add_Free_Service.FlatAppearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.B_Add_Free_Service.FlatAppearance.BorderSize = 0
        Me.B_Add_Free_Service.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Add_Free_Service.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add_Free_Service.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add_Free_Service.ForeColor = System.Drawing.Color.White
        Me.B_Add_Free_Service.Location = New System.Drawing.Point(499, 169)
        Me.B_Add_Free_Service.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add_Free_Service.Name = "B_Add_Free_Service"
        Me.B_Add_Free_Service.Size = New System.Drawing.Size(185, 66)
        Me.B_Add_Free_Service.TabIndex = 1978
        Me.B_Add_Free_Service.Text = "ADD FREE SERVICE"
        Me.B_Add_Free_Service.UseVisualStyleBackColor = False
        Me.B_Add_Free_Service.Visible = False
        '
        'L_Free_Session
        '
        Me.L_Free_Session.AutoSize = True
        Me.L_Free_Session.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Free_Session.ForeColor = System.Drawing.Color.Gray
        Me.L_Free_Session.Location = New System.Drawing.Point(474, 255)
        Me.L_Free_Session.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L_Free_Session.Name = "L_Free_Session"
        Me.L_Free_Session.Size = New System.Drawing.Size(306, 20)
        Me.L_Free_Session.TabIndex = 1979
        Me.L_Free_Session.Text = "Client Is Eligible for a Free Session"
        Me.L_Free_Session.Visible = False
        '
        'L_Services
        '
        Me.L_Services.AutoSize = True
        Me.L_Services.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Services.ForeColor = System.Drawing.Color.Black
        Me.L_Services.Location = New System.Drawing.Point(500, 84)
        Me.L_Services.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Services.Name = "L_Services"
        Me.L_Services.Size = New System.Drawing.Size(97, 20)
        Me.L_Services.TabIndex = 1980
        Me.L_Services.Text = "SERVICES"
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(364, 6)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(127, 53)
        Me.B_Search.TabIndex = 1981
        Me.B_Search.Text = "Search Client"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'B_Search_Loyalty
        '
        Me.B_Search_Loyalty.BackColor = System.Drawing.Color.Gray
        Me.B_Search_Loyalty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search_Loyalty.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Search_Loyalty.FlatAppearance.BorderSize = 0
        Me.B_Search_Loyalty.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Search_Loyalty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search_Loyalty.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search_Loyalty.ForeColor = System.Drawing.Color.White
        Me.B_Search_Loyalty.Location = New System.Drawing.Point(364, 84)
        Me.B_Search_Loyalty.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search_Loyalty.Name = "B_Search_Loyalty"
        Me.B_Search_Loyalty.Size = New System.Drawing.Size(127, 83)
        Me.B_Search_Loyalty.TabIndex = 1982
        Me.B_Search_Loyalty.Text = "Search Loyalty Client"
        Me.B_Search_Loyalty.UseVisualStyleBackColor = False
        '
        'Frm_Appointment_Set
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1753, 902)
        Me.Controls.Add(Me.B_Search_Loyalty)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.L_Services)
        Me.Controls.Add(Me.L_Free_Session)
        Me.Controls.Add(Me.B_Add_Free_Service)
        Me.Controls.Add(Me.DG_Last_Services)
        Me.Controls.Add(Me.L_Last_Service)
        Me.Controls.Add(Me.L_Create_Date)
        Me.Controls.Add(Me.L_Last_Modified)
        Me.Controls.Add(Me.L_Modified_By)
        Me.Controls.Add(Me.T_Client_Remarks)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DG_Room)
        Me.Controls.Add(Me.B_Confirm_Move)
        Me.Controls.Add(Me.DG_TEMP2)
        Me.Controls.Add(Me.P_Cancellation)
        Me.Controls.Add(Me.CB_General2)
        Me.Controls.Add(Me.CB_General3)
        Me.Controls.Add(Me.T_Remarks)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.B_Add)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Therapist)
        Me.Controls.Add(Me.CB_Room)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CB_Services)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DG_Details)
        Me.Controls.Add(Me.DGT)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.T_Duration)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.T_From_Date)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_TO_DATE)
        Me.Controls.Add(Me.B_Move_To_Orders)
        Me.Controls.Add(Me.B_Delete)
        Me.Controls.Add(Me.B_Update)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DG_TEMP)
        Me.Controls.Add(Me.T_Client_Name)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Appointment_Set"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Appointments Set"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.P_Cancellation.ResumeLayout(False)
        Me.P_Cancellation.PerformLayout()
        CType(Me.DG_TEMP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Room, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Last_Services, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

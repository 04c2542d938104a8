Partial Class Frm_Appointment_Load
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.T_P_ID = New System.Windows.Forms.TextBox()
        Me.T_DOC_TEMP = New System.Windows.Forms.TextBox()
        Me.T_DOC10 = New System.Windows.Forms.TextBox()
        Me.T_DOC9 = New System.Windows.Forms.TextBox()
        Me.T_DOC8 = New System.Windows.Forms.TextBox()
        Me.T_DOC7 = New System.Windows.Forms.TextBox()
        Me.T_DOC6 = New System.Windows.Forms.TextBox()
        Me.T_DOC5 = New System.Windows.Forms.TextBox()
        Me.T_DOC4 = New System.Windows.Forms.TextBox()
        Me.T_DOC3 = New System.Windows.Forms.TextBox()
        Me.T_DOC2 = New System.Windows.Forms.TextBox()
        Me.T_DOC1 = New System.Windows.Forms.TextBox()
        Me.T_Column = New System.Windows.Forms.TextBox()
        Me.T_ROW = New System.Windows.Forms.TextBox()
        Me.DG_TEMP = New System.Windows.Forms.DataGridView()
        Me.B_Load = New System.Windows.Forms.Button()
        Me.DTP_1 = New System.Windows.Forms.DateTimePicker()
        Me.DG_APPT = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.T_DOC11 = New System.Windows.Forms.TextBox()
        Me.T_DOC12 = New System.Windows.Forms.TextBox()
        Me.T_DOC14 = New System.Windows.Forms.TextBox()
        Me.T_DOC13 = New System.Windows.Forms.TextBox()
        Me.T_DOC15 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.P_Options = New System.Windows.Forms.Panel()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.OptionsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.T_DOC20 = New System.Windows.Forms.TextBox()
        Me.T_DOC19 = New System.Windows.Forms.TextBox()
        Me.T_DOC18 = New System.Windows.Forms.TextBox()
        Me.T_DOC17 = New System.Windows.Forms.TextBox()
        Me.T_DOC16 = New System.Windows.Forms.TextBox()
        Me.B_Send_SMS_Reminder = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_APPT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Options.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'T_P_ID
        '
        Me.T_P_ID.BackColor = System.Drawing.Color.Yellow
        Me.T_P_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_P_ID.Location = New System.Drawing.Point(1326, 22)
        Me.T_P_ID.Name = "T_P_ID"
        Me.T_P_ID.Size = New System.Drawing.Size(29, 29)
        Me.T_P_ID.TabIndex = 329
        Me.T_P_ID.Visible = False
        '
        'T_DOC_TEMP
        '
        Me.T_DOC_TEMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC_TEMP.Location = New System.Drawing.Point(1002, 39)
        Me.T_DOC_TEMP.Name = "T_DOC_TEMP"
        Me.T_DOC_TEMP.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC_TEMP.TabIndex = 326
        Me.T_DOC_TEMP.Visible = False
        '
        'T_DOC10
        '
        Me.T_DOC10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC10.Location = New System.Drawing.Point(1172, 36)
        Me.T_DOC10.Name = "T_DOC10"
        Me.T_DOC10.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC10.TabIndex = 325
        Me.T_DOC10.Visible = False
        '
        'T_DOC9
        '
        Me.T_DOC9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC9.Location = New System.Drawing.Point(1272, 94)
        Me.T_DOC9.Name = "T_DOC9"
        Me.T_DOC9.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC9.TabIndex = 324
        Me.T_DOC9.Visible = False
        '
        'T_DOC8
        '
        Me.T_DOC8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC8.Location = New System.Drawing.Point(1101, 36)
        Me.T_DOC8.Name = "T_DOC8"
        Me.T_DOC8.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC8.TabIndex = 323
        Me.T_DOC8.Visible = False
        '
        'T_DOC7
        '
        Me.T_DOC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC7.Location = New System.Drawing.Point(1066, 36)
        Me.T_DOC7.Name = "T_DOC7"
        Me.T_DOC7.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC7.TabIndex = 322
        Me.T_DOC7.Visible = False
        '
        'T_DOC6
        '
        Me.T_DOC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC6.Location = New System.Drawing.Point(1028, 36)
        Me.T_DOC6.Name = "T_DOC6"
        Me.T_DOC6.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC6.TabIndex = 321
        Me.T_DOC6.Visible = False
        '
        'T_DOC5
        '
        Me.T_DOC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC5.Location = New System.Drawing.Point(993, 36)
        Me.T_DOC5.Name = "T_DOC5"
        Me.T_DOC5.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC5.TabIndex = 320
        Me.T_DOC5.Visible = False
        '
        'T_DOC4
        '
        Me.T_DOC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC4.Location = New System.Drawing.Point(1157, 40)
        Me.T_DOC4.Name = "T_DOC4"
        Me.T_DOC4.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC4.TabIndex = 319
        Me.T_DOC4.Visible = False
        '
        'T_DOC3
        '
        Me.T_DOC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC3.Location = New System.Drawing.Point(1122, 40)
        Me.T_DOC3.Name = "T_DOC3"
        Me.T_DOC3.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC3.TabIndex = 318
        Me.T_DOC3.Visible = False
        '
        'T_DOC2
        '
        Me.T_DOC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC2.Location = New System.Drawing.Point(1084, 40)
        Me.T_DOC2.Name = "T_DOC2"
        Me.T_DOC2.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC2.TabIndex = 317
        Me.T_DOC2.Visible = False
        '
        'T_DOC1
        '
        Me.T_DOC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC1.Location = New System.Drawing.Point(1050, 40)
        Me.T_DOC1.Name = "T_DOC1"
        Me.T_DOC1.Size = New System.Drawing.Size(28, 29)
        Me.T_DOC1.TabIndex = 316
        Me.T_DOC1.Visible = False
        '
        'T_Column
        '
        Me.T_Column.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Column.Location = New System.Drawing.Point(946, 40)
        Me.T_Column.Name = "T_Column"
        Me.T_Column.Size = New System.Drawing.Size(29, 29)
        Me.T_Column.TabIndex = 315
        Me.T_Column.Visible = False
        '
        'T_ROW
        '
        Me.T_ROW.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_ROW.Location = New System.Drawing.Point(896, -1)
        Me.T_ROW.Name = "T_ROW"
        Me.T_ROW.Size = New System.Drawing.Size(29, 29)
        Me.T_ROW.TabIndex = 314
        Me.T_ROW.Visible = False
        '
        'DG_TEMP
        '
        Me.DG_TEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_TEMP.Location = New System.Drawing.Point(1172, 28)
        Me.DG_TEMP.Name = "DG_TEMP"
        Me.DG_TEMP.RowHeadersWidth = 51
        Me.DG_TEMP.Size = New System.Drawing.Size(81, 36)
        Me.DG_TEMP.TabIndex = 313
        Me.DG_TEMP.Visible = False
        '
        'B_Load
        '
        Me.B_Load.BackColor = System.Drawing.Color.Gray
        Me.B_Load.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Load.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Load.FlatAppearance.BorderSize = 0
        Me.B_Load.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Load.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Load.ForeColor = System.Drawing.Color.White
        Me.B_Load.Location = New System.Drawing.Point(164, 13)
        Me.B_Load.Name = "B_Load"
        Me.B_Load.Size = New System.Drawing.Size(139, 59)
        Me.B_Load.TabIndex = 312
        Me.B_Load.Text = "LOAD"
        Me.B_Load.UseVisualStyleBackColor = False
        '
        'DTP_1
        '
        Me.DTP_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_1.Location = New System.Drawing.Point(12, 18)
        Me.DTP_1.Name = "DTP_1"
        Me.DTP_1.Size = New System.Drawing.Size(147, 29)
        Me.DTP_1.TabIndex = 311
        '
        'DG_APPT
        '
        Me.DG_APPT.AllowUserToAddRows = False
        Me.DG_APPT.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_APPT.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DG_APPT.BackgroundColor = System.Drawing.Color.White
        Me.DG_APPT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DG_APPT.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_APPT.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DG_APPT.ColumnHeadersHeight = 45
        Me.DG_APPT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_APPT.DefaultCellStyle = DataGridViewCellStyle6
        Me.DG_APPT.Location = New System.Drawing.Point(2, 94)
        Me.DG_APPT.Name = "DG_APPT"
        Me.DG_APPT.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_APPT.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DG_APPT.RowHeadersVisible = False
        Me.DG_APPT.RowHeadersWidth = 30
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_APPT.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DG_APPT.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG_APPT.RowTemplate.Height = 35
        Me.DG_APPT.RowTemplate.ReadOnly = True
        Me.DG_APPT.Size = New System.Drawing.Size(1880, 879)
        Me.DG_APPT.StandardTab = True
        Me.DG_APPT.TabIndex = 310
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Yellow
        Me.Panel1.Location = New System.Drawing.Point(461, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(28, 19)
        Me.Panel1.TabIndex = 330
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Green
        Me.Panel2.Location = New System.Drawing.Point(461, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(28, 19)
        Me.Panel2.TabIndex = 331
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Red
        Me.Panel3.Location = New System.Drawing.Point(461, 58)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(28, 19)
        Me.Panel3.TabIndex = 331
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(495, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 20)
        Me.Label5.TabIndex = 1875
        Me.Label5.Text = "CONFIRMED"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(495, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 20)
        Me.Label1.TabIndex = 1876
        Me.Label1.Text = "CHECKED-IN"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(495, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 20)
        Me.Label2.TabIndex = 1877
        Me.Label2.Text = "CHECKED-OUT"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(659, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 20)
        Me.Label3.TabIndex = 1879
        Me.Label3.Text = "REQUESTED THERAPIST"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DodgerBlue
        Me.Panel4.Location = New System.Drawing.Point(625, 14)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(28, 19)
        Me.Panel4.TabIndex = 1878
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(917, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(254, 20)
        Me.Label4.TabIndex = 1881
        Me.Label4.Text = "THERAPIST NOT AVAILABLE"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel5.ForeColor = System.Drawing.Color.SlateGray
        Me.Panel5.Location = New System.Drawing.Point(883, 46)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(28, 19)
        Me.Panel5.TabIndex = 1880
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(659, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(164, 20)
        Me.Label6.TabIndex = 1883
        Me.Label6.Text = "COMPLIMENTARY"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightCoral
        Me.Panel6.Location = New System.Drawing.Point(625, 40)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(28, 19)
        Me.Panel6.TabIndex = 1882
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(917, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 20)
        Me.Label7.TabIndex = 1885
        Me.Label7.Text = "PACKAGES"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Purple
        Me.Panel7.Location = New System.Drawing.Point(883, 15)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(28, 19)
        Me.Panel7.TabIndex = 1884
        '
        'T_DOC11
        '
        Me.T_DOC11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC11.Location = New System.Drawing.Point(1272, 163)
        Me.T_DOC11.Name = "T_DOC11"
        Me.T_DOC11.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC11.TabIndex = 1886
        Me.T_DOC11.Visible = False
        '
        'T_DOC12
        '
        Me.T_DOC12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC12.Location = New System.Drawing.Point(1272, 198)
        Me.T_DOC12.Name = "T_DOC12"
        Me.T_DOC12.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC12.TabIndex = 1887
        Me.T_DOC12.Visible = False
        '
        'T_DOC14
        '
        Me.T_DOC14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC14.Location = New System.Drawing.Point(1272, 268)
        Me.T_DOC14.Name = "T_DOC14"
        Me.T_DOC14.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC14.TabIndex = 1889
        Me.T_DOC14.Visible = False
        '
        'T_DOC13
        '
        Me.T_DOC13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC13.Location = New System.Drawing.Point(1272, 233)
        Me.T_DOC13.Name = "T_DOC13"
        Me.T_DOC13.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC13.TabIndex = 1888
        Me.T_DOC13.Visible = False
        '
        'T_DOC15
        '
        Me.T_DOC15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC15.Location = New System.Drawing.Point(1272, 303)
        Me.T_DOC15.Name = "T_DOC15"
        Me.T_DOC15.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC15.TabIndex = 1890
        Me.T_DOC15.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'P_Options
        '
        Me.P_Options.Controls.Add(Me.MenuStrip2)
        Me.P_Options.Location = New System.Drawing.Point(625, 6)
        Me.P_Options.Name = "P_Options"
        Me.P_Options.Size = New System.Drawing.Size(241, 49)
        Me.P_Options.TabIndex = 2011
        Me.P_Options.Visible = False
        '
        'MenuStrip2
        '
        Me.MenuStrip2.AllowDrop = True
        Me.MenuStrip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Padding = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.MenuStrip2.ShowItemToolTips = True
        Me.MenuStrip2.Size = New System.Drawing.Size(241, 27)
        Me.MenuStrip2.TabIndex = 0
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'OptionsMenuItem
        '
        Me.OptionsMenuItem.AutoToolTip = True
        Me.OptionsMenuItem.Checked = True
        Me.OptionsMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OptionsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveToolStripMenuItem, Me.ToolStripSeparator2})
        Me.OptionsMenuItem.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OptionsMenuItem.Name = "OptionsMenuItem"
        Me.OptionsMenuItem.Size = New System.Drawing.Size(98, 23)
        Me.OptionsMenuItem.Text = "OPTIONS"
        '
        'MoveToolStripMenuItem
        '
        Me.MoveToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.MoveToolStripMenuItem.Name = "MoveToolStripMenuItem"
        Me.MoveToolStripMenuItem.Size = New System.Drawing.Size(258, 24)
        Me.MoveToolStripMenuItem.Text = "MOVE APPOINTMENT"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(255, 6)
        '
        'T_DOC20
        '
        Me.T_DOC20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC20.Location = New System.Drawing.Point(1307, 303)
        Me.T_DOC20.Name = "T_DOC20"
        Me.T_DOC20.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC20.TabIndex = 2016
        Me.T_DOC20.Visible = False
        '
        'T_DOC19
        '
        Me.T_DOC19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC19.Location = New System.Drawing.Point(1307, 268)
        Me.T_DOC19.Name = "T_DOC19"
        Me.T_DOC19.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC19.TabIndex = 2015
        Me.T_DOC19.Visible = False
        '
        'T_DOC18
        '
        Me.T_DOC18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC18.Location = New System.Drawing.Point(1307, 233)
        Me.T_DOC18.Name = "T_DOC18"
        Me.T_DOC18.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC18.TabIndex = 2014
        Me.T_DOC18.Visible = False
        '
        'T_DOC17
        '
        Me.T_DOC17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC17.Location = New System.Drawing.Point(1307, 198)
        Me.T_DOC17.Name = "T_DOC17"
        Me.T_DOC17.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC17.TabIndex = 2013
        Me.T_DOC17.Visible = False
        '
        'T_DOC16
        '
        Me.T_DOC16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DOC16.Location = New System.Drawing.Point(1307, 163)
        Me.T_DOC16.Name = "T_DOC16"
        Me.T_DOC16.Size = New System.Drawing.Size(29, 29)
        Me.T_DOC16.TabIndex = 2012
        Me.T_DOC16.Visible = False
        '
        'B_Send_SMS_Reminder
        '
        Me.B_Send_SMS_Reminder.BackColor = System.Drawing.Color.Gray
        Me.B_Send_SMS_Reminder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Send_SMS_Reminder.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Send_SMS_Reminder.FlatAppearance.BorderSize = 0
        Me.B_Send_SMS_Reminder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Send_SMS_Reminder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Send_SMS_Reminder.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Send_SMS_Reminder.ForeColor = System.Drawing.Color.White
        Me.B_Send_SMS_Reminder.Location = New System.Drawing.Point(1181, 11)
        Me.B_Send_SMS_Reminder.Name = "B_Send_SMS_Reminder"
        Me.B_Send_SMS_Reminder.Size = New System.Drawing.Size(139, 59)
        Me.B_Send_SMS_Reminder.TabIndex = 2017
        Me.B_Send_SMS_Reminder.Text = "SEND SMS REMINDER"
        Me.B_Send_SMS_Reminder.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1351, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(139, 59)
        Me.Button1.TabIndex = 2018
        Me.Button1.Text = "NEW APPOINTMENT"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(309, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(139, 59)
        Me.Button2.TabIndex = 2019
        Me.Button2.Text = "CLOSE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Frm_Appointment_Load
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1155, 687)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.B_Send_SMS_Reminder)
        Me.Controls.Add(Me.T_DOC20)
        Me.Controls.Add(Me.T_DOC19)
        Me.Controls.Add(Me.T_DOC18)
        Me.Controls.Add(Me.T_DOC17)
        Me.Controls.Add(Me.T_DOC16)
        Me.Controls.Add(Me.P_Options)
        Me.Controls.Add(Me.T_DOC15)
        Me.Controls.Add(Me.T_DOC14)
        Me.Controls.Add(Me.T_DOC13)
        Me.Controls.Add(Me.T_DOC12)
        Me.Controls.Add(Me.T_DOC11)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.T_P_ID)
        Me.Controls.Add(Me.T_DOC_TEMP)
        Me.Controls.Add(Me.T_DOC10)
        Me.Controls.Add(Me.T_DOC9)
        Me.Controls.Add(Me.T_DOC8)
        Me.Controls.Add(Me.T_DOC7)
        Me.Controls.Add(Me.T_DOC6)
        Me.Controls.Add(Me.T_DOC5)
        Me.Controls.Add(Me.T_DOC4)
        Me.Controls.Add(Me.T_DOC3)
        Me.Controls.Add(Me.T_DOC2)
        Me.Controls.Add(Me.T_DOC1)
        Me.Controls.Add(Me.T_Column)
        Me.Controls.Add(Me.T_ROW)
        Me.Controls.Add(Me.DG_TEMP)
        Me.Controls.Add(Me.B_Load)
        Me.Controls.Add(Me.DTP_1)
        Me.Controls.Add(Me.DG_APPT)
        Me.Name = "Frm_Appointment_Load"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Appointment Load"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_APPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Options.ResumeLayout(False)
        Me.P_Options.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

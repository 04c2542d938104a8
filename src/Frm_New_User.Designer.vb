<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_New_User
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_New_User))
        Me.T_Password = New System.Windows.Forms.TextBox()
        Me.T_User = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.L_User_Exist = New System.Windows.Forms.Label()
        Me.T_Access_Right = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_Access_Right = New System.Windows.Forms.ComboBox()
        Me.DG1 = New System.Windows.Forms.DataGridView()
        Me.T_Code = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PB_ThumpImp = New System.Windows.Forms.Button()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.L_Finger_Print = New System.Windows.Forms.Label()
        Me.T_Annual_Leaves = New System.Windows.Forms.TextBox()
        Me.T_Rate_Hour = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DTP_Active_Date = New System.Windows.Forms.DateTimePicker()
        Me.T_Emergency_Contact = New System.Windows.Forms.TextBox()
        Me.T_Phone_Number = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.B_Update = New System.Windows.Forms.Button()
        Me.B_Delete = New System.Windows.Forms.Button()
        Me.P_Image = New System.Windows.Forms.Panel()
        Me.BP_Capture_Image = New System.Windows.Forms.Button()
        Me.BP_Upload_Image = New System.Windows.Forms.Button()
        Me.PB_Gallery1 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Image.SuspendLayout()
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'T_Password
        '
        Me.T_Password.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Password.Location = New System.Drawing.Point(412, 98)
        Me.T_Password.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Password.Name = "T_Password"
        Me.T_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_Password.Size = New System.Drawing.Size(313, 26)
        Me.T_Password.TabIndex = 18
        '
        'T_User
        '
        Me.T_User.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_User.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_User.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_User.Location = New System.Drawing.Point(31, 98)
        Me.T_User.Margin = New System.Windows.Forms.Padding(4)
        Me.T_User.Name = "T_User"
        Me.T_User.Size = New System.Drawing.Size(313, 26)
        Me.T_User.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.L_User_Exist)
        Me.Panel1.Controls.Add(Me.T_Access_Right)
        Me.Panel1.Location = New System.Drawing.Point(192, 2)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(592, 50)
        Me.Panel1.TabIndex = 16
        '
        'L_User_Exist
        '
        Me.L_User_Exist.AutoSize = True
        Me.L_User_Exist.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_User_Exist.ForeColor = System.Drawing.Color.Black
        Me.L_User_Exist.Location = New System.Drawing.Point(146, 7)
        Me.L_User_Exist.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_User_Exist.Name = "L_User_Exist"
        Me.L_User_Exist.Size = New System.Drawing.Size(326, 29)
        Me.L_User_Exist.TabIndex = 10
        Me.L_User_Exist.Text = "User Name Already Exists"
        Me.L_User_Exist.Visible = False
        '
        'T_Access_Right
        '
        Me.T_Access_Right.Location = New System.Drawing.Point(493, 18)
        Me.T_Access_Right.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Access_Right.Name = "T_Access_Right"
        Me.T_Access_Right.Size = New System.Drawing.Size(64, 22)
        Me.T_Access_Right.TabIndex = 3
        Me.T_Access_Right.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(420, 74)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 20)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "PASSWORD"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(27, 158)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "ACCESS RIGHT"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(27, 74)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 20)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "USER NAME"
        '
        'CB_Access_Right
        '
        Me.CB_Access_Right.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Access_Right.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Access_Right.FormattingEnabled = True
        Me.CB_Access_Right.Items.AddRange(New Object() {"Admin", "Manager", "Shift Manager", "Shift Leader", "Cashier", "Receptionist", "Sales", "No Access"})
        Me.CB_Access_Right.Location = New System.Drawing.Point(31, 181)
        Me.CB_Access_Right.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Access_Right.Name = "CB_Access_Right"
        Me.CB_Access_Right.Size = New System.Drawing.Size(313, 28)
        Me.CB_Access_Right.TabIndex = 45
        '
        'DG1
        '
        Me.DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG1.Location = New System.Drawing.Point(579, 255)
        Me.DG1.Margin = New System.Windows.Forms.Padding(4)
        Me.DG1.Name = "DG1"
        Me.DG1.RowHeadersWidth = 51
        Me.DG1.Size = New System.Drawing.Size(33, 69)
        Me.DG1.TabIndex = 9
        Me.DG1.Visible = False
        '
        'T_Code
        '
        Me.T_Code.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Code.Location = New System.Drawing.Point(412, 183)
        Me.T_Code.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Code.Name = "T_Code"
        Me.T_Code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_Code.Size = New System.Drawing.Size(313, 26)
        Me.T_Code.TabIndex = 49
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(413, 158)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 20)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "MAGENTIC CARD / CODE"
        '
        'PB_ThumpImp
        '
        Me.PB_ThumpImp.BackgroundImage = CType(resources.GetObject("PB_ThumpImp.BackgroundImage"), System.Drawing.Image)
        Me.PB_ThumpImp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_ThumpImp.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.PB_ThumpImp.FlatAppearance.BorderSize = 0
        Me.PB_ThumpImp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PB_ThumpImp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB_ThumpImp.ForeColor = System.Drawing.Color.White
        Me.PB_ThumpImp.Location = New System.Drawing.Point(360, 263)
        Me.PB_ThumpImp.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_ThumpImp.Name = "PB_ThumpImp"
        Me.PB_ThumpImp.Size = New System.Drawing.Size(82, 95)
        Me.PB_ThumpImp.TabIndex = 1976
        Me.PB_ThumpImp.UseVisualStyleBackColor = True
        '
        'B_Save
        '
        Me.B_Save.BackColor = System.Drawing.Color.Gray
        Me.B_Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Save.FlatAppearance.BorderSize = 0
        Me.B_Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save.ForeColor = System.Drawing.Color.White
        Me.B_Save.Location = New System.Drawing.Point(31, 643)
        Me.B_Save.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(168, 57)
        Me.B_Save.TabIndex = 1975
        Me.B_Save.Text = "SAVE"
        Me.B_Save.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(931, 643)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(168, 57)
        Me.Button2.TabIndex = 1977
        Me.Button2.Text = "CANCEL"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'L_Finger_Print
        '
        Me.L_Finger_Print.AutoSize = True
        Me.L_Finger_Print.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Finger_Print.ForeColor = System.Drawing.Color.Black
        Me.L_Finger_Print.Location = New System.Drawing.Point(21, 300)
        Me.L_Finger_Print.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Finger_Print.Name = "L_Finger_Print"
        Me.L_Finger_Print.Size = New System.Drawing.Size(285, 20)
        Me.L_Finger_Print.TabIndex = 1978
        Me.L_Finger_Print.Text = "ADD FINGERPRINT PRESS HERE"
        '
        'T_Annual_Leaves
        '
        Me.T_Annual_Leaves.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Annual_Leaves.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Annual_Leaves.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Annual_Leaves.Location = New System.Drawing.Point(424, 426)
        Me.T_Annual_Leaves.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Annual_Leaves.Name = "T_Annual_Leaves"
        Me.T_Annual_Leaves.Size = New System.Drawing.Size(303, 26)
        Me.T_Annual_Leaves.TabIndex = 1986
        '
        'T_Rate_Hour
        '
        Me.T_Rate_Hour.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Rate_Hour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Rate_Hour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Rate_Hour.Location = New System.Drawing.Point(27, 426)
        Me.T_Rate_Hour.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Rate_Hour.Name = "T_Rate_Hour"
        Me.T_Rate_Hour.Size = New System.Drawing.Size(313, 26)
        Me.T_Rate_Hour.TabIndex = 1983
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(421, 402)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(225, 20)
        Me.Label5.TabIndex = 1985
        Me.Label5.Text = "ANNUAL LEAVES / YEAR"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(27, 402)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.TabIndex = 1984
        Me.Label6.Text = "RATE/ HOUR"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(823, 71)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 20)
        Me.Label7.TabIndex = 1988
        Me.Label7.Text = "CREATION DATE"
        '
        'DTP_Active_Date
        '
        Me.DTP_Active_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Active_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Active_Date.Location = New System.Drawing.Point(830, 98)
        Me.DTP_Active_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Active_Date.Name = "DTP_Active_Date"
        Me.DTP_Active_Date.Size = New System.Drawing.Size(269, 27)
        Me.DTP_Active_Date.TabIndex = 1987
        '
        'T_Emergency_Contact
        '
        Me.T_Emergency_Contact.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Emergency_Contact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Emergency_Contact.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Emergency_Contact.Location = New System.Drawing.Point(27, 513)
        Me.T_Emergency_Contact.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Emergency_Contact.Multiline = True
        Me.T_Emergency_Contact.Name = "T_Emergency_Contact"
        Me.T_Emergency_Contact.Size = New System.Drawing.Size(463, 86)
        Me.T_Emergency_Contact.TabIndex = 1992
        '
        'T_Phone_Number
        '
        Me.T_Phone_Number.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Phone_Number.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Phone_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Phone_Number.Location = New System.Drawing.Point(830, 426)
        Me.T_Phone_Number.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Phone_Number.Name = "T_Phone_Number"
        Me.T_Phone_Number.Size = New System.Drawing.Size(269, 26)
        Me.T_Phone_Number.TabIndex = 1989
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(21, 489)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(306, 20)
        Me.Label8.TabIndex = 1991
        Me.Label8.Text = "EMERGENCY CONTACT && DETAILS"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(826, 402)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 20)
        Me.Label9.TabIndex = 1990
        Me.Label9.Text = "PHONE NUMBER"
        '
        'T_Remarks
        '
        Me.T_Remarks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Remarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Remarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Remarks.Location = New System.Drawing.Point(636, 513)
        Me.T_Remarks.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Remarks.Multiline = True
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Size = New System.Drawing.Size(463, 86)
        Me.T_Remarks.TabIndex = 1994
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(632, 489)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 20)
        Me.Label10.TabIndex = 1993
        Me.Label10.Text = "REMARKS"
        '
        'B_Update
        '
        Me.B_Update.BackColor = System.Drawing.Color.Gray
        Me.B_Update.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Update.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Update.FlatAppearance.BorderSize = 0
        Me.B_Update.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Update.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Update.ForeColor = System.Drawing.Color.White
        Me.B_Update.Location = New System.Drawing.Point(322, 643)
        Me.B_Update.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Update.Name = "B_Update"
        Me.B_Update.Size = New System.Drawing.Size(168, 57)
        Me.B_Update.TabIndex = 1995
        Me.B_Update.Text = "UPDATE"
        Me.B_Update.UseVisualStyleBackColor = False
        Me.B_Update.Visible = False
        '
        'B_Delete
        '
        Me.B_Delete.BackColor = System.Drawing.Color.Gray
        Me.B_Delete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Delete.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Delete.FlatAppearance.BorderSize = 0
        Me.B_Delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Delete.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Delete.ForeColor = System.Drawing.Color.White
        Me.B_Delete.Location = New System.Drawing.Point(636, 643)
        Me.B_Delete.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(168, 57)
        Me.B_Delete.TabIndex = 1996
        Me.B_Delete.Text = "DELETE"
        Me.B_Delete.UseVisualStyleBackColor = False
        Me.B_Delete.Visible = False
        '
        'P_Image
        '
        Me.P_Image.Controls.Add(Me.BP_Capture_Image)
        Me.P_Image.Controls.Add(Me.BP_Upload_Image)
        Me.P_Image.Controls.Add(Me.PB_Gallery1)
        Me.P_Image.Location = New System.Drawing.Point(649, 224)
        Me.P_Image.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Image.Name = "P_Image"
        Me.P_Image.Size = New System.Drawing.Size(473, 160)
        Me.P_Image.TabIndex = 1997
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
        Me.BP_Capture_Image.Location = New System.Drawing.Point(374, 34)
        Me.BP_Capture_Image.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Capture_Image.Name = "BP_Capture_Image"
        Me.BP_Capture_Image.Size = New System.Drawing.Size(70, 71)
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
        Me.BP_Upload_Image.Location = New System.Drawing.Point(261, 34)
        Me.BP_Upload_Image.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Upload_Image.Name = "BP_Upload_Image"
        Me.BP_Upload_Image.Size = New System.Drawing.Size(85, 71)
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
        'Frm_New_User
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1144, 741)
        Me.ControlBox = False
        Me.Controls.Add(Me.P_Image)
        Me.Controls.Add(Me.B_Delete)
        Me.Controls.Add(Me.B_Update)
        Me.Controls.Add(Me.T_Remarks)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.T_Emergency_Contact)
        Me.Controls.Add(Me.T_Phone_Number)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DTP_Active_Date)
        Me.Controls.Add(Me.T_Annual_Leaves)
        Me.Controls.Add(Me.T_Rate_Hour)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.L_Finger_Print)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PB_ThumpImp)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.T_Code)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB_Access_Right)
        Me.Controls.Add(Me.DG1)
        Me.Controls.Add(Me.T_Password)
        Me.Controls.Add(Me.T_User)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_New_User"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New User"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Image.ResumeLayout(False)
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents T_Password As System.Windows.Forms.TextBox
    Friend WithEvents T_User As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CB_Access_Right As System.Windows.Forms.ComboBox
    Friend WithEvents T_Access_Right As System.Windows.Forms.TextBox
    Friend WithEvents L_User_Exist As System.Windows.Forms.Label
    Friend WithEvents DG1 As System.Windows.Forms.DataGridView
    Friend WithEvents T_Code As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PB_ThumpImp As System.Windows.Forms.Button
    Friend WithEvents B_Save As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents L_Finger_Print As System.Windows.Forms.Label
    Friend WithEvents T_Annual_Leaves As System.Windows.Forms.TextBox
    Friend WithEvents T_Rate_Hour As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents DTP_Active_Date As DateTimePicker
    Friend WithEvents T_Emergency_Contact As TextBox
    Friend WithEvents T_Phone_Number As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents T_Remarks As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents B_Update As Button
    Friend WithEvents B_Delete As Button
    Friend WithEvents P_Image As Panel
    Friend WithEvents BP_Capture_Image As Button
    Friend WithEvents BP_Upload_Image As Button
    Friend WithEvents PB_Gallery1 As PictureBox
End Class

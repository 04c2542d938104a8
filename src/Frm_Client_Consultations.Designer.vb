<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Client_Consultations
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Client_Consultations))
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PB_Gallery1 = New System.Windows.Forms.PictureBox()
        Me.B_Capture_Image = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.T_Ref_Number = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BP_Search = New System.Windows.Forms.Button()
        Me.BP_New = New System.Windows.Forms.Button()
        Me.L_Client = New System.Windows.Forms.Label()
        Me.P_Details = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.T_Nationality = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_EMAIL = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DTP_DOB = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.T_Mobile_2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Mobile = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.DTP_Consultation_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.DG_Products = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TP_Summary = New System.Windows.Forms.TabPage()
        Me.DG_DROP = New System.Windows.Forms.DataGridView()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.TC_Production = New System.Windows.Forms.TabControl()
        Me.TP_Details = New System.Windows.Forms.TabPage()
        Me.B_Back = New System.Windows.Forms.Button()
        Me.B_Delete_Product = New System.Windows.Forms.Button()
        Me.P_Product = New System.Windows.Forms.Panel()
        Me.T_Result_Session_Required2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CB_Hair_Replacement = New System.Windows.Forms.ComboBox()
        Me.B_Save_Print = New System.Windows.Forms.Button()
        Me.T_Result_Comments = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CB_Result_Hair_Condition = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.T_Result_Session_Required = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CB_Result_Treatment = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PB_Gallery4 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PB_Gallery3 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PB_Gallery2 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.T_Consultant_Name = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Details.SuspendLayout()
        CType(Me.DG_Products, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_Summary.SuspendLayout()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC_Production.SuspendLayout()
        Me.TP_Details.SuspendLayout()
        Me.P_Product.SuspendLayout()
        CType(Me.PB_Gallery4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gallery3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gallery2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PB_Gallery1
        '
        Me.PB_Gallery1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_Gallery1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Gallery1.Location = New System.Drawing.Point(14, 339)
        Me.PB_Gallery1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PB_Gallery1.Name = "PB_Gallery1"
        Me.PB_Gallery1.Size = New System.Drawing.Size(214, 128)
        Me.PB_Gallery1.TabIndex = 1861
        Me.PB_Gallery1.TabStop = False
        '
        'B_Capture_Image
        '
        Me.B_Capture_Image.BackColor = System.Drawing.Color.Gray
        Me.B_Capture_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Capture_Image.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_Capture_Image.FlatAppearance.BorderSize = 0
        Me.B_Capture_Image.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Capture_Image.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Capture_Image.ForeColor = System.Drawing.Color.White
        Me.B_Capture_Image.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.B_Capture_Image.Location = New System.Drawing.Point(17, 270)
        Me.B_Capture_Image.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_Capture_Image.Name = "B_Capture_Image"
        Me.B_Capture_Image.Size = New System.Drawing.Size(73, 63)
        Me.B_Capture_Image.TabIndex = 18641
        Me.B_Capture_Image.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(131, 266)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 70)
        Me.Button2.TabIndex = 18640
        Me.Button2.UseVisualStyleBackColor = True
        '
        'T_Ref_Number
        '
        Me.T_Ref_Number.Enabled = False
        Me.T_Ref_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Ref_Number.ForeColor = System.Drawing.Color.Black
        Me.T_Ref_Number.Location = New System.Drawing.Point(20, 32)
        Me.T_Ref_Number.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Ref_Number.Name = "T_Ref_Number"
        Me.T_Ref_Number.Size = New System.Drawing.Size(84, 22)
        Me.T_Ref_Number.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(18, 13)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 536
        Me.Label3.Text = "Consultation#"
        '
        'BP_Search
        '
        Me.BP_Search.BackColor = System.Drawing.Color.White
        Me.BP_Search.BackgroundImage = CType(resources.GetObject("BP_Search.BackgroundImage"), System.Drawing.Image)
        Me.BP_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Search.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.BP_Search.FlatAppearance.BorderSize = 0
        Me.BP_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Search.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.BP_Search.Location = New System.Drawing.Point(616, 6)
        Me.BP_Search.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BP_Search.Name = "BP_Search"
        Me.BP_Search.Size = New System.Drawing.Size(63, 64)
        Me.BP_Search.TabIndex = 2007
        Me.BP_Search.UseVisualStyleBackColor = False
        '
        'BP_New
        '
        Me.BP_New.BackgroundImage = CType(resources.GetObject("BP_New.BackgroundImage"), System.Drawing.Image)
        Me.BP_New.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_New.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_New.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_New.ForeColor = System.Drawing.Color.Black
        Me.BP_New.Location = New System.Drawing.Point(998, 4)
        Me.BP_New.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BP_New.Name = "BP_New"
        Me.BP_New.Size = New System.Drawing.Size(90, 69)
        Me.BP_New.TabIndex = 4
        Me.BP_New.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BP_New.UseCompatibleTextRendering = True
        Me.BP_New.UseVisualStyleBackColor = True
        '
        'L_Client
        '
        Me.L_Client.AutoSize = True
        Me.L_Client.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Client.ForeColor = System.Drawing.Color.Black
        Me.L_Client.Location = New System.Drawing.Point(6, 13)
        Me.L_Client.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.L_Client.Name = "L_Client"
        Me.L_Client.Size = New System.Drawing.Size(81, 29)
        Me.L_Client.TabIndex = 1863
        Me.L_Client.Text = "Client"
        '
        'P_Details
        '
        Me.P_Details.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_Details.Controls.Add(Me.Label4)
        Me.P_Details.Controls.Add(Me.T_Remarks)
        Me.P_Details.Controls.Add(Me.T_Nationality)
        Me.P_Details.Controls.Add(Me.Label9)
        Me.P_Details.Controls.Add(Me.Label6)
        Me.P_Details.Controls.Add(Me.T_EMAIL)
        Me.P_Details.Controls.Add(Me.Label2)
        Me.P_Details.Controls.Add(Me.DTP_DOB)
        Me.P_Details.Controls.Add(Me.Label12)
        Me.P_Details.Controls.Add(Me.T_Mobile_2)
        Me.P_Details.Controls.Add(Me.Label5)
        Me.P_Details.Controls.Add(Me.T_Mobile)
        Me.P_Details.Controls.Add(Me.Label1)
        Me.P_Details.Controls.Add(Me.T_Name)
        Me.P_Details.Controls.Add(Me.T_Ref_Number)
        Me.P_Details.Controls.Add(Me.Label3)
        Me.P_Details.Controls.Add(Me.DTP_Consultation_Date)
        Me.P_Details.Controls.Add(Me.Label22)
        Me.P_Details.Enabled = False
        Me.P_Details.Location = New System.Drawing.Point(14, 23)
        Me.P_Details.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.P_Details.Name = "P_Details"
        Me.P_Details.Size = New System.Drawing.Size(996, 150)
        Me.P_Details.TabIndex = 602
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(616, 75)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 16)
        Me.Label4.TabIndex = 18655
        Me.Label4.Text = "Client Remarks"
        '
        'T_Remarks
        '
        Me.T_Remarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Remarks.ForeColor = System.Drawing.Color.Black
        Me.T_Remarks.Location = New System.Drawing.Point(614, 94)
        Me.T_Remarks.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Remarks.Multiline = True
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Size = New System.Drawing.Size(216, 49)
        Me.T_Remarks.TabIndex = 18654
        '
        'T_Nationality
        '
        Me.T_Nationality.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Nationality.ForeColor = System.Drawing.Color.Black
        Me.T_Nationality.Location = New System.Drawing.Point(614, 31)
        Me.T_Nationality.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Nationality.Name = "T_Nationality"
        Me.T_Nationality.Size = New System.Drawing.Size(215, 22)
        Me.T_Nationality.TabIndex = 18653
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(616, 12)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 16)
        Me.Label9.TabIndex = 18652
        Me.Label9.Text = "Nationality"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(349, 72)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 16)
        Me.Label6.TabIndex = 18651
        Me.Label6.Text = "Email"
        '
        'T_EMAIL
        '
        Me.T_EMAIL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_EMAIL.ForeColor = System.Drawing.Color.Black
        Me.T_EMAIL.Location = New System.Drawing.Point(337, 94)
        Me.T_EMAIL.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_EMAIL.Name = "T_EMAIL"
        Me.T_EMAIL.Size = New System.Drawing.Size(234, 22)
        Me.T_EMAIL.TabIndex = 18650
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(487, 12)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 18649
        Me.Label2.Text = "DOB"
        '
        'DTP_DOB
        '
        Me.DTP_DOB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.DTP_DOB.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_DOB.Location = New System.Drawing.Point(479, 32)
        Me.DTP_DOB.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_DOB.Name = "DTP_DOB"
        Me.DTP_DOB.Size = New System.Drawing.Size(108, 22)
        Me.DTP_DOB.TabIndex = 18646
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(170, 72)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 16)
        Me.Label12.TabIndex = 18648
        Me.Label12.Text = "Mobile 2"
        '
        'T_Mobile_2
        '
        Me.T_Mobile_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Mobile_2.ForeColor = System.Drawing.Color.Black
        Me.T_Mobile_2.Location = New System.Drawing.Point(174, 94)
        Me.T_Mobile_2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Mobile_2.Name = "T_Mobile_2"
        Me.T_Mobile_2.Size = New System.Drawing.Size(144, 22)
        Me.T_Mobile_2.TabIndex = 18647
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(20, 72)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 16)
        Me.Label5.TabIndex = 18646
        Me.Label5.Text = "Mobile"
        '
        'T_Mobile
        '
        Me.T_Mobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Mobile.ForeColor = System.Drawing.Color.Black
        Me.T_Mobile.Location = New System.Drawing.Point(24, 94)
        Me.T_Mobile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Mobile.Name = "T_Mobile"
        Me.T_Mobile.Size = New System.Drawing.Size(132, 22)
        Me.T_Mobile.TabIndex = 18644
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(250, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 16)
        Me.Label1.TabIndex = 18645
        Me.Label1.Text = "Full Name"
        '
        'T_Name
        '
        Me.T_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Name.Location = New System.Drawing.Point(253, 31)
        Me.T_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.Size = New System.Drawing.Size(212, 22)
        Me.T_Name.TabIndex = 18643
        '
        'DTP_Consultation_Date
        '
        Me.DTP_Consultation_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Consultation_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Consultation_Date.Location = New System.Drawing.Point(124, 31)
        Me.DTP_Consultation_Date.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_Consultation_Date.Name = "DTP_Consultation_Date"
        Me.DTP_Consultation_Date.Size = New System.Drawing.Size(113, 23)
        Me.DTP_Consultation_Date.TabIndex = 1874
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(146, 13)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 16)
        Me.Label22.TabIndex = 1875
        Me.Label22.Text = "Date"
        '
        'DG_Products
        '
        Me.DG_Products.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Products.BackgroundColor = System.Drawing.Color.White
        Me.DG_Products.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Products.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Products.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Products.DefaultCellStyle = DataGridViewCellStyle15
        Me.DG_Products.Location = New System.Drawing.Point(2, 83)
        Me.DG_Products.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DG_Products.Name = "DG_Products"
        Me.DG_Products.RowHeadersVisible = False
        Me.DG_Products.RowHeadersWidth = 51
        Me.DG_Products.RowTemplate.Height = 40
        Me.DG_Products.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Products.Size = New System.Drawing.Size(1105, 439)
        Me.DG_Products.TabIndex = 1862
        '
        'Column1
        '
        Me.Column1.HeaderText = "Select Case"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "Select Case"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 70
        '
        'TP_Summary
        '
        Me.TP_Summary.Controls.Add(Me.B_CLOSE)
        Me.TP_Summary.Controls.Add(Me.BP_Search)
        Me.TP_Summary.Controls.Add(Me.BP_New)
        Me.TP_Summary.Controls.Add(Me.L_Client)
        Me.TP_Summary.Controls.Add(Me.DG_Products)
        Me.TP_Summary.Location = New System.Drawing.Point(4, 22)
        Me.TP_Summary.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TP_Summary.Name = "TP_Summary"
        Me.TP_Summary.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TP_Summary.Size = New System.Drawing.Size(1325, 746)
        Me.TP_Summary.TabIndex = 0
        Me.TP_Summary.Text = "Main"
        Me.TP_Summary.UseVisualStyleBackColor = True
        '
        'DG_DROP
        '
        Me.DG_DROP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_DROP.Location = New System.Drawing.Point(708, 3)
        Me.DG_DROP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DG_DROP.Name = "DG_DROP"
        Me.DG_DROP.RowHeadersWidth = 51
        Me.DG_DROP.Size = New System.Drawing.Size(47, 30)
        Me.DG_DROP.TabIndex = 1911
        Me.DG_DROP.Visible = False
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(646, 7)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(26, 26)
        Me.DG_Temp.TabIndex = 579
        Me.DG_Temp.Visible = False
        '
        'TC_Production
        '
        Me.TC_Production.Controls.Add(Me.TP_Summary)
        Me.TC_Production.Controls.Add(Me.TP_Details)
        Me.TC_Production.Location = New System.Drawing.Point(2, 34)
        Me.TC_Production.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TC_Production.Name = "TC_Production"
        Me.TC_Production.SelectedIndex = 0
        Me.TC_Production.Size = New System.Drawing.Size(1333, 772)
        Me.TC_Production.TabIndex = 1869
        '
        'TP_Details
        '
        Me.TP_Details.Controls.Add(Me.B_Back)
        Me.TP_Details.Controls.Add(Me.B_Delete_Product)
        Me.TP_Details.Controls.Add(Me.P_Product)
        Me.TP_Details.Controls.Add(Me.P_Details)
        Me.TP_Details.Location = New System.Drawing.Point(4, 22)
        Me.TP_Details.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TP_Details.Name = "TP_Details"
        Me.TP_Details.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TP_Details.Size = New System.Drawing.Size(1325, 746)
        Me.TP_Details.TabIndex = 1
        Me.TP_Details.Text = "Consultation Details"
        Me.TP_Details.UseVisualStyleBackColor = True
        '
        'B_Back
        '
        Me.B_Back.BackColor = System.Drawing.Color.Gray
        Me.B_Back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Back.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Back.FlatAppearance.BorderSize = 0
        Me.B_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Back.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Back.ForeColor = System.Drawing.Color.White
        Me.B_Back.Location = New System.Drawing.Point(1196, 18)
        Me.B_Back.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_Back.Name = "B_Back"
        Me.B_Back.Size = New System.Drawing.Size(95, 45)
        Me.B_Back.TabIndex = 18644
        Me.B_Back.UseVisualStyleBackColor = False
        '
        'B_Delete_Product
        '
        Me.B_Delete_Product.BackColor = System.Drawing.Color.Gray
        Me.B_Delete_Product.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Delete_Product.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_Delete_Product.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Delete_Product.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Delete_Product.ForeColor = System.Drawing.Color.White
        Me.B_Delete_Product.Location = New System.Drawing.Point(1196, 87)
        Me.B_Delete_Product.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_Delete_Product.Name = "B_Delete_Product"
        Me.B_Delete_Product.Size = New System.Drawing.Size(98, 81)
        Me.B_Delete_Product.TabIndex = 18643
        Me.B_Delete_Product.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B_Delete_Product.UseCompatibleTextRendering = True
        Me.B_Delete_Product.UseVisualStyleBackColor = True
        '
        'P_Product
        '
        Me.P_Product.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_Product.Controls.Add(Me.T_Result_Session_Required2)
        Me.P_Product.Controls.Add(Me.Label16)
        Me.P_Product.Controls.Add(Me.Label17)
        Me.P_Product.Controls.Add(Me.CB_Hair_Replacement)
        Me.P_Product.Controls.Add(Me.B_Save_Print)
        Me.P_Product.Controls.Add(Me.T_Result_Comments)
        Me.P_Product.Controls.Add(Me.Label15)
        Me.P_Product.Controls.Add(Me.CB_Result_Hair_Condition)
        Me.P_Product.Controls.Add(Me.Label14)
        Me.P_Product.Controls.Add(Me.T_Result_Session_Required)
        Me.P_Product.Controls.Add(Me.Label11)
        Me.P_Product.Controls.Add(Me.Label10)
        Me.P_Product.Controls.Add(Me.Label25)
        Me.P_Product.Controls.Add(Me.CB_Result_Treatment)
        Me.P_Product.Controls.Add(Me.Label7)
        Me.P_Product.Controls.Add(Me.PB_Gallery4)
        Me.P_Product.Controls.Add(Me.Button4)
        Me.P_Product.Controls.Add(Me.Button6)
        Me.P_Product.Controls.Add(Me.PB_Gallery3)
        Me.P_Product.Controls.Add(Me.Button7)
        Me.P_Product.Controls.Add(Me.Button8)
        Me.P_Product.Controls.Add(Me.PB_Gallery2)
        Me.P_Product.Controls.Add(Me.Button1)
        Me.P_Product.Controls.Add(Me.Button3)
        Me.P_Product.Controls.Add(Me.DG_DROP)
        Me.P_Product.Controls.Add(Me.DG_Temp)
        Me.P_Product.Controls.Add(Me.PB_Gallery1)
        Me.P_Product.Controls.Add(Me.Button2)
        Me.P_Product.Controls.Add(Me.B_Capture_Image)
        Me.P_Product.Controls.Add(Me.T_Consultant_Name)
        Me.P_Product.Controls.Add(Me.Label13)
        Me.P_Product.Location = New System.Drawing.Point(8, 179)
        Me.P_Product.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.P_Product.Name = "P_Product"
        Me.P_Product.Size = New System.Drawing.Size(1310, 490)
        Me.P_Product.TabIndex = 603
        '
        'T_Result_Session_Required2
        '
        Me.T_Result_Session_Required2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Result_Session_Required2.ForeColor = System.Drawing.Color.Black
        Me.T_Result_Session_Required2.Location = New System.Drawing.Point(382, 145)
        Me.T_Result_Session_Required2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Result_Session_Required2.Name = "T_Result_Session_Required2"
        Me.T_Result_Session_Required2.Size = New System.Drawing.Size(126, 22)
        Me.T_Result_Session_Required2.TabIndex = 18666
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(370, 126)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(126, 16)
        Me.Label16.TabIndex = 18664
        Me.Label16.Text = "# Sessions Required"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(116, 127)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(117, 16)
        Me.Label17.TabIndex = 18665
        Me.Label17.Text = "Hair Replacement"
        '
        'CB_Hair_Replacement
        '
        Me.CB_Hair_Replacement.BackColor = System.Drawing.Color.White
        Me.CB_Hair_Replacement.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Hair_Replacement.ForeColor = System.Drawing.Color.Black
        Me.CB_Hair_Replacement.FormattingEnabled = True
        Me.CB_Hair_Replacement.Items.AddRange(New Object() {"Evmeria Exclusive", "Evmeria VIP", "Evmeria Elite", "Stars Program"})
        Me.CB_Hair_Replacement.Location = New System.Drawing.Point(118, 143)
        Me.CB_Hair_Replacement.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CB_Hair_Replacement.Name = "CB_Hair_Replacement"
        Me.CB_Hair_Replacement.Size = New System.Drawing.Size(236, 24)
        Me.CB_Hair_Replacement.TabIndex = 18663
        '
        'B_Save_Print
        '
        Me.B_Save_Print.BackColor = System.Drawing.Color.Gray
        Me.B_Save_Print.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save_Print.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Save_Print.FlatAppearance.BorderSize = 0
        Me.B_Save_Print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save_Print.ForeColor = System.Drawing.Color.White
        Me.B_Save_Print.Location = New System.Drawing.Point(1111, 401)
        Me.B_Save_Print.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_Save_Print.Name = "B_Save_Print"
        Me.B_Save_Print.Size = New System.Drawing.Size(118, 46)
        Me.B_Save_Print.TabIndex = 18657
        Me.B_Save_Print.Text = "Save && Print"
        Me.B_Save_Print.UseVisualStyleBackColor = True
        '
        'T_Result_Comments
        '
        Me.T_Result_Comments.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Result_Comments.ForeColor = System.Drawing.Color.Black
        Me.T_Result_Comments.Location = New System.Drawing.Point(110, 181)
        Me.T_Result_Comments.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Result_Comments.Multiline = True
        Me.T_Result_Comments.Name = "T_Result_Comments"
        Me.T_Result_Comments.Size = New System.Drawing.Size(778, 64)
        Me.T_Result_Comments.TabIndex = 18662
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(10, 183)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 20)
        Me.Label15.TabIndex = 18661
        Me.Label15.Text = "Comments"
        '
        'CB_Result_Hair_Condition
        '
        Me.CB_Result_Hair_Condition.BackColor = System.Drawing.Color.White
        Me.CB_Result_Hair_Condition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Result_Hair_Condition.ForeColor = System.Drawing.Color.Black
        Me.CB_Result_Hair_Condition.FormattingEnabled = True
        Me.CB_Result_Hair_Condition.Items.AddRange(New Object() {"Good", "Average", "Poor"})
        Me.CB_Result_Hair_Condition.Location = New System.Drawing.Point(724, 112)
        Me.CB_Result_Hair_Condition.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CB_Result_Hair_Condition.Name = "CB_Result_Hair_Condition"
        Me.CB_Result_Hair_Condition.Size = New System.Drawing.Size(164, 24)
        Me.CB_Result_Hair_Condition.TabIndex = 18660
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(586, 112)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(123, 20)
        Me.Label14.TabIndex = 18659
        Me.Label14.Text = "Hair Condition"
        '
        'T_Result_Session_Required
        '
        Me.T_Result_Session_Required.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Result_Session_Required.ForeColor = System.Drawing.Color.Black
        Me.T_Result_Session_Required.Location = New System.Drawing.Point(380, 99)
        Me.T_Result_Session_Required.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Result_Session_Required.Name = "T_Result_Session_Required"
        Me.T_Result_Session_Required.Size = New System.Drawing.Size(126, 22)
        Me.T_Result_Session_Required.TabIndex = 18658
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(368, 80)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 16)
        Me.Label11.TabIndex = 18657
        Me.Label11.Text = "# Sessions Required"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(13, 112)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 20)
        Me.Label10.TabIndex = 18658
        Me.Label10.Text = "Scalp"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(115, 81)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(69, 16)
        Me.Label25.TabIndex = 18657
        Me.Label25.Text = "Treatment"
        '
        'CB_Result_Treatment
        '
        Me.CB_Result_Treatment.BackColor = System.Drawing.Color.White
        Me.CB_Result_Treatment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Result_Treatment.ForeColor = System.Drawing.Color.Black
        Me.CB_Result_Treatment.FormattingEnabled = True
        Me.CB_Result_Treatment.Items.AddRange(New Object() {"Dandruff", "Alopecia", "Weak Hair Follicles", "Greasy Hair", "Oily Hair", "Falling Hair"})
        Me.CB_Result_Treatment.Location = New System.Drawing.Point(118, 98)
        Me.CB_Result_Treatment.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CB_Result_Treatment.Name = "CB_Result_Treatment"
        Me.CB_Result_Treatment.Size = New System.Drawing.Size(236, 24)
        Me.CB_Result_Treatment.TabIndex = 18656
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(11, 60)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 20)
        Me.Label7.TabIndex = 18655
        Me.Label7.Text = "Results"
        '
        'PB_Gallery4
        '
        Me.PB_Gallery4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_Gallery4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Gallery4.Location = New System.Drawing.Point(745, 339)
        Me.PB_Gallery4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PB_Gallery4.Name = "PB_Gallery4"
        Me.PB_Gallery4.Size = New System.Drawing.Size(214, 128)
        Me.PB_Gallery4.TabIndex = 18652
        Me.PB_Gallery4.TabStop = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(859, 266)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 70)
        Me.Button4.TabIndex = 18653
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Gray
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.Location = New System.Drawing.Point(745, 270)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(73, 63)
        Me.Button6.TabIndex = 18654
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PB_Gallery3
        '
        Me.PB_Gallery3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_Gallery3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Gallery3.Location = New System.Drawing.Point(500, 339)
        Me.PB_Gallery3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PB_Gallery3.Name = "PB_Gallery3"
        Me.PB_Gallery3.Size = New System.Drawing.Size(214, 128)
        Me.PB_Gallery3.TabIndex = 18649
        Me.PB_Gallery3.TabStop = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Gray
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(618, 266)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(70, 70)
        Me.Button7.TabIndex = 18650
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Gray
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button8.Location = New System.Drawing.Point(504, 270)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(73, 63)
        Me.Button8.TabIndex = 18651
        Me.Button8.UseVisualStyleBackColor = True
        '
        'PB_Gallery2
        '
        Me.PB_Gallery2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_Gallery2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Gallery2.Location = New System.Drawing.Point(258, 339)
        Me.PB_Gallery2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PB_Gallery2.Name = "PB_Gallery2"
        Me.PB_Gallery2.Size = New System.Drawing.Size(214, 128)
        Me.PB_Gallery2.TabIndex = 18646
        Me.PB_Gallery2.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(372, 266)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 70)
        Me.Button1.TabIndex = 18647
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(258, 270)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(73, 63)
        Me.Button3.TabIndex = 18648
        Me.Button3.UseVisualStyleBackColor = True
        '
        'T_Consultant_Name
        '
        Me.T_Consultant_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Consultant_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Consultant_Name.Location = New System.Drawing.Point(128, 14)
        Me.T_Consultant_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Consultant_Name.Name = "T_Consultant_Name"
        Me.T_Consultant_Name.Size = New System.Drawing.Size(267, 22)
        Me.T_Consultant_Name.TabIndex = 106
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(14, 17)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 16)
        Me.Label13.TabIndex = 598
        Me.Label13.Text = "Consultant Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(458, 2)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(246, 29)
        Me.Label8.TabIndex = 1870
        Me.Label8.Text = "Client Consultations"
        '
        'B_CLOSE
        '
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.B_CLOSE.FlatAppearance.BorderSize = 0
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(963, 559)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 47)
        Me.B_CLOSE.TabIndex = 2009
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Client_Consultations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1155, 687)
        Me.Controls.Add(Me.TC_Production)
        Me.Controls.Add(Me.Label8)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "Frm_Client_Consultations"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Consultations"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Details.ResumeLayout(False)
        Me.P_Details.PerformLayout()
        CType(Me.DG_Products, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_Summary.ResumeLayout(False)
        Me.TP_Summary.PerformLayout()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC_Production.ResumeLayout(False)
        Me.TP_Details.ResumeLayout(False)
        Me.P_Product.ResumeLayout(False)
        Me.P_Product.PerformLayout()
        CType(Me.PB_Gallery4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gallery3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gallery2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PB_Gallery1 As PictureBox
    Friend WithEvents B_Capture_Image As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents T_Ref_Number As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents BP_Search As Button
    Friend WithEvents BP_New As Button
    Friend WithEvents L_Client As Label
    Friend WithEvents P_Details As Panel
    Friend WithEvents DG_Products As DataGridView
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents TP_Summary As TabPage
    Friend WithEvents DG_DROP As DataGridView
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents TC_Production As TabControl
    Friend WithEvents TP_Details As TabPage
    Friend WithEvents B_Back As Button
    Friend WithEvents B_Delete_Product As Button
    Friend WithEvents P_Product As Panel
    Friend WithEvents Label22 As Label
    Friend WithEvents T_Consultant_Name As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents DTP_Consultation_Date As DateTimePicker
    Friend WithEvents Label8 As Label
    Friend WithEvents T_Name As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents T_Mobile_2 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents T_Mobile As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents DTP_DOB As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents T_EMAIL As TextBox
    Friend WithEvents T_Nationality As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Remarks As TextBox
    Friend WithEvents PB_Gallery2 As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents PB_Gallery4 As PictureBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents PB_Gallery3 As PictureBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents CB_Result_Hair_Condition As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents T_Result_Session_Required As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents CB_Result_Treatment As ComboBox
    Friend WithEvents T_Result_Comments As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents B_Save_Print As Button
    Friend WithEvents T_Result_Session_Required2 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents CB_Hair_Replacement As ComboBox
    Friend WithEvents B_CLOSE As Button
End Class

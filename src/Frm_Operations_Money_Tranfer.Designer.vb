<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Money_Tranfer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Money_Tranfer))
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_S_Account = New System.Windows.Forms.ComboBox()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_S_Type = New System.Windows.Forms.ComboBox()
        Me.B_S_Cash = New System.Windows.Forms.Button()
        Me.B_S_On_Account = New System.Windows.Forms.Button()
        Me.T_S_Multiplier = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_S_From = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_S_To = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_S_Remarks = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_S_Rate = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_S_USD = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_S_LBP = New System.Windows.Forms.TextBox()
        Me.T_Client_Name = New System.Windows.Forms.TextBox()
        Me.BP_S_Load_Client = New System.Windows.Forms.Button()
        Me.CB_S_Include_Fees = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.T_R_Remarks = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.T_R_To = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_R_From = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CB_R_Account = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CB_R_Type = New System.Windows.Forms.ComboBox()
        Me.T_R_LBP = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.T_R_USD = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.T_S_Total_Amount = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.T_S_Currency = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.T_R_Total_Amount = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.T_R_Rate = New System.Windows.Forms.TextBox()
        Me.T_Client_Name_R = New System.Windows.Forms.TextBox()
        Me.BP_Button1 = New System.Windows.Forms.Button()
        Me.T_R_Currency = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.DG_Drop = New System.Windows.Forms.DataGridView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.Panel7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Location = New System.Drawing.Point(0, 438)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(12447, 17)
        Me.Panel3.TabIndex = 1890
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Location = New System.Drawing.Point(560, 15)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(309, 41)
        Me.Panel7.TabIndex = 1892
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(66, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 25)
        Me.Label4.TabIndex = 1891
        Me.Label4.Text = "Send Money"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(12447, 17)
        Me.Panel1.TabIndex = 1891
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(560, 453)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(309, 41)
        Me.Panel2.TabIndex = 1893
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(66, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(179, 25)
        Me.Label1.TabIndex = 1891
        Me.Label1.Text = "Receive Money"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(23, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 25)
        Me.Label2.TabIndex = 18697
        Me.Label2.Text = "Account"
        '
        'CB_S_Account
        '
        Me.CB_S_Account.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_S_Account.BackColor = System.Drawing.Color.Gray
        Me.CB_S_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_S_Account.ForeColor = System.Drawing.Color.White
        Me.CB_S_Account.FormattingEnabled = True
        Me.CB_S_Account.Location = New System.Drawing.Point(146, 28)
        Me.CB_S_Account.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_S_Account.Name = "CB_S_Account"
        Me.CB_S_Account.Size = New System.Drawing.Size(243, 33)
        Me.CB_S_Account.TabIndex = 1
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Gray
        Me.L_Warehouse.Location = New System.Drawing.Point(23, 81)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(61, 25)
        Me.L_Warehouse.TabIndex = 18695
        Me.L_Warehouse.Text = "Type"
        '
        'CB_S_Type
        '
        Me.CB_S_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_S_Type.BackColor = System.Drawing.Color.Gray
        Me.CB_S_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_S_Type.ForeColor = System.Drawing.Color.White
        Me.CB_S_Type.FormattingEnabled = True
        Me.CB_S_Type.Location = New System.Drawing.Point(146, 79)
        Me.CB_S_Type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_S_Type.Name = "CB_S_Type"
        Me.CB_S_Type.Size = New System.Drawing.Size(243, 33)
        Me.CB_S_Type.TabIndex = 2
        '
        'B_S_Cash
        '
        Me.B_S_Cash.BackColor = System.Drawing.Color.Gray
        Me.B_S_Cash.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_S_Cash.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_S_Cash.FlatAppearance.BorderSize = 0
        Me.B_S_Cash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_S_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_S_Cash.ForeColor = System.Drawing.Color.White
        Me.B_S_Cash.Location = New System.Drawing.Point(560, 336)
        Me.B_S_Cash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_S_Cash.Name = "B_S_Cash"
        Me.B_S_Cash.Size = New System.Drawing.Size(163, 55)
        Me.B_S_Cash.TabIndex = 7
        Me.B_S_Cash.Text = "CASH"
        Me.B_S_Cash.UseVisualStyleBackColor = False
        '
        'B_S_On_Account
        '
        Me.B_S_On_Account.BackColor = System.Drawing.Color.Gray
        Me.B_S_On_Account.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_S_On_Account.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_S_On_Account.FlatAppearance.BorderSize = 0
        Me.B_S_On_Account.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_S_On_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_S_On_Account.ForeColor = System.Drawing.Color.White
        Me.B_S_On_Account.Location = New System.Drawing.Point(745, 336)
        Me.B_S_On_Account.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_S_On_Account.Name = "B_S_On_Account"
        Me.B_S_On_Account.Size = New System.Drawing.Size(158, 55)
        Me.B_S_On_Account.TabIndex = 18704
        Me.B_S_On_Account.Text = "On Account"
        Me.B_S_On_Account.UseVisualStyleBackColor = False
        '
        'T_S_Multiplier
        '
        Me.T_S_Multiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_S_Multiplier.ForeColor = System.Drawing.Color.Black
        Me.T_S_Multiplier.Location = New System.Drawing.Point(146, 132)
        Me.T_S_Multiplier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_S_Multiplier.Name = "T_S_Multiplier"
        Me.T_S_Multiplier.Size = New System.Drawing.Size(66, 30)
        Me.T_S_Multiplier.TabIndex = 3
        Me.T_S_Multiplier.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(23, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 25)
        Me.Label3.TabIndex = 18706
        Me.Label3.Text = "Multiplier"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(936, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 25)
        Me.Label5.TabIndex = 18708
        Me.Label5.Text = "From"
        '
        'T_S_From
        '
        Me.T_S_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_S_From.ForeColor = System.Drawing.Color.Black
        Me.T_S_From.Location = New System.Drawing.Point(1082, 107)
        Me.T_S_From.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_S_From.Name = "T_S_From"
        Me.T_S_From.Size = New System.Drawing.Size(342, 30)
        Me.T_S_From.TabIndex = 18707
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(936, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 25)
        Me.Label6.TabIndex = 18710
        Me.Label6.Text = "To"
        '
        'T_S_To
        '
        Me.T_S_To.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_S_To.ForeColor = System.Drawing.Color.Black
        Me.T_S_To.Location = New System.Drawing.Point(1082, 155)
        Me.T_S_To.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_S_To.Name = "T_S_To"
        Me.T_S_To.Size = New System.Drawing.Size(342, 30)
        Me.T_S_To.TabIndex = 18709
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(936, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 25)
        Me.Label7.TabIndex = 18712
        Me.Label7.Text = "Remarks"
        '
        'T_S_Remarks
        '
        Me.T_S_Remarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_S_Remarks.ForeColor = System.Drawing.Color.Black
        Me.T_S_Remarks.Location = New System.Drawing.Point(1082, 212)
        Me.T_S_Remarks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_S_Remarks.Multiline = True
        Me.T_S_Remarks.Name = "T_S_Remarks"
        Me.T_S_Remarks.Size = New System.Drawing.Size(342, 111)
        Me.T_S_Remarks.TabIndex = 18711
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(27, 249)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 25)
        Me.Label8.TabIndex = 18714
        Me.Label8.Text = "USD"
        '
        'T_S_Rate
        '
        Me.T_S_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_S_Rate.ForeColor = System.Drawing.Color.Black
        Me.T_S_Rate.Location = New System.Drawing.Point(145, 347)
        Me.T_S_Rate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_S_Rate.Name = "T_S_Rate"
        Me.T_S_Rate.ReadOnly = True
        Me.T_S_Rate.Size = New System.Drawing.Size(243, 30)
        Me.T_S_Rate.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(27, 303)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 25)
        Me.Label9.TabIndex = 18716
        Me.Label9.Text = "LBP"
        '
        'T_S_USD
        '
        Me.T_S_USD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_S_USD.ForeColor = System.Drawing.Color.Black
        Me.T_S_USD.Location = New System.Drawing.Point(145, 245)
        Me.T_S_USD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_S_USD.Name = "T_S_USD"
        Me.T_S_USD.Size = New System.Drawing.Size(243, 30)
        Me.T_S_USD.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(27, 351)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 25)
        Me.Label10.TabIndex = 18718
        Me.Label10.Text = "Rate"
        '
        'T_S_LBP
        '
        Me.T_S_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_S_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_S_LBP.Location = New System.Drawing.Point(145, 299)
        Me.T_S_LBP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_S_LBP.Name = "T_S_LBP"
        Me.T_S_LBP.Size = New System.Drawing.Size(243, 30)
        Me.T_S_LBP.TabIndex = 5
        '
        'T_Client_Name
        '
        Me.T_Client_Name.BackColor = System.Drawing.Color.Gray
        Me.T_Client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_Client_Name.ForeColor = System.Drawing.Color.White
        Me.T_Client_Name.Location = New System.Drawing.Point(579, 276)
        Me.T_Client_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Client_Name.Name = "T_Client_Name"
        Me.T_Client_Name.Size = New System.Drawing.Size(266, 30)
        Me.T_Client_Name.TabIndex = 18719
        Me.T_Client_Name.Text = "Select Client"
        Me.T_Client_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BP_S_Load_Client
        '
        Me.BP_S_Load_Client.BackColor = System.Drawing.Color.White
        Me.BP_S_Load_Client.BackgroundImage = CType(resources.GetObject("BP_S_Load_Client.BackgroundImage"), System.Drawing.Image)
        Me.BP_S_Load_Client.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_S_Load_Client.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.BP_S_Load_Client.FlatAppearance.BorderSize = 0
        Me.BP_S_Load_Client.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_S_Load_Client.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_S_Load_Client.ForeColor = System.Drawing.Color.White
        Me.BP_S_Load_Client.Location = New System.Drawing.Point(867, 270)
        Me.BP_S_Load_Client.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BP_S_Load_Client.Name = "BP_S_Load_Client"
        Me.BP_S_Load_Client.Size = New System.Drawing.Size(49, 41)
        Me.BP_S_Load_Client.TabIndex = 18720
        Me.BP_S_Load_Client.UseVisualStyleBackColor = False
        '
        'CB_S_Include_Fees
        '
        Me.CB_S_Include_Fees.AutoSize = True
        Me.CB_S_Include_Fees.BackColor = System.Drawing.Color.Gray
        Me.CB_S_Include_Fees.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_S_Include_Fees.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Include_Fees.ForeColor = System.Drawing.Color.White
        Me.CB_S_Include_Fees.Location = New System.Drawing.Point(145, 190)
        Me.CB_S_Include_Fees.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_S_Include_Fees.Name = "CB_S_Include_Fees"
        Me.CB_S_Include_Fees.Size = New System.Drawing.Size(204, 35)
        Me.CB_S_Include_Fees.TabIndex = 18721
        Me.CB_S_Include_Fees.Text = "Include Fees"
        Me.CB_S_Include_Fees.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(919, 576)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 25)
        Me.Label11.TabIndex = 18727
        Me.Label11.Text = "Remarks"
        '
        'T_R_Remarks
        '
        Me.T_R_Remarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_R_Remarks.ForeColor = System.Drawing.Color.Black
        Me.T_R_Remarks.Location = New System.Drawing.Point(1065, 576)
        Me.T_R_Remarks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_R_Remarks.Multiline = True
        Me.T_R_Remarks.Name = "T_R_Remarks"
        Me.T_R_Remarks.Size = New System.Drawing.Size(342, 111)
        Me.T_R_Remarks.TabIndex = 18726
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(919, 519)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 25)
        Me.Label12.TabIndex = 18725
        Me.Label12.Text = "To"
        '
        'T_R_To
        '
        Me.T_R_To.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_R_To.ForeColor = System.Drawing.Color.Black
        Me.T_R_To.Location = New System.Drawing.Point(1065, 519)
        Me.T_R_To.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_R_To.Name = "T_R_To"
        Me.T_R_To.Size = New System.Drawing.Size(342, 30)
        Me.T_R_To.TabIndex = 18724
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(919, 471)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 25)
        Me.Label13.TabIndex = 18723
        Me.Label13.Text = "From"
        '
        'T_R_From
        '
        Me.T_R_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_R_From.ForeColor = System.Drawing.Color.Black
        Me.T_R_From.Location = New System.Drawing.Point(1065, 471)
        Me.T_R_From.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_R_From.Name = "T_R_From"
        Me.T_R_From.Size = New System.Drawing.Size(342, 30)
        Me.T_R_From.TabIndex = 18722
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(24, 470)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 25)
        Me.Label14.TabIndex = 18730
        Me.Label14.Text = "Account"
        '
        'CB_R_Account
        '
        Me.CB_R_Account.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_R_Account.BackColor = System.Drawing.Color.Gray
        Me.CB_R_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_R_Account.ForeColor = System.Drawing.Color.White
        Me.CB_R_Account.FormattingEnabled = True
        Me.CB_R_Account.Location = New System.Drawing.Point(147, 466)
        Me.CB_R_Account.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_R_Account.Name = "CB_R_Account"
        Me.CB_R_Account.Size = New System.Drawing.Size(243, 33)
        Me.CB_R_Account.TabIndex = 18731
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(24, 524)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 25)
        Me.Label15.TabIndex = 18728
        Me.Label15.Text = "Type"
        '
        'CB_R_Type
        '
        Me.CB_R_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_R_Type.BackColor = System.Drawing.Color.Gray
        Me.CB_R_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_R_Type.ForeColor = System.Drawing.Color.White
        Me.CB_R_Type.FormattingEnabled = True
        Me.CB_R_Type.Items.AddRange(New Object() {"National", "International"})
        Me.CB_R_Type.Location = New System.Drawing.Point(147, 522)
        Me.CB_R_Type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_R_Type.Name = "CB_R_Type"
        Me.CB_R_Type.Size = New System.Drawing.Size(243, 33)
        Me.CB_R_Type.TabIndex = 18729
        '
        'T_R_LBP
        '
        Me.T_R_LBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_R_LBP.ForeColor = System.Drawing.Color.Black
        Me.T_R_LBP.Location = New System.Drawing.Point(147, 622)
        Me.T_R_LBP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_R_LBP.Name = "T_R_LBP"
        Me.T_R_LBP.Size = New System.Drawing.Size(243, 30)
        Me.T_R_LBP.TabIndex = 18735
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(31, 625)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 25)
        Me.Label16.TabIndex = 18734
        Me.Label16.Text = "LBP"
        '
        'T_R_USD
        '
        Me.T_R_USD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_R_USD.ForeColor = System.Drawing.Color.Black
        Me.T_R_USD.Location = New System.Drawing.Point(147, 574)
        Me.T_R_USD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_R_USD.Name = "T_R_USD"
        Me.T_R_USD.Size = New System.Drawing.Size(243, 30)
        Me.T_R_USD.TabIndex = 18733
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Gray
        Me.Label17.Location = New System.Drawing.Point(31, 578)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 25)
        Me.Label17.TabIndex = 18732
        Me.Label17.Text = "USD"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(633, 663)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(167, 71)
        Me.Button3.TabIndex = 18736
        Me.Button3.Text = "CASH"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1198, 764)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(211, 55)
        Me.Button4.TabIndex = 18737
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gray
        Me.Panel4.Location = New System.Drawing.Point(-25, 745)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(12447, 17)
        Me.Panel4.TabIndex = 1891
        '
        'T_S_Total_Amount
        '
        Me.T_S_Total_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_S_Total_Amount.ForeColor = System.Drawing.Color.Black
        Me.T_S_Total_Amount.Location = New System.Drawing.Point(146, 394)
        Me.T_S_Total_Amount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_S_Total_Amount.Name = "T_S_Total_Amount"
        Me.T_S_Total_Amount.Size = New System.Drawing.Size(243, 30)
        Me.T_S_Total_Amount.TabIndex = 18738
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(18, 398)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 25)
        Me.Label18.TabIndex = 18739
        Me.Label18.Text = "AMT Sent"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(238, 135)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 25)
        Me.Label19.TabIndex = 18740
        Me.Label19.Text = "Curr"
        '
        'T_S_Currency
        '
        Me.T_S_Currency.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_S_Currency.ForeColor = System.Drawing.Color.Black
        Me.T_S_Currency.Location = New System.Drawing.Point(303, 132)
        Me.T_S_Currency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_S_Currency.Name = "T_S_Currency"
        Me.T_S_Currency.ReadOnly = True
        Me.T_S_Currency.Size = New System.Drawing.Size(87, 30)
        Me.T_S_Currency.TabIndex = 18741
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(-1, 714)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(125, 25)
        Me.Label20.TabIndex = 18745
        Me.Label20.Text = "AMT Recvd"
        '
        'T_R_Total_Amount
        '
        Me.T_R_Total_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_R_Total_Amount.ForeColor = System.Drawing.Color.Black
        Me.T_R_Total_Amount.Location = New System.Drawing.Point(147, 711)
        Me.T_R_Total_Amount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_R_Total_Amount.Name = "T_R_Total_Amount"
        Me.T_R_Total_Amount.Size = New System.Drawing.Size(243, 30)
        Me.T_R_Total_Amount.TabIndex = 18744
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(27, 672)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 25)
        Me.Label21.TabIndex = 18743
        Me.Label21.Text = "Rate"
        '
        'T_R_Rate
        '
        Me.T_R_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_R_Rate.ForeColor = System.Drawing.Color.Black
        Me.T_R_Rate.Location = New System.Drawing.Point(146, 668)
        Me.T_R_Rate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_R_Rate.Name = "T_R_Rate"
        Me.T_R_Rate.ReadOnly = True
        Me.T_R_Rate.Size = New System.Drawing.Size(243, 30)
        Me.T_R_Rate.TabIndex = 18742
        '
        'T_Client_Name_R
        '
        Me.T_Client_Name_R.BackColor = System.Drawing.Color.Gray
        Me.T_Client_Name_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_Client_Name_R.ForeColor = System.Drawing.Color.White
        Me.T_Client_Name_R.Location = New System.Drawing.Point(579, 609)
        Me.T_Client_Name_R.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Client_Name_R.Name = "T_Client_Name_R"
        Me.T_Client_Name_R.Size = New System.Drawing.Size(266, 30)
        Me.T_Client_Name_R.TabIndex = 18746
        Me.T_Client_Name_R.Text = "Select Client"
        Me.T_Client_Name_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BP_Button1
        '
        Me.BP_Button1.BackColor = System.Drawing.Color.White
        Me.BP_Button1.BackgroundImage = CType(resources.GetObject("BP_Button1.BackgroundImage"), System.Drawing.Image)
        Me.BP_Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Button1.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.BP_Button1.FlatAppearance.BorderSize = 0
        Me.BP_Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Button1.ForeColor = System.Drawing.Color.White
        Me.BP_Button1.Location = New System.Drawing.Point(867, 603)
        Me.BP_Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BP_Button1.Name = "BP_Button1"
        Me.BP_Button1.Size = New System.Drawing.Size(49, 41)
        Me.BP_Button1.TabIndex = 18747
        Me.BP_Button1.UseVisualStyleBackColor = False
        '
        'T_R_Currency
        '
        Me.T_R_Currency.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_R_Currency.ForeColor = System.Drawing.Color.Black
        Me.T_R_Currency.Location = New System.Drawing.Point(416, 491)
        Me.T_R_Currency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_R_Currency.Name = "T_R_Currency"
        Me.T_R_Currency.ReadOnly = True
        Me.T_R_Currency.Size = New System.Drawing.Size(87, 30)
        Me.T_R_Currency.TabIndex = 18749
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(430, 462)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 25)
        Me.Label22.TabIndex = 18748
        Me.Label22.Text = "Curr"
        '
        'DG_Drop
        '
        Me.DG_Drop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Drop.Location = New System.Drawing.Point(911, 26)
        Me.DG_Drop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG_Drop.Name = "DG_Drop"
        Me.DG_Drop.RowHeadersWidth = 51
        Me.DG_Drop.Size = New System.Drawing.Size(51, 30)
        Me.DG_Drop.TabIndex = 18750
        Me.DG_Drop.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1206, 26)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(177, 46)
        Me.Button2.TabIndex = 18751
        Me.Button2.Text = "Report"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(1602, 29)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(123, 25)
        Me.Label23.TabIndex = 18752
        Me.Label23.Text = "Warehouse"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(1578, 58)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(199, 33)
        Me.CB_Warehouse.TabIndex = 18753
        '
        'Frm_Operations_Money_Tranfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1883, 750)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DG_Drop)
        Me.Controls.Add(Me.T_R_Currency)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.T_Client_Name_R)
        Me.Controls.Add(Me.BP_Button1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.T_R_Total_Amount)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.T_R_Rate)
        Me.Controls.Add(Me.T_S_Currency)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.T_S_Total_Amount)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.T_R_LBP)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.T_R_USD)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CB_R_Account)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.CB_R_Type)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.T_R_Remarks)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.T_R_To)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.T_R_From)
        Me.Controls.Add(Me.CB_S_Include_Fees)
        Me.Controls.Add(Me.T_Client_Name)
        Me.Controls.Add(Me.BP_S_Load_Client)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.T_S_LBP)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.T_S_USD)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.T_S_Rate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_S_Remarks)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_S_To)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_S_From)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_S_Multiplier)
        Me.Controls.Add(Me.B_S_On_Account)
        Me.Controls.Add(Me.B_S_Cash)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CB_S_Account)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_S_Type)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.ForeColor = System.Drawing.Color.Gray
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Frm_Operations_Money_Tranfer"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations Money Tranfer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents CB_S_Account As ComboBox
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_S_Type As ComboBox
    Friend WithEvents B_S_Cash As Button
    Friend WithEvents B_S_On_Account As Button
    Friend WithEvents T_S_Multiplier As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents T_S_From As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents T_S_To As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents T_S_Remarks As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents T_S_Rate As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents T_S_USD As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents T_S_LBP As TextBox
    Friend WithEvents T_Client_Name As TextBox
    Friend WithEvents BP_S_Load_Client As Button
    Friend WithEvents CB_S_Include_Fees As CheckBox
    Friend WithEvents Label11 As Label
    Friend WithEvents T_R_Remarks As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents T_R_To As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents T_R_From As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents CB_R_Account As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents CB_R_Type As ComboBox
    Friend WithEvents T_R_LBP As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents T_R_USD As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents T_S_Total_Amount As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents T_S_Currency As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents T_R_Total_Amount As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents T_R_Rate As TextBox
    Friend WithEvents T_Client_Name_R As TextBox
    Friend WithEvents BP_Button1 As Button
    Friend WithEvents T_R_Currency As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents DG_Drop As DataGridView
    Friend WithEvents Button2 As Button
    Friend WithEvents Label23 As Label
    Friend WithEvents CB_Warehouse As ComboBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Setup_Funds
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Setup_Funds))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TC_Funds = New System.Windows.Forms.TabControl()
        Me.TP_Summary = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.BP_B2 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.BP_B1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BP_B3 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BP_Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.T_Cashier_Cheque_Balance = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Cashier_Balance_USD = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.T_Safe_Cheque_Balance = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Safe_Cash_Balance = New System.Windows.Forms.TextBox()
        Me.TP_Transfers = New System.Windows.Forms.TabPage()
        Me.B_Transfer = New System.Windows.Forms.Button()
        Me.RB_Cashier_Safe_Cheque = New System.Windows.Forms.RadioButton()
        Me.RB_Safe_Cashier_Cheque = New System.Windows.Forms.RadioButton()
        Me.T_Notes_Transfer = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BP_Back = New System.Windows.Forms.Button()
        Me.RB_Cashier_Safe_Cash = New System.Windows.Forms.RadioButton()
        Me.RB_Safe_Cashier_CASH = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Transfer_Amount = New System.Windows.Forms.TextBox()
        Me.TP_Adjustment = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.RB_CR_Cheque = New System.Windows.Forms.RadioButton()
        Me.RB_DR_Cheque = New System.Windows.Forms.RadioButton()
        Me.T_Notes_Adjustment = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RB_CR_CASH = New System.Windows.Forms.RadioButton()
        Me.RB_DR_CASH = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_Adjustment_Amount = New System.Windows.Forms.TextBox()
        Me.BP_ = New System.Windows.Forms.Button()
        Me.TP_Cheques_Bank = New System.Windows.Forms.TabPage()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.BP_Button7 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.T_CA_Transfer_Notes = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.T_CA_Transfer_Amount = New System.Windows.Forms.TextBox()
        Me.RB_CA_Cashier = New System.Windows.Forms.RadioButton()
        Me.RB_CA_Safe = New System.Windows.Forms.RadioButton()
        Me.T_CA_Cashier_Balance = New System.Windows.Forms.TextBox()
        Me.T_CA_Safe_Balance = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CB_Account = New System.Windows.Forms.ComboBox()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.TC_Funds.SuspendLayout()
        Me.TP_Summary.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TP_Transfers.SuspendLayout()
        Me.TP_Adjustment.SuspendLayout()
        Me.TP_Cheques_Bank.SuspendLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TC_Funds
        '
        Me.TC_Funds.Controls.Add(Me.TP_Summary)
        Me.TC_Funds.Controls.Add(Me.TP_Transfers)
        Me.TC_Funds.Controls.Add(Me.TP_Adjustment)
        Me.TC_Funds.Controls.Add(Me.TP_Cheques_Bank)
        Me.TC_Funds.Location = New System.Drawing.Point(11, 7)
        Me.TC_Funds.Margin = New System.Windows.Forms.Padding(4)
        Me.TC_Funds.Name = "TC_Funds"
        Me.TC_Funds.SelectedIndex = 0
        Me.TC_Funds.Size = New System.Drawing.Size(1527, 864)
        Me.TC_Funds.TabIndex = 1
        '
        'TP_Summary
        '
        Me.TP_Summary.Controls.Add(Me.Panel4)
        Me.TP_Summary.Controls.Add(Me.Panel2)
        Me.TP_Summary.Controls.Add(Me.Button5)
        Me.TP_Summary.Controls.Add(Me.Label24)
        Me.TP_Summary.Controls.Add(Me.BP_B2)
        Me.TP_Summary.Controls.Add(Me.Label19)
        Me.TP_Summary.Controls.Add(Me.BP_B1)
        Me.TP_Summary.Controls.Add(Me.Label4)
        Me.TP_Summary.Controls.Add(Me.BP_B3)
        Me.TP_Summary.Controls.Add(Me.Label3)
        Me.TP_Summary.Controls.Add(Me.BP_Button2)
        Me.TP_Summary.Controls.Add(Me.GroupBox2)
        Me.TP_Summary.Controls.Add(Me.GroupBox1)
        Me.TP_Summary.Location = New System.Drawing.Point(4, 25)
        Me.TP_Summary.Margin = New System.Windows.Forms.Padding(4)
        Me.TP_Summary.Name = "TP_Summary"
        Me.TP_Summary.Padding = New System.Windows.Forms.Padding(4)
        Me.TP_Summary.Size = New System.Drawing.Size(1519, 835)
        Me.TP_Summary.TabIndex = 0
        Me.TP_Summary.Text = "Funds Summary"
        Me.TP_Summary.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gray
        Me.Panel4.Location = New System.Drawing.Point(40, 457)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1477, 14)
        Me.Panel4.TabIndex = 2027
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.Location = New System.Drawing.Point(44, 224)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1477, 14)
        Me.Panel2.TabIndex = 2026
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(1264, 717)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(220, 54)
        Me.Button5.TabIndex = 2025
        Me.Button5.Text = "Close"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(560, 545)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(246, 25)
        Me.Label24.TabIndex = 1897
        Me.Label24.Text = "Transfer Cash To Bank"
        '
        'BP_B2
        '
        Me.BP_B2.BackgroundImage = CType(resources.GetObject("BP_B2.BackgroundImage"), System.Drawing.Image)
        Me.BP_B2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_B2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_B2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_B2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_B2.ForeColor = System.Drawing.Color.Black
        Me.BP_B2.Location = New System.Drawing.Point(889, 498)
        Me.BP_B2.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_B2.Name = "BP_B2"
        Me.BP_B2.Size = New System.Drawing.Size(120, 111)
        Me.BP_B2.TabIndex = 1898
        Me.BP_B2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BP_B2.UseCompatibleTextRendering = True
        Me.BP_B2.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(543, 338)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(287, 25)
        Me.Label19.TabIndex = 1895
        Me.Label19.Text = "Transfer Cheques To Bank"
        '
        'BP_B1
        '
        Me.BP_B1.BackgroundImage = CType(resources.GetObject("BP_B1.BackgroundImage"), System.Drawing.Image)
        Me.BP_B1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_B1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_B1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_B1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_B1.ForeColor = System.Drawing.Color.Black
        Me.BP_B1.Location = New System.Drawing.Point(889, 295)
        Me.BP_B1.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_B1.Name = "BP_B1"
        Me.BP_B1.Size = New System.Drawing.Size(120, 111)
        Me.BP_B1.TabIndex = 1896
        Me.BP_B1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BP_B1.UseCompatibleTextRendering = True
        Me.BP_B1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1044, 545)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(288, 25)
        Me.Label4.TabIndex = 1893
        Me.Label4.Text = "Safe Balance Adjustments"
        '
        'BP_B3
        '
        Me.BP_B3.BackgroundImage = CType(resources.GetObject("BP_B3.BackgroundImage"), System.Drawing.Image)
        Me.BP_B3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_B3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_B3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_B3.ForeColor = System.Drawing.Color.Black
        Me.BP_B3.Location = New System.Drawing.Point(1364, 498)
        Me.BP_B3.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_B3.Name = "BP_B3"
        Me.BP_B3.Size = New System.Drawing.Size(120, 111)
        Me.BP_B3.TabIndex = 1894
        Me.BP_B3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BP_B3.UseCompatibleTextRendering = True
        Me.BP_B3.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1029, 341)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(304, 25)
        Me.Label3.TabIndex = 1842
        Me.Label3.Text = "Transfer Between Accounts"
        '
        'BP_Button2
        '
        Me.BP_Button2.BackgroundImage = CType(resources.GetObject("BP_Button2.BackgroundImage"), System.Drawing.Image)
        Me.BP_Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Button2.ForeColor = System.Drawing.Color.Black
        Me.BP_Button2.Location = New System.Drawing.Point(1364, 295)
        Me.BP_Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Button2.Name = "BP_Button2"
        Me.BP_Button2.Size = New System.Drawing.Size(120, 111)
        Me.BP_Button2.TabIndex = 1892
        Me.BP_Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BP_Button2.UseCompatibleTextRendering = True
        Me.BP_Button2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.T_Cashier_Cheque_Balance)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.T_Cashier_Balance_USD)
        Me.GroupBox2.Location = New System.Drawing.Point(37, 244)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(369, 210)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cashier"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Enabled = False
        Me.Label14.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(17, 128)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(182, 25)
        Me.Label14.TabIndex = 1845
        Me.Label14.Text = "Cheque Balance"
        '
        'T_Cashier_Cheque_Balance
        '
        Me.T_Cashier_Cheque_Balance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Cashier_Cheque_Balance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Cashier_Cheque_Balance.Enabled = False
        Me.T_Cashier_Cheque_Balance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Cashier_Cheque_Balance.ForeColor = System.Drawing.Color.Black
        Me.T_Cashier_Cheque_Balance.Location = New System.Drawing.Point(21, 157)
        Me.T_Cashier_Cheque_Balance.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cashier_Cheque_Balance.Name = "T_Cashier_Cheque_Balance"
        Me.T_Cashier_Cheque_Balance.Size = New System.Drawing.Size(203, 26)
        Me.T_Cashier_Cheque_Balance.TabIndex = 1844
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(17, 42)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 25)
        Me.Label2.TabIndex = 1843
        Me.Label2.Text = "Cash Balance"
        '
        'T_Cashier_Balance_USD
        '
        Me.T_Cashier_Balance_USD.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Cashier_Balance_USD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Cashier_Balance_USD.Enabled = False
        Me.T_Cashier_Balance_USD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Cashier_Balance_USD.ForeColor = System.Drawing.Color.Black
        Me.T_Cashier_Balance_USD.Location = New System.Drawing.Point(21, 71)
        Me.T_Cashier_Balance_USD.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Cashier_Balance_USD.Name = "T_Cashier_Balance_USD"
        Me.T_Cashier_Balance_USD.Size = New System.Drawing.Size(203, 26)
        Me.T_Cashier_Balance_USD.TabIndex = 1842
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.T_Safe_Cheque_Balance)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.T_Safe_Cash_Balance)
        Me.GroupBox1.Location = New System.Drawing.Point(37, 30)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1419, 188)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Safe"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Enabled = False
        Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(17, 104)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(182, 25)
        Me.Label15.TabIndex = 1847
        Me.Label15.Text = "Cheque Balance"
        '
        'T_Safe_Cheque_Balance
        '
        Me.T_Safe_Cheque_Balance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Safe_Cheque_Balance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Safe_Cheque_Balance.Enabled = False
        Me.T_Safe_Cheque_Balance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Safe_Cheque_Balance.ForeColor = System.Drawing.Color.Black
        Me.T_Safe_Cheque_Balance.Location = New System.Drawing.Point(21, 133)
        Me.T_Safe_Cheque_Balance.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Safe_Cheque_Balance.Name = "T_Safe_Cheque_Balance"
        Me.T_Safe_Cheque_Balance.Size = New System.Drawing.Size(203, 26)
        Me.T_Safe_Cheque_Balance.TabIndex = 1846
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(17, 34)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 25)
        Me.Label6.TabIndex = 1839
        Me.Label6.Text = "Cash Balance"
        '
        'T_Safe_Cash_Balance
        '
        Me.T_Safe_Cash_Balance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Safe_Cash_Balance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Safe_Cash_Balance.Enabled = False
        Me.T_Safe_Cash_Balance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Safe_Cash_Balance.ForeColor = System.Drawing.Color.Black
        Me.T_Safe_Cash_Balance.Location = New System.Drawing.Point(21, 63)
        Me.T_Safe_Cash_Balance.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Safe_Cash_Balance.Name = "T_Safe_Cash_Balance"
        Me.T_Safe_Cash_Balance.Size = New System.Drawing.Size(203, 26)
        Me.T_Safe_Cash_Balance.TabIndex = 1838
        '
        'TP_Transfers
        '
        Me.TP_Transfers.Controls.Add(Me.B_Transfer)
        Me.TP_Transfers.Controls.Add(Me.RB_Cashier_Safe_Cheque)
        Me.TP_Transfers.Controls.Add(Me.RB_Safe_Cashier_Cheque)
        Me.TP_Transfers.Controls.Add(Me.T_Notes_Transfer)
        Me.TP_Transfers.Controls.Add(Me.Label8)
        Me.TP_Transfers.Controls.Add(Me.BP_Back)
        Me.TP_Transfers.Controls.Add(Me.RB_Cashier_Safe_Cash)
        Me.TP_Transfers.Controls.Add(Me.RB_Safe_Cashier_CASH)
        Me.TP_Transfers.Controls.Add(Me.Label5)
        Me.TP_Transfers.Controls.Add(Me.T_Transfer_Amount)
        Me.TP_Transfers.Location = New System.Drawing.Point(4, 25)
        Me.TP_Transfers.Margin = New System.Windows.Forms.Padding(4)
        Me.TP_Transfers.Name = "TP_Transfers"
        Me.TP_Transfers.Padding = New System.Windows.Forms.Padding(4)
        Me.TP_Transfers.Size = New System.Drawing.Size(1519, 835)
        Me.TP_Transfers.TabIndex = 1
        Me.TP_Transfers.Text = "Transfer Money"
        Me.TP_Transfers.UseVisualStyleBackColor = True
        '
        'B_Transfer
        '
        Me.B_Transfer.BackColor = System.Drawing.Color.Gray
        Me.B_Transfer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Transfer.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Transfer.FlatAppearance.BorderSize = 0
        Me.B_Transfer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Transfer.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Transfer.ForeColor = System.Drawing.Color.White
        Me.B_Transfer.Location = New System.Drawing.Point(67, 609)
        Me.B_Transfer.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Transfer.Name = "B_Transfer"
        Me.B_Transfer.Size = New System.Drawing.Size(220, 54)
        Me.B_Transfer.TabIndex = 2025
        Me.B_Transfer.Text = "Submit Transfer"
        Me.B_Transfer.UseVisualStyleBackColor = False
        '
        'RB_Cashier_Safe_Cheque
        '
        Me.RB_Cashier_Safe_Cheque.AutoSize = True
        Me.RB_Cashier_Safe_Cheque.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Cashier_Safe_Cheque.ForeColor = System.Drawing.Color.Black
        Me.RB_Cashier_Safe_Cheque.Location = New System.Drawing.Point(67, 236)
        Me.RB_Cashier_Safe_Cheque.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Cashier_Safe_Cheque.Name = "RB_Cashier_Safe_Cheque"
        Me.RB_Cashier_Safe_Cheque.Size = New System.Drawing.Size(536, 28)
        Me.RB_Cashier_Safe_Cheque.TabIndex = 1901
        Me.RB_Cashier_Safe_Cheque.TabStop = True
        Me.RB_Cashier_Safe_Cheque.Text = "Transfer Cheque Money from Cashier Back to Safe"
        Me.RB_Cashier_Safe_Cheque.UseVisualStyleBackColor = True
        '
        'RB_Safe_Cashier_Cheque
        '
        Me.RB_Safe_Cashier_Cheque.AutoSize = True
        Me.RB_Safe_Cashier_Cheque.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Safe_Cashier_Cheque.ForeColor = System.Drawing.Color.Black
        Me.RB_Safe_Cashier_Cheque.Location = New System.Drawing.Point(67, 180)
        Me.RB_Safe_Cashier_Cheque.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Safe_Cashier_Cheque.Name = "RB_Safe_Cashier_Cheque"
        Me.RB_Safe_Cashier_Cheque.Size = New System.Drawing.Size(486, 28)
        Me.RB_Safe_Cashier_Cheque.TabIndex = 1900
        Me.RB_Safe_Cashier_Cheque.TabStop = True
        Me.RB_Safe_Cashier_Cheque.Text = "Transfer Cheque Money From Safe to Cashier"
        Me.RB_Safe_Cashier_Cheque.UseVisualStyleBackColor = True
        '
        'T_Notes_Transfer
        '
        Me.T_Notes_Transfer.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Notes_Transfer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Notes_Transfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Notes_Transfer.ForeColor = System.Drawing.Color.Black
        Me.T_Notes_Transfer.Location = New System.Drawing.Point(67, 450)
        Me.T_Notes_Transfer.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Notes_Transfer.Multiline = True
        Me.T_Notes_Transfer.Name = "T_Notes_Transfer"
        Me.T_Notes_Transfer.Size = New System.Drawing.Size(745, 110)
        Me.T_Notes_Transfer.TabIndex = 1899
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(63, 415)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(157, 24)
        Me.Label8.TabIndex = 1898
        Me.Label8.Text = "Transfer Notes"
        '
        'BP_Back
        '
        Me.BP_Back.BackgroundImage = CType(resources.GetObject("BP_Back.BackgroundImage"), System.Drawing.Image)
        Me.BP_Back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Back.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Back.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Back.ForeColor = System.Drawing.Color.Black
        Me.BP_Back.Location = New System.Drawing.Point(1285, 682)
        Me.BP_Back.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Back.Name = "BP_Back"
        Me.BP_Back.Size = New System.Drawing.Size(120, 111)
        Me.BP_Back.TabIndex = 1897
        Me.BP_Back.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BP_Back.UseCompatibleTextRendering = True
        Me.BP_Back.UseVisualStyleBackColor = True
        '
        'RB_Cashier_Safe_Cash
        '
        Me.RB_Cashier_Safe_Cash.AutoSize = True
        Me.RB_Cashier_Safe_Cash.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Cashier_Safe_Cash.ForeColor = System.Drawing.Color.Black
        Me.RB_Cashier_Safe_Cash.Location = New System.Drawing.Point(67, 117)
        Me.RB_Cashier_Safe_Cash.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Cashier_Safe_Cash.Name = "RB_Cashier_Safe_Cash"
        Me.RB_Cashier_Safe_Cash.Size = New System.Drawing.Size(508, 28)
        Me.RB_Cashier_Safe_Cash.TabIndex = 1896
        Me.RB_Cashier_Safe_Cash.TabStop = True
        Me.RB_Cashier_Safe_Cash.Text = "Transfer Cash Money from Cashier Back to Safe"
        Me.RB_Cashier_Safe_Cash.UseVisualStyleBackColor = True
        '
        'RB_Safe_Cashier_CASH
        '
        Me.RB_Safe_Cashier_CASH.AutoSize = True
        Me.RB_Safe_Cashier_CASH.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Safe_Cashier_CASH.ForeColor = System.Drawing.Color.Black
        Me.RB_Safe_Cashier_CASH.Location = New System.Drawing.Point(67, 60)
        Me.RB_Safe_Cashier_CASH.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Safe_Cashier_CASH.Name = "RB_Safe_Cashier_CASH"
        Me.RB_Safe_Cashier_CASH.Size = New System.Drawing.Size(458, 28)
        Me.RB_Safe_Cashier_CASH.TabIndex = 1895
        Me.RB_Safe_Cashier_CASH.TabStop = True
        Me.RB_Safe_Cashier_CASH.Text = "Transfer Cash Money From Safe to Cashier"
        Me.RB_Safe_Cashier_CASH.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(63, 304)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 24)
        Me.Label5.TabIndex = 1894
        Me.Label5.Text = "Transfer Amounts"
        '
        'T_Transfer_Amount
        '
        Me.T_Transfer_Amount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Transfer_Amount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Transfer_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Transfer_Amount.ForeColor = System.Drawing.Color.Black
        Me.T_Transfer_Amount.Location = New System.Drawing.Point(67, 338)
        Me.T_Transfer_Amount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Transfer_Amount.Name = "T_Transfer_Amount"
        Me.T_Transfer_Amount.Size = New System.Drawing.Size(252, 26)
        Me.T_Transfer_Amount.TabIndex = 1893
        '
        'TP_Adjustment
        '
        Me.TP_Adjustment.Controls.Add(Me.Panel3)
        Me.TP_Adjustment.Controls.Add(Me.Button9)
        Me.TP_Adjustment.Controls.Add(Me.RB_CR_Cheque)
        Me.TP_Adjustment.Controls.Add(Me.RB_DR_Cheque)
        Me.TP_Adjustment.Controls.Add(Me.T_Notes_Adjustment)
        Me.TP_Adjustment.Controls.Add(Me.Label9)
        Me.TP_Adjustment.Controls.Add(Me.RB_CR_CASH)
        Me.TP_Adjustment.Controls.Add(Me.RB_DR_CASH)
        Me.TP_Adjustment.Controls.Add(Me.Label7)
        Me.TP_Adjustment.Controls.Add(Me.T_Adjustment_Amount)
        Me.TP_Adjustment.Controls.Add(Me.BP_)
        Me.TP_Adjustment.Location = New System.Drawing.Point(4, 25)
        Me.TP_Adjustment.Margin = New System.Windows.Forms.Padding(4)
        Me.TP_Adjustment.Name = "TP_Adjustment"
        Me.TP_Adjustment.Padding = New System.Windows.Forms.Padding(4)
        Me.TP_Adjustment.Size = New System.Drawing.Size(1519, 835)
        Me.TP_Adjustment.TabIndex = 2
        Me.TP_Adjustment.Text = "Safe Balance Adjustments"
        Me.TP_Adjustment.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Location = New System.Drawing.Point(4, 76)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1515, 17)
        Me.Panel3.TabIndex = 1908
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Gray
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(41, 647)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(241, 54)
        Me.Button9.TabIndex = 2025
        Me.Button9.Text = "Submit Adjustment"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'RB_CR_Cheque
        '
        Me.RB_CR_Cheque.AutoSize = True
        Me.RB_CR_Cheque.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_CR_Cheque.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RB_CR_Cheque.Location = New System.Drawing.Point(20, 347)
        Me.RB_CR_Cheque.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_CR_Cheque.Name = "RB_CR_Cheque"
        Me.RB_CR_Cheque.Size = New System.Drawing.Size(385, 29)
        Me.RB_CR_Cheque.TabIndex = 1910
        Me.RB_CR_Cheque.TabStop = True
        Me.RB_CR_Cheque.Text = "Credit Cheque ( Remove From Safe)"
        Me.RB_CR_Cheque.UseVisualStyleBackColor = True
        '
        'RB_DR_Cheque
        '
        Me.RB_DR_Cheque.AutoSize = True
        Me.RB_DR_Cheque.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_DR_Cheque.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RB_DR_Cheque.Location = New System.Drawing.Point(20, 303)
        Me.RB_DR_Cheque.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_DR_Cheque.Name = "RB_DR_Cheque"
        Me.RB_DR_Cheque.Size = New System.Drawing.Size(315, 29)
        Me.RB_DR_Cheque.TabIndex = 1909
        Me.RB_DR_Cheque.TabStop = True
        Me.RB_DR_Cheque.Text = "Debit Cheque ( Add To Safe)"
        Me.RB_DR_Cheque.UseVisualStyleBackColor = True
        '
        'T_Notes_Adjustment
        '
        Me.T_Notes_Adjustment.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Notes_Adjustment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Notes_Adjustment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Notes_Adjustment.ForeColor = System.Drawing.Color.Black
        Me.T_Notes_Adjustment.Location = New System.Drawing.Point(364, 517)
        Me.T_Notes_Adjustment.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Notes_Adjustment.Multiline = True
        Me.T_Notes_Adjustment.Name = "T_Notes_Adjustment"
        Me.T_Notes_Adjustment.Size = New System.Drawing.Size(652, 160)
        Me.T_Notes_Adjustment.TabIndex = 1907
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(360, 482)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(142, 20)
        Me.Label9.TabIndex = 1906
        Me.Label9.Text = "Adjustment Notes"
        '
        'RB_CR_CASH
        '
        Me.RB_CR_CASH.AutoSize = True
        Me.RB_CR_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_CR_CASH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RB_CR_CASH.Location = New System.Drawing.Point(20, 202)
        Me.RB_CR_CASH.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_CR_CASH.Name = "RB_CR_CASH"
        Me.RB_CR_CASH.Size = New System.Drawing.Size(441, 29)
        Me.RB_CR_CASH.TabIndex = 1903
        Me.RB_CR_CASH.TabStop = True
        Me.RB_CR_CASH.Text = "Credit CASH Money ( Remove From Safe)"
        Me.RB_CR_CASH.UseVisualStyleBackColor = True
        '
        'RB_DR_CASH
        '
        Me.RB_DR_CASH.AutoSize = True
        Me.RB_DR_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_DR_CASH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RB_DR_CASH.Location = New System.Drawing.Point(20, 158)
        Me.RB_DR_CASH.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_DR_CASH.Name = "RB_DR_CASH"
        Me.RB_DR_CASH.Size = New System.Drawing.Size(371, 29)
        Me.RB_DR_CASH.TabIndex = 1902
        Me.RB_DR_CASH.TabStop = True
        Me.RB_DR_CASH.Text = "Debit CASH Money ( Add To Safe)"
        Me.RB_DR_CASH.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(25, 482)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(155, 20)
        Me.Label7.TabIndex = 1901
        Me.Label7.Text = "Adjustment Amount"
        '
        'T_Adjustment_Amount
        '
        Me.T_Adjustment_Amount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Adjustment_Amount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Adjustment_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Adjustment_Amount.ForeColor = System.Drawing.Color.Black
        Me.T_Adjustment_Amount.Location = New System.Drawing.Point(29, 517)
        Me.T_Adjustment_Amount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Adjustment_Amount.Name = "T_Adjustment_Amount"
        Me.T_Adjustment_Amount.Size = New System.Drawing.Size(252, 26)
        Me.T_Adjustment_Amount.TabIndex = 1900
        '
        'BP_
        '
        Me.BP_.BackgroundImage = CType(resources.GetObject("BP_.BackgroundImage"), System.Drawing.Image)
        Me.BP_.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_.ForeColor = System.Drawing.Color.Black
        Me.BP_.Location = New System.Drawing.Point(1285, 662)
        Me.BP_.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_.Name = "BP_"
        Me.BP_.Size = New System.Drawing.Size(120, 111)
        Me.BP_.TabIndex = 1898
        Me.BP_.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BP_.UseCompatibleTextRendering = True
        Me.BP_.UseVisualStyleBackColor = True
        '
        'TP_Cheques_Bank
        '
        Me.TP_Cheques_Bank.Controls.Add(Me.Button10)
        Me.TP_Cheques_Bank.Controls.Add(Me.BP_Button7)
        Me.TP_Cheques_Bank.Controls.Add(Me.Label22)
        Me.TP_Cheques_Bank.Controls.Add(Me.Label23)
        Me.TP_Cheques_Bank.Controls.Add(Me.Label21)
        Me.TP_Cheques_Bank.Controls.Add(Me.Label20)
        Me.TP_Cheques_Bank.Controls.Add(Me.T_CA_Transfer_Notes)
        Me.TP_Cheques_Bank.Controls.Add(Me.Label17)
        Me.TP_Cheques_Bank.Controls.Add(Me.Label18)
        Me.TP_Cheques_Bank.Controls.Add(Me.T_CA_Transfer_Amount)
        Me.TP_Cheques_Bank.Controls.Add(Me.RB_CA_Cashier)
        Me.TP_Cheques_Bank.Controls.Add(Me.RB_CA_Safe)
        Me.TP_Cheques_Bank.Controls.Add(Me.T_CA_Cashier_Balance)
        Me.TP_Cheques_Bank.Controls.Add(Me.T_CA_Safe_Balance)
        Me.TP_Cheques_Bank.Controls.Add(Me.Label16)
        Me.TP_Cheques_Bank.Controls.Add(Me.CB_Account)
        Me.TP_Cheques_Bank.Location = New System.Drawing.Point(4, 25)
        Me.TP_Cheques_Bank.Margin = New System.Windows.Forms.Padding(4)
        Me.TP_Cheques_Bank.Name = "TP_Cheques_Bank"
        Me.TP_Cheques_Bank.Padding = New System.Windows.Forms.Padding(4)
        Me.TP_Cheques_Bank.Size = New System.Drawing.Size(1519, 835)
        Me.TP_Cheques_Bank.TabIndex = 3
        Me.TP_Cheques_Bank.Text = "Cheques To Account"
        Me.TP_Cheques_Bank.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Gray
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(309, 651)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(220, 54)
        Me.Button10.TabIndex = 2025
        Me.Button10.Text = "Submit Transfer"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'BP_Button7
        '
        Me.BP_Button7.BackgroundImage = CType(resources.GetObject("BP_Button7.BackgroundImage"), System.Drawing.Image)
        Me.BP_Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Button7.ForeColor = System.Drawing.Color.Black
        Me.BP_Button7.Location = New System.Drawing.Point(1287, 703)
        Me.BP_Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Button7.Name = "BP_Button7"
        Me.BP_Button7.Size = New System.Drawing.Size(120, 111)
        Me.BP_Button7.TabIndex = 1957
        Me.BP_Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BP_Button7.UseCompatibleTextRendering = True
        Me.BP_Button7.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(47, 255)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(175, 36)
        Me.Label22.TabIndex = 1956
        Me.Label22.Text = "Destination"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(59, 95)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(116, 36)
        Me.Label23.TabIndex = 1955
        Me.Label23.Text = "Source"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(243, 236)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 69)
        Me.Label21.TabIndex = 1953
        Me.Label21.Text = "{"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(247, 80)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 69)
        Me.Label20.TabIndex = 1952
        Me.Label20.Text = "{"
        '
        'T_CA_Transfer_Notes
        '
        Me.T_CA_Transfer_Notes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_CA_Transfer_Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_CA_Transfer_Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CA_Transfer_Notes.ForeColor = System.Drawing.Color.Black
        Me.T_CA_Transfer_Notes.Location = New System.Drawing.Point(309, 481)
        Me.T_CA_Transfer_Notes.Margin = New System.Windows.Forms.Padding(4)
        Me.T_CA_Transfer_Notes.Multiline = True
        Me.T_CA_Transfer_Notes.Name = "T_CA_Transfer_Notes"
        Me.T_CA_Transfer_Notes.Size = New System.Drawing.Size(620, 110)
        Me.T_CA_Transfer_Notes.TabIndex = 1951
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(305, 446)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(121, 20)
        Me.Label17.TabIndex = 1950
        Me.Label17.Text = "Transfer Notes"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(305, 348)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(152, 20)
        Me.Label18.TabIndex = 1949
        Me.Label18.Text = "Transfered Amount"
        '
        'T_CA_Transfer_Amount
        '
        Me.T_CA_Transfer_Amount.AcceptsReturn = True
        Me.T_CA_Transfer_Amount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_CA_Transfer_Amount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_CA_Transfer_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CA_Transfer_Amount.ForeColor = System.Drawing.Color.Black
        Me.T_CA_Transfer_Amount.Location = New System.Drawing.Point(309, 383)
        Me.T_CA_Transfer_Amount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_CA_Transfer_Amount.Name = "T_CA_Transfer_Amount"
        Me.T_CA_Transfer_Amount.Size = New System.Drawing.Size(252, 26)
        Me.T_CA_Transfer_Amount.TabIndex = 1948
        '
        'RB_CA_Cashier
        '
        Me.RB_CA_Cashier.AutoSize = True
        Me.RB_CA_Cashier.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_CA_Cashier.ForeColor = System.Drawing.Color.Gray
        Me.RB_CA_Cashier.Location = New System.Drawing.Point(309, 150)
        Me.RB_CA_Cashier.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_CA_Cashier.Name = "RB_CA_Cashier"
        Me.RB_CA_Cashier.Size = New System.Drawing.Size(274, 29)
        Me.RB_CA_Cashier.TabIndex = 1946
        Me.RB_CA_Cashier.TabStop = True
        Me.RB_CA_Cashier.Text = "Cashier Cheque Balance"
        Me.RB_CA_Cashier.UseVisualStyleBackColor = True
        '
        'RB_CA_Safe
        '
        Me.RB_CA_Safe.AutoSize = True
        Me.RB_CA_Safe.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_CA_Safe.ForeColor = System.Drawing.Color.Gray
        Me.RB_CA_Safe.Location = New System.Drawing.Point(309, 69)
        Me.RB_CA_Safe.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_CA_Safe.Name = "RB_CA_Safe"
        Me.RB_CA_Safe.Size = New System.Drawing.Size(244, 29)
        Me.RB_CA_Safe.TabIndex = 1945
        Me.RB_CA_Safe.TabStop = True
        Me.RB_CA_Safe.Text = "Safe Cheque Balance"
        Me.RB_CA_Safe.UseVisualStyleBackColor = True
        '
        'T_CA_Cashier_Balance
        '
        Me.T_CA_Cashier_Balance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_CA_Cashier_Balance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_CA_Cashier_Balance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CA_Cashier_Balance.ForeColor = System.Drawing.Color.Black
        Me.T_CA_Cashier_Balance.Location = New System.Drawing.Point(726, 163)
        Me.T_CA_Cashier_Balance.Margin = New System.Windows.Forms.Padding(4)
        Me.T_CA_Cashier_Balance.Name = "T_CA_Cashier_Balance"
        Me.T_CA_Cashier_Balance.Size = New System.Drawing.Size(203, 30)
        Me.T_CA_Cashier_Balance.TabIndex = 1943
        '
        'T_CA_Safe_Balance
        '
        Me.T_CA_Safe_Balance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_CA_Safe_Balance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_CA_Safe_Balance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CA_Safe_Balance.ForeColor = System.Drawing.Color.Black
        Me.T_CA_Safe_Balance.Location = New System.Drawing.Point(726, 83)
        Me.T_CA_Safe_Balance.Margin = New System.Windows.Forms.Padding(4)
        Me.T_CA_Safe_Balance.Name = "T_CA_Safe_Balance"
        Me.T_CA_Safe_Balance.Size = New System.Drawing.Size(203, 30)
        Me.T_CA_Safe_Balance.TabIndex = 1944
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(305, 240)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(113, 20)
        Me.Label16.TabIndex = 1940
        Me.Label16.Text = "Bank Account"
        '
        'CB_Account
        '
        Me.CB_Account.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Account.ForeColor = System.Drawing.Color.Black
        Me.CB_Account.FormattingEnabled = True
        Me.CB_Account.Location = New System.Drawing.Point(309, 263)
        Me.CB_Account.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Account.Name = "CB_Account"
        Me.CB_Account.Size = New System.Drawing.Size(620, 28)
        Me.CB_Account.TabIndex = 1939
        '
        'DG_Temp
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Temp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Temp.DefaultCellStyle = DataGridViewCellStyle5
        Me.DG_Temp.Location = New System.Drawing.Point(517, 874)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Temp.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(216, 30)
        Me.DG_Temp.TabIndex = 59
        Me.DG_Temp.Visible = False
        '
        'Frm_Setup_Funds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1565, 914)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.TC_Funds)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Setup_Funds"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Funds Management"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TC_Funds.ResumeLayout(False)
        Me.TP_Summary.ResumeLayout(False)
        Me.TP_Summary.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TP_Transfers.ResumeLayout(False)
        Me.TP_Transfers.PerformLayout()
        Me.TP_Adjustment.ResumeLayout(False)
        Me.TP_Adjustment.PerformLayout()
        Me.TP_Cheques_Bank.ResumeLayout(False)
        Me.TP_Cheques_Bank.PerformLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TC_Funds As TabControl
    Friend WithEvents TP_Summary As TabPage
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TP_Transfers As TabPage
    Friend WithEvents Label2 As Label
    Friend WithEvents T_Cashier_Balance_USD As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents T_Safe_Cash_Balance As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents BP_B3 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents BP_Button2 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents T_Transfer_Amount As TextBox
    Friend WithEvents TP_Adjustment As TabPage
    Friend WithEvents RB_Cashier_Safe_Cash As RadioButton
    Friend WithEvents RB_Safe_Cashier_CASH As RadioButton
    Friend WithEvents BP_Back As Button
    Friend WithEvents BP_ As Button
    Friend WithEvents RB_CR_CASH As RadioButton
    Friend WithEvents RB_DR_CASH As RadioButton
    Friend WithEvents Label7 As Label
    Friend WithEvents T_Adjustment_Amount As TextBox
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents T_Notes_Transfer As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents T_Notes_Adjustment As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents T_Cashier_Cheque_Balance As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents T_Safe_Cheque_Balance As TextBox
    Friend WithEvents RB_Cashier_Safe_Cheque As RadioButton
    Friend WithEvents RB_Safe_Cashier_Cheque As RadioButton
    Friend WithEvents RB_CR_Cheque As RadioButton
    Friend WithEvents RB_DR_Cheque As RadioButton
    Friend WithEvents TP_Cheques_Bank As TabPage
    Friend WithEvents Label16 As Label
    Friend WithEvents CB_Account As ComboBox
    Friend WithEvents RB_CA_Cashier As RadioButton
    Friend WithEvents RB_CA_Safe As RadioButton
    Friend WithEvents T_CA_Cashier_Balance As TextBox
    Friend WithEvents T_CA_Safe_Balance As TextBox
    Friend WithEvents T_CA_Transfer_Notes As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents T_CA_Transfer_Amount As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents BP_B1 As Button
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents BP_Button7 As Button
    Friend WithEvents Label24 As Label
    Friend WithEvents BP_B2 As Button
    Friend WithEvents B_Transfer As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
End Class

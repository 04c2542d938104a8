<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Admin_Layout_Customization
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.L_Template = New System.Windows.Forms.Label()
        Me.CB_Template = New System.Windows.Forms.ComboBox()
        Me.L_Template_Name = New System.Windows.Forms.Label()
        Me.T_Template_Name = New System.Windows.Forms.TextBox()
        Me.L_Head_Font = New System.Windows.Forms.Label()
        Me.L_Head_Size = New System.Windows.Forms.Label()
        Me.L_Head_Bold = New System.Windows.Forms.Label()
        Me.L_Head_Italic = New System.Windows.Forms.Label()
        Me.L_Head_ForeColor = New System.Windows.Forms.Label()
        Me.L_Head_BackColor = New System.Windows.Forms.Label()
        Me.L_Bts_CB = New System.Windows.Forms.Label()
        Me.CB_Bts_CB_Font = New System.Windows.Forms.ComboBox()
        Me.N_Bts_CB_Font_Size = New System.Windows.Forms.NumericUpDown()
        Me.CB_Bts_CB_Bold = New System.Windows.Forms.CheckBox()
        Me.CB_Bts_CB_Italic = New System.Windows.Forms.CheckBox()
        Me.BP_Bts_CB_ForeColor = New System.Windows.Forms.Button()
        Me.BP_Bts_CB_BackColor = New System.Windows.Forms.Button()
        Me.L_L_RB = New System.Windows.Forms.Label()
        Me.CB_L_RB_Font = New System.Windows.Forms.ComboBox()
        Me.N_L_RB_Font_Size = New System.Windows.Forms.NumericUpDown()
        Me.CB_L_RB_Bold = New System.Windows.Forms.CheckBox()
        Me.CB_L_RB_Italic = New System.Windows.Forms.CheckBox()
        Me.BP_L_RB_ForeColor = New System.Windows.Forms.Button()
        Me.BP_L_RB_BackColor = New System.Windows.Forms.Button()
        Me.L_T = New System.Windows.Forms.Label()
        Me.CB_T_Font = New System.Windows.Forms.ComboBox()
        Me.N_T_Font_Size = New System.Windows.Forms.NumericUpDown()
        Me.CB_T_Bold = New System.Windows.Forms.CheckBox()
        Me.CB_T_Italic = New System.Windows.Forms.CheckBox()
        Me.BP_T_ForeColor = New System.Windows.Forms.Button()
        Me.BP_T_BackColor = New System.Windows.Forms.Button()
        Me.L_M = New System.Windows.Forms.Label()
        Me.CB_M_Font = New System.Windows.Forms.ComboBox()
        Me.N_M_Font_Size = New System.Windows.Forms.NumericUpDown()
        Me.CB_M_Bold = New System.Windows.Forms.CheckBox()
        Me.CB_M_Italic = New System.Windows.Forms.CheckBox()
        Me.BP_M_ForeColor = New System.Windows.Forms.Button()
        Me.BP_M_BackColor = New System.Windows.Forms.Button()
        Me.L_Frm_BackColor = New System.Windows.Forms.Label()
        Me.BP_Frm_BackColor = New System.Windows.Forms.Button()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.B_Save_New = New System.Windows.Forms.Button()
        Me.B_Delete = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        CType(Me.N_Bts_CB_Font_Size, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_L_RB_Font_Size, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_T_Font_Size, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_M_Font_Size, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_Template
        '
        Me.L_Template.Location = New System.Drawing.Point(12, 15)
        Me.L_Template.Name = "L_Template"
        Me.L_Template.Size = New System.Drawing.Size(120, 20)
        Me.L_Template.TabIndex = 1
        Me.L_Template.Text = "Template"
        '
        'CB_Template
        '
        Me.CB_Template.Location = New System.Drawing.Point(140, 12)
        Me.CB_Template.Name = "CB_Template"
        Me.CB_Template.Size = New System.Drawing.Size(250, 24)
        Me.CB_Template.TabIndex = 2
        Me.CB_Template.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'L_Template_Name
        '
        Me.L_Template_Name.Location = New System.Drawing.Point(12, 47)
        Me.L_Template_Name.Name = "L_Template_Name"
        Me.L_Template_Name.Size = New System.Drawing.Size(120, 20)
        Me.L_Template_Name.TabIndex = 3
        Me.L_Template_Name.Text = "Template Name"
        '
        'T_Template_Name
        '
        Me.T_Template_Name.Location = New System.Drawing.Point(140, 44)
        Me.T_Template_Name.Name = "T_Template_Name"
        Me.T_Template_Name.Size = New System.Drawing.Size(250, 24)
        Me.T_Template_Name.TabIndex = 4
        '
        'L_Head_Font
        '
        Me.L_Head_Font.Location = New System.Drawing.Point(190, 80)
        Me.L_Head_Font.Name = "L_Head_Font"
        Me.L_Head_Font.Size = New System.Drawing.Size(70, 20)
        Me.L_Head_Font.TabIndex = 5
        Me.L_Head_Font.Text = "Font"
        '
        'L_Head_Size
        '
        Me.L_Head_Size.Location = New System.Drawing.Point(390, 80)
        Me.L_Head_Size.Name = "L_Head_Size"
        Me.L_Head_Size.Size = New System.Drawing.Size(70, 20)
        Me.L_Head_Size.TabIndex = 6
        Me.L_Head_Size.Text = "Size"
        '
        'L_Head_Bold
        '
        Me.L_Head_Bold.Location = New System.Drawing.Point(470, 80)
        Me.L_Head_Bold.Name = "L_Head_Bold"
        Me.L_Head_Bold.Size = New System.Drawing.Size(55, 20)
        Me.L_Head_Bold.TabIndex = 7
        Me.L_Head_Bold.Text = "Bold"
        '
        'L_Head_Italic
        '
        Me.L_Head_Italic.Location = New System.Drawing.Point(530, 80)
        Me.L_Head_Italic.Name = "L_Head_Italic"
        Me.L_Head_Italic.Size = New System.Drawing.Size(70, 20)
        Me.L_Head_Italic.TabIndex = 8
        Me.L_Head_Italic.Text = "Italic"
        '
        'L_Head_ForeColor
        '
        Me.L_Head_ForeColor.Location = New System.Drawing.Point(600, 80)
        Me.L_Head_ForeColor.Name = "L_Head_ForeColor"
        Me.L_Head_ForeColor.Size = New System.Drawing.Size(100, 20)
        Me.L_Head_ForeColor.TabIndex = 9
        Me.L_Head_ForeColor.Text = "Fore Colour"
        '
        'L_Head_BackColor
        '
        Me.L_Head_BackColor.Location = New System.Drawing.Point(710, 80)
        Me.L_Head_BackColor.Name = "L_Head_BackColor"
        Me.L_Head_BackColor.Size = New System.Drawing.Size(100, 20)
        Me.L_Head_BackColor.TabIndex = 10
        Me.L_Head_BackColor.Text = "Back Colour"
        '
        'L_Bts_CB
        '
        Me.L_Bts_CB.Location = New System.Drawing.Point(12, 111)
        Me.L_Bts_CB.Name = "L_Bts_CB"
        Me.L_Bts_CB.Size = New System.Drawing.Size(170, 20)
        Me.L_Bts_CB.TabIndex = 11
        Me.L_Bts_CB.Text = "Buttons / Check Boxes"
        '
        'CB_Bts_CB_Font
        '
        Me.CB_Bts_CB_Font.Location = New System.Drawing.Point(190, 108)
        Me.CB_Bts_CB_Font.Name = "CB_Bts_CB_Font"
        Me.CB_Bts_CB_Font.Size = New System.Drawing.Size(190, 24)
        Me.CB_Bts_CB_Font.TabIndex = 12
        Me.CB_Bts_CB_Font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        '
        'N_Bts_CB_Font_Size
        '
        Me.N_Bts_CB_Font_Size.Location = New System.Drawing.Point(390, 108)
        Me.N_Bts_CB_Font_Size.Name = "N_Bts_CB_Font_Size"
        Me.N_Bts_CB_Font_Size.Size = New System.Drawing.Size(60, 24)
        Me.N_Bts_CB_Font_Size.TabIndex = 13
        Me.N_Bts_CB_Font_Size.DecimalPlaces = 0
        Me.N_Bts_CB_Font_Size.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.N_Bts_CB_Font_Size.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.N_Bts_CB_Font_Size.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'CB_Bts_CB_Bold
        '
        Me.CB_Bts_CB_Bold.Location = New System.Drawing.Point(475, 110)
        Me.CB_Bts_CB_Bold.Name = "CB_Bts_CB_Bold"
        Me.CB_Bts_CB_Bold.Size = New System.Drawing.Size(50, 20)
        Me.CB_Bts_CB_Bold.TabIndex = 14
        Me.CB_Bts_CB_Bold.Text = ""
        '
        'CB_Bts_CB_Italic
        '
        Me.CB_Bts_CB_Italic.Location = New System.Drawing.Point(535, 110)
        Me.CB_Bts_CB_Italic.Name = "CB_Bts_CB_Italic"
        Me.CB_Bts_CB_Italic.Size = New System.Drawing.Size(50, 20)
        Me.CB_Bts_CB_Italic.TabIndex = 15
        Me.CB_Bts_CB_Italic.Text = ""
        '
        'BP_Bts_CB_ForeColor
        '
        Me.BP_Bts_CB_ForeColor.Location = New System.Drawing.Point(600, 108)
        Me.BP_Bts_CB_ForeColor.Name = "BP_Bts_CB_ForeColor"
        Me.BP_Bts_CB_ForeColor.Size = New System.Drawing.Size(100, 26)
        Me.BP_Bts_CB_ForeColor.TabIndex = 16
        Me.BP_Bts_CB_ForeColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        '
        'BP_Bts_CB_BackColor
        '
        Me.BP_Bts_CB_BackColor.Location = New System.Drawing.Point(710, 108)
        Me.BP_Bts_CB_BackColor.Name = "BP_Bts_CB_BackColor"
        Me.BP_Bts_CB_BackColor.Size = New System.Drawing.Size(100, 26)
        Me.BP_Bts_CB_BackColor.TabIndex = 17
        Me.BP_Bts_CB_BackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        '
        'L_L_RB
        '
        Me.L_L_RB.Location = New System.Drawing.Point(12, 151)
        Me.L_L_RB.Name = "L_L_RB"
        Me.L_L_RB.Size = New System.Drawing.Size(170, 20)
        Me.L_L_RB.TabIndex = 18
        Me.L_L_RB.Text = "Labels / Radio Buttons"
        '
        'CB_L_RB_Font
        '
        Me.CB_L_RB_Font.Location = New System.Drawing.Point(190, 148)
        Me.CB_L_RB_Font.Name = "CB_L_RB_Font"
        Me.CB_L_RB_Font.Size = New System.Drawing.Size(190, 24)
        Me.CB_L_RB_Font.TabIndex = 19
        Me.CB_L_RB_Font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        '
        'N_L_RB_Font_Size
        '
        Me.N_L_RB_Font_Size.Location = New System.Drawing.Point(390, 148)
        Me.N_L_RB_Font_Size.Name = "N_L_RB_Font_Size"
        Me.N_L_RB_Font_Size.Size = New System.Drawing.Size(60, 24)
        Me.N_L_RB_Font_Size.TabIndex = 20
        Me.N_L_RB_Font_Size.DecimalPlaces = 0
        Me.N_L_RB_Font_Size.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.N_L_RB_Font_Size.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.N_L_RB_Font_Size.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'CB_L_RB_Bold
        '
        Me.CB_L_RB_Bold.Location = New System.Drawing.Point(475, 150)
        Me.CB_L_RB_Bold.Name = "CB_L_RB_Bold"
        Me.CB_L_RB_Bold.Size = New System.Drawing.Size(50, 20)
        Me.CB_L_RB_Bold.TabIndex = 21
        Me.CB_L_RB_Bold.Text = ""
        '
        'CB_L_RB_Italic
        '
        Me.CB_L_RB_Italic.Location = New System.Drawing.Point(535, 150)
        Me.CB_L_RB_Italic.Name = "CB_L_RB_Italic"
        Me.CB_L_RB_Italic.Size = New System.Drawing.Size(50, 20)
        Me.CB_L_RB_Italic.TabIndex = 22
        Me.CB_L_RB_Italic.Text = ""
        '
        'BP_L_RB_ForeColor
        '
        Me.BP_L_RB_ForeColor.Location = New System.Drawing.Point(600, 148)
        Me.BP_L_RB_ForeColor.Name = "BP_L_RB_ForeColor"
        Me.BP_L_RB_ForeColor.Size = New System.Drawing.Size(100, 26)
        Me.BP_L_RB_ForeColor.TabIndex = 23
        Me.BP_L_RB_ForeColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        '
        'BP_L_RB_BackColor
        '
        Me.BP_L_RB_BackColor.Location = New System.Drawing.Point(710, 148)
        Me.BP_L_RB_BackColor.Name = "BP_L_RB_BackColor"
        Me.BP_L_RB_BackColor.Size = New System.Drawing.Size(100, 26)
        Me.BP_L_RB_BackColor.TabIndex = 24
        Me.BP_L_RB_BackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        '
        'L_T
        '
        Me.L_T.Location = New System.Drawing.Point(12, 191)
        Me.L_T.Name = "L_T"
        Me.L_T.Size = New System.Drawing.Size(170, 20)
        Me.L_T.TabIndex = 25
        Me.L_T.Text = "Text Boxes / Lists"
        '
        'CB_T_Font
        '
        Me.CB_T_Font.Location = New System.Drawing.Point(190, 188)
        Me.CB_T_Font.Name = "CB_T_Font"
        Me.CB_T_Font.Size = New System.Drawing.Size(190, 24)
        Me.CB_T_Font.TabIndex = 26
        Me.CB_T_Font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        '
        'N_T_Font_Size
        '
        Me.N_T_Font_Size.Location = New System.Drawing.Point(390, 188)
        Me.N_T_Font_Size.Name = "N_T_Font_Size"
        Me.N_T_Font_Size.Size = New System.Drawing.Size(60, 24)
        Me.N_T_Font_Size.TabIndex = 27
        Me.N_T_Font_Size.DecimalPlaces = 0
        Me.N_T_Font_Size.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.N_T_Font_Size.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.N_T_Font_Size.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'CB_T_Bold
        '
        Me.CB_T_Bold.Location = New System.Drawing.Point(475, 190)
        Me.CB_T_Bold.Name = "CB_T_Bold"
        Me.CB_T_Bold.Size = New System.Drawing.Size(50, 20)
        Me.CB_T_Bold.TabIndex = 28
        Me.CB_T_Bold.Text = ""
        '
        'CB_T_Italic
        '
        Me.CB_T_Italic.Location = New System.Drawing.Point(535, 190)
        Me.CB_T_Italic.Name = "CB_T_Italic"
        Me.CB_T_Italic.Size = New System.Drawing.Size(50, 20)
        Me.CB_T_Italic.TabIndex = 29
        Me.CB_T_Italic.Text = ""
        '
        'BP_T_ForeColor
        '
        Me.BP_T_ForeColor.Location = New System.Drawing.Point(600, 188)
        Me.BP_T_ForeColor.Name = "BP_T_ForeColor"
        Me.BP_T_ForeColor.Size = New System.Drawing.Size(100, 26)
        Me.BP_T_ForeColor.TabIndex = 30
        Me.BP_T_ForeColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        '
        'BP_T_BackColor
        '
        Me.BP_T_BackColor.Location = New System.Drawing.Point(710, 188)
        Me.BP_T_BackColor.Name = "BP_T_BackColor"
        Me.BP_T_BackColor.Size = New System.Drawing.Size(100, 26)
        Me.BP_T_BackColor.TabIndex = 31
        Me.BP_T_BackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        '
        'L_M
        '
        Me.L_M.Location = New System.Drawing.Point(12, 231)
        Me.L_M.Name = "L_M"
        Me.L_M.Size = New System.Drawing.Size(170, 20)
        Me.L_M.TabIndex = 32
        Me.L_M.Text = "Menu"
        '
        'CB_M_Font
        '
        Me.CB_M_Font.Location = New System.Drawing.Point(190, 228)
        Me.CB_M_Font.Name = "CB_M_Font"
        Me.CB_M_Font.Size = New System.Drawing.Size(190, 24)
        Me.CB_M_Font.TabIndex = 33
        Me.CB_M_Font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        '
        'N_M_Font_Size
        '
        Me.N_M_Font_Size.Location = New System.Drawing.Point(390, 228)
        Me.N_M_Font_Size.Name = "N_M_Font_Size"
        Me.N_M_Font_Size.Size = New System.Drawing.Size(60, 24)
        Me.N_M_Font_Size.TabIndex = 34
        Me.N_M_Font_Size.DecimalPlaces = 0
        Me.N_M_Font_Size.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.N_M_Font_Size.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.N_M_Font_Size.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'CB_M_Bold
        '
        Me.CB_M_Bold.Location = New System.Drawing.Point(475, 230)
        Me.CB_M_Bold.Name = "CB_M_Bold"
        Me.CB_M_Bold.Size = New System.Drawing.Size(50, 20)
        Me.CB_M_Bold.TabIndex = 35
        Me.CB_M_Bold.Text = ""
        '
        'CB_M_Italic
        '
        Me.CB_M_Italic.Location = New System.Drawing.Point(535, 230)
        Me.CB_M_Italic.Name = "CB_M_Italic"
        Me.CB_M_Italic.Size = New System.Drawing.Size(50, 20)
        Me.CB_M_Italic.TabIndex = 36
        Me.CB_M_Italic.Text = ""
        '
        'BP_M_ForeColor
        '
        Me.BP_M_ForeColor.Location = New System.Drawing.Point(600, 228)
        Me.BP_M_ForeColor.Name = "BP_M_ForeColor"
        Me.BP_M_ForeColor.Size = New System.Drawing.Size(100, 26)
        Me.BP_M_ForeColor.TabIndex = 37
        Me.BP_M_ForeColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        '
        'BP_M_BackColor
        '
        Me.BP_M_BackColor.Location = New System.Drawing.Point(710, 228)
        Me.BP_M_BackColor.Name = "BP_M_BackColor"
        Me.BP_M_BackColor.Size = New System.Drawing.Size(100, 26)
        Me.BP_M_BackColor.TabIndex = 38
        Me.BP_M_BackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        '
        'L_Frm_BackColor
        '
        Me.L_Frm_BackColor.Location = New System.Drawing.Point(12, 271)
        Me.L_Frm_BackColor.Name = "L_Frm_BackColor"
        Me.L_Frm_BackColor.Size = New System.Drawing.Size(170, 20)
        Me.L_Frm_BackColor.TabIndex = 39
        Me.L_Frm_BackColor.Text = "Form Back Colour"
        '
        'BP_Frm_BackColor
        '
        Me.BP_Frm_BackColor.Location = New System.Drawing.Point(710, 268)
        Me.BP_Frm_BackColor.Name = "BP_Frm_BackColor"
        Me.BP_Frm_BackColor.Size = New System.Drawing.Size(100, 26)
        Me.BP_Frm_BackColor.TabIndex = 40
        Me.BP_Frm_BackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        '
        'B_Save
        '
        Me.B_Save.Location = New System.Drawing.Point(12, 318)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(180, 36)
        Me.B_Save.TabIndex = 41
        Me.B_Save.Text = "Save"
        Me.B_Save.UseVisualStyleBackColor = True
        '
        'B_Save_New
        '
        Me.B_Save_New.Location = New System.Drawing.Point(212, 318)
        Me.B_Save_New.Name = "B_Save_New"
        Me.B_Save_New.Size = New System.Drawing.Size(180, 36)
        Me.B_Save_New.TabIndex = 42
        Me.B_Save_New.Text = "Save As New"
        Me.B_Save_New.UseVisualStyleBackColor = True
        '
        'B_Delete
        '
        Me.B_Delete.Location = New System.Drawing.Point(412, 318)
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(180, 36)
        Me.B_Delete.TabIndex = 43
        Me.B_Delete.Text = "Delete"
        Me.B_Delete.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(612, 318)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(180, 36)
        Me.B_Close.TabIndex = 44
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Admin_Layout_Customization
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(830, 368)
        Me.Controls.Add(Me.L_Template)
        Me.Controls.Add(Me.CB_Template)
        Me.Controls.Add(Me.L_Template_Name)
        Me.Controls.Add(Me.T_Template_Name)
        Me.Controls.Add(Me.L_Head_Font)
        Me.Controls.Add(Me.L_Head_Size)
        Me.Controls.Add(Me.L_Head_Bold)
        Me.Controls.Add(Me.L_Head_Italic)
        Me.Controls.Add(Me.L_Head_ForeColor)
        Me.Controls.Add(Me.L_Head_BackColor)
        Me.Controls.Add(Me.L_Bts_CB)
        Me.Controls.Add(Me.CB_Bts_CB_Font)
        Me.Controls.Add(Me.N_Bts_CB_Font_Size)
        Me.Controls.Add(Me.CB_Bts_CB_Bold)
        Me.Controls.Add(Me.CB_Bts_CB_Italic)
        Me.Controls.Add(Me.BP_Bts_CB_ForeColor)
        Me.Controls.Add(Me.BP_Bts_CB_BackColor)
        Me.Controls.Add(Me.L_L_RB)
        Me.Controls.Add(Me.CB_L_RB_Font)
        Me.Controls.Add(Me.N_L_RB_Font_Size)
        Me.Controls.Add(Me.CB_L_RB_Bold)
        Me.Controls.Add(Me.CB_L_RB_Italic)
        Me.Controls.Add(Me.BP_L_RB_ForeColor)
        Me.Controls.Add(Me.BP_L_RB_BackColor)
        Me.Controls.Add(Me.L_T)
        Me.Controls.Add(Me.CB_T_Font)
        Me.Controls.Add(Me.N_T_Font_Size)
        Me.Controls.Add(Me.CB_T_Bold)
        Me.Controls.Add(Me.CB_T_Italic)
        Me.Controls.Add(Me.BP_T_ForeColor)
        Me.Controls.Add(Me.BP_T_BackColor)
        Me.Controls.Add(Me.L_M)
        Me.Controls.Add(Me.CB_M_Font)
        Me.Controls.Add(Me.N_M_Font_Size)
        Me.Controls.Add(Me.CB_M_Bold)
        Me.Controls.Add(Me.CB_M_Italic)
        Me.Controls.Add(Me.BP_M_ForeColor)
        Me.Controls.Add(Me.BP_M_BackColor)
        Me.Controls.Add(Me.L_Frm_BackColor)
        Me.Controls.Add(Me.BP_Frm_BackColor)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.B_Save_New)
        Me.Controls.Add(Me.B_Delete)
        Me.Controls.Add(Me.B_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Frm_Admin_Layout_Customization"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Admin Layout Customization"
        CType(Me.N_Bts_CB_Font_Size, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_L_RB_Font_Size, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_T_Font_Size, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_M_Font_Size, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents L_Template As System.Windows.Forms.Label
    Friend WithEvents CB_Template As System.Windows.Forms.ComboBox
    Friend WithEvents L_Template_Name As System.Windows.Forms.Label
    Friend WithEvents T_Template_Name As System.Windows.Forms.TextBox
    Friend WithEvents L_Head_Font As System.Windows.Forms.Label
    Friend WithEvents L_Head_Size As System.Windows.Forms.Label
    Friend WithEvents L_Head_Bold As System.Windows.Forms.Label
    Friend WithEvents L_Head_Italic As System.Windows.Forms.Label
    Friend WithEvents L_Head_ForeColor As System.Windows.Forms.Label
    Friend WithEvents L_Head_BackColor As System.Windows.Forms.Label
    Friend WithEvents L_Bts_CB As System.Windows.Forms.Label
    Friend WithEvents CB_Bts_CB_Font As System.Windows.Forms.ComboBox
    Friend WithEvents N_Bts_CB_Font_Size As System.Windows.Forms.NumericUpDown
    Friend WithEvents CB_Bts_CB_Bold As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Bts_CB_Italic As System.Windows.Forms.CheckBox
    Friend WithEvents BP_Bts_CB_ForeColor As System.Windows.Forms.Button
    Friend WithEvents BP_Bts_CB_BackColor As System.Windows.Forms.Button
    Friend WithEvents L_L_RB As System.Windows.Forms.Label
    Friend WithEvents CB_L_RB_Font As System.Windows.Forms.ComboBox
    Friend WithEvents N_L_RB_Font_Size As System.Windows.Forms.NumericUpDown
    Friend WithEvents CB_L_RB_Bold As System.Windows.Forms.CheckBox
    Friend WithEvents CB_L_RB_Italic As System.Windows.Forms.CheckBox
    Friend WithEvents BP_L_RB_ForeColor As System.Windows.Forms.Button
    Friend WithEvents BP_L_RB_BackColor As System.Windows.Forms.Button
    Friend WithEvents L_T As System.Windows.Forms.Label
    Friend WithEvents CB_T_Font As System.Windows.Forms.ComboBox
    Friend WithEvents N_T_Font_Size As System.Windows.Forms.NumericUpDown
    Friend WithEvents CB_T_Bold As System.Windows.Forms.CheckBox
    Friend WithEvents CB_T_Italic As System.Windows.Forms.CheckBox
    Friend WithEvents BP_T_ForeColor As System.Windows.Forms.Button
    Friend WithEvents BP_T_BackColor As System.Windows.Forms.Button
    Friend WithEvents L_M As System.Windows.Forms.Label
    Friend WithEvents CB_M_Font As System.Windows.Forms.ComboBox
    Friend WithEvents N_M_Font_Size As System.Windows.Forms.NumericUpDown
    Friend WithEvents CB_M_Bold As System.Windows.Forms.CheckBox
    Friend WithEvents CB_M_Italic As System.Windows.Forms.CheckBox
    Friend WithEvents BP_M_ForeColor As System.Windows.Forms.Button
    Friend WithEvents BP_M_BackColor As System.Windows.Forms.Button
    Friend WithEvents L_Frm_BackColor As System.Windows.Forms.Label
    Friend WithEvents BP_Frm_BackColor As System.Windows.Forms.Button
    Friend WithEvents B_Save As System.Windows.Forms.Button
    Friend WithEvents B_Save_New As System.Windows.Forms.Button
    Friend WithEvents B_Delete As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

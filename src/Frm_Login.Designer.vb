<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Login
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Login))
        Me.t_password = New System.Windows.Forms.TextBox()
        Me.T_Access_Right = New System.Windows.Forms.TextBox()
        Me.DG1 = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.T_USER = New System.Windows.Forms.ComboBox()
        Me.DG_DROP = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Code = New System.Windows.Forms.TextBox()
        Me.B_OK = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.L_Invalid = New System.Windows.Forms.Label()
        Me.BP_Facial = New System.Windows.Forms.Button()
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        't_password
        '
        Me.t_password.BackColor = System.Drawing.Color.WhiteSmoke
        Me.t_password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_password.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.t_password.ForeColor = System.Drawing.Color.Black
        Me.t_password.Location = New System.Drawing.Point(355, 94)
        Me.t_password.Margin = New System.Windows.Forms.Padding(4)
        Me.t_password.Name = "t_password"
        Me.t_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.t_password.Size = New System.Drawing.Size(273, 27)
        Me.t_password.TabIndex = 13
        '
        'T_Access_Right
        '
        Me.T_Access_Right.Location = New System.Drawing.Point(12, 7)
        Me.T_Access_Right.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Access_Right.Name = "T_Access_Right"
        Me.T_Access_Right.Size = New System.Drawing.Size(132, 22)
        Me.T_Access_Right.TabIndex = 19
        Me.T_Access_Right.Visible = False
        '
        'DG1
        '
        Me.DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG1.Location = New System.Drawing.Point(1271, 27)
        Me.DG1.Margin = New System.Windows.Forms.Padding(4)
        Me.DG1.Name = "DG1"
        Me.DG1.RowHeadersWidth = 51
        Me.DG1.Size = New System.Drawing.Size(52, 65)
        Me.DG1.TabIndex = 6
        Me.DG1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(217, 31)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "User Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(217, 96)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 19)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Password"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(29, 37)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(131, 130)
        Me.PictureBox1.TabIndex = 63
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 800
        '
        'T_USER
        '
        Me.T_USER.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_USER.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.T_USER.FormattingEnabled = True
        Me.T_USER.Location = New System.Drawing.Point(355, 30)
        Me.T_USER.Margin = New System.Windows.Forms.Padding(4)
        Me.T_USER.Name = "T_USER"
        Me.T_USER.Size = New System.Drawing.Size(273, 27)
        Me.T_USER.TabIndex = 127
        '
        'DG_DROP
        '
        Me.DG_DROP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_DROP.Location = New System.Drawing.Point(378, 251)
        Me.DG_DROP.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_DROP.Name = "DG_DROP"
        Me.DG_DROP.RowHeadersWidth = 51
        Me.DG_DROP.Size = New System.Drawing.Size(52, 22)
        Me.DG_DROP.TabIndex = 296
        Me.DG_DROP.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(217, 170)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 19)
        Me.Label1.TabIndex = 297
        Me.Label1.Text = "Code"
        '
        'T_Code
        '
        Me.T_Code.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Code.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.T_Code.ForeColor = System.Drawing.Color.Black
        Me.T_Code.Location = New System.Drawing.Point(355, 167)
        Me.T_Code.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Code.Name = "T_Code"
        Me.T_Code.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_Code.Size = New System.Drawing.Size(273, 27)
        Me.T_Code.TabIndex = 1
        '
        'B_OK
        '
        Me.B_OK.BackColor = System.Drawing.Color.Gray
        Me.B_OK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_OK.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_OK.FlatAppearance.BorderSize = 0
        Me.B_OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_OK.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_OK.ForeColor = System.Drawing.Color.White
        Me.B_OK.Location = New System.Drawing.Point(189, 234)
        Me.B_OK.Margin = New System.Windows.Forms.Padding(4)
        Me.B_OK.Name = "B_OK"
        Me.B_OK.Size = New System.Drawing.Size(168, 54)
        Me.B_OK.TabIndex = 1972
        Me.B_OK.Text = "Ok"
        Me.B_OK.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Gray
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(459, 234)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(168, 54)
        Me.Button10.TabIndex = 1973
        Me.Button10.Text = "Cancel"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'L_Invalid
        '
        Me.L_Invalid.AutoSize = True
        Me.L_Invalid.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.L_Invalid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.L_Invalid.Location = New System.Drawing.Point(359, 202)
        Me.L_Invalid.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L_Invalid.Name = "L_Invalid"
        Me.L_Invalid.Size = New System.Drawing.Size(240, 19)
        Me.L_Invalid.TabIndex = 1976
        Me.L_Invalid.Text = "Invalid User Name Or Password"
        Me.L_Invalid.Visible = False
        '
        'BP_Facial
        '
        Me.BP_Facial.BackColor = System.Drawing.Color.Transparent
        Me.BP_Facial.BackgroundImage = CType(resources.GetObject("BP_Facial.BackgroundImage"), System.Drawing.Image)
        Me.BP_Facial.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Facial.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_Facial.FlatAppearance.BorderSize = 0
        Me.BP_Facial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Facial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Facial.ForeColor = System.Drawing.Color.White
        Me.BP_Facial.Location = New System.Drawing.Point(29, 219)
        Me.BP_Facial.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.BP_Facial.Name = "BP_Facial"
        Me.BP_Facial.Size = New System.Drawing.Size(69, 69)
        Me.BP_Facial.TabIndex = 2046
        Me.BP_Facial.UseVisualStyleBackColor = False
        '
        'Frm_Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(667, 311)
        Me.ControlBox = False
        Me.Controls.Add(Me.BP_Facial)
        Me.Controls.Add(Me.L_Invalid)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.B_OK)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Code)
        Me.Controls.Add(Me.DG_DROP)
        Me.Controls.Add(Me.T_USER)
        Me.Controls.Add(Me.T_Access_Right)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DG1)
        Me.Controls.Add(Me.t_password)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Login"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login "
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents t_password As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Access_Right As System.Windows.Forms.TextBox
    Friend WithEvents DG1 As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents T_USER As System.Windows.Forms.ComboBox
    Friend WithEvents DG_DROP As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Code As System.Windows.Forms.TextBox
    Friend WithEvents B_OK As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents L_Invalid As System.Windows.Forms.Label
    Friend WithEvents BP_Facial As System.Windows.Forms.Button
End Class

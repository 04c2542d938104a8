<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Operations_Attendance_Log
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Attendance_Log))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BP_Finger_Print = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Operation_Day = New System.Windows.Forms.TextBox()
        Me.P_Check = New System.Windows.Forms.Panel()
        Me.B_Check_Out = New System.Windows.Forms.Button()
        Me.B_Check_In = New System.Windows.Forms.Button()
        Me.L_Welcome = New System.Windows.Forms.Label()
        Me.PB_Gallery1 = New System.Windows.Forms.PictureBox()
        Me.L_Finger_Print = New System.Windows.Forms.Label()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Check.SuspendLayout()
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(215, 176)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(196, 183)
        Me.PictureBox1.TabIndex = 2037
        Me.PictureBox1.TabStop = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(741, 379)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(220, 54)
        Me.Button4.TabIndex = 2036
        Me.Button4.Text = "CLOSE"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'BP_Finger_Print
        '
        Me.BP_Finger_Print.BackgroundImage = CType(resources.GetObject("BP_Finger_Print.BackgroundImage"), System.Drawing.Image)
        Me.BP_Finger_Print.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Finger_Print.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_Finger_Print.FlatAppearance.BorderSize = 0
        Me.BP_Finger_Print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Finger_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Finger_Print.ForeColor = System.Drawing.Color.White
        Me.BP_Finger_Print.Location = New System.Drawing.Point(53, 229)
        Me.BP_Finger_Print.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Finger_Print.Name = "BP_Finger_Print"
        Me.BP_Finger_Print.Size = New System.Drawing.Size(108, 95)
        Me.BP_Finger_Print.TabIndex = 2035
        Me.BP_Finger_Print.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(405, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 24)
        Me.Label1.TabIndex = 2039
        Me.Label1.Text = "OPERATION DAY"
        '
        'T_Operation_Day
        '
        Me.T_Operation_Day.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Operation_Day.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Operation_Day.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Operation_Day.ForeColor = System.Drawing.Color.Black
        Me.T_Operation_Day.Location = New System.Drawing.Point(368, 44)
        Me.T_Operation_Day.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Operation_Day.Name = "T_Operation_Day"
        Me.T_Operation_Day.Size = New System.Drawing.Size(311, 31)
        Me.T_Operation_Day.TabIndex = 2038
        '
        'P_Check
        '
        Me.P_Check.Controls.Add(Me.B_Check_Out)
        Me.P_Check.Controls.Add(Me.B_Check_In)
        Me.P_Check.Location = New System.Drawing.Point(725, 176)
        Me.P_Check.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Check.Name = "P_Check"
        Me.P_Check.Size = New System.Drawing.Size(257, 169)
        Me.P_Check.TabIndex = 2040
        Me.P_Check.Visible = False
        '
        'B_Check_Out
        '
        Me.B_Check_Out.BackColor = System.Drawing.Color.Gray
        Me.B_Check_Out.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Check_Out.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Check_Out.FlatAppearance.BorderSize = 0
        Me.B_Check_Out.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Check_Out.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Check_Out.ForeColor = System.Drawing.Color.White
        Me.B_Check_Out.Location = New System.Drawing.Point(13, 94)
        Me.B_Check_Out.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Check_Out.Name = "B_Check_Out"
        Me.B_Check_Out.Size = New System.Drawing.Size(221, 54)
        Me.B_Check_Out.TabIndex = 2035
        Me.B_Check_Out.Text = "CHECK OUT"
        Me.B_Check_Out.UseVisualStyleBackColor = False
        '
        'B_Check_In
        '
        Me.B_Check_In.BackColor = System.Drawing.Color.Gray
        Me.B_Check_In.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Check_In.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Check_In.FlatAppearance.BorderSize = 0
        Me.B_Check_In.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Check_In.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Check_In.ForeColor = System.Drawing.Color.White
        Me.B_Check_In.Location = New System.Drawing.Point(12, 16)
        Me.B_Check_In.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Check_In.Name = "B_Check_In"
        Me.B_Check_In.Size = New System.Drawing.Size(221, 54)
        Me.B_Check_In.TabIndex = 2034
        Me.B_Check_In.Text = "CHECK IN"
        Me.B_Check_In.UseVisualStyleBackColor = False
        '
        'L_Welcome
        '
        Me.L_Welcome.AutoSize = True
        Me.L_Welcome.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Welcome.ForeColor = System.Drawing.Color.Black
        Me.L_Welcome.Location = New System.Drawing.Point(308, 106)
        Me.L_Welcome.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Welcome.Name = "L_Welcome"
        Me.L_Welcome.Size = New System.Drawing.Size(116, 24)
        Me.L_Welcome.TabIndex = 2041
        Me.L_Welcome.Text = "Welcome :"
        Me.L_Welcome.Visible = False
        '
        'PB_Gallery1
        '
        Me.PB_Gallery1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_Gallery1.Location = New System.Drawing.Point(448, 165)
        Me.PB_Gallery1.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_Gallery1.Name = "PB_Gallery1"
        Me.PB_Gallery1.Size = New System.Drawing.Size(248, 203)
        Me.PB_Gallery1.TabIndex = 2042
        Me.PB_Gallery1.TabStop = False
        '
        'L_Finger_Print
        '
        Me.L_Finger_Print.AutoSize = True
        Me.L_Finger_Print.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Finger_Print.ForeColor = System.Drawing.Color.Black
        Me.L_Finger_Print.Location = New System.Drawing.Point(16, 390)
        Me.L_Finger_Print.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Finger_Print.Name = "L_Finger_Print"
        Me.L_Finger_Print.Size = New System.Drawing.Size(506, 24)
        Me.L_Finger_Print.TabIndex = 2043
        Me.L_Finger_Print.Text = "Press Your Finger against your finger print sensor"
        Me.L_Finger_Print.Visible = False
        '
        'DG_Temp
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Temp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Temp.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_Temp.Location = New System.Drawing.Point(741, 44)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(52, 32)
        Me.DG_Temp.TabIndex = 2044
        Me.DG_Temp.Visible = False
        '
        'Frm_Operations_Attendance_Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1052, 468)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.L_Finger_Print)
        Me.Controls.Add(Me.PB_Gallery1)
        Me.Controls.Add(Me.L_Welcome)
        Me.Controls.Add(Me.P_Check)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Operation_Day)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.BP_Finger_Print)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "Frm_Operations_Attendance_Log"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations Attendance"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Check.ResumeLayout(False)
        CType(Me.PB_Gallery1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents BP_Finger_Print As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Operation_Day As System.Windows.Forms.TextBox
    Friend WithEvents P_Check As System.Windows.Forms.Panel
    Friend WithEvents B_Check_Out As System.Windows.Forms.Button
    Friend WithEvents B_Check_In As System.Windows.Forms.Button
    Friend WithEvents L_Welcome As System.Windows.Forms.Label
    Friend WithEvents PB_Gallery1 As System.Windows.Forms.PictureBox
    Friend WithEvents L_Finger_Print As System.Windows.Forms.Label
    Friend WithEvents DG_Temp As DataGridView
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Import_Data_From_Backup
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
        Me.B_RefNum_Check = New System.Windows.Forms.Button()
        Me.L_EstimatedPrice1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_Directory = New System.Windows.Forms.TextBox()
        Me.B_Proceed = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'B_RefNum_Check
        '
        Me.B_RefNum_Check.BackColor = System.Drawing.Color.Gray
        Me.B_RefNum_Check.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_RefNum_Check.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_RefNum_Check.FlatAppearance.BorderSize = 0
        Me.B_RefNum_Check.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_RefNum_Check.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.B_RefNum_Check.ForeColor = System.Drawing.Color.White
        Me.B_RefNum_Check.Location = New System.Drawing.Point(725, 124)
        Me.B_RefNum_Check.Margin = New System.Windows.Forms.Padding(4)
        Me.B_RefNum_Check.Name = "B_RefNum_Check"
        Me.B_RefNum_Check.Size = New System.Drawing.Size(292, 86)
        Me.B_RefNum_Check.TabIndex = 18643
        Me.B_RefNum_Check.Text = "Browse Backup Folder"
        Me.B_RefNum_Check.UseVisualStyleBackColor = False
        '
        'L_EstimatedPrice1
        '
        Me.L_EstimatedPrice1.AutoSize = True
        Me.L_EstimatedPrice1.Font = New System.Drawing.Font("Gotham Bold", 15.2!)
        Me.L_EstimatedPrice1.ForeColor = System.Drawing.Color.Gray
        Me.L_EstimatedPrice1.Location = New System.Drawing.Point(248, 27)
        Me.L_EstimatedPrice1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_EstimatedPrice1.Name = "L_EstimatedPrice1"
        Me.L_EstimatedPrice1.Size = New System.Drawing.Size(358, 31)
        Me.L_EstimatedPrice1.TabIndex = 18644
        Me.L_EstimatedPrice1.Text = "Import Data From Backup"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(13, 150)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 25)
        Me.Label7.TabIndex = 18646
        Me.Label7.Text = "Directory"
        '
        'T_Directory
        '
        Me.T_Directory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Directory.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Directory.ForeColor = System.Drawing.Color.Black
        Me.T_Directory.Location = New System.Drawing.Point(151, 151)
        Me.T_Directory.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Directory.Name = "T_Directory"
        Me.T_Directory.Size = New System.Drawing.Size(521, 27)
        Me.T_Directory.TabIndex = 18645
        '
        'B_Proceed
        '
        Me.B_Proceed.BackColor = System.Drawing.Color.Gray
        Me.B_Proceed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Proceed.Enabled = False
        Me.B_Proceed.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Proceed.FlatAppearance.BorderSize = 0
        Me.B_Proceed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Proceed.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.B_Proceed.ForeColor = System.Drawing.Color.White
        Me.B_Proceed.Location = New System.Drawing.Point(199, 311)
        Me.B_Proceed.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Proceed.Name = "B_Proceed"
        Me.B_Proceed.Size = New System.Drawing.Size(292, 86)
        Me.B_Proceed.TabIndex = 18647
        Me.B_Proceed.Text = "Proceed with Import"
        Me.B_Proceed.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(725, 311)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(292, 86)
        Me.Button2.TabIndex = 18648
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Frm_Import_Data_From_Backup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1056, 432)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.B_Proceed)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Directory)
        Me.Controls.Add(Me.L_EstimatedPrice1)
        Me.Controls.Add(Me.B_RefNum_Check)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Import_Data_From_Backup"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Data From Backup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents B_RefNum_Check As Button
    Friend WithEvents L_EstimatedPrice1 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents T_Directory As TextBox
    Friend WithEvents B_Proceed As Button
    Friend WithEvents Button2 As Button
End Class

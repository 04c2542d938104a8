<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Client_Medical_Summary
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
        Me.L_Client_ID = New System.Windows.Forms.Label()
        Me.T_ID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.L1 = New System.Windows.Forms.Label()
        Me.T_Note1 = New System.Windows.Forms.TextBox()
        Me.L2 = New System.Windows.Forms.Label()
        Me.T_Note2 = New System.Windows.Forms.TextBox()
        Me.L4 = New System.Windows.Forms.Label()
        Me.T_Note4 = New System.Windows.Forms.TextBox()
        Me.L3 = New System.Windows.Forms.Label()
        Me.T_Note3 = New System.Windows.Forms.TextBox()
        Me.B_Cancel = New System.Windows.Forms.Button()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'L_Client_ID
        '
        Me.L_Client_ID.AutoSize = True
        Me.L_Client_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Client_ID.ForeColor = System.Drawing.Color.Black
        Me.L_Client_ID.Location = New System.Drawing.Point(101, 25)
        Me.L_Client_ID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Client_ID.Name = "L_Client_ID"
        Me.L_Client_ID.Size = New System.Drawing.Size(74, 20)
        Me.L_Client_ID.TabIndex = 1802
        Me.L_Client_ID.Text = "Client ID"
        '
        'T_ID
        '
        Me.T_ID.BackColor = System.Drawing.Color.White
        Me.T_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_ID.ForeColor = System.Drawing.Color.Black
        Me.T_ID.Location = New System.Drawing.Point(104, 50)
        Me.T_ID.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_ID.Name = "T_ID"
        Me.T_ID.Size = New System.Drawing.Size(194, 26)
        Me.T_ID.TabIndex = 1803
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(532, 25)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 20)
        Me.Label1.TabIndex = 1805
        Me.Label1.Text = "Client Name"
        '
        'T_Name
        '
        Me.T_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Name.Location = New System.Drawing.Point(536, 50)
        Me.T_Name.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.Size = New System.Drawing.Size(340, 26)
        Me.T_Name.TabIndex = 1804
        '
        'L1
        '
        Me.L1.AutoSize = True
        Me.L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Black
        Me.L1.Location = New System.Drawing.Point(101, 142)
        Me.L1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(101, 20)
        Me.L1.TabIndex = 1807
        Me.L1.Text = "Client Name"
        '
        'T_Note1
        '
        Me.T_Note1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Note1.ForeColor = System.Drawing.Color.Black
        Me.T_Note1.Location = New System.Drawing.Point(107, 175)
        Me.T_Note1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Note1.Multiline = True
        Me.T_Note1.Name = "T_Note1"
        Me.T_Note1.Size = New System.Drawing.Size(343, 91)
        Me.T_Note1.TabIndex = 1806
        '
        'L2
        '
        Me.L2.AutoSize = True
        Me.L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.ForeColor = System.Drawing.Color.Black
        Me.L2.Location = New System.Drawing.Point(533, 142)
        Me.L2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(101, 20)
        Me.L2.TabIndex = 1809
        Me.L2.Text = "Client Name"
        '
        'T_Note2
        '
        Me.T_Note2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Note2.ForeColor = System.Drawing.Color.Black
        Me.T_Note2.Location = New System.Drawing.Point(539, 175)
        Me.T_Note2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Note2.Multiline = True
        Me.T_Note2.Name = "T_Note2"
        Me.T_Note2.Size = New System.Drawing.Size(343, 91)
        Me.T_Note2.TabIndex = 1808
        '
        'L4
        '
        Me.L4.AutoSize = True
        Me.L4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.ForeColor = System.Drawing.Color.Black
        Me.L4.Location = New System.Drawing.Point(532, 327)
        Me.L4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(101, 20)
        Me.L4.TabIndex = 1813
        Me.L4.Text = "Client Name"
        '
        'T_Note4
        '
        Me.T_Note4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Note4.ForeColor = System.Drawing.Color.Black
        Me.T_Note4.Location = New System.Drawing.Point(536, 359)
        Me.T_Note4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Note4.Multiline = True
        Me.T_Note4.Name = "T_Note4"
        Me.T_Note4.Size = New System.Drawing.Size(343, 91)
        Me.T_Note4.TabIndex = 1812
        '
        'L3
        '
        Me.L3.AutoSize = True
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.Black
        Me.L3.Location = New System.Drawing.Point(100, 327)
        Me.L3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(101, 20)
        Me.L3.TabIndex = 1811
        Me.L3.Text = "Client Name"
        '
        'T_Note3
        '
        Me.T_Note3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Note3.ForeColor = System.Drawing.Color.Black
        Me.T_Note3.Location = New System.Drawing.Point(104, 359)
        Me.T_Note3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Note3.Multiline = True
        Me.T_Note3.Name = "T_Note3"
        Me.T_Note3.Size = New System.Drawing.Size(343, 91)
        Me.T_Note3.TabIndex = 1810
        '
        'B_Cancel
        '
        Me.B_Cancel.BackColor = System.Drawing.Color.Gray
        Me.B_Cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Cancel.FlatAppearance.BorderSize = 0
        Me.B_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Cancel.ForeColor = System.Drawing.Color.White
        Me.B_Cancel.Location = New System.Drawing.Point(644, 575)
        Me.B_Cancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_Cancel.Name = "B_Cancel"
        Me.B_Cancel.Size = New System.Drawing.Size(201, 50)
        Me.B_Cancel.TabIndex = 2043
        Me.B_Cancel.Text = "Cancel"
        Me.B_Cancel.UseVisualStyleBackColor = False
        '
        'B_Save
        '
        Me.B_Save.BackColor = System.Drawing.Color.Gray
        Me.B_Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Save.FlatAppearance.BorderSize = 0
        Me.B_Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save.ForeColor = System.Drawing.Color.White
        Me.B_Save.Location = New System.Drawing.Point(157, 575)
        Me.B_Save.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(223, 50)
        Me.B_Save.TabIndex = 2044
        Me.B_Save.Text = "Save"
        Me.B_Save.UseVisualStyleBackColor = False
        '
        'Frm_Client_Medical_Summary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1072, 684)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.B_Cancel)
        Me.Controls.Add(Me.L4)
        Me.Controls.Add(Me.T_Note4)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.T_Note3)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.T_Note2)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.T_Note1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Name)
        Me.Controls.Add(Me.L_Client_ID)
        Me.Controls.Add(Me.T_ID)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "Frm_Client_Medical_Summary"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Medical Summary"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L_Client_ID As Label
    Friend WithEvents T_ID As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents T_Name As TextBox
    Friend WithEvents L1 As Label
    Friend WithEvents T_Note1 As TextBox
    Friend WithEvents L2 As Label
    Friend WithEvents T_Note2 As TextBox
    Friend WithEvents L4 As Label
    Friend WithEvents T_Note4 As TextBox
    Friend WithEvents L3 As Label
    Friend WithEvents T_Note3 As TextBox
    Friend WithEvents B_Cancel As Button
    Friend WithEvents B_Save As Button
End Class

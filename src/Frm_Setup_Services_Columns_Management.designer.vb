<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Setup_Services_Columns_Management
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
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RB_Text1 = New System.Windows.Forms.RadioButton()
        Me.RB_Image1 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RB_Text2 = New System.Windows.Forms.RadioButton()
        Me.RB_Image2 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RB_Text3 = New System.Windows.Forms.RadioButton()
        Me.RB_Image3 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RB_Text6 = New System.Windows.Forms.RadioButton()
        Me.RB_Image6 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RB_Text5 = New System.Windows.Forms.RadioButton()
        Me.RB_Image5 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RB_Text4 = New System.Windows.Forms.RadioButton()
        Me.RB_Image4 = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button5.FlatAppearance.BorderSize = 4
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(637, 454)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(223, 43)
        Me.Button5.TabIndex = 2010
        Me.Button5.Text = "Cancel"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button3.FlatAppearance.BorderSize = 4
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(637, 380)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(223, 43)
        Me.Button3.TabIndex = 2007
        Me.Button3.Text = "Save Item"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'RB_Text1
        '
        Me.RB_Text1.AutoSize = True
        Me.RB_Text1.Checked = True
        Me.RB_Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Text1.ForeColor = System.Drawing.Color.Gray
        Me.RB_Text1.Location = New System.Drawing.Point(34, 12)
        Me.RB_Text1.Name = "RB_Text1"
        Me.RB_Text1.Size = New System.Drawing.Size(79, 29)
        Me.RB_Text1.TabIndex = 2009
        Me.RB_Text1.TabStop = True
        Me.RB_Text1.Text = "Text"
        Me.RB_Text1.UseVisualStyleBackColor = True
        '
        'RB_Image1
        '
        Me.RB_Image1.AutoSize = True
        Me.RB_Image1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Image1.ForeColor = System.Drawing.Color.Gray
        Me.RB_Image1.Location = New System.Drawing.Point(175, 12)
        Me.RB_Image1.Name = "RB_Image1"
        Me.RB_Image1.Size = New System.Drawing.Size(96, 29)
        Me.RB_Image1.TabIndex = 2008
        Me.RB_Image1.Text = "Image"
        Me.RB_Image1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(38, 58)
        Me.Label5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 25)
        Me.Label5.TabIndex = 2006
        Me.Label5.Text = "Column 1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RB_Text1)
        Me.Panel1.Controls.Add(Me.RB_Image1)
        Me.Panel1.Location = New System.Drawing.Point(203, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(331, 58)
        Me.Panel1.TabIndex = 2011
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RB_Text2)
        Me.Panel2.Controls.Add(Me.RB_Image2)
        Me.Panel2.Location = New System.Drawing.Point(203, 120)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(331, 58)
        Me.Panel2.TabIndex = 2013
        '
        'RB_Text2
        '
        Me.RB_Text2.AutoSize = True
        Me.RB_Text2.Checked = True
        Me.RB_Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Text2.ForeColor = System.Drawing.Color.Gray
        Me.RB_Text2.Location = New System.Drawing.Point(34, 12)
        Me.RB_Text2.Name = "RB_Text2"
        Me.RB_Text2.Size = New System.Drawing.Size(79, 29)
        Me.RB_Text2.TabIndex = 2009
        Me.RB_Text2.TabStop = True
        Me.RB_Text2.Text = "Text"
        Me.RB_Text2.UseVisualStyleBackColor = True
        '
        'RB_Image2
        '
        Me.RB_Image2.AutoSize = True
        Me.RB_Image2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Image2.ForeColor = System.Drawing.Color.Gray
        Me.RB_Image2.Location = New System.Drawing.Point(175, 12)
        Me.RB_Image2.Name = "RB_Image2"
        Me.RB_Image2.Size = New System.Drawing.Size(96, 29)
        Me.RB_Image2.TabIndex = 2008
        Me.RB_Image2.Text = "Image"
        Me.RB_Image2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(38, 134)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 25)
        Me.Label1.TabIndex = 2012
        Me.Label1.Text = "Column 2"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RB_Text3)
        Me.Panel3.Controls.Add(Me.RB_Image3)
        Me.Panel3.Location = New System.Drawing.Point(203, 204)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(331, 58)
        Me.Panel3.TabIndex = 2013
        '
        'RB_Text3
        '
        Me.RB_Text3.AutoSize = True
        Me.RB_Text3.Checked = True
        Me.RB_Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Text3.ForeColor = System.Drawing.Color.Gray
        Me.RB_Text3.Location = New System.Drawing.Point(34, 12)
        Me.RB_Text3.Name = "RB_Text3"
        Me.RB_Text3.Size = New System.Drawing.Size(79, 29)
        Me.RB_Text3.TabIndex = 2009
        Me.RB_Text3.TabStop = True
        Me.RB_Text3.Text = "Text"
        Me.RB_Text3.UseVisualStyleBackColor = True
        '
        'RB_Image3
        '
        Me.RB_Image3.AutoSize = True
        Me.RB_Image3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Image3.ForeColor = System.Drawing.Color.Gray
        Me.RB_Image3.Location = New System.Drawing.Point(175, 12)
        Me.RB_Image3.Name = "RB_Image3"
        Me.RB_Image3.Size = New System.Drawing.Size(96, 29)
        Me.RB_Image3.TabIndex = 2008
        Me.RB_Image3.Text = "Image"
        Me.RB_Image3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(38, 218)
        Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 25)
        Me.Label2.TabIndex = 2012
        Me.Label2.Text = "Column 3"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RB_Text6)
        Me.Panel4.Controls.Add(Me.RB_Image6)
        Me.Panel4.Location = New System.Drawing.Point(203, 449)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(331, 58)
        Me.Panel4.TabIndex = 2018
        '
        'RB_Text6
        '
        Me.RB_Text6.AutoSize = True
        Me.RB_Text6.Checked = True
        Me.RB_Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Text6.ForeColor = System.Drawing.Color.Gray
        Me.RB_Text6.Location = New System.Drawing.Point(34, 12)
        Me.RB_Text6.Name = "RB_Text6"
        Me.RB_Text6.Size = New System.Drawing.Size(79, 29)
        Me.RB_Text6.TabIndex = 2009
        Me.RB_Text6.TabStop = True
        Me.RB_Text6.Text = "Text"
        Me.RB_Text6.UseVisualStyleBackColor = True
        '
        'RB_Image6
        '
        Me.RB_Image6.AutoSize = True
        Me.RB_Image6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Image6.ForeColor = System.Drawing.Color.Gray
        Me.RB_Image6.Location = New System.Drawing.Point(175, 12)
        Me.RB_Image6.Name = "RB_Image6"
        Me.RB_Image6.Size = New System.Drawing.Size(96, 29)
        Me.RB_Image6.TabIndex = 2008
        Me.RB_Image6.Text = "Image"
        Me.RB_Image6.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(38, 463)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 25)
        Me.Label3.TabIndex = 2016
        Me.Label3.Text = "Column 6"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RB_Text5)
        Me.Panel5.Controls.Add(Me.RB_Image5)
        Me.Panel5.Location = New System.Drawing.Point(203, 365)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(331, 58)
        Me.Panel5.TabIndex = 2019
        '
        'RB_Text5
        '
        Me.RB_Text5.AutoSize = True
        Me.RB_Text5.Checked = True
        Me.RB_Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Text5.ForeColor = System.Drawing.Color.Gray
        Me.RB_Text5.Location = New System.Drawing.Point(34, 12)
        Me.RB_Text5.Name = "RB_Text5"
        Me.RB_Text5.Size = New System.Drawing.Size(79, 29)
        Me.RB_Text5.TabIndex = 2009
        Me.RB_Text5.TabStop = True
        Me.RB_Text5.Text = "Text"
        Me.RB_Text5.UseVisualStyleBackColor = True
        '
        'RB_Image5
        '
        Me.RB_Image5.AutoSize = True
        Me.RB_Image5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Image5.ForeColor = System.Drawing.Color.Gray
        Me.RB_Image5.Location = New System.Drawing.Point(175, 12)
        Me.RB_Image5.Name = "RB_Image5"
        Me.RB_Image5.Size = New System.Drawing.Size(96, 29)
        Me.RB_Image5.TabIndex = 2008
        Me.RB_Image5.Text = "Image"
        Me.RB_Image5.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(38, 379)
        Me.Label4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 25)
        Me.Label4.TabIndex = 2017
        Me.Label4.Text = "Column 5"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RB_Text4)
        Me.Panel6.Controls.Add(Me.RB_Image4)
        Me.Panel6.Location = New System.Drawing.Point(203, 289)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(331, 58)
        Me.Panel6.TabIndex = 2015
        '
        'RB_Text4
        '
        Me.RB_Text4.AutoSize = True
        Me.RB_Text4.Checked = True
        Me.RB_Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Text4.ForeColor = System.Drawing.Color.Gray
        Me.RB_Text4.Location = New System.Drawing.Point(34, 12)
        Me.RB_Text4.Name = "RB_Text4"
        Me.RB_Text4.Size = New System.Drawing.Size(79, 29)
        Me.RB_Text4.TabIndex = 2009
        Me.RB_Text4.TabStop = True
        Me.RB_Text4.Text = "Text"
        Me.RB_Text4.UseVisualStyleBackColor = True
        '
        'RB_Image4
        '
        Me.RB_Image4.AutoSize = True
        Me.RB_Image4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.RB_Image4.ForeColor = System.Drawing.Color.Gray
        Me.RB_Image4.Location = New System.Drawing.Point(175, 12)
        Me.RB_Image4.Name = "RB_Image4"
        Me.RB_Image4.Size = New System.Drawing.Size(96, 29)
        Me.RB_Image4.TabIndex = 2008
        Me.RB_Image4.Text = "Image"
        Me.RB_Image4.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(38, 303)
        Me.Label6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 25)
        Me.Label6.TabIndex = 2014
        Me.Label6.Text = "Column 4"
        '
        'Frm_Setup_Services_Columns_Management
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(905, 537)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label5)
        Me.Name = "Frm_Setup_Services_Columns_Management"
        Me.ShowIcon = False
        Me.Text = "Services Columns Management"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button5 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents RB_Text1 As RadioButton
    Friend WithEvents RB_Image1 As RadioButton
    Friend WithEvents Label5 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents RB_Text2 As RadioButton
    Friend WithEvents RB_Image2 As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents RB_Text3 As RadioButton
    Friend WithEvents RB_Image3 As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents RB_Text6 As RadioButton
    Friend WithEvents RB_Image6 As RadioButton
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents RB_Text5 As RadioButton
    Friend WithEvents RB_Image5 As RadioButton
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents RB_Text4 As RadioButton
    Friend WithEvents RB_Image4 As RadioButton
    Friend WithEvents Label6 As Label
End Class

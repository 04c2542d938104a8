<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Setup_Display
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
        Me.DG1 = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Line1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Line2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Line3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Line4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Line5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Line6 = New System.Windows.Forms.TextBox()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.B_Cancel = New System.Windows.Forms.Button()
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG1
        '
        Me.DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG1.Location = New System.Drawing.Point(113, 231)
        Me.DG1.Margin = New System.Windows.Forms.Padding(4)
        Me.DG1.Name = "DG1"
        Me.DG1.RowHeadersWidth = 51
        Me.DG1.Size = New System.Drawing.Size(864, 15)
        Me.DG1.TabIndex = 22
        Me.DG1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(23, 49)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 24)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Line1"
        '
        'T_Line1
        '
        Me.T_Line1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Line1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Line1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Line1.ForeColor = System.Drawing.Color.Black
        Me.T_Line1.Location = New System.Drawing.Point(113, 42)
        Me.T_Line1.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Line1.Name = "T_Line1"
        Me.T_Line1.Size = New System.Drawing.Size(863, 26)
        Me.T_Line1.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(23, 111)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 24)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Line2"
        '
        'T_Line2
        '
        Me.T_Line2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Line2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Line2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Line2.ForeColor = System.Drawing.Color.Black
        Me.T_Line2.Location = New System.Drawing.Point(113, 105)
        Me.T_Line2.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Line2.Name = "T_Line2"
        Me.T_Line2.Size = New System.Drawing.Size(863, 26)
        Me.T_Line2.TabIndex = 23
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(23, 181)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 24)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Line3"
        '
        'T_Line3
        '
        Me.T_Line3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Line3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Line3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Line3.ForeColor = System.Drawing.Color.Black
        Me.T_Line3.Location = New System.Drawing.Point(113, 175)
        Me.T_Line3.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Line3.Name = "T_Line3"
        Me.T_Line3.Size = New System.Drawing.Size(863, 26)
        Me.T_Line3.TabIndex = 25
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(23, 276)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 24)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Line4"
        '
        'T_Line4
        '
        Me.T_Line4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Line4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Line4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Line4.ForeColor = System.Drawing.Color.Black
        Me.T_Line4.Location = New System.Drawing.Point(113, 270)
        Me.T_Line4.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Line4.Name = "T_Line4"
        Me.T_Line4.Size = New System.Drawing.Size(863, 26)
        Me.T_Line4.TabIndex = 27
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(23, 349)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 24)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Line5"
        '
        'T_Line5
        '
        Me.T_Line5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Line5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Line5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Line5.ForeColor = System.Drawing.Color.Black
        Me.T_Line5.Location = New System.Drawing.Point(113, 342)
        Me.T_Line5.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Line5.Name = "T_Line5"
        Me.T_Line5.Size = New System.Drawing.Size(863, 26)
        Me.T_Line5.TabIndex = 29
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(23, 421)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 24)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "Line6"
        '
        'T_Line6
        '
        Me.T_Line6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Line6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Line6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Line6.ForeColor = System.Drawing.Color.Black
        Me.T_Line6.Location = New System.Drawing.Point(113, 415)
        Me.T_Line6.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Line6.Name = "T_Line6"
        Me.T_Line6.Size = New System.Drawing.Size(863, 26)
        Me.T_Line6.TabIndex = 31
        '
        'B_Save
        '
        Me.B_Save.BackColor = System.Drawing.Color.Gray
        Me.B_Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Save.FlatAppearance.BorderSize = 0
        Me.B_Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save.ForeColor = System.Drawing.Color.White
        Me.B_Save.Location = New System.Drawing.Point(195, 485)
        Me.B_Save.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(167, 63)
        Me.B_Save.TabIndex = 1984
        Me.B_Save.Text = "Save"
        Me.B_Save.UseVisualStyleBackColor = False
        '
        'B_Cancel
        '
        Me.B_Cancel.BackColor = System.Drawing.Color.Gray
        Me.B_Cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Cancel.FlatAppearance.BorderSize = 0
        Me.B_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Cancel.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Cancel.ForeColor = System.Drawing.Color.White
        Me.B_Cancel.Location = New System.Drawing.Point(712, 485)
        Me.B_Cancel.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Cancel.Name = "B_Cancel"
        Me.B_Cancel.Size = New System.Drawing.Size(167, 63)
        Me.B_Cancel.TabIndex = 1985
        Me.B_Cancel.Text = "Cancel"
        Me.B_Cancel.UseVisualStyleBackColor = False
        '
        'Frm_Setup_Display
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1017, 562)
        Me.Controls.Add(Me.B_Cancel)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Line6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Line5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Line4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Line3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Line2)
        Me.Controls.Add(Me.DG1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Line1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Setup_Display"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Display"
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DG1 As DataGridView
    Friend WithEvents Label2 As Label
    Friend WithEvents T_Line1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents T_Line2 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Line3 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Line4 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents T_Line5 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents T_Line6 As TextBox
    Friend WithEvents B_Save As Button
    Friend WithEvents B_Cancel As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_PC_BOX_Decision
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
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.B_Select = New System.Windows.Forms.Button()
        Me.T_UOM = New System.Windows.Forms.TextBox()
        Me.L_Main_Curr = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RB_BOX = New System.Windows.Forms.RadioButton()
        Me.RB_PIECES = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_QTY_PACK = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_QTY_Ordered = New System.Windows.Forms.TextBox()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(-3, 300)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(748, 23)
        Me.Panel4.TabIndex = 1940
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Location = New System.Drawing.Point(-1, 48)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(17, 327)
        Me.Panel3.TabIndex = 1939
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.Location = New System.Drawing.Point(684, 47)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(25, 327)
        Me.Panel2.TabIndex = 1938
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(76, 75)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(59, 24)
        Me.Label26.TabIndex = 1941
        Me.Label26.Text = "UOM"
        '
        'B_Select
        '
        Me.B_Select.BackColor = System.Drawing.Color.Gray
        Me.B_Select.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Select.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Select.FlatAppearance.BorderSize = 0
        Me.B_Select.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Select.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Select.ForeColor = System.Drawing.Color.White
        Me.B_Select.Location = New System.Drawing.Point(461, 169)
        Me.B_Select.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Select.Name = "B_Select"
        Me.B_Select.Size = New System.Drawing.Size(193, 98)
        Me.B_Select.TabIndex = 1935
        Me.B_Select.Text = "SELECT"
        Me.B_Select.UseVisualStyleBackColor = False
        '
        'T_UOM
        '
        Me.T_UOM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_UOM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_UOM.Enabled = False
        Me.T_UOM.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_UOM.ForeColor = System.Drawing.Color.Black
        Me.T_UOM.Location = New System.Drawing.Point(59, 108)
        Me.T_UOM.Margin = New System.Windows.Forms.Padding(4)
        Me.T_UOM.Name = "T_UOM"
        Me.T_UOM.Size = New System.Drawing.Size(119, 31)
        Me.T_UOM.TabIndex = 1932
        Me.T_UOM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Main_Curr
        '
        Me.L_Main_Curr.AutoSize = True
        Me.L_Main_Curr.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Main_Curr.ForeColor = System.Drawing.Color.White
        Me.L_Main_Curr.Location = New System.Drawing.Point(215, 6)
        Me.L_Main_Curr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Main_Curr.Name = "L_Main_Curr"
        Me.L_Main_Curr.Size = New System.Drawing.Size(210, 36)
        Me.L_Main_Curr.TabIndex = 1875
        Me.L_Main_Curr.Text = "QTY Decision"
        Me.L_Main_Curr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.L_Main_Curr)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(699, 49)
        Me.Panel1.TabIndex = 1931
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gray
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(699, 49)
        Me.Panel5.TabIndex = 1932
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(215, 6)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 36)
        Me.Label1.TabIndex = 1875
        Me.Label1.Text = "QTY Decision"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB_BOX
        '
        Me.RB_BOX.AutoSize = True
        Me.RB_BOX.Checked = True
        Me.RB_BOX.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_BOX.ForeColor = System.Drawing.Color.Black
        Me.RB_BOX.Location = New System.Drawing.Point(59, 190)
        Me.RB_BOX.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_BOX.Name = "RB_BOX"
        Me.RB_BOX.Size = New System.Drawing.Size(76, 28)
        Me.RB_BOX.TabIndex = 1942
        Me.RB_BOX.TabStop = True
        Me.RB_BOX.Text = "BOX"
        Me.RB_BOX.UseVisualStyleBackColor = True
        '
        'RB_PIECES
        '
        Me.RB_PIECES.AutoSize = True
        Me.RB_PIECES.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_PIECES.ForeColor = System.Drawing.Color.Black
        Me.RB_PIECES.Location = New System.Drawing.Point(59, 239)
        Me.RB_PIECES.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_PIECES.Name = "RB_PIECES"
        Me.RB_PIECES.Size = New System.Drawing.Size(105, 28)
        Me.RB_PIECES.TabIndex = 1943
        Me.RB_PIECES.Text = "PIECES"
        Me.RB_PIECES.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(247, 75)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 24)
        Me.Label2.TabIndex = 1945
        Me.Label2.Text = "QTY in PACK"
        '
        'T_QTY_PACK
        '
        Me.T_QTY_PACK.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_QTY_PACK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_QTY_PACK.Enabled = False
        Me.T_QTY_PACK.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_QTY_PACK.ForeColor = System.Drawing.Color.Black
        Me.T_QTY_PACK.Location = New System.Drawing.Point(247, 108)
        Me.T_QTY_PACK.Margin = New System.Windows.Forms.Padding(4)
        Me.T_QTY_PACK.Name = "T_QTY_PACK"
        Me.T_QTY_PACK.Size = New System.Drawing.Size(119, 31)
        Me.T_QTY_PACK.TabIndex = 1944
        Me.T_QTY_PACK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(243, 202)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 24)
        Me.Label3.TabIndex = 1947
        Me.Label3.Text = "QTY Ordered"
        '
        'T_QTY_Ordered
        '
        Me.T_QTY_Ordered.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_QTY_Ordered.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_QTY_Ordered.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_QTY_Ordered.ForeColor = System.Drawing.Color.Black
        Me.T_QTY_Ordered.Location = New System.Drawing.Point(247, 236)
        Me.T_QTY_Ordered.Margin = New System.Windows.Forms.Padding(4)
        Me.T_QTY_Ordered.Name = "T_QTY_Ordered"
        Me.T_QTY_Ordered.Size = New System.Drawing.Size(119, 31)
        Me.T_QTY_Ordered.TabIndex = 1946
        Me.T_QTY_Ordered.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frm_Operations_PC_BOX_Decision
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(699, 316)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_QTY_Ordered)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_QTY_PACK)
        Me.Controls.Add(Me.RB_PIECES)
        Me.Controls.Add(Me.RB_BOX)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.B_Select)
        Me.Controls.Add(Me.T_UOM)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "Frm_Operations_PC_BOX_Decision"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PC BOX Decision"
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label26 As Label
    Friend WithEvents B_Select As Button
    Friend WithEvents T_UOM As TextBox
    Friend WithEvents L_Main_Curr As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents RB_BOX As RadioButton
    Friend WithEvents RB_PIECES As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents T_QTY_PACK As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents T_QTY_Ordered As TextBox
End Class

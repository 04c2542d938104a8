<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Setup_Exchange_Rate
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Setup_Exchange_Rate))
        Me.DG1 = New System.Windows.Forms.DataGridView()
        Me.L_Secondary_Selling = New System.Windows.Forms.Label()
        Me.T_LBP_Selling = New System.Windows.Forms.TextBox()
        Me.L_Secondary_Buying = New System.Windows.Forms.Label()
        Me.T_LBP_Buying = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_EUR_Buying = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_EUR_Selling = New System.Windows.Forms.TextBox()
        Me.L_Gold = New System.Windows.Forms.Label()
        Me.T_Gold_Ounce = New System.Windows.Forms.TextBox()
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG1
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DG1.Location = New System.Drawing.Point(321, 38)
        Me.DG1.Margin = New System.Windows.Forms.Padding(4)
        Me.DG1.Name = "DG1"
        Me.DG1.RowHeadersWidth = 51
        Me.DG1.Size = New System.Drawing.Size(52, 32)
        Me.DG1.TabIndex = 19
        Me.DG1.Visible = False
        '
        'L_Secondary_Selling
        '
        Me.L_Secondary_Selling.AutoSize = True
        Me.L_Secondary_Selling.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.L_Secondary_Selling.ForeColor = System.Drawing.Color.Black
        Me.L_Secondary_Selling.Location = New System.Drawing.Point(72, 62)
        Me.L_Secondary_Selling.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Secondary_Selling.Name = "L_Secondary_Selling"
        Me.L_Secondary_Selling.Size = New System.Drawing.Size(206, 24)
        Me.L_Secondary_Selling.TabIndex = 18
        Me.L_Secondary_Selling.Text = "LBP => USD Selling"
        '
        'T_LBP_Selling
        '
        Me.T_LBP_Selling.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_LBP_Selling.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_LBP_Selling.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.T_LBP_Selling.ForeColor = System.Drawing.Color.Black
        Me.T_LBP_Selling.Location = New System.Drawing.Point(72, 97)
        Me.T_LBP_Selling.Margin = New System.Windows.Forms.Padding(4)
        Me.T_LBP_Selling.Name = "T_LBP_Selling"
        Me.T_LBP_Selling.Size = New System.Drawing.Size(216, 31)
        Me.T_LBP_Selling.TabIndex = 17
        Me.T_LBP_Selling.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_Secondary_Buying
        '
        Me.L_Secondary_Buying.AutoSize = True
        Me.L_Secondary_Buying.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.L_Secondary_Buying.ForeColor = System.Drawing.Color.Black
        Me.L_Secondary_Buying.Location = New System.Drawing.Point(427, 62)
        Me.L_Secondary_Buying.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Secondary_Buying.Name = "L_Secondary_Buying"
        Me.L_Secondary_Buying.Size = New System.Drawing.Size(207, 24)
        Me.L_Secondary_Buying.TabIndex = 21
        Me.L_Secondary_Buying.Text = "LBP => USD Buying"
        '
        'T_LBP_Buying
        '
        Me.T_LBP_Buying.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_LBP_Buying.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_LBP_Buying.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.T_LBP_Buying.ForeColor = System.Drawing.Color.Black
        Me.T_LBP_Buying.Location = New System.Drawing.Point(427, 97)
        Me.T_LBP_Buying.Margin = New System.Windows.Forms.Padding(4)
        Me.T_LBP_Buying.Name = "T_LBP_Buying"
        Me.T_LBP_Buying.Size = New System.Drawing.Size(216, 31)
        Me.T_LBP_Buying.TabIndex = 20
        Me.T_LBP_Buying.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(440, 351)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(203, 62)
        Me.Button4.TabIndex = 155
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(73, 351)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(203, 62)
        Me.Button1.TabIndex = 156
        Me.Button1.Text = "Update"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(427, 146)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(205, 24)
        Me.Label3.TabIndex = 160
        Me.Label3.Text = "LBP => EUR Buying"
        Me.Label3.Visible = False
        '
        'T_EUR_Buying
        '
        Me.T_EUR_Buying.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_EUR_Buying.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_EUR_Buying.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.T_EUR_Buying.ForeColor = System.Drawing.Color.Black
        Me.T_EUR_Buying.Location = New System.Drawing.Point(427, 181)
        Me.T_EUR_Buying.Margin = New System.Windows.Forms.Padding(4)
        Me.T_EUR_Buying.Name = "T_EUR_Buying"
        Me.T_EUR_Buying.Size = New System.Drawing.Size(216, 31)
        Me.T_EUR_Buying.TabIndex = 159
        Me.T_EUR_Buying.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_EUR_Buying.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(72, 146)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(204, 24)
        Me.Label4.TabIndex = 158
        Me.Label4.Text = "LBP => EUR Selling"
        Me.Label4.Visible = False
        '
        'T_EUR_Selling
        '
        Me.T_EUR_Selling.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_EUR_Selling.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_EUR_Selling.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.T_EUR_Selling.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T_EUR_Selling.Location = New System.Drawing.Point(72, 181)
        Me.T_EUR_Selling.Margin = New System.Windows.Forms.Padding(4)
        Me.T_EUR_Selling.Name = "T_EUR_Selling"
        Me.T_EUR_Selling.Size = New System.Drawing.Size(216, 31)
        Me.T_EUR_Selling.TabIndex = 157
        Me.T_EUR_Selling.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_EUR_Selling.Visible = False
        '
        'L_Gold
        '
        Me.L_Gold.AutoSize = True
        Me.L_Gold.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.L_Gold.ForeColor = System.Drawing.Color.Black
        Me.L_Gold.Location = New System.Drawing.Point(281, 262)
        Me.L_Gold.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Gold.Name = "L_Gold"
        Me.L_Gold.Size = New System.Drawing.Size(129, 24)
        Me.L_Gold.TabIndex = 162
        Me.L_Gold.Text = "Gold Ounce"
        '
        'T_Gold_Ounce
        '
        Me.T_Gold_Ounce.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Gold_Ounce.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Gold_Ounce.Font = New System.Drawing.Font("Gotham Bold", 11.8!)
        Me.T_Gold_Ounce.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T_Gold_Ounce.Location = New System.Drawing.Point(228, 286)
        Me.T_Gold_Ounce.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Gold_Ounce.Name = "T_Gold_Ounce"
        Me.T_Gold_Ounce.Size = New System.Drawing.Size(216, 31)
        Me.T_Gold_Ounce.TabIndex = 161
        Me.T_Gold_Ounce.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frm_Setup_Exchange_Rate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(761, 426)
        Me.Controls.Add(Me.L_Gold)
        Me.Controls.Add(Me.T_Gold_Ounce)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_EUR_Buying)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_EUR_Selling)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.L_Secondary_Buying)
        Me.Controls.Add(Me.T_LBP_Buying)
        Me.Controls.Add(Me.DG1)
        Me.Controls.Add(Me.L_Secondary_Selling)
        Me.Controls.Add(Me.T_LBP_Selling)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Setup_Exchange_Rate"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup -> Exchange Rate"
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DG1 As DataGridView
    Friend WithEvents L_Secondary_Selling As Label
    Friend WithEvents T_LBP_Selling As TextBox
    Friend WithEvents L_Secondary_Buying As Label
    Friend WithEvents T_LBP_Buying As TextBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents T_EUR_Buying As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_EUR_Selling As TextBox
    Friend WithEvents L_Gold As Label
    Friend WithEvents T_Gold_Ounce As TextBox
End Class

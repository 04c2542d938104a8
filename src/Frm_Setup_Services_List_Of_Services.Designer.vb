<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Setup_Services_List_Of_Services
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.L_Link_Stock = New System.Windows.Forms.Label()
        Me.P_Link_Stock = New System.Windows.Forms.Panel()
        Me.L_Link_Service = New System.Windows.Forms.Label()
        Me.P_Link_Service = New System.Windows.Forms.Panel()
        Me.B_Filter = New System.Windows.Forms.Button()
        Me.T_Description_Filter = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Button4 = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_Link_Stock
        '
        Me.L_Link_Stock.AutoSize = True
        Me.L_Link_Stock.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Link_Stock.ForeColor = System.Drawing.Color.Black
        Me.L_Link_Stock.Location = New System.Drawing.Point(324, 49)
        Me.L_Link_Stock.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Link_Stock.Name = "L_Link_Stock"
        Me.L_Link_Stock.Size = New System.Drawing.Size(136, 24)
        Me.L_Link_Stock.TabIndex = 18703
        Me.L_Link_Stock.Text = "Link To Stock"
        '
        'P_Link_Stock
        '
        Me.P_Link_Stock.BackColor = System.Drawing.Color.DarkGray
        Me.P_Link_Stock.Location = New System.Drawing.Point(279, 48)
        Me.P_Link_Stock.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.P_Link_Stock.Name = "P_Link_Stock"
        Me.P_Link_Stock.Size = New System.Drawing.Size(37, 23)
        Me.P_Link_Stock.TabIndex = 18702
        '
        'L_Link_Service
        '
        Me.L_Link_Service.AutoSize = True
        Me.L_Link_Service.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Link_Service.ForeColor = System.Drawing.Color.Black
        Me.L_Link_Service.Location = New System.Drawing.Point(72, 52)
        Me.L_Link_Service.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Link_Service.Name = "L_Link_Service"
        Me.L_Link_Service.Size = New System.Drawing.Size(162, 24)
        Me.L_Link_Service.TabIndex = 18701
        Me.L_Link_Service.Text = "Link To Account"
        '
        'P_Link_Service
        '
        Me.P_Link_Service.BackColor = System.Drawing.Color.Firebrick
        Me.P_Link_Service.Location = New System.Drawing.Point(27, 52)
        Me.P_Link_Service.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.P_Link_Service.Name = "P_Link_Service"
        Me.P_Link_Service.Size = New System.Drawing.Size(37, 23)
        Me.P_Link_Service.TabIndex = 18700
        '
        'B_Filter
        '
        Me.B_Filter.BackColor = System.Drawing.Color.Gray
        Me.B_Filter.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Filter.FlatAppearance.BorderSize = 4
        Me.B_Filter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Filter.ForeColor = System.Drawing.Color.White
        Me.B_Filter.Location = New System.Drawing.Point(565, 9)
        Me.B_Filter.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.B_Filter.Name = "B_Filter"
        Me.B_Filter.Size = New System.Drawing.Size(153, 43)
        Me.B_Filter.TabIndex = 18699
        Me.B_Filter.Text = "Filter Search"
        Me.B_Filter.UseVisualStyleBackColor = True
        '
        'T_Description_Filter
        '
        Me.T_Description_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description_Filter.ForeColor = System.Drawing.Color.Red
        Me.T_Description_Filter.Location = New System.Drawing.Point(213, 18)
        Me.T_Description_Filter.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.T_Description_Filter.Name = "T_Description_Filter"
        Me.T_Description_Filter.Size = New System.Drawing.Size(343, 26)
        Me.T_Description_Filter.TabIndex = 18697
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(11, 18)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(174, 25)
        Me.Label6.TabIndex = 18698
        Me.Label6.Text = "Description Filter"
        '
        'DG
        '
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(16, 79)
        Me.DG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.RowTemplate.Height = 30
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1348, 626)
        Me.DG.TabIndex = 18696
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button4.FlatAppearance.BorderSize = 4
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1391, 12)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(148, 59)
        Me.Button4.TabIndex = 18704
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Frm_Setup_Services_List_Of_Services
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1671, 786)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.L_Link_Stock)
        Me.Controls.Add(Me.P_Link_Stock)
        Me.Controls.Add(Me.L_Link_Service)
        Me.Controls.Add(Me.P_Link_Service)
        Me.Controls.Add(Me.B_Filter)
        Me.Controls.Add(Me.T_Description_Filter)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DG)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Frm_Setup_Services_List_Of_Services"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "List Of Services"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents L_Link_Stock As Label
    Friend WithEvents P_Link_Stock As Panel
    Friend WithEvents L_Link_Service As Label
    Friend WithEvents P_Link_Service As Panel
    Friend WithEvents B_Filter As Button
    Friend WithEvents T_Description_Filter As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents DG As DataGridView
    Friend WithEvents Button4 As Button
End Class

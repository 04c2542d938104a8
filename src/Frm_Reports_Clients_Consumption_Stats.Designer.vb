<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Reports_Clients_Consumption_Stats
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
        Me.B_Load = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Reset = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RB_Services = New System.Windows.Forms.RadioButton()
        Me.RB_All = New System.Windows.Forms.RadioButton()
        Me.RB_Stock = New System.Windows.Forms.RadioButton()
        Me.CB_Group = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'B_Load
        '
        Me.B_Load.BackColor = System.Drawing.Color.Gray
        Me.B_Load.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Load.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Load.FlatAppearance.BorderSize = 0
        Me.B_Load.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Load.ForeColor = System.Drawing.Color.White
        Me.B_Load.Location = New System.Drawing.Point(765, 5)
        Me.B_Load.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_Load.Name = "B_Load"
        Me.B_Load.Size = New System.Drawing.Size(223, 49)
        Me.B_Load.TabIndex = 2025
        Me.B_Load.Text = "Load Report"
        Me.B_Load.UseVisualStyleBackColor = False
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Reset})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle3
        Me.DG.Location = New System.Drawing.Point(4, 121)
        Me.DG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1172, 555)
        Me.DG.TabIndex = 2024
        '
        'Reset
        '
        Me.Reset.HeaderText = "Reset Client Counter"
        Me.Reset.MinimumWidth = 6
        Me.Reset.Name = "Reset"
        Me.Reset.Width = 130
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(765, 64)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(223, 49)
        Me.Button1.TabIndex = 2026
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'RB_Services
        '
        Me.RB_Services.AutoSize = True
        Me.RB_Services.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Services.ForeColor = System.Drawing.Color.Gray
        Me.RB_Services.Location = New System.Drawing.Point(16, 49)
        Me.RB_Services.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RB_Services.Name = "RB_Services"
        Me.RB_Services.Size = New System.Drawing.Size(135, 33)
        Me.RB_Services.TabIndex = 2029
        Me.RB_Services.Text = "Services"
        Me.RB_Services.UseVisualStyleBackColor = True
        '
        'RB_All
        '
        Me.RB_All.AutoSize = True
        Me.RB_All.Checked = True
        Me.RB_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_All.ForeColor = System.Drawing.Color.Gray
        Me.RB_All.Location = New System.Drawing.Point(157, 25)
        Me.RB_All.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RB_All.Name = "RB_All"
        Me.RB_All.Size = New System.Drawing.Size(231, 33)
        Me.RB_All.TabIndex = 2028
        Me.RB_All.TabStop = True
        Me.RB_All.Text = "Stock && Services"
        Me.RB_All.UseVisualStyleBackColor = True
        '
        'RB_Stock
        '
        Me.RB_Stock.AutoSize = True
        Me.RB_Stock.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Stock.ForeColor = System.Drawing.Color.Gray
        Me.RB_Stock.Location = New System.Drawing.Point(16, 5)
        Me.RB_Stock.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RB_Stock.Name = "RB_Stock"
        Me.RB_Stock.Size = New System.Drawing.Size(99, 33)
        Me.RB_Stock.TabIndex = 2027
        Me.RB_Stock.Text = "Stock"
        Me.RB_Stock.UseVisualStyleBackColor = True
        '
        'CB_Group
        '
        Me.CB_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CB_Group.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CB_Group.FormattingEnabled = True
        Me.CB_Group.Location = New System.Drawing.Point(436, 58)
        Me.CB_Group.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CB_Group.Name = "CB_Group"
        Me.CB_Group.Size = New System.Drawing.Size(299, 37)
        Me.CB_Group.TabIndex = 2031
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(511, 14)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 29)
        Me.Label2.TabIndex = 2030
        Me.Label2.Text = "Group"
        '
        'Frm_Reports_Clients_Consumption_Stats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1209, 743)
        Me.Controls.Add(Me.CB_Group)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RB_Services)
        Me.Controls.Add(Me.RB_All)
        Me.Controls.Add(Me.RB_Stock)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.B_Load)
        Me.Controls.Add(Me.DG)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Frm_Reports_Clients_Consumption_Stats"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Clients Consumption Stats"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents B_Load As Button
    Friend WithEvents DG As DataGridView
    Friend WithEvents Reset As DataGridViewButtonColumn
    Friend WithEvents Button1 As Button
    Friend WithEvents RB_Services As RadioButton
    Friend WithEvents RB_All As RadioButton
    Friend WithEvents RB_Stock As RadioButton
    Friend WithEvents CB_Group As ComboBox
    Friend WithEvents Label2 As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Sales_Export_Accounting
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
        Me.RB_Services = New System.Windows.Forms.RadioButton()
        Me.RB_All = New System.Windows.Forms.RadioButton()
        Me.RB_Stock = New System.Windows.Forms.RadioButton()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.B_Load_Export = New System.Windows.Forms.Button()
        Me.B_Export = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RB_Highlight_Yes = New System.Windows.Forms.RadioButton()
        Me.RB_Highlight_No = New System.Windows.Forms.RadioButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.CB_Filter_Highlighted = New System.Windows.Forms.CheckBox()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RB_Services
        '
        Me.RB_Services.AutoSize = True
        Me.RB_Services.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Services.ForeColor = System.Drawing.Color.Gray
        Me.RB_Services.Location = New System.Drawing.Point(489, 6)
        Me.RB_Services.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Services.Name = "RB_Services"
        Me.RB_Services.Size = New System.Drawing.Size(135, 33)
        Me.RB_Services.TabIndex = 1901
        Me.RB_Services.Text = "Services"
        Me.RB_Services.UseVisualStyleBackColor = True
        '
        'RB_All
        '
        Me.RB_All.AutoSize = True
        Me.RB_All.Checked = True
        Me.RB_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_All.ForeColor = System.Drawing.Color.Gray
        Me.RB_All.Location = New System.Drawing.Point(369, 47)
        Me.RB_All.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_All.Name = "RB_All"
        Me.RB_All.Size = New System.Drawing.Size(231, 33)
        Me.RB_All.TabIndex = 1900
        Me.RB_All.TabStop = True
        Me.RB_All.Text = "Stock && Services"
        Me.RB_All.UseVisualStyleBackColor = True
        '
        'RB_Stock
        '
        Me.RB_Stock.AutoSize = True
        Me.RB_Stock.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Stock.ForeColor = System.Drawing.Color.Gray
        Me.RB_Stock.Location = New System.Drawing.Point(369, 7)
        Me.RB_Stock.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Stock.Name = "RB_Stock"
        Me.RB_Stock.Size = New System.Drawing.Size(99, 33)
        Me.RB_Stock.TabIndex = 1899
        Me.RB_Stock.Text = "Stock"
        Me.RB_Stock.UseVisualStyleBackColor = True
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(4, 89)
        Me.DG.Margin = New System.Windows.Forms.Padding(4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1327, 658)
        Me.DG.TabIndex = 1898
        '
        'Column1
        '
        Me.Column1.HeaderText = "Select"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 53
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(12, 7)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 20)
        Me.Label15.TabIndex = 1895
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(16, 32)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(139, 26)
        Me.DTP_From.TabIndex = 1894
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(187, 7)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 20)
        Me.Label3.TabIndex = 1897
        Me.Label3.Text = "TO"
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(177, 32)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(144, 26)
        Me.DTP_TO.TabIndex = 1896
        '
        'B_Load_Export
        '
        Me.B_Load_Export.BackColor = System.Drawing.Color.Gray
        Me.B_Load_Export.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Load_Export.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Load_Export.FlatAppearance.BorderSize = 0
        Me.B_Load_Export.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load_Export.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Load_Export.ForeColor = System.Drawing.Color.White
        Me.B_Load_Export.Location = New System.Drawing.Point(1091, 16)
        Me.B_Load_Export.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Load_Export.Name = "B_Load_Export"
        Me.B_Load_Export.Size = New System.Drawing.Size(223, 46)
        Me.B_Load_Export.TabIndex = 2032
        Me.B_Load_Export.Text = "Load To Export"
        Me.B_Load_Export.UseVisualStyleBackColor = False
        '
        'B_Export
        '
        Me.B_Export.BackColor = System.Drawing.Color.Gray
        Me.B_Export.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Export.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Export.FlatAppearance.BorderSize = 0
        Me.B_Export.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Export.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Export.ForeColor = System.Drawing.Color.White
        Me.B_Export.Location = New System.Drawing.Point(1324, 15)
        Me.B_Export.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Export.Name = "B_Export"
        Me.B_Export.Size = New System.Drawing.Size(247, 46)
        Me.B_Export.TabIndex = 2031
        Me.B_Export.Text = "Export Report"
        Me.B_Export.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RB_Highlight_Yes)
        Me.Panel1.Controls.Add(Me.RB_Highlight_No)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Location = New System.Drawing.Point(1337, 98)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(249, 158)
        Me.Panel1.TabIndex = 2075
        Me.Panel1.Visible = False
        '
        'RB_Highlight_Yes
        '
        Me.RB_Highlight_Yes.AutoSize = True
        Me.RB_Highlight_Yes.Location = New System.Drawing.Point(64, 39)
        Me.RB_Highlight_Yes.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RB_Highlight_Yes.Name = "RB_Highlight_Yes"
        Me.RB_Highlight_Yes.Size = New System.Drawing.Size(112, 21)
        Me.RB_Highlight_Yes.TabIndex = 2075
        Me.RB_Highlight_Yes.TabStop = True
        Me.RB_Highlight_Yes.Text = "Highlight Yes"
        Me.RB_Highlight_Yes.UseVisualStyleBackColor = True
        '
        'RB_Highlight_No
        '
        Me.RB_Highlight_No.AutoSize = True
        Me.RB_Highlight_No.Location = New System.Drawing.Point(64, 12)
        Me.RB_Highlight_No.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RB_Highlight_No.Name = "RB_Highlight_No"
        Me.RB_Highlight_No.Size = New System.Drawing.Size(106, 21)
        Me.RB_Highlight_No.TabIndex = 2074
        Me.RB_Highlight_No.TabStop = True
        Me.RB_Highlight_No.Text = "Highlight No"
        Me.RB_Highlight_No.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(24, 66)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(211, 63)
        Me.Button5.TabIndex = 2073
        Me.Button5.Text = "Update Highlight"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'CB_Filter_Highlighted
        '
        Me.CB_Filter_Highlighted.AutoSize = True
        Me.CB_Filter_Highlighted.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Filter_Highlighted.ForeColor = System.Drawing.Color.White
        Me.CB_Filter_Highlighted.Location = New System.Drawing.Point(740, 32)
        Me.CB_Filter_Highlighted.BackColor = System.Drawing.Color.Gray
        Me.CB_Filter_Highlighted.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Filter_Highlighted.Name = "CB_Filter_Highlighted"
        Me.CB_Filter_Highlighted.Size = New System.Drawing.Size(242, 33)
        Me.CB_Filter_Highlighted.TabIndex = 2076
        Me.CB_Filter_Highlighted.Text = "Filter Highlighted"
        Me.CB_Filter_Highlighted.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB_Filter_Highlighted.UseVisualStyleBackColor = True
        '
        'Frm_Reports_Sales_Export_Accounting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1748, 750)
        Me.Controls.Add(Me.CB_Filter_Highlighted)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.B_Load_Export)
        Me.Controls.Add(Me.B_Export)
        Me.Controls.Add(Me.RB_Services)
        Me.Controls.Add(Me.RB_All)
        Me.Controls.Add(Me.RB_Stock)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DTP_TO)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "Frm_Reports_Sales_Export_Accounting"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports Sales Export Accounting"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RB_Services As RadioButton
    Friend WithEvents RB_All As RadioButton
    Friend WithEvents RB_Stock As RadioButton
    Friend WithEvents DG As DataGridView
    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents B_Load_Export As Button
    Friend WithEvents B_Export As Button
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents RB_Highlight_Yes As RadioButton
    Friend WithEvents RB_Highlight_No As RadioButton
    Friend WithEvents Button5 As Button
    Friend WithEvents CB_Filter_Highlighted As CheckBox
End Class

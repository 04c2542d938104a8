<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Lookup_PO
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
Me.DG_Temp = New System.Windows.Forms.DataGridView()
Me.DG = New System.Windows.Forms.DataGridView()
Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
Me.B_Load_Report = New System.Windows.Forms.Button()
Me.Label15 = New System.Windows.Forms.Label()
Me.DTP_From = New System.Windows.Forms.DateTimePicker()
Me.Label1 = New System.Windows.Forms.Label()
Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
Me.Button1 = New System.Windows.Forms.Button()
CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'DG_Temp
'
Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.DG_Temp.Location = New System.Drawing.Point(844, 28)
Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
Me.DG_Temp.Name = "DG_Temp"
Me.DG_Temp.RowHeadersWidth = 51
Me.DG_Temp.Size = New System.Drawing.Size(108, 43)
Me.DG_Temp.TabIndex = 1976
Me.DG_Temp.Visible = False
'
'DG
'
Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
Me.DG.BackgroundColor = System.Drawing.Color.White
Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
Me.DG.DefaultCellStyle = DataGridViewCellStyle1
Me.DG.Location = New System.Drawing.Point(13, 90)
Me.DG.Margin = New System.Windows.Forms.Padding(4)
Me.DG.Name = "DG"
Me.DG.RowHeadersVisible = False
Me.DG.RowHeadersWidth = 51
Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
Me.DG.Size = New System.Drawing.Size(1183, 457)
Me.DG.TabIndex = 1975
'
'Column1
'
Me.Column1.HeaderText = "Select PO"
Me.Column1.MinimumWidth = 6
Me.Column1.Name = "Column1"
Me.Column1.Width = 77
'
'B_Load_Report
'
Me.B_Load_Report.BackColor = System.Drawing.Color.Gray
Me.B_Load_Report.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
Me.B_Load_Report.FlatAppearance.BorderColor = System.Drawing.Color.Black
Me.B_Load_Report.FlatAppearance.BorderSize = 0
Me.B_Load_Report.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.B_Load_Report.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.B_Load_Report.ForeColor = System.Drawing.Color.White
Me.B_Load_Report.Location = New System.Drawing.Point(388, 15)
Me.B_Load_Report.Margin = New System.Windows.Forms.Padding(4)
Me.B_Load_Report.Name = "B_Load_Report"
Me.B_Load_Report.Size = New System.Drawing.Size(280, 63)
Me.B_Load_Report.TabIndex = 1974
Me.B_Load_Report.Text = "LOAD PURCHASE ORDER"
Me.B_Load_Report.UseVisualStyleBackColor = False
'
'Label15
'
Me.Label15.AutoSize = True
Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label15.ForeColor = System.Drawing.Color.Black
Me.Label15.Location = New System.Drawing.Point(23, 16)
Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label15.Name = "Label15"
Me.Label15.Size = New System.Drawing.Size(71, 24)
Me.Label15.TabIndex = 1971
Me.Label15.Text = "FROM"
Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'DTP_From
'
Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
Me.DTP_From.Location = New System.Drawing.Point(143, 14)
Me.DTP_From.Margin = New System.Windows.Forms.Padding(5)
Me.DTP_From.Name = "DTP_From"
Me.DTP_From.Size = New System.Drawing.Size(181, 26)
Me.DTP_From.TabIndex = 1970
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label1.ForeColor = System.Drawing.Color.Black
Me.Label1.Location = New System.Drawing.Point(23, 48)
Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(39, 24)
Me.Label1.TabIndex = 1973
Me.Label1.Text = "TO"
'
'DTP_TO
'
Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
Me.DTP_TO.Location = New System.Drawing.Point(143, 50)
Me.DTP_TO.Margin = New System.Windows.Forms.Padding(5)
Me.DTP_TO.Name = "DTP_TO"
Me.DTP_TO.Size = New System.Drawing.Size(181, 26)
Me.DTP_TO.TabIndex = 1972
'
'Button1
'
Me.Button1.BackColor = System.Drawing.Color.Gray
Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button1.ForeColor = System.Drawing.Color.White
Me.Button1.Location = New System.Drawing.Point(1007, 555)
Me.Button1.Margin = New System.Windows.Forms.Padding(4)
Me.Button1.Name = "Button1"
Me.Button1.Size = New System.Drawing.Size(189, 75)
Me.Button1.TabIndex = 1977
Me.Button1.Text = "CLOSE"
Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
Me.Button1.UseCompatibleTextRendering = True
Me.Button1.UseVisualStyleBackColor = False
'
'Frm_Lookup_PO
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.White
Me.ClientSize = New System.Drawing.Size(1211, 665)
Me.Controls.Add(Me.Button1)
Me.Controls.Add(Me.DG_Temp)
Me.Controls.Add(Me.DG)
Me.Controls.Add(Me.B_Load_Report)
Me.Controls.Add(Me.Label15)
Me.Controls.Add(Me.DTP_From)
Me.Controls.Add(Me.Label1)
Me.Controls.Add(Me.DTP_TO)
Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
Me.Name = "Frm_Lookup_PO"
Me.ShowIcon = False
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "Lookup PO"
CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents DG As DataGridView
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents B_Load_Report As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents Button1 As Button
End Class

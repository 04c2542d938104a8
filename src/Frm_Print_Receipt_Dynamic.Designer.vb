<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Print_Receipt_Dynamic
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
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.B_Export_PDF = New System.Windows.Forms.Button()
        Me.B_Export_Word = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(1184, 898)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(698, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 46)
        Me.Button1.TabIndex = 2029
        Me.Button1.Text = "SEND BY EMAIL"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'B_Export_PDF
        '
        Me.B_Export_PDF.BackColor = System.Drawing.Color.Gray
        Me.B_Export_PDF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Export_PDF.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Export_PDF.FlatAppearance.BorderSize = 0
        Me.B_Export_PDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Export_PDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Export_PDF.ForeColor = System.Drawing.Color.White
        Me.B_Export_PDF.Location = New System.Drawing.Point(561, 0)
        Me.B_Export_PDF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Export_PDF.Name = "B_Export_PDF"
        Me.B_Export_PDF.Size = New System.Drawing.Size(131, 46)
        Me.B_Export_PDF.TabIndex = 2028
        Me.B_Export_PDF.Text = "Export PDF"
        Me.B_Export_PDF.UseVisualStyleBackColor = False
        '
        'B_Export_Word
        '
        Me.B_Export_Word.BackColor = System.Drawing.Color.Gray
        Me.B_Export_Word.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Export_Word.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Export_Word.FlatAppearance.BorderSize = 0
        Me.B_Export_Word.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Export_Word.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.B_Export_Word.ForeColor = System.Drawing.Color.White
        Me.B_Export_Word.Location = New System.Drawing.Point(837, 0)
        Me.B_Export_Word.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Export_Word.Name = "B_Export_Word"
        Me.B_Export_Word.Size = New System.Drawing.Size(131, 46)
        Me.B_Export_Word.TabIndex = 2030
        Me.B_Export_Word.Text = "Export Word"
        Me.B_Export_Word.UseVisualStyleBackColor = False
        '
        'Frm_Print_Receipt_Dynamic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(1184, 898)
        Me.Controls.Add(Me.B_Export_Word)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.B_Export_PDF)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Name = "Frm_Print_Receipt_Dynamic"
        Me.ShowIcon = False
        Me.Text = "Print Receipt"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents B_Export_PDF As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents B_Export_Word As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Print_Invoice_A4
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
        Me.CR_Invoice_A4_DS1 = New POS.CR_Invoice_A4_DS()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.B_Export_PDF = New System.Windows.Forms.Button()
        Me.B_Export_Word = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = 0
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer1.DisplayStatusBar = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Margin = New System.Windows.Forms.Padding(4)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.CR_Invoice_A4_DS1
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(1164, 670)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(586, 3)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(122, 57)
        Me.Button2.TabIndex = 1978
        Me.Button2.Text = "PRINT INVOICE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'B_Export_PDF
        '
        Me.B_Export_PDF.BackColor = System.Drawing.Color.Gray
        Me.B_Export_PDF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Export_PDF.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Export_PDF.FlatAppearance.BorderSize = 0
        Me.B_Export_PDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Export_PDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Export_PDF.ForeColor = System.Drawing.Color.White
        Me.B_Export_PDF.Location = New System.Drawing.Point(716, 3)
        Me.B_Export_PDF.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Export_PDF.Name = "B_Export_PDF"
        Me.B_Export_PDF.Size = New System.Drawing.Size(122, 57)
        Me.B_Export_PDF.TabIndex = 1979
        Me.B_Export_PDF.Text = "EXPORT TO PDF"
        Me.B_Export_PDF.UseVisualStyleBackColor = False
        '
        'B_Export_Word
        '
        Me.B_Export_Word.BackColor = System.Drawing.Color.Gray
        Me.B_Export_Word.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Export_Word.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Export_Word.FlatAppearance.BorderSize = 0
        Me.B_Export_Word.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Export_Word.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Export_Word.ForeColor = System.Drawing.Color.White
        Me.B_Export_Word.Location = New System.Drawing.Point(846, 3)
        Me.B_Export_Word.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Export_Word.Name = "B_Export_Word"
        Me.B_Export_Word.Size = New System.Drawing.Size(122, 57)
        Me.B_Export_Word.TabIndex = 1980
        Me.B_Export_Word.Text = "EXPORT TO WORD"
        Me.B_Export_Word.UseVisualStyleBackColor = False
        '
        'Frm_Print_Invoice_A4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1164, 670)
        Me.Controls.Add(Me.B_Export_Word)
        Me.Controls.Add(Me.B_Export_PDF)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Print_Invoice_A4"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Invoice A4"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents CR_Invoice_A4_DS1 As POS.CR_Invoice_A4_DS
    Friend WithEvents Button2 As Button
    Friend WithEvents B_Export_PDF As Button
    Friend WithEvents B_Export_Word As Button
End Class

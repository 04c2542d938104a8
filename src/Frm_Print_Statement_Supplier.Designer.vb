<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Print_Statement_Supplier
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Print_Statement_Supplier))
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.CR_Supplier_Statement_DS1 = New POS.CR_Supplier_Statement_DS()
        Me.B_Export_Word = New System.Windows.Forms.Button()
        Me.B_Export_PDF = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = 0
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Margin = New System.Windows.Forms.Padding(4)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.CR_Supplier_Statement_DS1
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(968, 631)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'B_Export_Word
        '
        Me.B_Export_Word.BackColor = System.Drawing.Color.Gray
        Me.B_Export_Word.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Export_Word.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_Export_Word.FlatAppearance.BorderSize = 0
        Me.B_Export_Word.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Export_Word.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.B_Export_Word.ForeColor = System.Drawing.Color.White
        Me.B_Export_Word.Location = New System.Drawing.Point(708, 0)
        Me.B_Export_Word.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Export_Word.Name = "B_Export_Word"
        Me.B_Export_Word.Size = New System.Drawing.Size(109, 49)
        Me.B_Export_Word.TabIndex = 18652
        Me.B_Export_Word.Text = "EXPORT TO WORD"
        Me.B_Export_Word.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B_Export_Word.UseCompatibleTextRendering = True
        Me.B_Export_Word.UseVisualStyleBackColor = False
        '
        'B_Export_PDF
        '
        Me.B_Export_PDF.BackColor = System.Drawing.Color.Gray
        Me.B_Export_PDF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Export_PDF.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_Export_PDF.FlatAppearance.BorderSize = 0
        Me.B_Export_PDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Export_PDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.B_Export_PDF.ForeColor = System.Drawing.Color.White
        Me.B_Export_PDF.Location = New System.Drawing.Point(591, 0)
        Me.B_Export_PDF.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Export_PDF.Name = "B_Export_PDF"
        Me.B_Export_PDF.Size = New System.Drawing.Size(109, 49)
        Me.B_Export_PDF.TabIndex = 18651
        Me.B_Export_PDF.Text = "EXPORT TO PDF"
        Me.B_Export_PDF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B_Export_PDF.UseCompatibleTextRendering = True
        Me.B_Export_PDF.UseVisualStyleBackColor = False
        '
        'Frm_Print_Statement_Supplier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(968, 631)
        Me.Controls.Add(Me.B_Export_Word)
        Me.Controls.Add(Me.B_Export_PDF)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Print_Statement_Supplier"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Statement Supplier"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents CR_Supplier_Statement_DS1 As CR_Supplier_Statement_DS
    Friend WithEvents B_Export_Word As Button
    Friend WithEvents B_Export_PDF As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_PopUp_Sales_Report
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
        Me.B_Load_Export = New System.Windows.Forms.Button()
        Me.B_Export = New System.Windows.Forms.Button()
        Me.CB_Highlight_Sales = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'B_Load_Export
        '
        Me.B_Load_Export.BackColor = System.Drawing.Color.Gray
        Me.B_Load_Export.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Load_Export.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Load_Export.FlatAppearance.BorderSize = 0
        Me.B_Load_Export.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load_Export.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Load_Export.ForeColor = System.Drawing.Color.White
        Me.B_Load_Export.Location = New System.Drawing.Point(30, 90)
        Me.B_Load_Export.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Load_Export.Name = "B_Load_Export"
        Me.B_Load_Export.Size = New System.Drawing.Size(119, 63)
        Me.B_Load_Export.TabIndex = 2035
        Me.B_Load_Export.Text = "UPDATE"
        Me.B_Load_Export.UseVisualStyleBackColor = False
        Me.B_Load_Export.Visible = False
        '
        'B_Export
        '
        Me.B_Export.BackColor = System.Drawing.Color.Gray
        Me.B_Export.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Export.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Export.FlatAppearance.BorderSize = 0
        Me.B_Export.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Export.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Export.ForeColor = System.Drawing.Color.White
        Me.B_Export.Location = New System.Drawing.Point(212, 90)
        Me.B_Export.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Export.Name = "B_Export"
        Me.B_Export.Size = New System.Drawing.Size(119, 63)
        Me.B_Export.TabIndex = 2034
        Me.B_Export.Text = "CANCEL"
        Me.B_Export.UseVisualStyleBackColor = False
        Me.B_Export.Visible = False
        '
        'CB_Highlight_Sales
        '
        Me.CB_Highlight_Sales.BackColor = System.Drawing.Color.Gray
        Me.CB_Highlight_Sales.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Highlight_Sales.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Highlight_Sales.ForeColor = System.Drawing.Color.White
        Me.CB_Highlight_Sales.Location = New System.Drawing.Point(30, 28)
        Me.CB_Highlight_Sales.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Highlight_Sales.Name = "CB_Highlight_Sales"
        Me.CB_Highlight_Sales.Size = New System.Drawing.Size(301, 34)
        Me.CB_Highlight_Sales.TabIndex = 2033
        Me.CB_Highlight_Sales.Text = "HIGHLIGHT SALES"
        Me.CB_Highlight_Sales.UseVisualStyleBackColor = False
        '
        'Frm_PopUp_Sales_Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(371, 197)
        Me.Controls.Add(Me.B_Load_Export)
        Me.Controls.Add(Me.B_Export)
        Me.Controls.Add(Me.CB_Highlight_Sales)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_PopUp_Sales_Report"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents B_Load_Export As Button
    Friend WithEvents B_Export As Button
    Friend WithEvents CB_Highlight_Sales As CheckBox
End Class

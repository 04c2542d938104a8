<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Import_Contacts_csv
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.L_File = New System.Windows.Forms.Label()
        Me.T_File = New System.Windows.Forms.TextBox()
        Me.B_Browse = New System.Windows.Forms.Button()
        Me.B_Import = New System.Windows.Forms.Button()
        Me.L_Result = New System.Windows.Forms.Label()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.SuspendLayout()
        Me.L_File.Location = New System.Drawing.Point(20, 22)
        Me.L_File.Name = "L_File"
        Me.L_File.Size = New System.Drawing.Size(80, 20)
        Me.L_File.Text = "CSV File:"
        Me.Controls.Add(Me.L_File)
        Me.T_File.Location = New System.Drawing.Point(100, 20)
        Me.T_File.Name = "T_File"
        Me.T_File.Size = New System.Drawing.Size(400, 22)
        Me.Controls.Add(Me.T_File)
        Me.B_Browse.Location = New System.Drawing.Point(510, 17)
        Me.B_Browse.Name = "B_Browse"
        Me.B_Browse.Size = New System.Drawing.Size(110, 28)
        Me.B_Browse.Text = "Browse"
        Me.Controls.Add(Me.B_Browse)
        Me.B_Import.Location = New System.Drawing.Point(510, 55)
        Me.B_Import.Name = "B_Import"
        Me.B_Import.Size = New System.Drawing.Size(110, 32)
        Me.B_Import.Text = "IMPORT"
        Me.Controls.Add(Me.B_Import)
        Me.L_Result.Location = New System.Drawing.Point(20, 62)
        Me.L_Result.Name = "L_Result"
        Me.L_Result.Size = New System.Drawing.Size(480, 20)
        Me.L_Result.Text = ""
        Me.Controls.Add(Me.L_Result)
        Me.DG.Location = New System.Drawing.Point(20, 95)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(600, 345)
        Me.DG.AllowUserToAddRows = False
        Me.DG.ReadOnly = True
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Controls.Add(Me.DG)

        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 460)
        Me.Name = "Frm_Import_Contacts_csv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Other Contacts From CSV File"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents L_File As System.Windows.Forms.Label
    Friend WithEvents T_File As System.Windows.Forms.TextBox
    Friend WithEvents B_Browse As System.Windows.Forms.Button
    Friend WithEvents B_Import As System.Windows.Forms.Button
    Friend WithEvents L_Result As System.Windows.Forms.Label
    Friend WithEvents DG As System.Windows.Forms.DataGridView

End Class

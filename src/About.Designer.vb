<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Me.L_Title = New System.Windows.Forms.Label()
        Me.L_Version = New System.Windows.Forms.Label()
        Me.L_Copyright = New System.Windows.Forms.Label()
        Me.L_Description = New System.Windows.Forms.Label()
        Me.B_OK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.L_Title.Location = New System.Drawing.Point(20, 20)
        Me.L_Title.Name = "L_Title"
        Me.L_Title.Size = New System.Drawing.Size(380, 24)
        Me.L_Title.Text = ""
        Me.L_Title.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.L_Title)
        Me.L_Version.Location = New System.Drawing.Point(20, 55)
        Me.L_Version.Name = "L_Version"
        Me.L_Version.Size = New System.Drawing.Size(380, 20)
        Me.L_Version.Text = ""
        Me.Controls.Add(Me.L_Version)
        Me.L_Copyright.Location = New System.Drawing.Point(20, 80)
        Me.L_Copyright.Name = "L_Copyright"
        Me.L_Copyright.Size = New System.Drawing.Size(380, 20)
        Me.L_Copyright.Text = ""
        Me.Controls.Add(Me.L_Copyright)
        Me.L_Description.Location = New System.Drawing.Point(20, 105)
        Me.L_Description.Name = "L_Description"
        Me.L_Description.Size = New System.Drawing.Size(380, 40)
        Me.L_Description.Text = ""
        Me.Controls.Add(Me.L_Description)
        Me.B_OK.Location = New System.Drawing.Point(310, 155)
        Me.B_OK.Name = "B_OK"
        Me.B_OK.Size = New System.Drawing.Size(90, 30)
        Me.B_OK.Text = "OK"
        Me.Controls.Add(Me.B_OK)

        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 200)
        Me.Name = "About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents L_Title As System.Windows.Forms.Label
    Friend WithEvents L_Version As System.Windows.Forms.Label
    Friend WithEvents L_Copyright As System.Windows.Forms.Label
    Friend WithEvents L_Description As System.Windows.Forms.Label
    Friend WithEvents B_OK As System.Windows.Forms.Button

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Capture_Image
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
        Me.PB_Frame = New System.Windows.Forms.PictureBox()
        Me.B_Pick_Image = New System.Windows.Forms.Button()
        Me.B_Capture = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        CType(Me.PB_Frame, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PB_Frame
        '
        Me.PB_Frame.BackColor = System.Drawing.Color.White
        Me.PB_Frame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Frame.Location = New System.Drawing.Point(12, 12)
        Me.PB_Frame.Name = "PB_Frame"
        Me.PB_Frame.Size = New System.Drawing.Size(640, 480)
        Me.PB_Frame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Frame.TabIndex = 0
        Me.PB_Frame.TabStop = False
        '
        'B_Pick_Image
        '
        Me.B_Pick_Image.Location = New System.Drawing.Point(12, 502)
        Me.B_Pick_Image.Name = "B_Pick_Image"
        Me.B_Pick_Image.Size = New System.Drawing.Size(150, 36)
        Me.B_Pick_Image.TabIndex = 1
        Me.B_Pick_Image.Text = "Pick Image"
        Me.B_Pick_Image.UseVisualStyleBackColor = True
        '
        'B_Capture
        '
        Me.B_Capture.Location = New System.Drawing.Point(346, 502)
        Me.B_Capture.Name = "B_Capture"
        Me.B_Capture.Size = New System.Drawing.Size(150, 36)
        Me.B_Capture.TabIndex = 2
        Me.B_Capture.Text = "Capture"
        Me.B_Capture.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(502, 502)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(150, 36)
        Me.B_Close.TabIndex = 3
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Capture_Image
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 550)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_Capture)
        Me.Controls.Add(Me.B_Pick_Image)
        Me.Controls.Add(Me.PB_Frame)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Frm_Capture_Image"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Capture Image"
        CType(Me.PB_Frame, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents PB_Frame As System.Windows.Forms.PictureBox
    Friend WithEvents B_Pick_Image As System.Windows.Forms.Button
    Friend WithEvents B_Capture As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

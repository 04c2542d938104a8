<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Client_Session_Counter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Client_Session_Counter))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BP_Finger_Print = New System.Windows.Forms.Button()
        Me.L_Finger_Print = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(49, 34)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(167, 138)
        Me.PictureBox1.TabIndex = 1980
        Me.PictureBox1.TabStop = False
        '
        'BP_Finger_Print
        '
        Me.BP_Finger_Print.BackgroundImage = CType(resources.GetObject("BP_Finger_Print.BackgroundImage"), System.Drawing.Image)
        Me.BP_Finger_Print.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Finger_Print.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_Finger_Print.FlatAppearance.BorderSize = 0
        Me.BP_Finger_Print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Finger_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Finger_Print.ForeColor = System.Drawing.Color.White
        Me.BP_Finger_Print.Location = New System.Drawing.Point(69, 200)
        Me.BP_Finger_Print.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BP_Finger_Print.Name = "BP_Finger_Print"
        Me.BP_Finger_Print.Size = New System.Drawing.Size(89, 95)
        Me.BP_Finger_Print.TabIndex = 1979
        Me.BP_Finger_Print.UseVisualStyleBackColor = True
        '
        'L_Finger_Print
        '
        Me.L_Finger_Print.AutoSize = True
        Me.L_Finger_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Finger_Print.ForeColor = System.Drawing.Color.Gray
        Me.L_Finger_Print.Location = New System.Drawing.Point(27, 356)
        Me.L_Finger_Print.Name = "L_Finger_Print"
        Me.L_Finger_Print.Size = New System.Drawing.Size(592, 29)
        Me.L_Finger_Print.TabIndex = 1981
        Me.L_Finger_Print.Text = "Press Your Finger against your finger print sensor"
        '
        'Frm_Operations_Client_Session_Counter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(718, 394)
        Me.Controls.Add(Me.L_Finger_Print)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BP_Finger_Print)
        Me.Name = "Frm_Operations_Client_Session_Counter"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Session Counter"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents BP_Finger_Print As Button
    Friend WithEvents L_Finger_Print As Label
End Class

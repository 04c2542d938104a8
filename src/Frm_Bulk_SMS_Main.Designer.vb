<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Bulk_SMS_Main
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
        Me.B_SMS_All = New System.Windows.Forms.Button()
        Me.B_SMS_Personalised = New System.Windows.Forms.Button()
        Me.B_SMS_Other_Contacts = New System.Windows.Forms.Button()
        Me.B_SMS_Single_Client = New System.Windows.Forms.Button()
        Me.B_SMS_Call_Log = New System.Windows.Forms.Button()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'B_SMS_All
        '
        Me.B_SMS_All.BackColor = System.Drawing.Color.Gray
        Me.B_SMS_All.FlatAppearance.BorderSize = 0
        Me.B_SMS_All.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_SMS_All.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SMS_All.ForeColor = System.Drawing.Color.White
        Me.B_SMS_All.Location = New System.Drawing.Point(40, 30)
        Me.B_SMS_All.Name = "B_SMS_All"
        Me.B_SMS_All.Size = New System.Drawing.Size(320, 64)
        Me.B_SMS_All.TabIndex = 0
        Me.B_SMS_All.Text = "SMS TO ALL / GROUP"
        Me.B_SMS_All.UseVisualStyleBackColor = False
        '
        'B_SMS_Personalised
        '
        Me.B_SMS_Personalised.BackColor = System.Drawing.Color.Gray
        Me.B_SMS_Personalised.FlatAppearance.BorderSize = 0
        Me.B_SMS_Personalised.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_SMS_Personalised.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SMS_Personalised.ForeColor = System.Drawing.Color.White
        Me.B_SMS_Personalised.Location = New System.Drawing.Point(40, 110)
        Me.B_SMS_Personalised.Name = "B_SMS_Personalised"
        Me.B_SMS_Personalised.Size = New System.Drawing.Size(320, 64)
        Me.B_SMS_Personalised.TabIndex = 1
        Me.B_SMS_Personalised.Text = "PERSONALISED SMS"
        Me.B_SMS_Personalised.UseVisualStyleBackColor = False
        '
        'B_SMS_Other_Contacts
        '
        Me.B_SMS_Other_Contacts.BackColor = System.Drawing.Color.Gray
        Me.B_SMS_Other_Contacts.FlatAppearance.BorderSize = 0
        Me.B_SMS_Other_Contacts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_SMS_Other_Contacts.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SMS_Other_Contacts.ForeColor = System.Drawing.Color.White
        Me.B_SMS_Other_Contacts.Location = New System.Drawing.Point(40, 190)
        Me.B_SMS_Other_Contacts.Name = "B_SMS_Other_Contacts"
        Me.B_SMS_Other_Contacts.Size = New System.Drawing.Size(320, 64)
        Me.B_SMS_Other_Contacts.TabIndex = 2
        Me.B_SMS_Other_Contacts.Text = "SMS TO OTHER CONTACTS"
        Me.B_SMS_Other_Contacts.UseVisualStyleBackColor = False
        '
        'B_SMS_Single_Client
        '
        Me.B_SMS_Single_Client.BackColor = System.Drawing.Color.Gray
        Me.B_SMS_Single_Client.FlatAppearance.BorderSize = 0
        Me.B_SMS_Single_Client.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_SMS_Single_Client.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SMS_Single_Client.ForeColor = System.Drawing.Color.White
        Me.B_SMS_Single_Client.Location = New System.Drawing.Point(40, 270)
        Me.B_SMS_Single_Client.Name = "B_SMS_Single_Client"
        Me.B_SMS_Single_Client.Size = New System.Drawing.Size(320, 64)
        Me.B_SMS_Single_Client.TabIndex = 3
        Me.B_SMS_Single_Client.Text = "SMS TO ONE CLIENT"
        Me.B_SMS_Single_Client.UseVisualStyleBackColor = False
        '
        'B_SMS_Call_Log
        '
        Me.B_SMS_Call_Log.BackColor = System.Drawing.Color.Gray
        Me.B_SMS_Call_Log.FlatAppearance.BorderSize = 0
        Me.B_SMS_Call_Log.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_SMS_Call_Log.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SMS_Call_Log.ForeColor = System.Drawing.Color.White
        Me.B_SMS_Call_Log.Location = New System.Drawing.Point(40, 350)
        Me.B_SMS_Call_Log.Name = "B_SMS_Call_Log"
        Me.B_SMS_Call_Log.Size = New System.Drawing.Size(320, 64)
        Me.B_SMS_Call_Log.TabIndex = 4
        Me.B_SMS_Call_Log.Text = "SMS TO CALLERS"
        Me.B_SMS_Call_Log.UseVisualStyleBackColor = False
        '
        'B_CLOSE
        '
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.FlatAppearance.BorderSize = 0
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(40, 430)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(320, 64)
        Me.B_CLOSE.TabIndex = 5
        Me.B_CLOSE.Text = "CLOSE"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Bulk_SMS_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(400, 510)
        Me.Controls.Add(Me.B_SMS_All)
        Me.Controls.Add(Me.B_SMS_Personalised)
        Me.Controls.Add(Me.B_SMS_Other_Contacts)
        Me.Controls.Add(Me.B_SMS_Single_Client)
        Me.Controls.Add(Me.B_SMS_Call_Log)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Name = "Frm_Bulk_SMS_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bulk SMS"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents B_SMS_All As System.Windows.Forms.Button
    Friend WithEvents B_SMS_Personalised As System.Windows.Forms.Button
    Friend WithEvents B_SMS_Other_Contacts As System.Windows.Forms.Button
    Friend WithEvents B_SMS_Single_Client As System.Windows.Forms.Button
    Friend WithEvents B_SMS_Call_Log As System.Windows.Forms.Button
    Friend WithEvents B_CLOSE As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Package_Management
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Client_Name = New System.Windows.Forms.TextBox()
        Me.L_Status = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Sessions = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B_Client = New System.Windows.Forms.Button()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.B_Consume = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 22)
        Me.Label1.Text = "Client"
        Me.Label1.AutoSize = False
        '
        'T_Client_Name
        '
        Me.T_Client_Name.Location = New System.Drawing.Point(142, 12)
        Me.T_Client_Name.Name = "T_Client_Name"
        Me.T_Client_Name.Size = New System.Drawing.Size(260, 24)
        Me.T_Client_Name.Text = ""
        Me.T_Client_Name.ReadOnly = True
        '
        'L_Status
        '
        Me.L_Status.Location = New System.Drawing.Point(552, 12)
        Me.L_Status.Name = "L_Status"
        Me.L_Status.Size = New System.Drawing.Size(260, 24)
        Me.L_Status.Text = ""
        Me.L_Status.AutoSize = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 22)
        Me.Label2.Text = "Sessions To Consume"
        Me.Label2.AutoSize = False
        '
        'T_Sessions
        '
        Me.T_Sessions.Location = New System.Drawing.Point(142, 42)
        Me.T_Sessions.Name = "T_Sessions"
        Me.T_Sessions.Size = New System.Drawing.Size(260, 24)
        Me.T_Sessions.Text = "1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(422, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 22)
        Me.Label3.Text = "Remarks"
        Me.Label3.AutoSize = False
        '
        'T_Remarks
        '
        Me.T_Remarks.Location = New System.Drawing.Point(552, 42)
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Size = New System.Drawing.Size(260, 24)
        Me.T_Remarks.Text = ""
        '
        'DG
        '
        Me.DG.Location = New System.Drawing.Point(12, 82)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(796, 300)
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.MultiSelect = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'B_Client
        '
        Me.B_Client.Location = New System.Drawing.Point(12, 392)
        Me.B_Client.Name = "B_Client"
        Me.B_Client.Size = New System.Drawing.Size(137, 32)
        Me.B_Client.Text = "Select Client"
        Me.B_Client.UseVisualStyleBackColor = True
        '
        'B_Search
        '
        Me.B_Search.Location = New System.Drawing.Point(157, 392)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(110, 32)
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
        '
        'B_Consume
        '
        Me.B_Consume.Location = New System.Drawing.Point(275, 392)
        Me.B_Consume.Name = "B_Consume"
        Me.B_Consume.Size = New System.Drawing.Size(155, 32)
        Me.B_Consume.Text = "Consume Session"
        Me.B_Consume.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(438, 392)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(110, 32)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Operations_Package_Management
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 442)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_Consume)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.B_Client)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.T_Remarks)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Sessions)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.L_Status)
        Me.Controls.Add(Me.T_Client_Name)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Operations_Package_Management"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations -> Package Management"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Client_Name As System.Windows.Forms.TextBox
    Friend WithEvents L_Status As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Sessions As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents B_Client As System.Windows.Forms.Button
    Friend WithEvents B_Search As System.Windows.Forms.Button
    Friend WithEvents B_Consume As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Accounts_Banks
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
        Me.T_ID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Balance = New System.Windows.Forms.TextBox()
        Me.L_Status = New System.Windows.Forms.Label()
        Me.DG = New System.Windows.Forms.DataGridView()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DG_History = New System.Windows.Forms.DataGridView()
        CType(Me.DG_History, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B_New = New System.Windows.Forms.Button()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.B_Update = New System.Windows.Forms.Button()
        Me.B_Delete = New System.Windows.Forms.Button()
        Me.B_History = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 22)
        Me.Label1.Text = "ID"
        Me.Label1.AutoSize = False
        '
        'T_ID
        '
        Me.T_ID.Location = New System.Drawing.Point(142, 12)
        Me.T_ID.Name = "T_ID"
        Me.T_ID.Size = New System.Drawing.Size(260, 24)
        Me.T_ID.Text = ""
        Me.T_ID.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(422, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 22)
        Me.Label2.Text = "Bank Account"
        Me.Label2.AutoSize = False
        '
        'T_Name
        '
        Me.T_Name.Location = New System.Drawing.Point(552, 12)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.Size = New System.Drawing.Size(260, 24)
        Me.T_Name.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 22)
        Me.Label3.Text = "Balance"
        Me.Label3.AutoSize = False
        '
        'T_Balance
        '
        Me.T_Balance.Location = New System.Drawing.Point(142, 42)
        Me.T_Balance.Name = "T_Balance"
        Me.T_Balance.Size = New System.Drawing.Size(260, 24)
        Me.T_Balance.Text = ""
        Me.T_Balance.ReadOnly = True
        '
        'L_Status
        '
        Me.L_Status.Location = New System.Drawing.Point(552, 42)
        Me.L_Status.Name = "L_Status"
        Me.L_Status.Size = New System.Drawing.Size(260, 24)
        Me.L_Status.Text = ""
        Me.L_Status.AutoSize = False
        '
        'DG
        '
        Me.DG.Location = New System.Drawing.Point(12, 82)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(796, 240)
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.MultiSelect = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'DG_History
        '
        Me.DG_History.Location = New System.Drawing.Point(12, 332)
        Me.DG_History.Name = "DG_History"
        Me.DG_History.Size = New System.Drawing.Size(796, 160)
        Me.DG_History.AllowUserToAddRows = False
        Me.DG_History.AllowUserToDeleteRows = False
        Me.DG_History.ReadOnly = True
        Me.DG_History.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_History.MultiSelect = False
        Me.DG_History.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'B_New
        '
        Me.B_New.Location = New System.Drawing.Point(12, 502)
        Me.B_New.Name = "B_New"
        Me.B_New.Size = New System.Drawing.Size(110, 32)
        Me.B_New.Text = "New"
        Me.B_New.UseVisualStyleBackColor = True
        '
        'B_Save
        '
        Me.B_Save.Location = New System.Drawing.Point(130, 502)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(110, 32)
        Me.B_Save.Text = "Save"
        Me.B_Save.UseVisualStyleBackColor = True
        '
        'B_Update
        '
        Me.B_Update.Location = New System.Drawing.Point(248, 502)
        Me.B_Update.Name = "B_Update"
        Me.B_Update.Size = New System.Drawing.Size(110, 32)
        Me.B_Update.Text = "Update"
        Me.B_Update.UseVisualStyleBackColor = True
        '
        'B_Delete
        '
        Me.B_Delete.Location = New System.Drawing.Point(366, 502)
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(110, 32)
        Me.B_Delete.Text = "Delete"
        Me.B_Delete.UseVisualStyleBackColor = True
        '
        'B_History
        '
        Me.B_History.Location = New System.Drawing.Point(484, 502)
        Me.B_History.Name = "B_History"
        Me.B_History.Size = New System.Drawing.Size(110, 32)
        Me.B_History.Text = "History"
        Me.B_History.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(602, 502)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(110, 32)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Accounts_Banks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 552)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_History)
        Me.Controls.Add(Me.B_Delete)
        Me.Controls.Add(Me.B_Update)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.B_New)
        Me.Controls.Add(Me.DG_History)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.L_Status)
        Me.Controls.Add(Me.T_Balance)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_ID)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Accounts_Banks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Accounts -> Bank Accounts"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_History, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Balance As System.Windows.Forms.TextBox
    Friend WithEvents L_Status As System.Windows.Forms.Label
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents DG_History As System.Windows.Forms.DataGridView
    Friend WithEvents B_New As System.Windows.Forms.Button
    Friend WithEvents B_Save As System.Windows.Forms.Button
    Friend WithEvents B_Update As System.Windows.Forms.Button
    Friend WithEvents B_Delete As System.Windows.Forms.Button
    Friend WithEvents B_History As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintJobStatusMonitor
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
        Me.L_Receiver = New System.Windows.Forms.Label()
        Me.DG_Jobs = New System.Windows.Forms.DataGridView()
        Me.L_Status = New System.Windows.Forms.Label()
        Me.B_Close = New System.Windows.Forms.Button()
        CType(Me.DG_Jobs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_Receiver
        '
        Me.L_Receiver.AutoSize = True
        Me.L_Receiver.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.L_Receiver.Location = New System.Drawing.Point(12, 12)
        Me.L_Receiver.Name = "L_Receiver"
        Me.L_Receiver.Size = New System.Drawing.Size(70, 16)
        Me.L_Receiver.TabIndex = 0
        Me.L_Receiver.Text = "Label"
        '
        'DG_Jobs
        '
        Me.DG_Jobs.AllowUserToAddRows = False
        Me.DG_Jobs.AllowUserToDeleteRows = False
        Me.DG_Jobs.BackgroundColor = System.Drawing.Color.White
        Me.DG_Jobs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Jobs.Location = New System.Drawing.Point(12, 40)
        Me.DG_Jobs.Name = "DG_Jobs"
        Me.DG_Jobs.ReadOnly = True
        Me.DG_Jobs.RowHeadersVisible = False
        Me.DG_Jobs.Size = New System.Drawing.Size(776, 380)
        Me.DG_Jobs.TabIndex = 1
        '
        'L_Status
        '
        Me.L_Status.AutoSize = True
        Me.L_Status.Location = New System.Drawing.Point(12, 432)
        Me.L_Status.Name = "L_Status"
        Me.L_Status.Size = New System.Drawing.Size(0, 13)
        Me.L_Status.TabIndex = 2
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(688, 458)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(100, 30)
        Me.B_Close.TabIndex = 3
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'PrintJobStatusMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.L_Status)
        Me.Controls.Add(Me.DG_Jobs)
        Me.Controls.Add(Me.L_Receiver)
        Me.Name = "PrintJobStatusMonitor"
        Me.Text = "Print Job Status"
        CType(Me.DG_Jobs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents L_Receiver As System.Windows.Forms.Label
    Friend WithEvents DG_Jobs As System.Windows.Forms.DataGridView
    Friend WithEvents L_Status As System.Windows.Forms.Label
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

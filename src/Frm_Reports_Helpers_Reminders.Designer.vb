<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Helpers_Reminders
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
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.DG_Details = New System.Windows.Forms.DataGridView()
        Me.B_Close = New System.Windows.Forms.Button()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label15.Location = New System.Drawing.Point(20, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "FROM"
        '
        'DTP_From
        '
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(90, 20)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(180, 26)
        Me.DTP_From.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(20, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "TO"
        '
        'DTP_TO
        '
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(90, 58)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(180, 26)
        Me.DTP_TO.TabIndex = 3
        '
        'B_Search
        '
        Me.B_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.B_Search.Location = New System.Drawing.Point(300, 20)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(140, 64)
        Me.B_Search.TabIndex = 4
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
        '
        'DG_Details
        '
        Me.DG_Details.AllowUserToAddRows = False
        Me.DG_Details.AllowUserToDeleteRows = False
        Me.DG_Details.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG_Details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Details.Location = New System.Drawing.Point(20, 100)
        Me.DG_Details.Name = "DG_Details"
        Me.DG_Details.ReadOnly = True
        Me.DG_Details.Size = New System.Drawing.Size(960, 420)
        Me.DG_Details.TabIndex = 5
        '
        'B_Close
        '
        Me.B_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.B_Close.Location = New System.Drawing.Point(840, 530)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(140, 50)
        Me.B_Close.TabIndex = 6
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Reports_Helpers_Reminders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.DG_Details)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.DTP_TO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label15)
        Me.Name = "Frm_Reports_Helpers_Reminders"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Helpers Reminders Report"
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents B_Search As Button
    Friend WithEvents DG_Details As DataGridView
    Friend WithEvents B_Close As Button
End Class

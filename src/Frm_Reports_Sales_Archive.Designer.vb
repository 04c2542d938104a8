<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Sales_Archive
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.B_Load = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(20, 20)
        Me.Label15.Text = "FROM"
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 0
        '
        'DTP_From
        '
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(80, 16)
        Me.DTP_From.Size = New System.Drawing.Size(150, 23)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(250, 20)
        Me.Label1.Text = "TO"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        '
        'DTP_TO
        '
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(290, 16)
        Me.DTP_TO.Size = New System.Drawing.Size(150, 23)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.TabIndex = 3
        '
        'B_Load
        '
        Me.B_Load.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Load.FlatAppearance.BorderSize = 0
        Me.B_Load.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.B_Load.ForeColor = System.Drawing.Color.White
        Me.B_Load.Location = New System.Drawing.Point(470, 8)
        Me.B_Load.Size = New System.Drawing.Size(150, 40)
        Me.B_Load.Text = "LOAD REPORT"
        Me.B_Load.UseVisualStyleBackColor = False
        Me.B_Load.Name = "B_Load"
        Me.B_Load.TabIndex = 4
        '
        'B_Close
        '
        Me.B_Close.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Close.FlatAppearance.BorderSize = 0
        Me.B_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.B_Close.ForeColor = System.Drawing.Color.White
        Me.B_Close.Location = New System.Drawing.Point(630, 8)
        Me.B_Close.Size = New System.Drawing.Size(150, 40)
        Me.B_Close.Text = "CLOSE"
        Me.B_Close.UseVisualStyleBackColor = False
        Me.B_Close.Name = "B_Close"
        Me.B_Close.TabIndex = 5
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(20, 70)
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1240, 670)
        Me.DG.Name = "DG"
        Me.DG.TabIndex = 6
        '
        'Frm_Reports_Sales_Archive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1280, 760)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DTP_TO)
        Me.Controls.Add(Me.B_Load)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.DG)
        Me.Name = "Frm_Reports_Sales_Archive"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports Sales Archive"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DTP_From As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTP_TO As System.Windows.Forms.DateTimePicker
    Friend WithEvents B_Load As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
    Friend WithEvents DG As System.Windows.Forms.DataGridView
End Class

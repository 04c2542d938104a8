<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Gift_Voucher_Management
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
        Me.T_Search = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_Status = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTP_To = New System.Windows.Forms.DateTimePicker()
        Me.DG = New System.Windows.Forms.DataGridView()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.B_Consume = New System.Windows.Forms.Button()
        Me.B_Cancel_Voucher = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 22)
        Me.Label1.Text = "Voucher # / Client"
        Me.Label1.AutoSize = False
        '
        'T_Search
        '
        Me.T_Search.Location = New System.Drawing.Point(142, 12)
        Me.T_Search.Name = "T_Search"
        Me.T_Search.Size = New System.Drawing.Size(260, 24)
        Me.T_Search.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(422, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 22)
        Me.Label2.Text = "Status"
        Me.Label2.AutoSize = False
        '
        'CB_Status
        '
        Me.CB_Status.Location = New System.Drawing.Point(552, 12)
        Me.CB_Status.Name = "CB_Status"
        Me.CB_Status.Size = New System.Drawing.Size(260, 24)
        Me.CB_Status.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 22)
        Me.Label3.Text = "From"
        Me.Label3.AutoSize = False
        '
        'DTP_From
        '
        Me.DTP_From.Location = New System.Drawing.Point(142, 42)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(260, 24)
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(422, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 22)
        Me.Label4.Text = "To"
        Me.Label4.AutoSize = False
        '
        'DTP_To
        '
        Me.DTP_To.Location = New System.Drawing.Point(552, 42)
        Me.DTP_To.Name = "DTP_To"
        Me.DTP_To.Size = New System.Drawing.Size(260, 24)
        Me.DTP_To.Format = System.Windows.Forms.DateTimePickerFormat.Short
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
        'B_Search
        '
        Me.B_Search.Location = New System.Drawing.Point(12, 392)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(110, 32)
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
        '
        'B_Consume
        '
        Me.B_Consume.Location = New System.Drawing.Point(130, 392)
        Me.B_Consume.Name = "B_Consume"
        Me.B_Consume.Size = New System.Drawing.Size(137, 32)
        Me.B_Consume.Text = "Mark Consumed"
        Me.B_Consume.UseVisualStyleBackColor = True
        '
        'B_Cancel_Voucher
        '
        Me.B_Cancel_Voucher.Location = New System.Drawing.Point(275, 392)
        Me.B_Cancel_Voucher.Name = "B_Cancel_Voucher"
        Me.B_Cancel_Voucher.Size = New System.Drawing.Size(146, 32)
        Me.B_Cancel_Voucher.Text = "Cancel Voucher"
        Me.B_Cancel_Voucher.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(429, 392)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(110, 32)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Operations_Gift_Voucher_Management
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 442)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_Cancel_Voucher)
        Me.Controls.Add(Me.B_Consume)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.DTP_To)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CB_Status)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Search)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Operations_Gift_Voucher_Management"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations -> Gift Vouchers -> Manage Vouchers"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Search As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CB_Status As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DTP_From As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DTP_To As System.Windows.Forms.DateTimePicker
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents B_Search As System.Windows.Forms.Button
    Friend WithEvents B_Consume As System.Windows.Forms.Button
    Friend WithEvents B_Cancel_Voucher As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

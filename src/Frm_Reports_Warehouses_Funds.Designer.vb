<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Warehouses_Funds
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_Account = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.B_Load = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Brought_Forward = New System.Windows.Forms.TextBox()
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
        Me.Label1.Location = New System.Drawing.Point(20, 60)
        Me.Label1.Text = "TO"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        '
        'DTP_TO
        '
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(80, 56)
        Me.DTP_TO.Size = New System.Drawing.Size(150, 23)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(260, 20)
        Me.Label5.Text = "SELECT WAREHOUSE"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 4
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(260, 44)
        Me.CB_Warehouse.Size = New System.Drawing.Size(220, 24)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(500, 20)
        Me.Label4.Text = "SELECT ACCOUNT"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        '
        'CB_Account
        '
        Me.CB_Account.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.CB_Account.FormattingEnabled = True
        Me.CB_Account.Items.AddRange(New Object() {"MONEY", "MONEY SECONDARY", "CHEQUES"})
        Me.CB_Account.Location = New System.Drawing.Point(500, 44)
        Me.CB_Account.Size = New System.Drawing.Size(220, 24)
        Me.CB_Account.Name = "CB_Account"
        Me.CB_Account.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(740, 20)
        Me.Label3.Text = "FILTER BY REMARK"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 8
        '
        'T_Remarks
        '
        Me.T_Remarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.T_Remarks.Location = New System.Drawing.Point(740, 44)
        Me.T_Remarks.Size = New System.Drawing.Size(260, 23)
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.TabIndex = 9
        '
        'B_Load
        '
        Me.B_Load.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.B_Load.FlatAppearance.BorderSize = 0
        Me.B_Load.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.B_Load.ForeColor = System.Drawing.Color.White
        Me.B_Load.Location = New System.Drawing.Point(1020, 8)
        Me.B_Load.Size = New System.Drawing.Size(150, 40)
        Me.B_Load.Text = "LOAD REPORT"
        Me.B_Load.UseVisualStyleBackColor = False
        Me.B_Load.Name = "B_Load"
        Me.B_Load.TabIndex = 10
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(1020, 52)
        Me.Button5.Size = New System.Drawing.Size(150, 40)
        Me.Button5.Text = "CLOSE"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 11
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(20, 100)
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1240, 600)
        Me.DG.Name = "DG"
        Me.DG.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(20, 716)
        Me.Label2.Text = "BROUGHT FORWARD:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 13
        '
        'T_Brought_Forward
        '
        Me.T_Brought_Forward.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular)
        Me.T_Brought_Forward.Location = New System.Drawing.Point(180, 712)
        Me.T_Brought_Forward.Size = New System.Drawing.Size(180, 23)
        Me.T_Brought_Forward.ReadOnly = True
        Me.T_Brought_Forward.Name = "T_Brought_Forward"
        Me.T_Brought_Forward.TabIndex = 14
        '
        'Frm_Reports_Warehouses_Funds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1280, 760)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DTP_TO)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CB_Account)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Remarks)
        Me.Controls.Add(Me.B_Load)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Brought_Forward)
        Me.Name = "Frm_Reports_Warehouses_Funds"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports Warehouse Funds Statement"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DTP_From As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTP_TO As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CB_Warehouse As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CB_Account As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents B_Load As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Brought_Forward As System.Windows.Forms.TextBox
End Class

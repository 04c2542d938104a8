<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Accounts_Client_Statement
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Accounts_Client_Statement))
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_Client_ID = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_NAME = New System.Windows.Forms.TextBox()
        Me.T_Account = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.B_Print = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.T_Room_Balance = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(392, 15)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 20)
        Me.Label15.TabIndex = 388
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(464, 9)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(149, 26)
        Me.DTP_From.TabIndex = 387
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(394, 52)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 20)
        Me.Label2.TabIndex = 390
        Me.Label2.Text = "TO"
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(464, 51)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(149, 26)
        Me.DTP_TO.TabIndex = 389
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(642, 9)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(161, 65)
        Me.B_Search.TabIndex = 386
        Me.B_Search.Text = "SEARCH"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(822, 13)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 20)
        Me.Label10.TabIndex = 385
        Me.Label10.Text = "Client ID"
        '
        'T_Client_ID
        '
        Me.T_Client_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Client_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Client_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client_ID.ForeColor = System.Drawing.Color.Black
        Me.T_Client_ID.Location = New System.Drawing.Point(911, 12)
        Me.T_Client_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Client_ID.Name = "T_Client_ID"
        Me.T_Client_ID.Size = New System.Drawing.Size(246, 26)
        Me.T_Client_ID.TabIndex = 384
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(828, 61)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 20)
        Me.Label7.TabIndex = 383
        Me.Label7.Text = "Name"
        '
        'T_NAME
        '
        Me.T_NAME.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_NAME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_NAME.ForeColor = System.Drawing.Color.Black
        Me.T_NAME.Location = New System.Drawing.Point(911, 61)
        Me.T_NAME.Margin = New System.Windows.Forms.Padding(5)
        Me.T_NAME.Name = "T_NAME"
        Me.T_NAME.Size = New System.Drawing.Size(246, 26)
        Me.T_NAME.TabIndex = 382
        '
        'T_Account
        '
        Me.T_Account.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Account.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Account.ForeColor = System.Drawing.Color.Black
        Me.T_Account.Location = New System.Drawing.Point(210, 11)
        Me.T_Account.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Account.Name = "T_Account"
        Me.T_Account.Size = New System.Drawing.Size(148, 26)
        Me.T_Account.TabIndex = 381
        Me.T_Account.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 20)
        Me.Label1.TabIndex = 380
        Me.Label1.Text = "ACCOUNT BALANCE"
        '
        'B_CLOSE
        '
        Me.B_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.B_CLOSE.FlatAppearance.BorderSize = 4
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(1531, 768)
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(231, 82)
        Me.B_CLOSE.TabIndex = 437
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = True
        '
        'B_Print
        '
        Me.B_Print.BackColor = System.Drawing.Color.Gray
        Me.B_Print.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Print.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Print.FlatAppearance.BorderSize = 0
        Me.B_Print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Print.ForeColor = System.Drawing.Color.White
        Me.B_Print.Location = New System.Drawing.Point(642, 566)
        Me.B_Print.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Print.Name = "B_Print"
        Me.B_Print.Size = New System.Drawing.Size(161, 65)
        Me.B_Print.TabIndex = 444
        Me.B_Print.Text = "PRINT"
        Me.B_Print.UseVisualStyleBackColor = False
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle19
        Me.DG.Location = New System.Drawing.Point(12, 117)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1162, 427)
        Me.DG.TabIndex = 598
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(944, 566)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(161, 65)
        Me.Button1.TabIndex = 599
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'T_Room_Balance
        '
        Me.T_Room_Balance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Room_Balance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Room_Balance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Room_Balance.ForeColor = System.Drawing.Color.Black
        Me.T_Room_Balance.Location = New System.Drawing.Point(210, 55)
        Me.T_Room_Balance.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Room_Balance.Name = "T_Room_Balance"
        Me.T_Room_Balance.Size = New System.Drawing.Size(148, 26)
        Me.T_Room_Balance.TabIndex = 601
        Me.T_Room_Balance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_Room_Balance.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 58)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 20)
        Me.Label6.TabIndex = 600
        Me.Label6.Text = "ROOM BALANCE"
        Me.Label6.Visible = False
        '
        'Frm_Accounts_Client_Statement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1218, 654)
        Me.Controls.Add(Me.T_Room_Balance)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.B_Print)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DTP_TO)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.T_Client_ID)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_NAME)
        Me.Controls.Add(Me.T_Account)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Accounts_Client_Statement"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Accounts -> Client Statement"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents B_Search As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents T_Client_ID As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents T_NAME As TextBox
    Friend WithEvents T_Account As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents B_CLOSE As Button
    Friend WithEvents B_Print As Button
    Friend WithEvents DG As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents T_Room_Balance As TextBox
    Friend WithEvents Label6 As Label
End Class

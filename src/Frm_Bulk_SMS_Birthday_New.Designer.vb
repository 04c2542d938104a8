<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Bulk_SMS_Birthday_New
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_SMS_Body_2 = New System.Windows.Forms.TextBox()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.CB_Sender_ID = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.T_SMS_Body_1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DG_Clients = New System.Windows.Forms.DataGridView()
        Me.T_Count = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Clients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(264, 409)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 19)
        Me.Label2.TabIndex = 1855
        Me.Label2.Text = "+    CLIENT NAME    +"
        '
        'T_SMS_Body_2
        '
        Me.T_SMS_Body_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_SMS_Body_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_SMS_Body_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_SMS_Body_2.ForeColor = System.Drawing.Color.Black
        Me.T_SMS_Body_2.Location = New System.Drawing.Point(449, 375)
        Me.T_SMS_Body_2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_SMS_Body_2.Multiline = True
        Me.T_SMS_Body_2.Name = "T_SMS_Body_2"
        Me.T_SMS_Body_2.Size = New System.Drawing.Size(364, 93)
        Me.T_SMS_Body_2.TabIndex = 1854
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(18, 532)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(38, 26)
        Me.DG_Temp.TabIndex = 1853
        Me.DG_Temp.Visible = False
        '
        'B_CLOSE
        '
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.B_CLOSE.FlatAppearance.BorderSize = 0
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(667, 545)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 47)
        Me.B_CLOSE.TabIndex = 1852
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.Gray
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle8
        Me.DG.Location = New System.Drawing.Point(536, 16)
        Me.DG.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(30, 22)
        Me.DG.TabIndex = 1851
        Me.DG.Visible = False
        '
        'CB_Sender_ID
        '
        Me.CB_Sender_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Sender_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Sender_ID.FormattingEnabled = True
        Me.CB_Sender_ID.Location = New System.Drawing.Point(17, 299)
        Me.CB_Sender_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CB_Sender_ID.Name = "CB_Sender_ID"
        Me.CB_Sender_ID.Size = New System.Drawing.Size(222, 32)
        Me.CB_Sender_ID.TabIndex = 1850
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(15, 280)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 19)
        Me.Label1.TabIndex = 1849
        Me.Label1.Text = "SENDER ID"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(14, 378)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 19)
        Me.Label15.TabIndex = 1848
        Me.Label15.Text = "SMS BODY"
        '
        'T_SMS_Body_1
        '
        Me.T_SMS_Body_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_SMS_Body_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_SMS_Body_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_SMS_Body_1.ForeColor = System.Drawing.Color.Black
        Me.T_SMS_Body_1.Location = New System.Drawing.Point(108, 378)
        Me.T_SMS_Body_1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_SMS_Body_1.Multiline = True
        Me.T_SMS_Body_1.Name = "T_SMS_Body_1"
        Me.T_SMS_Body_1.Size = New System.Drawing.Size(131, 90)
        Me.T_SMS_Body_1.TabIndex = 1847
        Me.T_SMS_Body_1.Text = "Dear"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(448, 545)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(146, 47)
        Me.Button1.TabIndex = 1846
        Me.Button1.Text = "SEND SMS"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(14, 7)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 19)
        Me.Label3.TabIndex = 1857
        Me.Label3.Text = "BIRTHDAY DATE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(12, 35)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(228, 29)
        Me.DTP_From.TabIndex = 1856
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(274, 16)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(146, 47)
        Me.Button2.TabIndex = 1860
        Me.Button2.Text = "LOAD CLIENTS"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'DG_Clients
        '
        Me.DG_Clients.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Clients.BackgroundColor = System.Drawing.Color.White
        Me.DG_Clients.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Clients.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Clients.DefaultCellStyle = DataGridViewCellStyle9
        Me.DG_Clients.Location = New System.Drawing.Point(12, 70)
        Me.DG_Clients.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DG_Clients.Name = "DG_Clients"
        Me.DG_Clients.RowHeadersVisible = False
        Me.DG_Clients.RowHeadersWidth = 51
        Me.DG_Clients.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Clients.Size = New System.Drawing.Size(470, 207)
        Me.DG_Clients.TabIndex = 1861
        '
        'T_Count
        '
        Me.T_Count.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Count.Location = New System.Drawing.Point(584, 486)
        Me.T_Count.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.T_Count.Name = "T_Count"
        Me.T_Count.Size = New System.Drawing.Size(100, 20)
        Me.T_Count.TabIndex = 1862
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(446, 486)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(131, 19)
        Me.Label4.TabIndex = 1863
        Me.Label4.Text = "WORD COUNT"
        '
        'Frm_Bulk_SMS_Birthday_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(844, 618)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Count)
        Me.Controls.Add(Me.DG_Clients)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_SMS_Body_2)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.CB_Sender_ID)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.T_SMS_Body_1)
        Me.Controls.Add(Me.Button1)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "Frm_Bulk_SMS_Birthday_New"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Birthday Bulk SMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Clients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents T_SMS_Body_2 As TextBox
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents B_CLOSE As Button
    Friend WithEvents DG As DataGridView
    Friend WithEvents CB_Sender_ID As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents T_SMS_Body_1 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Button2 As Button
    Friend WithEvents DG_Clients As DataGridView
    Friend WithEvents T_Count As TextBox
    Friend WithEvents Label4 As Label
End Class

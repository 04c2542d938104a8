<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Bulk_SMS_Single_Client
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Bulk_SMS_Single_Client))
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.CB_Sender_ID = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.T_SMS_Body = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Mobile = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Count = New System.Windows.Forms.TextBox()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.RB_SMS1 = New System.Windows.Forms.RadioButton()
        Me.RB_SMS2 = New System.Windows.Forms.RadioButton()
        Me.RB_SMS3 = New System.Windows.Forms.RadioButton()
        Me.CB_SMS_Client_Name = New System.Windows.Forms.CheckBox()
        Me.BP_Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(744, 4)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(51, 32)
        Me.DG_Temp.TabIndex = 1843
        Me.DG_Temp.Visible = False
        '
        'B_CLOSE
        '
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.B_CLOSE.FlatAppearance.BorderSize = 0
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(841, 397)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(187, 59)
        Me.B_CLOSE.TabIndex = 1842
        Me.B_CLOSE.Text = "CLOSE"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(744, 26)
        Me.DG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(91, 65)
        Me.DG.TabIndex = 1841
        Me.DG.Visible = False
        '
        'CB_Sender_ID
        '
        Me.CB_Sender_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Sender_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Sender_ID.FormattingEnabled = True
        Me.CB_Sender_ID.Location = New System.Drawing.Point(582, 122)
        Me.CB_Sender_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Sender_ID.Name = "CB_Sender_ID"
        Me.CB_Sender_ID.Size = New System.Drawing.Size(418, 37)
        Me.CB_Sender_ID.TabIndex = 1840
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(578, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 24)
        Me.Label1.TabIndex = 1839
        Me.Label1.Text = "SENDER ID"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(34, 324)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(119, 24)
        Me.Label15.TabIndex = 1838
        Me.Label15.Text = "SMS BODY"
        '
        'T_SMS_Body
        '
        Me.T_SMS_Body.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_SMS_Body.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_SMS_Body.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_SMS_Body.ForeColor = System.Drawing.Color.Black
        Me.T_SMS_Body.Location = New System.Drawing.Point(38, 348)
        Me.T_SMS_Body.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_SMS_Body.Multiline = True
        Me.T_SMS_Body.Name = "T_SMS_Body"
        Me.T_SMS_Body.Size = New System.Drawing.Size(349, 108)
        Me.T_SMS_Body.TabIndex = 1837
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(34, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 24)
        Me.Label2.TabIndex = 1844
        Me.Label2.Text = "MOBILE"
        '
        'T_Mobile
        '
        Me.T_Mobile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Mobile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Mobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.T_Mobile.ForeColor = System.Drawing.Color.Black
        Me.T_Mobile.Location = New System.Drawing.Point(38, 133)
        Me.T_Mobile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Mobile.Name = "T_Mobile"
        Me.T_Mobile.Size = New System.Drawing.Size(338, 34)
        Me.T_Mobile.TabIndex = 1845
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(578, 261)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 24)
        Me.Label4.TabIndex = 1867
        Me.Label4.Text = "WORD COUNT"
        '
        'T_Count
        '
        Me.T_Count.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Count.ForeColor = System.Drawing.Color.Black
        Me.T_Count.Location = New System.Drawing.Point(582, 289)
        Me.T_Count.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Count.Name = "T_Count"
        Me.T_Count.Size = New System.Drawing.Size(156, 22)
        Me.T_Count.TabIndex = 1866
        '
        'T_Name
        '
        Me.T_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Name.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Name.Location = New System.Drawing.Point(38, 47)
        Me.T_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.Size = New System.Drawing.Size(338, 31)
        Me.T_Name.TabIndex = 1868
        Me.T_Name.Text = "SELECT CLIENT"
        Me.T_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_SMS1
        '
        Me.RB_SMS1.BackColor = System.Drawing.Color.Gray
        Me.RB_SMS1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_SMS1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_SMS1.ForeColor = System.Drawing.Color.White
        Me.RB_SMS1.Location = New System.Drawing.Point(38, 179)
        Me.RB_SMS1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RB_SMS1.Name = "RB_SMS1"
        Me.RB_SMS1.Size = New System.Drawing.Size(338, 35)
        Me.RB_SMS1.TabIndex = 1870
        Me.RB_SMS1.TabStop = True
        Me.RB_SMS1.Text = "Pickup SMS"
        Me.RB_SMS1.UseVisualStyleBackColor = False
        '
        'RB_SMS2
        '
        Me.RB_SMS2.BackColor = System.Drawing.Color.Gray
        Me.RB_SMS2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_SMS2.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_SMS2.ForeColor = System.Drawing.Color.White
        Me.RB_SMS2.Location = New System.Drawing.Point(38, 225)
        Me.RB_SMS2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RB_SMS2.Name = "RB_SMS2"
        Me.RB_SMS2.Size = New System.Drawing.Size(338, 35)
        Me.RB_SMS2.TabIndex = 1871
        Me.RB_SMS2.TabStop = True
        Me.RB_SMS2.Text = "Product Available SMS"
        Me.RB_SMS2.UseVisualStyleBackColor = False
        '
        'RB_SMS3
        '
        Me.RB_SMS3.BackColor = System.Drawing.Color.Gray
        Me.RB_SMS3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_SMS3.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_SMS3.ForeColor = System.Drawing.Color.White
        Me.RB_SMS3.Location = New System.Drawing.Point(38, 271)
        Me.RB_SMS3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RB_SMS3.Name = "RB_SMS3"
        Me.RB_SMS3.Size = New System.Drawing.Size(338, 35)
        Me.RB_SMS3.TabIndex = 1872
        Me.RB_SMS3.TabStop = True
        Me.RB_SMS3.Text = "Thank You SMS"
        Me.RB_SMS3.UseVisualStyleBackColor = False
        '
        'CB_SMS_Client_Name
        '
        Me.CB_SMS_Client_Name.BackColor = System.Drawing.Color.Gray
        Me.CB_SMS_Client_Name.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_SMS_Client_Name.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SMS_Client_Name.ForeColor = System.Drawing.Color.White
        Me.CB_SMS_Client_Name.Location = New System.Drawing.Point(582, 179)
        Me.CB_SMS_Client_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_SMS_Client_Name.Name = "CB_SMS_Client_Name"
        Me.CB_SMS_Client_Name.Size = New System.Drawing.Size(302, 37)
        Me.CB_SMS_Client_Name.TabIndex = 1873
        Me.CB_SMS_Client_Name.Text = "CLIENT NAME"
        Me.CB_SMS_Client_Name.UseVisualStyleBackColor = False
        '
        'BP_Button2
        '
        Me.BP_Button2.BackgroundImage = CType(resources.GetObject("BP_Button2.BackgroundImage"), System.Drawing.Image)
        Me.BP_Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BP_Button2.FlatAppearance.BorderSize = 4
        Me.BP_Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Button2.ForeColor = System.Drawing.Color.Black
        Me.BP_Button2.Location = New System.Drawing.Point(382, 35)
        Me.BP_Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BP_Button2.Name = "BP_Button2"
        Me.BP_Button2.Size = New System.Drawing.Size(60, 52)
        Me.BP_Button2.TabIndex = 1874
        Me.BP_Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(582, 397)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(187, 59)
        Me.Button3.TabIndex = 1875
        Me.Button3.Text = "SEND SMS"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Frm_Bulk_SMS_Single_Client
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1070, 469)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.BP_Button2)
        Me.Controls.Add(Me.CB_SMS_Client_Name)
        Me.Controls.Add(Me.RB_SMS3)
        Me.Controls.Add(Me.RB_SMS2)
        Me.Controls.Add(Me.RB_SMS1)
        Me.Controls.Add(Me.T_Name)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Count)
        Me.Controls.Add(Me.T_Mobile)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.CB_Sender_ID)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.T_SMS_Body)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Frm_Bulk_SMS_Single_Client"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bulk SMS - Single Client"
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DG_Temp As System.Windows.Forms.DataGridView
    Friend WithEvents B_CLOSE As System.Windows.Forms.Button
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents CB_Sender_ID As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents T_SMS_Body As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Mobile As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_Count As System.Windows.Forms.TextBox
    Friend WithEvents T_Name As System.Windows.Forms.TextBox
    Friend WithEvents RB_SMS1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SMS2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SMS3 As System.Windows.Forms.RadioButton
    Friend WithEvents CB_SMS_Client_Name As System.Windows.Forms.CheckBox
    Friend WithEvents BP_Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class

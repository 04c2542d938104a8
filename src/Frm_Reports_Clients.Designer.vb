<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Clients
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Reports_Clients))
        Me.B_Search = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CB_Qty_All = New System.Windows.Forms.CheckBox()
        Me.CB_QTY_Greater_Zero = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.T_LookUp = New System.Windows.Forms.TextBox()
        Me.B_Print_Report = New System.Windows.Forms.Button()
        Me.L_CASH = New System.Windows.Forms.Label()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Total_Clients = New System.Windows.Forms.TextBox()
        Me.CB_SMS_Client_Name = New System.Windows.Forms.CheckBox()
        Me.RB_SMS1 = New System.Windows.Forms.RadioButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Count = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_SMS_Body = New System.Windows.Forms.TextBox()
        Me.CB_Sender_ID = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CB_Balance = New System.Windows.Forms.CheckBox()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DTP_Last_Transaction = New System.Windows.Forms.DateTimePicker()
        Me.CB_Last_Transaction_All = New System.Windows.Forms.CheckBox()
        Me.CB_Last_Transaction_Less = New System.Windows.Forms.CheckBox()
        Me.CB_SEND_SMS = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.Firebrick
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(1010, 43)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(155, 53)
        Me.B_Search.TabIndex = 255
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CB_Qty_All)
        Me.GroupBox2.Controls.Add(Me.CB_QTY_Greater_Zero)
        Me.GroupBox2.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(216, 113)
        Me.GroupBox2.TabIndex = 269
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Account Balance"
        '
        'CB_Qty_All
        '
        Me.CB_Qty_All.AutoSize = True
        Me.CB_Qty_All.Checked = True
        Me.CB_Qty_All.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Qty_All.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Qty_All.ForeColor = System.Drawing.Color.White
        Me.CB_Qty_All.Location = New System.Drawing.Point(109, 60)
        Me.CB_Qty_All.BackColor = System.Drawing.Color.Gray
        Me.CB_Qty_All.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Qty_All.Name = "CB_Qty_All"
        Me.CB_Qty_All.Size = New System.Drawing.Size(60, 28)
        Me.CB_Qty_All.TabIndex = 255
        Me.CB_Qty_All.Text = "All"
        Me.CB_Qty_All.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB_Qty_All.UseVisualStyleBackColor = True
        '
        'CB_QTY_Greater_Zero
        '
        Me.CB_QTY_Greater_Zero.AutoSize = True
        Me.CB_QTY_Greater_Zero.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_QTY_Greater_Zero.ForeColor = System.Drawing.Color.White
        Me.CB_QTY_Greater_Zero.Location = New System.Drawing.Point(105, 21)
        Me.CB_QTY_Greater_Zero.BackColor = System.Drawing.Color.Gray
        Me.CB_QTY_Greater_Zero.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_QTY_Greater_Zero.Name = "CB_QTY_Greater_Zero"
        Me.CB_QTY_Greater_Zero.Size = New System.Drawing.Size(72, 28)
        Me.CB_QTY_Greater_Zero.TabIndex = 254
        Me.CB_QTY_Greater_Zero.Text = " > 0"
        Me.CB_QTY_Greater_Zero.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB_QTY_Greater_Zero.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(552, 23)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(122, 24)
        Me.Label15.TabIndex = 271
        Me.Label15.Text = "Search Box"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_LookUp
        '
        Me.T_LookUp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_LookUp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_LookUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_LookUp.ForeColor = System.Drawing.Color.Black
        Me.T_LookUp.Location = New System.Drawing.Point(556, 70)
        Me.T_LookUp.Margin = New System.Windows.Forms.Padding(4)
        Me.T_LookUp.Name = "T_LookUp"
        Me.T_LookUp.Size = New System.Drawing.Size(393, 26)
        Me.T_LookUp.TabIndex = 270
        '
        'B_Print_Report
        '
        Me.B_Print_Report.BackColor = System.Drawing.Color.Gray
        Me.B_Print_Report.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Print_Report.FlatAppearance.BorderColor = System.Drawing.Color.Firebrick
        Me.B_Print_Report.FlatAppearance.BorderSize = 0
        Me.B_Print_Report.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print_Report.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Print_Report.ForeColor = System.Drawing.Color.White
        Me.B_Print_Report.Location = New System.Drawing.Point(39, 725)
        Me.B_Print_Report.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Print_Report.Name = "B_Print_Report"
        Me.B_Print_Report.Size = New System.Drawing.Size(189, 65)
        Me.B_Print_Report.TabIndex = 272
        Me.B_Print_Report.Text = "Print Report"
        Me.B_Print_Report.UseVisualStyleBackColor = False
        '
        'L_CASH
        '
        Me.L_CASH.AutoSize = True
        Me.L_CASH.BackColor = System.Drawing.Color.White
        Me.L_CASH.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_CASH.ForeColor = System.Drawing.Color.Black
        Me.L_CASH.Location = New System.Drawing.Point(439, 718)
        Me.L_CASH.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_CASH.Name = "L_CASH"
        Me.L_CASH.Size = New System.Drawing.Size(145, 24)
        Me.L_CASH.TabIndex = 388
        Me.L_CASH.Text = "TOTAL  ACTS"
        '
        'T_Total
        '
        Me.T_Total.BackColor = System.Drawing.Color.White
        Me.T_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total.ForeColor = System.Drawing.Color.Black
        Me.T_Total.HideSelection = False
        Me.T_Total.Location = New System.Drawing.Point(601, 725)
        Me.T_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(288, 19)
        Me.T_Total.TabIndex = 387
        Me.T_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle4
        Me.DG.Location = New System.Drawing.Point(16, 193)
        Me.DG.Margin = New System.Windows.Forms.Padding(4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1260, 457)
        Me.DG.TabIndex = 599
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 12.0!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1317, 728)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(340, 59)
        Me.Button1.TabIndex = 600
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(439, 770)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 24)
        Me.Label1.TabIndex = 601
        Me.Label1.Text = "Total Clients"
        '
        'T_Total_Clients
        '
        Me.T_Total_Clients.BackColor = System.Drawing.Color.White
        Me.T_Total_Clients.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Total_Clients.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Clients.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Clients.HideSelection = False
        Me.T_Total_Clients.Location = New System.Drawing.Point(556, 772)
        Me.T_Total_Clients.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_Clients.Name = "T_Total_Clients"
        Me.T_Total_Clients.Size = New System.Drawing.Size(288, 19)
        Me.T_Total_Clients.TabIndex = 602
        Me.T_Total_Clients.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_SMS_Client_Name
        '
        Me.CB_SMS_Client_Name.BackColor = System.Drawing.Color.Gray
        Me.CB_SMS_Client_Name.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_SMS_Client_Name.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SMS_Client_Name.ForeColor = System.Drawing.Color.White
        Me.CB_SMS_Client_Name.Location = New System.Drawing.Point(25, 81)
        Me.CB_SMS_Client_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_SMS_Client_Name.Name = "CB_SMS_Client_Name"
        Me.CB_SMS_Client_Name.Size = New System.Drawing.Size(171, 28)
        Me.CB_SMS_Client_Name.TabIndex = 1875
        Me.CB_SMS_Client_Name.Text = "Client Name"
        Me.CB_SMS_Client_Name.UseVisualStyleBackColor = False
        '
        'RB_SMS1
        '
        Me.RB_SMS1.BackColor = System.Drawing.Color.Gray
        Me.RB_SMS1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_SMS1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_SMS1.ForeColor = System.Drawing.Color.White
        Me.RB_SMS1.Location = New System.Drawing.Point(25, 30)
        Me.RB_SMS1.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_SMS1.Name = "RB_SMS1"
        Me.RB_SMS1.Size = New System.Drawing.Size(341, 28)
        Me.RB_SMS1.TabIndex = 1874
        Me.RB_SMS1.TabStop = True
        Me.RB_SMS1.Text = "SMS Template"
        Me.RB_SMS1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Gotham Bold", 12.0!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(34, 478)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(340, 59)
        Me.Button3.TabIndex = 1880
        Me.Button3.Text = "Send SMS"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(18, 418)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 24)
        Me.Label4.TabIndex = 1879
        Me.Label4.Text = "Word Count"
        '
        'T_Count
        '
        Me.T_Count.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Count.Location = New System.Drawing.Point(161, 419)
        Me.T_Count.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Count.Name = "T_Count"
        Me.T_Count.Size = New System.Drawing.Size(132, 22)
        Me.T_Count.TabIndex = 1878
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 225)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 1877
        Me.Label3.Text = "SMS Body"
        '
        'T_SMS_Body
        '
        Me.T_SMS_Body.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_SMS_Body.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_SMS_Body.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_SMS_Body.ForeColor = System.Drawing.Color.Black
        Me.T_SMS_Body.Location = New System.Drawing.Point(25, 250)
        Me.T_SMS_Body.Margin = New System.Windows.Forms.Padding(4)
        Me.T_SMS_Body.Multiline = True
        Me.T_SMS_Body.Name = "T_SMS_Body"
        Me.T_SMS_Body.Size = New System.Drawing.Size(349, 120)
        Me.T_SMS_Body.TabIndex = 1876
        '
        'CB_Sender_ID
        '
        Me.CB_Sender_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Sender_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Sender_ID.FormattingEnabled = True
        Me.CB_Sender_ID.Location = New System.Drawing.Point(25, 157)
        Me.CB_Sender_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Sender_ID.Name = "CB_Sender_ID"
        Me.CB_Sender_ID.Size = New System.Drawing.Size(341, 37)
        Me.CB_Sender_ID.TabIndex = 1882
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(20, 133)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 24)
        Me.Label5.TabIndex = 1881
        Me.Label5.Text = "Sender ID"
        '
        'CB_Balance
        '
        Me.CB_Balance.BackColor = System.Drawing.Color.Gray
        Me.CB_Balance.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Balance.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Balance.ForeColor = System.Drawing.Color.White
        Me.CB_Balance.Location = New System.Drawing.Point(226, 84)
        Me.CB_Balance.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Balance.Name = "CB_Balance"
        Me.CB_Balance.Size = New System.Drawing.Size(140, 28)
        Me.CB_Balance.TabIndex = 1883
        Me.CB_Balance.Text = "Balance"
        Me.CB_Balance.UseVisualStyleBackColor = False
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(291, 15)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(52, 32)
        Me.DG_Temp.TabIndex = 1884
        Me.DG_Temp.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DTP_Last_Transaction)
        Me.GroupBox1.Controls.Add(Me.CB_Last_Transaction_All)
        Me.GroupBox1.Controls.Add(Me.CB_Last_Transaction_Less)
        Me.GroupBox1.Font = New System.Drawing.Font("Gotham Bold", 12.0!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(256, 15)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(249, 113)
        Me.GroupBox1.TabIndex = 270
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Last Transaction"
        '
        'DTP_Last_Transaction
        '
        Me.DTP_Last_Transaction.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_Last_Transaction.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_Last_Transaction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Last_Transaction.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_Last_Transaction.Location = New System.Drawing.Point(63, 55)
        Me.DTP_Last_Transaction.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Last_Transaction.Name = "DTP_Last_Transaction"
        Me.DTP_Last_Transaction.Size = New System.Drawing.Size(153, 26)
        Me.DTP_Last_Transaction.TabIndex = 1826
        '
        'CB_Last_Transaction_All
        '
        Me.CB_Last_Transaction_All.AutoSize = True
        Me.CB_Last_Transaction_All.Checked = True
        Me.CB_Last_Transaction_All.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Last_Transaction_All.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Last_Transaction_All.ForeColor = System.Drawing.Color.White
        Me.CB_Last_Transaction_All.Location = New System.Drawing.Point(8, 25)
        Me.CB_Last_Transaction_All.BackColor = System.Drawing.Color.Gray
        Me.CB_Last_Transaction_All.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Last_Transaction_All.Name = "CB_Last_Transaction_All"
        Me.CB_Last_Transaction_All.Size = New System.Drawing.Size(124, 28)
        Me.CB_Last_Transaction_All.TabIndex = 255
        Me.CB_Last_Transaction_All.Text = "All Dates"
        Me.CB_Last_Transaction_All.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB_Last_Transaction_All.UseVisualStyleBackColor = True
        '
        'CB_Last_Transaction_Less
        '
        Me.CB_Last_Transaction_Less.AutoSize = True
        Me.CB_Last_Transaction_Less.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Last_Transaction_Less.ForeColor = System.Drawing.Color.White
        Me.CB_Last_Transaction_Less.Location = New System.Drawing.Point(8, 60)
        Me.CB_Last_Transaction_Less.BackColor = System.Drawing.Color.Gray
        Me.CB_Last_Transaction_Less.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Last_Transaction_Less.Name = "CB_Last_Transaction_Less"
        Me.CB_Last_Transaction_Less.Size = New System.Drawing.Size(45, 28)
        Me.CB_Last_Transaction_Less.TabIndex = 254
        Me.CB_Last_Transaction_Less.Text = "<"
        Me.CB_Last_Transaction_Less.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB_Last_Transaction_Less.UseVisualStyleBackColor = True
        '
        'CB_SEND_SMS
        '
        Me.CB_SEND_SMS.BackColor = System.Drawing.Color.Gray
        Me.CB_SEND_SMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_SEND_SMS.Checked = True
        Me.CB_SEND_SMS.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.CB_SEND_SMS.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SEND_SMS.ForeColor = System.Drawing.Color.White
        Me.CB_SEND_SMS.Location = New System.Drawing.Point(1317, 43)
        Me.CB_SEND_SMS.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_SEND_SMS.Name = "CB_SEND_SMS"
        Me.CB_SEND_SMS.Size = New System.Drawing.Size(332, 53)
        Me.CB_SEND_SMS.TabIndex = 1885
        Me.CB_SEND_SMS.Text = "SEND SMS"
        Me.CB_SEND_SMS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CB_SEND_SMS.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RB_SMS1)
        Me.Panel1.Controls.Add(Me.CB_SMS_Client_Name)
        Me.Panel1.Controls.Add(Me.T_SMS_Body)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.CB_Balance)
        Me.Panel1.Controls.Add(Me.T_Count)
        Me.Panel1.Controls.Add(Me.CB_Sender_ID)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(1283, 109)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(403, 567)
        Me.Panel1.TabIndex = 1886
        Me.Panel1.Visible = False
        '
        'Frm_Reports_Clients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1827, 905)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CB_SEND_SMS)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.T_Total_Clients)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.L_CASH)
        Me.Controls.Add(Me.T_Total)
        Me.Controls.Add(Me.B_Print_Report)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.T_LookUp)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.B_Search)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Reports_Clients"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report -> Clients"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents B_Search As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CB_Qty_All As CheckBox
    Friend WithEvents CB_QTY_Greater_Zero As CheckBox
    Friend WithEvents Label15 As Label
    Friend WithEvents T_LookUp As TextBox
    Friend WithEvents B_Print_Report As Button
    Friend WithEvents L_CASH As Label
    Friend WithEvents T_Total As TextBox
    Friend WithEvents DG As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents T_Total_Clients As TextBox
    Friend WithEvents CB_SMS_Client_Name As CheckBox
    Friend WithEvents RB_SMS1 As RadioButton
    Friend WithEvents Button3 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Count As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents T_SMS_Body As TextBox
    Friend WithEvents CB_Sender_ID As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents CB_Balance As CheckBox
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CB_Last_Transaction_All As CheckBox
    Friend WithEvents CB_Last_Transaction_Less As CheckBox
    Friend WithEvents DTP_Last_Transaction As DateTimePicker
    Friend WithEvents CB_SEND_SMS As CheckBox
    Friend WithEvents Panel1 As Panel
End Class

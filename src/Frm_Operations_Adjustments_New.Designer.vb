<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Adjustments_New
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Adjustments_New))
        Me.B_Save_Close = New System.Windows.Forms.Button()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.RB_DR = New System.Windows.Forms.RadioButton()
        Me.RB_CR = New System.Windows.Forms.RadioButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CB_Type = New System.Windows.Forms.ComboBox()
        Me.T_Reason = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DTP_Entry_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Amount = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BP_Load = New System.Windows.Forms.Button()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.DG_DROP = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.Panel1.SuspendLayout()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'B_Save_Close
        '
        Me.B_Save_Close.BackColor = System.Drawing.Color.Gray
        Me.B_Save_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save_Close.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Save_Close.FlatAppearance.BorderSize = 0
        Me.B_Save_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save_Close.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save_Close.ForeColor = System.Drawing.Color.White
        Me.B_Save_Close.Location = New System.Drawing.Point(977, 335)
        Me.B_Save_Close.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Save_Close.Name = "B_Save_Close"
        Me.B_Save_Close.Size = New System.Drawing.Size(207, 59)
        Me.B_Save_Close.TabIndex = 310
        Me.B_Save_Close.Text = "SAVE && CLOSE"
        Me.B_Save_Close.UseVisualStyleBackColor = False
        '
        'B_CLOSE
        '
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.B_CLOSE.FlatAppearance.BorderSize = 0
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(977, 461)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(207, 59)
        Me.B_CLOSE.TabIndex = 309
        Me.B_CLOSE.Text = "CLOSE"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'RB_DR
        '
        Me.RB_DR.BackColor = System.Drawing.Color.Gray
        Me.RB_DR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_DR.FlatAppearance.BorderSize = 0
        Me.RB_DR.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_DR.ForeColor = System.Drawing.Color.White
        Me.RB_DR.Location = New System.Drawing.Point(24, 24)
        Me.RB_DR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RB_DR.Name = "RB_DR"
        Me.RB_DR.Size = New System.Drawing.Size(132, 24)
        Me.RB_DR.TabIndex = 311
        Me.RB_DR.TabStop = True
        Me.RB_DR.Text = "DEBIT"
        Me.RB_DR.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_DR.UseVisualStyleBackColor = False
        '
        'RB_CR
        '
        Me.RB_CR.BackColor = System.Drawing.Color.Gray
        Me.RB_CR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RB_CR.FlatAppearance.BorderSize = 0
        Me.RB_CR.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_CR.ForeColor = System.Drawing.Color.White
        Me.RB_CR.Location = New System.Drawing.Point(24, 66)
        Me.RB_CR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RB_CR.Name = "RB_CR"
        Me.RB_CR.Size = New System.Drawing.Size(132, 24)
        Me.RB_CR.TabIndex = 312
        Me.RB_CR.TabStop = True
        Me.RB_CR.Text = "CREDIT"
        Me.RB_CR.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_CR.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(437, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(179, 20)
        Me.Label24.TabIndex = 1832
        Me.Label24.Text = "ADJUSTMENT TYPE"
        '
        'CB_Type
        '
        Me.CB_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Type.ForeColor = System.Drawing.Color.Black
        Me.CB_Type.FormattingEnabled = True
        Me.CB_Type.Items.AddRange(New Object() {"Client", "Account", "Bank Account"})
        Me.CB_Type.Location = New System.Drawing.Point(441, 58)
        Me.CB_Type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Type.Name = "CB_Type"
        Me.CB_Type.Size = New System.Drawing.Size(235, 28)
        Me.CB_Type.TabIndex = 1831
        '
        'T_Reason
        '
        Me.T_Reason.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Reason.ForeColor = System.Drawing.Color.Black
        Me.T_Reason.Location = New System.Drawing.Point(20, 277)
        Me.T_Reason.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Reason.Multiline = True
        Me.T_Reason.Name = "T_Reason"
        Me.T_Reason.Size = New System.Drawing.Size(656, 117)
        Me.T_Reason.TabIndex = 1834
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(17, 246)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(208, 20)
        Me.Label4.TabIndex = 1833
        Me.Label4.Text = "ADJUSTMENT REASON"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(710, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(179, 20)
        Me.Label17.TabIndex = 1835
        Me.Label17.Text = "ADJUSTMENT DATE"
        '
        'DTP_Entry_Date
        '
        Me.DTP_Entry_Date.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_Entry_Date.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_Entry_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Entry_Date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_Entry_Date.Location = New System.Drawing.Point(714, 56)
        Me.DTP_Entry_Date.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_Entry_Date.Name = "DTP_Entry_Date"
        Me.DTP_Entry_Date.Size = New System.Drawing.Size(194, 26)
        Me.DTP_Entry_Date.TabIndex = 1836
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(182, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 20)
        Me.Label3.TabIndex = 1838
        Me.Label3.Text = "AMOUNT"
        '
        'T_Amount
        '
        Me.T_Amount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Amount.ForeColor = System.Drawing.Color.Black
        Me.T_Amount.Location = New System.Drawing.Point(186, 64)
        Me.T_Amount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Size = New System.Drawing.Size(204, 26)
        Me.T_Amount.TabIndex = 1837
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BP_Load)
        Me.Panel1.Controls.Add(Me.T_Name)
        Me.Panel1.Location = New System.Drawing.Point(12, 136)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(558, 90)
        Me.Panel1.TabIndex = 1839
        Me.Panel1.Visible = False
        '
        'BP_Load
        '
        Me.BP_Load.BackColor = System.Drawing.Color.White
        Me.BP_Load.BackgroundImage = CType(resources.GetObject("BP_Load.BackgroundImage"), System.Drawing.Image)
        Me.BP_Load.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Load.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.BP_Load.FlatAppearance.BorderSize = 0
        Me.BP_Load.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Load.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Load.ForeColor = System.Drawing.Color.White
        Me.BP_Load.Location = New System.Drawing.Point(396, 15)
        Me.BP_Load.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BP_Load.Name = "BP_Load"
        Me.BP_Load.Size = New System.Drawing.Size(64, 52)
        Me.BP_Load.TabIndex = 1825
        Me.BP_Load.UseVisualStyleBackColor = False
        '
        'T_Name
        '
        Me.T_Name.BackColor = System.Drawing.Color.White
        Me.T_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Name.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Name.Location = New System.Drawing.Point(12, 32)
        Me.T_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.Size = New System.Drawing.Size(366, 28)
        Me.T_Name.TabIndex = 1824
        Me.T_Name.Text = "SELECT ACCOUNT"
        Me.T_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG_DROP
        '
        Me.DG_DROP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_DROP.Location = New System.Drawing.Point(1073, 151)
        Me.DG_DROP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG_DROP.Name = "DG_DROP"
        Me.DG_DROP.RowHeadersWidth = 51
        Me.DG_DROP.Size = New System.Drawing.Size(63, 37)
        Me.DG_DROP.TabIndex = 1840
        Me.DG_DROP.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 464)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(238, 20)
        Me.Label1.TabIndex = 1841
        Me.Label1.Text = "Debit is to Add to Account"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 500)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(292, 20)
        Me.Label2.TabIndex = 1842
        Me.Label2.Text = "Credit is to Delete From Account"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(16, 436)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 20)
        Me.Label5.TabIndex = 1843
        Me.Label5.Text = "For Clients"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(313, 436)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(179, 20)
        Me.Label6.TabIndex = 1846
        Me.Label6.Text = "For Other Accounts"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(313, 500)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(245, 20)
        Me.Label7.TabIndex = 1845
        Me.Label7.Text = "Credit is to Add to Account"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(316, 464)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(285, 20)
        Me.Label8.TabIndex = 1844
        Me.Label8.Text = "Debit is to Delete From Account"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(647, 500)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(292, 20)
        Me.Label10.TabIndex = 1897
        Me.Label10.Text = "Credit is to Delete From Account"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(649, 464)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(238, 20)
        Me.Label11.TabIndex = 1896
        Me.Label11.Text = "Debit is to Add to Account"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(647, 436)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(173, 20)
        Me.Label9.TabIndex = 1895
        Me.Label9.Text = "For Bank Accounts"
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(972, 25)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(124, 20)
        Me.L_Warehouse.TabIndex = 18692
        Me.L_Warehouse.Text = "WAREHOUSE"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(977, 54)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(199, 28)
        Me.CB_Warehouse.TabIndex = 18693
        '
        'Frm_Operations_Adjustments_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1230, 647)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DG_DROP)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Amount)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.DTP_Entry_Date)
        Me.Controls.Add(Me.T_Reason)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.CB_Type)
        Me.Controls.Add(Me.RB_CR)
        Me.Controls.Add(Me.RB_DR)
        Me.Controls.Add(Me.B_Save_Close)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Frm_Operations_Adjustments_New"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations Adjustments New"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents B_Save_Close As Button
    Friend WithEvents B_CLOSE As Button
    Friend WithEvents RB_DR As RadioButton
    Friend WithEvents RB_CR As RadioButton
    Friend WithEvents Label24 As Label
    Friend WithEvents CB_Type As ComboBox
    Friend WithEvents T_Reason As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents DTP_Entry_Date As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Amount As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BP_Load As Button
    Friend WithEvents T_Name As TextBox
    Friend WithEvents DG_DROP As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse As ComboBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Sales_Shift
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Reports_Sales_Shift))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.L_Item = New System.Windows.Forms.Label()
        Me.T_Shift_ID = New System.Windows.Forms.TextBox()
        Me.T_Operation_Day_Order_ID = New System.Windows.Forms.TextBox()
        Me.T_Operation_Day = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Employee = New System.Windows.Forms.TextBox()
        Me.DG_Details = New System.Windows.Forms.DataGridView()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.B_Print = New System.Windows.Forms.Button()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.T_Client_ID = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_O_ID = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.T_I_ID = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_Date = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Total_After_Tax_Shift = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.T_Total_Shift = New System.Windows.Forms.TextBox()
        Me.T_TAX = New System.Windows.Forms.TextBox()
        Me.T_Before_Tax = New System.Windows.Forms.TextBox()
        Me.B_Shift_Report = New System.Windows.Forms.Button()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(449, 31)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 22)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "Order #"
        '
        'L_Item
        '
        Me.L_Item.AutoSize = True
        Me.L_Item.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Item.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Item.ForeColor = System.Drawing.Color.Black
        Me.L_Item.Location = New System.Drawing.Point(19, 31)
        Me.L_Item.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Item.Name = "L_Item"
        Me.L_Item.Size = New System.Drawing.Size(119, 22)
        Me.L_Item.TabIndex = 100
        Me.L_Item.Text = "Operation Day"
        '
        'T_Shift_ID
        '
        Me.T_Shift_ID.BackColor = System.Drawing.Color.White
        Me.T_Shift_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Shift_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Shift_ID.ForeColor = System.Drawing.Color.Black
        Me.T_Shift_ID.Location = New System.Drawing.Point(783, 31)
        Me.T_Shift_ID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Shift_ID.Name = "T_Shift_ID"
        Me.T_Shift_ID.Size = New System.Drawing.Size(78, 26)
        Me.T_Shift_ID.TabIndex = 355
        Me.T_Shift_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Operation_Day_Order_ID
        '
        Me.T_Operation_Day_Order_ID.BackColor = System.Drawing.Color.White
        Me.T_Operation_Day_Order_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Operation_Day_Order_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Operation_Day_Order_ID.ForeColor = System.Drawing.Color.Black
        Me.T_Operation_Day_Order_ID.Location = New System.Drawing.Point(529, 31)
        Me.T_Operation_Day_Order_ID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Operation_Day_Order_ID.Name = "T_Operation_Day_Order_ID"
        Me.T_Operation_Day_Order_ID.Size = New System.Drawing.Size(111, 26)
        Me.T_Operation_Day_Order_ID.TabIndex = 354
        Me.T_Operation_Day_Order_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Operation_Day
        '
        Me.T_Operation_Day.BackColor = System.Drawing.Color.White
        Me.T_Operation_Day.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Operation_Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Operation_Day.ForeColor = System.Drawing.Color.Black
        Me.T_Operation_Day.Location = New System.Drawing.Point(156, 31)
        Me.T_Operation_Day.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Operation_Day.Name = "T_Operation_Day"
        Me.T_Operation_Day.Size = New System.Drawing.Size(209, 26)
        Me.T_Operation_Day.TabIndex = 353
        Me.T_Operation_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(703, 31)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 22)
        Me.Label4.TabIndex = 360
        Me.Label4.Text = "Shift #"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button5.FlatAppearance.BorderSize = 4
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(1056, 719)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 53)
        Me.Button5.TabIndex = 361
        Me.Button5.Text = "Close"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(943, 31)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 22)
        Me.Label3.TabIndex = 363
        Me.Label3.Text = "Cashier"
        '
        'T_Employee
        '
        Me.T_Employee.BackColor = System.Drawing.Color.White
        Me.T_Employee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Employee.ForeColor = System.Drawing.Color.Black
        Me.T_Employee.Location = New System.Drawing.Point(1025, 31)
        Me.T_Employee.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Employee.Name = "T_Employee"
        Me.T_Employee.Size = New System.Drawing.Size(269, 26)
        Me.T_Employee.TabIndex = 362
        Me.T_Employee.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG_Details
        '
        Me.DG_Details.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Details.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DG_Details.BackgroundColor = System.Drawing.Color.White
        Me.DG_Details.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Details.DefaultCellStyle = DataGridViewCellStyle3
        Me.DG_Details.GridColor = System.Drawing.Color.White
        Me.DG_Details.Location = New System.Drawing.Point(529, 386)
        Me.DG_Details.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_Details.Name = "DG_Details"
        Me.DG_Details.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DG_Details.RowHeadersVisible = False
        Me.DG_Details.RowHeadersWidth = 51
        Me.DG_Details.Size = New System.Drawing.Size(844, 303)
        Me.DG_Details.TabIndex = 366
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle4
        Me.DG.Location = New System.Drawing.Point(7, 76)
        Me.DG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1367, 246)
        Me.DG.TabIndex = 365
        '
        'Column1
        '
        Me.Column1.HeaderText = "DETAILS"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "DETAILS"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 71
        '
        'B_Print
        '
        Me.B_Print.BackColor = System.Drawing.Color.Gray
        Me.B_Print.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Print.FlatAppearance.BorderSize = 4
        Me.B_Print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Print.ForeColor = System.Drawing.Color.White
        Me.B_Print.Location = New System.Drawing.Point(835, 719)
        Me.B_Print.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_Print.Name = "B_Print"
        Me.B_Print.Size = New System.Drawing.Size(183, 53)
        Me.B_Print.TabIndex = 376
        Me.B_Print.Text = "Print Receipt"
        Me.B_Print.UseVisualStyleBackColor = True
        Me.B_Print.Visible = False
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(389, 21)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(52, 32)
        Me.DG_Temp.TabIndex = 377
        Me.DG_Temp.Visible = False
        '
        'T_Client_ID
        '
        Me.T_Client_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Client_ID.Location = New System.Drawing.Point(389, 47)
        Me.T_Client_ID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Client_ID.Name = "T_Client_ID"
        Me.T_Client_ID.Size = New System.Drawing.Size(51, 34)
        Me.T_Client_ID.TabIndex = 386
        Me.T_Client_ID.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.T_O_ID)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.T_Name)
        Me.Panel1.Controls.Add(Me.T_I_ID)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.T_Date)
        Me.Panel1.Location = New System.Drawing.Point(7, 380)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(501, 219)
        Me.Panel1.TabIndex = 419
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(7, 121)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 22)
        Me.Label2.TabIndex = 415
        Me.Label2.Text = "Order #"
        '
        'T_O_ID
        '
        Me.T_O_ID.BackColor = System.Drawing.Color.White
        Me.T_O_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_O_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_O_ID.ForeColor = System.Drawing.Color.Black
        Me.T_O_ID.Location = New System.Drawing.Point(113, 118)
        Me.T_O_ID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_O_ID.Name = "T_O_ID"
        Me.T_O_ID.Size = New System.Drawing.Size(257, 26)
        Me.T_O_ID.TabIndex = 416
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(7, 68)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 22)
        Me.Label8.TabIndex = 413
        Me.Label8.Text = "Invoice #"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(7, 176)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 22)
        Me.Label10.TabIndex = 399
        Me.Label10.Text = "Name"
        '
        'T_Name
        '
        Me.T_Name.BackColor = System.Drawing.Color.White
        Me.T_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Name.Location = New System.Drawing.Point(113, 174)
        Me.T_Name.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.Size = New System.Drawing.Size(367, 26)
        Me.T_Name.TabIndex = 402
        '
        'T_I_ID
        '
        Me.T_I_ID.BackColor = System.Drawing.Color.White
        Me.T_I_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_I_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_I_ID.ForeColor = System.Drawing.Color.Black
        Me.T_I_ID.Location = New System.Drawing.Point(113, 65)
        Me.T_I_ID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_I_ID.Name = "T_I_ID"
        Me.T_I_ID.Size = New System.Drawing.Size(257, 26)
        Me.T_I_ID.TabIndex = 414
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(3, 11)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 22)
        Me.Label7.TabIndex = 411
        Me.Label7.Text = "Sales Date"
        '
        'T_Date
        '
        Me.T_Date.BackColor = System.Drawing.Color.White
        Me.T_Date.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Date.ForeColor = System.Drawing.Color.Black
        Me.T_Date.Location = New System.Drawing.Point(113, 11)
        Me.T_Date.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Date.Name = "T_Date"
        Me.T_Date.Size = New System.Drawing.Size(295, 26)
        Me.T_Date.TabIndex = 412
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.T_Total_After_Tax_Shift)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.T_Total_Shift)
        Me.Panel2.Location = New System.Drawing.Point(7, 608)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(501, 114)
        Me.Panel2.TabIndex = 421
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(7, 75)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(237, 22)
        Me.Label6.TabIndex = 418
        Me.Label6.Text = "Total Shift Collection after Tax"
        Me.Label6.Visible = False
        '
        'T_Total_After_Tax_Shift
        '
        Me.T_Total_After_Tax_Shift.BackColor = System.Drawing.Color.White
        Me.T_Total_After_Tax_Shift.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_After_Tax_Shift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_After_Tax_Shift.ForeColor = System.Drawing.Color.Black
        Me.T_Total_After_Tax_Shift.HideSelection = False
        Me.T_Total_After_Tax_Shift.Location = New System.Drawing.Point(280, 73)
        Me.T_Total_After_Tax_Shift.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Total_After_Tax_Shift.Name = "T_Total_After_Tax_Shift"
        Me.T_Total_After_Tax_Shift.Size = New System.Drawing.Size(201, 26)
        Me.T_Total_After_Tax_Shift.TabIndex = 417
        Me.T_Total_After_Tax_Shift.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_Total_After_Tax_Shift.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(7, 16)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(166, 22)
        Me.Label12.TabIndex = 416
        Me.Label12.Text = "Total Shift Collection"
        '
        'T_Total_Shift
        '
        Me.T_Total_Shift.BackColor = System.Drawing.Color.White
        Me.T_Total_Shift.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Shift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_Shift.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Shift.HideSelection = False
        Me.T_Total_Shift.Location = New System.Drawing.Point(280, 14)
        Me.T_Total_Shift.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Total_Shift.Name = "T_Total_Shift"
        Me.T_Total_Shift.Size = New System.Drawing.Size(201, 26)
        Me.T_Total_Shift.TabIndex = 415
        Me.T_Total_Shift.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_TAX
        '
        Me.T_TAX.Location = New System.Drawing.Point(469, 2)
        Me.T_TAX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_TAX.Name = "T_TAX"
        Me.T_TAX.Size = New System.Drawing.Size(32, 22)
        Me.T_TAX.TabIndex = 425
        Me.T_TAX.Visible = False
        '
        'T_Before_Tax
        '
        Me.T_Before_Tax.Location = New System.Drawing.Point(408, 15)
        Me.T_Before_Tax.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Before_Tax.Name = "T_Before_Tax"
        Me.T_Before_Tax.Size = New System.Drawing.Size(32, 22)
        Me.T_Before_Tax.TabIndex = 423
        Me.T_Before_Tax.Visible = False
        '
        'B_Shift_Report
        '
        Me.B_Shift_Report.BackColor = System.Drawing.Color.Gray
        Me.B_Shift_Report.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Shift_Report.FlatAppearance.BorderSize = 4
        Me.B_Shift_Report.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Shift_Report.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Shift_Report.ForeColor = System.Drawing.Color.White
        Me.B_Shift_Report.Location = New System.Drawing.Point(563, 719)
        Me.B_Shift_Report.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_Shift_Report.Name = "B_Shift_Report"
        Me.B_Shift_Report.Size = New System.Drawing.Size(233, 53)
        Me.B_Shift_Report.TabIndex = 445
        Me.B_Shift_Report.Text = "Print Shift Report"
        Me.B_Shift_Report.UseVisualStyleBackColor = True
        '
        'Frm_Reports_Sales_Shift
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1800, 901)
        Me.Controls.Add(Me.B_Shift_Report)
        Me.Controls.Add(Me.T_TAX)
        Me.Controls.Add(Me.T_Before_Tax)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.T_Client_ID)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.B_Print)
        Me.Controls.Add(Me.DG_Details)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Employee)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Shift_ID)
        Me.Controls.Add(Me.T_Operation_Day_Order_ID)
        Me.Controls.Add(Me.T_Operation_Day)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.L_Item)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Frm_Reports_Sales_Shift"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report -> Sales -> Shift"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents L_Item As Label
    Friend WithEvents T_Shift_ID As TextBox
    Friend WithEvents T_Operation_Day_Order_ID As TextBox
    Friend WithEvents T_Operation_Day As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Employee As TextBox
    Friend WithEvents DG_Details As DataGridView
    Friend WithEvents DG As DataGridView
    Friend WithEvents B_Print As Button
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents T_Client_ID As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents T_Name As TextBox
    Friend WithEvents T_I_ID As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents T_Date As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents T_TAX As TextBox
    Friend WithEvents T_Before_Tax As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents T_Total_Shift As TextBox
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Label2 As Label
    Friend WithEvents T_O_ID As TextBox
    Friend WithEvents B_Shift_Report As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents T_Total_After_Tax_Shift As TextBox
End Class

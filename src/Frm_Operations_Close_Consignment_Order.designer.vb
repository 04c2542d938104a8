<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Close_Consignment_Order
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Close_Consignment_Order))
        Me.P_Manager = New System.Windows.Forms.Panel()
        Me.T_Access_Card = New System.Windows.Forms.TextBox()
        Me.L_Access_Card = New System.Windows.Forms.Label()
        Me.CB_Manager_Clearance = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.B_Calculate_Discount = New System.Windows.Forms.Button()
        Me.B_Save_Order = New System.Windows.Forms.Button()
        Me.T_Shift_ID = New System.Windows.Forms.TextBox()
        Me.T_I_ID = New System.Windows.Forms.TextBox()
        Me.CB_Send_Email = New System.Windows.Forms.CheckBox()
        Me.CB_Send_SMS = New System.Windows.Forms.CheckBox()
        Me.L_Before_Discount = New System.Windows.Forms.Label()
        Me.CB_Print_Invoice = New System.Windows.Forms.CheckBox()
        Me.T_Total_USD = New System.Windows.Forms.TextBox()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.L_Remarks = New System.Windows.Forms.Label()
        Me.T_V = New System.Windows.Forms.TextBox()
        Me.T_VAT = New System.Windows.Forms.TextBox()
        Me.T_Price = New System.Windows.Forms.TextBox()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.T_Entry_Date = New System.Windows.Forms.TextBox()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.T_Operation_Day_Order_ID = New System.Windows.Forms.TextBox()
        Me.T_Operation_Day = New System.Windows.Forms.TextBox()
        Me.T_Order_ID = New System.Windows.Forms.TextBox()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Discount = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_S_Total = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_O_ID = New System.Windows.Forms.TextBox()
        Me.DG2 = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.P_Manager.SuspendLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P_Manager
        '
        Me.P_Manager.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_Manager.Controls.Add(Me.T_Access_Card)
        Me.P_Manager.Controls.Add(Me.L_Access_Card)
        Me.P_Manager.Controls.Add(Me.CB_Manager_Clearance)
        Me.P_Manager.Controls.Add(Me.Label20)
        Me.P_Manager.Location = New System.Drawing.Point(745, 57)
        Me.P_Manager.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Manager.Name = "P_Manager"
        Me.P_Manager.Size = New System.Drawing.Size(345, 153)
        Me.P_Manager.TabIndex = 2008
        '
        'T_Access_Card
        '
        Me.T_Access_Card.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.T_Access_Card.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.T_Access_Card.Location = New System.Drawing.Point(52, 94)
        Me.T_Access_Card.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Access_Card.Name = "T_Access_Card"
        Me.T_Access_Card.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_Access_Card.Size = New System.Drawing.Size(248, 37)
        Me.T_Access_Card.TabIndex = 1939
        Me.T_Access_Card.Visible = False
        '
        'L_Access_Card
        '
        Me.L_Access_Card.AutoSize = True
        Me.L_Access_Card.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.L_Access_Card.ForeColor = System.Drawing.Color.Gray
        Me.L_Access_Card.Location = New System.Drawing.Point(76, 59)
        Me.L_Access_Card.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Access_Card.Name = "L_Access_Card"
        Me.L_Access_Card.Size = New System.Drawing.Size(180, 31)
        Me.L_Access_Card.TabIndex = 1940
        Me.L_Access_Card.Text = "Access Card"
        Me.L_Access_Card.Visible = False
        '
        'CB_Manager_Clearance
        '
        Me.CB_Manager_Clearance.AutoSize = True
        Me.CB_Manager_Clearance.BackColor = System.Drawing.Color.Gray
        Me.CB_Manager_Clearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.CB_Manager_Clearance.ForeColor = System.Drawing.Color.White
        Me.CB_Manager_Clearance.Location = New System.Drawing.Point(20, 7)
        Me.CB_Manager_Clearance.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Manager_Clearance.Name = "CB_Manager_Clearance"
        Me.CB_Manager_Clearance.Size = New System.Drawing.Size(290, 35)
        Me.CB_Manager_Clearance.TabIndex = 1894
        Me.CB_Manager_Clearance.Text = "Manager Clearance"
        Me.CB_Manager_Clearance.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(484, -52)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(105, 29)
        Me.Label20.TabIndex = 345
        Me.Label20.Text = "Account"
        Me.Label20.Visible = False
        '
        'B_Calculate_Discount
        '
        Me.B_Calculate_Discount.BackColor = System.Drawing.Color.Gray
        Me.B_Calculate_Discount.Enabled = False
        Me.B_Calculate_Discount.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Calculate_Discount.FlatAppearance.BorderSize = 4
        Me.B_Calculate_Discount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Calculate_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Calculate_Discount.ForeColor = System.Drawing.Color.White
        Me.B_Calculate_Discount.Location = New System.Drawing.Point(500, 242)
        Me.B_Calculate_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Calculate_Discount.Name = "B_Calculate_Discount"
        Me.B_Calculate_Discount.Size = New System.Drawing.Size(179, 64)
        Me.B_Calculate_Discount.TabIndex = 2007
        Me.B_Calculate_Discount.Text = "Calculate Discount"
        Me.B_Calculate_Discount.UseVisualStyleBackColor = False
        '
        'B_Save_Order
        '
        Me.B_Save_Order.BackColor = System.Drawing.Color.Gray
        Me.B_Save_Order.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Save_Order.FlatAppearance.BorderSize = 4
        Me.B_Save_Order.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save_Order.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save_Order.ForeColor = System.Drawing.Color.White
        Me.B_Save_Order.Location = New System.Drawing.Point(1185, 268)
        Me.B_Save_Order.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save_Order.Name = "B_Save_Order"
        Me.B_Save_Order.Size = New System.Drawing.Size(160, 62)
        Me.B_Save_Order.TabIndex = 2006
        Me.B_Save_Order.Text = "Save Order"
        Me.B_Save_Order.UseVisualStyleBackColor = False
        '
        'T_Shift_ID
        '
        Me.T_Shift_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Shift_ID.ForeColor = System.Drawing.Color.Firebrick
        Me.T_Shift_ID.Location = New System.Drawing.Point(201, 170)
        Me.T_Shift_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Shift_ID.Name = "T_Shift_ID"
        Me.T_Shift_ID.Size = New System.Drawing.Size(12, 46)
        Me.T_Shift_ID.TabIndex = 2004
        Me.T_Shift_ID.Visible = False
        '
        'T_I_ID
        '
        Me.T_I_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_I_ID.ForeColor = System.Drawing.Color.Firebrick
        Me.T_I_ID.Location = New System.Drawing.Point(248, 170)
        Me.T_I_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_I_ID.Name = "T_I_ID"
        Me.T_I_ID.Size = New System.Drawing.Size(12, 46)
        Me.T_I_ID.TabIndex = 2002
        Me.T_I_ID.Visible = False
        '
        'CB_Send_Email
        '
        Me.CB_Send_Email.AutoSize = True
        Me.CB_Send_Email.BackColor = System.Drawing.Color.Gray
        Me.CB_Send_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Send_Email.ForeColor = System.Drawing.Color.White
        Me.CB_Send_Email.Location = New System.Drawing.Point(1157, 98)
        Me.CB_Send_Email.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Send_Email.Name = "CB_Send_Email"
        Me.CB_Send_Email.Size = New System.Drawing.Size(144, 29)
        Me.CB_Send_Email.TabIndex = 2010
        Me.CB_Send_Email.Text = "Send Email"
        Me.CB_Send_Email.UseVisualStyleBackColor = True
        '
        'CB_Send_SMS
        '
        Me.CB_Send_SMS.AutoSize = True
        Me.CB_Send_SMS.BackColor = System.Drawing.Color.Gray
        Me.CB_Send_SMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Send_SMS.ForeColor = System.Drawing.Color.White
        Me.CB_Send_SMS.Location = New System.Drawing.Point(1157, 59)
        Me.CB_Send_SMS.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Send_SMS.Name = "CB_Send_SMS"
        Me.CB_Send_SMS.Size = New System.Drawing.Size(139, 29)
        Me.CB_Send_SMS.TabIndex = 2009
        Me.CB_Send_SMS.Text = "Send SMS"
        Me.CB_Send_SMS.UseVisualStyleBackColor = True
        '
        'L_Before_Discount
        '
        Me.L_Before_Discount.AutoSize = True
        Me.L_Before_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Before_Discount.ForeColor = System.Drawing.Color.Green
        Me.L_Before_Discount.Location = New System.Drawing.Point(345, 60)
        Me.L_Before_Discount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Before_Discount.Name = "L_Before_Discount"
        Me.L_Before_Discount.Size = New System.Drawing.Size(93, 25)
        Me.L_Before_Discount.TabIndex = 2014
        Me.L_Before_Discount.Text = "B4 Disc:"
        '
        'CB_Print_Invoice
        '
        Me.CB_Print_Invoice.AutoSize = True
        Me.CB_Print_Invoice.BackColor = System.Drawing.Color.Gray
        Me.CB_Print_Invoice.Checked = True
        Me.CB_Print_Invoice.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Print_Invoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Print_Invoice.ForeColor = System.Drawing.Color.White
        Me.CB_Print_Invoice.Location = New System.Drawing.Point(1157, 138)
        Me.CB_Print_Invoice.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CB_Print_Invoice.Name = "CB_Print_Invoice"
        Me.CB_Print_Invoice.Size = New System.Drawing.Size(272, 29)
        Me.CB_Print_Invoice.TabIndex = 2012
        Me.CB_Print_Invoice.Text = "Print Consignment Order"
        Me.CB_Print_Invoice.UseVisualStyleBackColor = True
        '
        'T_Total_USD
        '
        Me.T_Total_USD.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total_USD.ForeColor = System.Drawing.Color.Firebrick
        Me.T_Total_USD.Location = New System.Drawing.Point(95, 117)
        Me.T_Total_USD.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total_USD.Name = "T_Total_USD"
        Me.T_Total_USD.Size = New System.Drawing.Size(23, 46)
        Me.T_Total_USD.TabIndex = 2001
        Me.T_Total_USD.Visible = False
        '
        'T_Remarks
        '
        Me.T_Remarks.BackColor = System.Drawing.Color.White
        Me.T_Remarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Remarks.ForeColor = System.Drawing.Color.Black
        Me.T_Remarks.Location = New System.Drawing.Point(707, 242)
        Me.T_Remarks.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Remarks.Multiline = True
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Size = New System.Drawing.Size(433, 102)
        Me.T_Remarks.TabIndex = 2000
        Me.T_Remarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_Remarks.Visible = False
        '
        'L_Remarks
        '
        Me.L_Remarks.AutoSize = True
        Me.L_Remarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Remarks.ForeColor = System.Drawing.Color.Black
        Me.L_Remarks.Location = New System.Drawing.Point(703, 219)
        Me.L_Remarks.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Remarks.Name = "L_Remarks"
        Me.L_Remarks.Size = New System.Drawing.Size(76, 20)
        Me.L_Remarks.TabIndex = 1999
        Me.L_Remarks.Text = "Remarks"
        Me.L_Remarks.Visible = False
        '
        'T_V
        '
        Me.T_V.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_V.ForeColor = System.Drawing.Color.Firebrick
        Me.T_V.Location = New System.Drawing.Point(125, 177)
        Me.T_V.Margin = New System.Windows.Forms.Padding(4)
        Me.T_V.Name = "T_V"
        Me.T_V.Size = New System.Drawing.Size(12, 46)
        Me.T_V.TabIndex = 1998
        Me.T_V.Visible = False
        '
        'T_VAT
        '
        Me.T_VAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_VAT.ForeColor = System.Drawing.Color.Firebrick
        Me.T_VAT.Location = New System.Drawing.Point(169, 138)
        Me.T_VAT.Margin = New System.Windows.Forms.Padding(4)
        Me.T_VAT.Name = "T_VAT"
        Me.T_VAT.Size = New System.Drawing.Size(23, 46)
        Me.T_VAT.TabIndex = 1997
        Me.T_VAT.Visible = False
        '
        'T_Price
        '
        Me.T_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Price.ForeColor = System.Drawing.Color.Firebrick
        Me.T_Price.Location = New System.Drawing.Point(89, 116)
        Me.T_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Price.Name = "T_Price"
        Me.T_Price.Size = New System.Drawing.Size(24, 46)
        Me.T_Price.TabIndex = 1993
        Me.T_Price.Visible = False
        '
        'T_Description
        '
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.ForeColor = System.Drawing.Color.Firebrick
        Me.T_Description.Location = New System.Drawing.Point(71, 118)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(24, 46)
        Me.T_Description.TabIndex = 1992
        Me.T_Description.Visible = False
        '
        'T_Entry_Date
        '
        Me.T_Entry_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Entry_Date.ForeColor = System.Drawing.Color.Firebrick
        Me.T_Entry_Date.Location = New System.Drawing.Point(133, 138)
        Me.T_Entry_Date.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Entry_Date.Name = "T_Entry_Date"
        Me.T_Entry_Date.Size = New System.Drawing.Size(24, 46)
        Me.T_Entry_Date.TabIndex = 1991
        Me.T_Entry_Date.Visible = False
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(157, 129)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(36, 52)
        Me.DG_Temp.TabIndex = 1994
        Me.DG_Temp.Visible = False
        '
        'T_Operation_Day_Order_ID
        '
        Me.T_Operation_Day_Order_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Operation_Day_Order_ID.ForeColor = System.Drawing.Color.Firebrick
        Me.T_Operation_Day_Order_ID.Location = New System.Drawing.Point(203, 170)
        Me.T_Operation_Day_Order_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Operation_Day_Order_ID.Name = "T_Operation_Day_Order_ID"
        Me.T_Operation_Day_Order_ID.Size = New System.Drawing.Size(12, 46)
        Me.T_Operation_Day_Order_ID.TabIndex = 1996
        Me.T_Operation_Day_Order_ID.Visible = False
        '
        'T_Operation_Day
        '
        Me.T_Operation_Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Operation_Day.ForeColor = System.Drawing.Color.Firebrick
        Me.T_Operation_Day.Location = New System.Drawing.Point(164, 170)
        Me.T_Operation_Day.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Operation_Day.Name = "T_Operation_Day"
        Me.T_Operation_Day.Size = New System.Drawing.Size(12, 46)
        Me.T_Operation_Day.TabIndex = 1995
        Me.T_Operation_Day.Visible = False
        '
        'T_Order_ID
        '
        Me.T_Order_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Order_ID.ForeColor = System.Drawing.Color.Firebrick
        Me.T_Order_ID.Location = New System.Drawing.Point(56, 107)
        Me.T_Order_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Order_ID.Name = "T_Order_ID"
        Me.T_Order_ID.Size = New System.Drawing.Size(24, 46)
        Me.T_Order_ID.TabIndex = 1990
        Me.T_Order_ID.Visible = False
        '
        'T_Total
        '
        Me.T_Total.BackColor = System.Drawing.Color.White
        Me.T_Total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total.Enabled = False
        Me.T_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Total.ForeColor = System.Drawing.Color.Black
        Me.T_Total.Location = New System.Drawing.Point(500, 191)
        Me.T_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(178, 26)
        Me.T_Total.TabIndex = 1989
        Me.T_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Column1
        '
        Me.Column1.HeaderText = "SELECT"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 97
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(347, 193)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 20)
        Me.Label4.TabIndex = 1988
        Me.Label4.Text = "TOTAL   "
        '
        'T_Discount
        '
        Me.T_Discount.BackColor = System.Drawing.Color.White
        Me.T_Discount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Discount.Enabled = False
        Me.T_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Discount.ForeColor = System.Drawing.Color.Black
        Me.T_Discount.Location = New System.Drawing.Point(500, 146)
        Me.T_Discount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Discount.Name = "T_Discount"
        Me.T_Discount.Size = New System.Drawing.Size(178, 26)
        Me.T_Discount.TabIndex = 1987
        Me.T_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(347, 149)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 20)
        Me.Label2.TabIndex = 1986
        Me.Label2.Text = "DISCOUNT"
        '
        'T_S_Total
        '
        Me.T_S_Total.BackColor = System.Drawing.Color.White
        Me.T_S_Total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_S_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_S_Total.ForeColor = System.Drawing.Color.Black
        Me.T_S_Total.Location = New System.Drawing.Point(500, 105)
        Me.T_S_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.T_S_Total.Name = "T_S_Total"
        Me.T_S_Total.Size = New System.Drawing.Size(178, 26)
        Me.T_S_Total.TabIndex = 1985
        Me.T_S_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(347, 107)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 20)
        Me.Label3.TabIndex = 1984
        Me.Label3.Text = "SUBTOTAL   "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(33, 68)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 36)
        Me.Label1.TabIndex = 1983
        Me.Label1.Text = "Order#"
        '
        'T_O_ID
        '
        Me.T_O_ID.BackColor = System.Drawing.Color.White
        Me.T_O_ID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_O_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_O_ID.ForeColor = System.Drawing.Color.Red
        Me.T_O_ID.Location = New System.Drawing.Point(167, 68)
        Me.T_O_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_O_ID.Name = "T_O_ID"
        Me.T_O_ID.Size = New System.Drawing.Size(145, 39)
        Me.T_O_ID.TabIndex = 1982
        Me.T_O_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG2
        '
        Me.DG2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DG2.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DG2.ColumnHeadersHeight = 30
        Me.DG2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG2.Location = New System.Drawing.Point(40, 352)
        Me.DG2.Margin = New System.Windows.Forms.Padding(4)
        Me.DG2.Name = "DG2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG2.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG2.RowHeadersVisible = False
        Me.DG2.RowHeadersWidth = 51
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG2.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DG2.RowTemplate.Height = 40
        Me.DG2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG2.Size = New System.Drawing.Size(1100, 544)
        Me.DG2.TabIndex = 1981
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(559, 11)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(304, 29)
        Me.Label5.TabIndex = 2025
        Me.Label5.Text = "CONSIGNMENT ORDER"
        '
        'Frm_Operations_Close_Consignment_Order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1552, 912)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.P_Manager)
        Me.Controls.Add(Me.B_Calculate_Discount)
        Me.Controls.Add(Me.B_Save_Order)
        Me.Controls.Add(Me.T_Shift_ID)
        Me.Controls.Add(Me.T_I_ID)
        Me.Controls.Add(Me.CB_Send_Email)
        Me.Controls.Add(Me.CB_Send_SMS)
        Me.Controls.Add(Me.L_Before_Discount)
        Me.Controls.Add(Me.CB_Print_Invoice)
        Me.Controls.Add(Me.T_Total_USD)
        Me.Controls.Add(Me.T_Remarks)
        Me.Controls.Add(Me.L_Remarks)
        Me.Controls.Add(Me.T_V)
        Me.Controls.Add(Me.T_VAT)
        Me.Controls.Add(Me.T_Price)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.T_Entry_Date)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.T_Operation_Day_Order_ID)
        Me.Controls.Add(Me.T_Operation_Day)
        Me.Controls.Add(Me.T_Order_ID)
        Me.Controls.Add(Me.T_Total)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Discount)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_S_Total)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_O_ID)
        Me.Controls.Add(Me.DG2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "Frm_Operations_Close_Consignment_Order"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations Close Consignment Order"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.P_Manager.ResumeLayout(False)
        Me.P_Manager.PerformLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents P_Manager As System.Windows.Forms.Panel
    Friend WithEvents T_Access_Card As System.Windows.Forms.TextBox
    Friend WithEvents L_Access_Card As System.Windows.Forms.Label
    Friend WithEvents CB_Manager_Clearance As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents B_Calculate_Discount As System.Windows.Forms.Button
    Friend WithEvents B_Save_Order As System.Windows.Forms.Button
    Friend WithEvents T_Shift_ID As System.Windows.Forms.TextBox
    Friend WithEvents T_I_ID As System.Windows.Forms.TextBox
    Friend WithEvents CB_Send_Email As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Send_SMS As System.Windows.Forms.CheckBox
    Friend WithEvents L_Before_Discount As System.Windows.Forms.Label
    Friend WithEvents CB_Print_Invoice As System.Windows.Forms.CheckBox
    Friend WithEvents T_Total_USD As System.Windows.Forms.TextBox
    Friend WithEvents T_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents L_Remarks As System.Windows.Forms.Label
    Friend WithEvents T_V As System.Windows.Forms.TextBox
    Friend WithEvents T_VAT As System.Windows.Forms.TextBox
    Friend WithEvents T_Price As System.Windows.Forms.TextBox
    Friend WithEvents T_Description As System.Windows.Forms.TextBox
    Friend WithEvents T_Entry_Date As System.Windows.Forms.TextBox
    Friend WithEvents DG_Temp As System.Windows.Forms.DataGridView
    Friend WithEvents T_Operation_Day_Order_ID As System.Windows.Forms.TextBox
    Friend WithEvents T_Operation_Day As System.Windows.Forms.TextBox
    Friend WithEvents T_Order_ID As System.Windows.Forms.TextBox
    Friend WithEvents T_Total As System.Windows.Forms.TextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_Discount As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_S_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_O_ID As System.Windows.Forms.TextBox
    Friend WithEvents DG2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operation_Close_Order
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
        Me.T_O_ID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_I_ID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Entry_Date = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Operation_Day = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Operation_Day_Order_ID = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Shift_ID = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_S_Total = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_Discount = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CB_Payment_Method = New System.Windows.Forms.ComboBox()
        Me.L_Paid_USD = New System.Windows.Forms.Label()
        Me.T_Paid_USD = New System.Windows.Forms.TextBox()
        Me.L_Paid_LBP = New System.Windows.Forms.Label()
        Me.T_Paid_LBP = New System.Windows.Forms.TextBox()
        Me.L_Remarks = New System.Windows.Forms.Label()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.L_Before_Discount = New System.Windows.Forms.Label()
        Me.CB_Print_Invoice = New System.Windows.Forms.CheckBox()
        Me.CB_Send_SMS = New System.Windows.Forms.CheckBox()
        Me.CB_Send_Email = New System.Windows.Forms.CheckBox()
        Me.CB_Gift = New System.Windows.Forms.CheckBox()
        Me.P_Manager = New System.Windows.Forms.Panel()
        Me.P_Manager.SuspendLayout()
        Me.CB_Manager_Clearance = New System.Windows.Forms.CheckBox()
        Me.L_Access_Card = New System.Windows.Forms.Label()
        Me.T_Access_Card = New System.Windows.Forms.TextBox()
        Me.DG2 = New System.Windows.Forms.DataGridView()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B_Calculate_Discount = New System.Windows.Forms.Button()
        Me.B_Save_And_Close = New System.Windows.Forms.Button()
        Me.B_Credit_Invoice = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 22)
        Me.Label1.Text = "Order #"
        Me.Label1.AutoSize = False
        '
        'T_O_ID
        '
        Me.T_O_ID.Location = New System.Drawing.Point(142, 12)
        Me.T_O_ID.Name = "T_O_ID"
        Me.T_O_ID.Size = New System.Drawing.Size(260, 24)
        Me.T_O_ID.Text = ""
        Me.T_O_ID.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(422, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 22)
        Me.Label2.Text = "Invoice #"
        Me.Label2.AutoSize = False
        '
        'T_I_ID
        '
        Me.T_I_ID.Location = New System.Drawing.Point(552, 12)
        Me.T_I_ID.Name = "T_I_ID"
        Me.T_I_ID.Size = New System.Drawing.Size(260, 24)
        Me.T_I_ID.Text = ""
        Me.T_I_ID.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 22)
        Me.Label3.Text = "Entry Date"
        Me.Label3.AutoSize = False
        '
        'T_Entry_Date
        '
        Me.T_Entry_Date.Location = New System.Drawing.Point(142, 42)
        Me.T_Entry_Date.Name = "T_Entry_Date"
        Me.T_Entry_Date.Size = New System.Drawing.Size(260, 24)
        Me.T_Entry_Date.Text = ""
        Me.T_Entry_Date.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(422, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 22)
        Me.Label4.Text = "Operation Day"
        Me.Label4.AutoSize = False
        '
        'T_Operation_Day
        '
        Me.T_Operation_Day.Location = New System.Drawing.Point(552, 42)
        Me.T_Operation_Day.Name = "T_Operation_Day"
        Me.T_Operation_Day.Size = New System.Drawing.Size(260, 24)
        Me.T_Operation_Day.Text = ""
        Me.T_Operation_Day.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 22)
        Me.Label5.Text = "Day Order ID"
        Me.Label5.AutoSize = False
        '
        'T_Operation_Day_Order_ID
        '
        Me.T_Operation_Day_Order_ID.Location = New System.Drawing.Point(142, 72)
        Me.T_Operation_Day_Order_ID.Name = "T_Operation_Day_Order_ID"
        Me.T_Operation_Day_Order_ID.Size = New System.Drawing.Size(260, 24)
        Me.T_Operation_Day_Order_ID.Text = ""
        Me.T_Operation_Day_Order_ID.ReadOnly = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(422, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 22)
        Me.Label6.Text = "Shift ID"
        Me.Label6.AutoSize = False
        '
        'T_Shift_ID
        '
        Me.T_Shift_ID.Location = New System.Drawing.Point(552, 72)
        Me.T_Shift_ID.Name = "T_Shift_ID"
        Me.T_Shift_ID.Size = New System.Drawing.Size(260, 24)
        Me.T_Shift_ID.Text = ""
        Me.T_Shift_ID.ReadOnly = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 22)
        Me.Label7.Text = "Subtotal"
        Me.Label7.AutoSize = False
        '
        'T_S_Total
        '
        Me.T_S_Total.Location = New System.Drawing.Point(142, 102)
        Me.T_S_Total.Name = "T_S_Total"
        Me.T_S_Total.Size = New System.Drawing.Size(260, 24)
        Me.T_S_Total.Text = ""
        Me.T_S_Total.ReadOnly = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(422, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 22)
        Me.Label8.Text = "Discount %"
        Me.Label8.AutoSize = False
        '
        'T_Discount
        '
        Me.T_Discount.Location = New System.Drawing.Point(552, 102)
        Me.T_Discount.Name = "T_Discount"
        Me.T_Discount.Size = New System.Drawing.Size(260, 24)
        Me.T_Discount.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 22)
        Me.Label9.Text = "Total"
        Me.Label9.AutoSize = False
        '
        'T_Total
        '
        Me.T_Total.Location = New System.Drawing.Point(142, 132)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(260, 24)
        Me.T_Total.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(422, 135)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 22)
        Me.Label10.Text = "Payment Method"
        Me.Label10.AutoSize = False
        '
        'CB_Payment_Method
        '
        Me.CB_Payment_Method.Location = New System.Drawing.Point(552, 132)
        Me.CB_Payment_Method.Name = "CB_Payment_Method"
        Me.CB_Payment_Method.Size = New System.Drawing.Size(260, 24)
        Me.CB_Payment_Method.Text = ""
        '
        'L_Paid_USD
        '
        Me.L_Paid_USD.Location = New System.Drawing.Point(12, 165)
        Me.L_Paid_USD.Name = "L_Paid_USD"
        Me.L_Paid_USD.Size = New System.Drawing.Size(125, 22)
        Me.L_Paid_USD.Text = "Paid USD"
        Me.L_Paid_USD.AutoSize = False
        '
        'T_Paid_USD
        '
        Me.T_Paid_USD.Location = New System.Drawing.Point(142, 162)
        Me.T_Paid_USD.Name = "T_Paid_USD"
        Me.T_Paid_USD.Size = New System.Drawing.Size(260, 24)
        Me.T_Paid_USD.Text = ""
        '
        'L_Paid_LBP
        '
        Me.L_Paid_LBP.Location = New System.Drawing.Point(422, 165)
        Me.L_Paid_LBP.Name = "L_Paid_LBP"
        Me.L_Paid_LBP.Size = New System.Drawing.Size(125, 22)
        Me.L_Paid_LBP.Text = "Paid LBP"
        Me.L_Paid_LBP.AutoSize = False
        '
        'T_Paid_LBP
        '
        Me.T_Paid_LBP.Location = New System.Drawing.Point(552, 162)
        Me.T_Paid_LBP.Name = "T_Paid_LBP"
        Me.T_Paid_LBP.Size = New System.Drawing.Size(260, 24)
        Me.T_Paid_LBP.Text = ""
        '
        'L_Remarks
        '
        Me.L_Remarks.Location = New System.Drawing.Point(12, 195)
        Me.L_Remarks.Name = "L_Remarks"
        Me.L_Remarks.Size = New System.Drawing.Size(125, 22)
        Me.L_Remarks.Text = "Remarks"
        Me.L_Remarks.AutoSize = False
        '
        'T_Remarks
        '
        Me.T_Remarks.Location = New System.Drawing.Point(142, 192)
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Size = New System.Drawing.Size(260, 24)
        Me.T_Remarks.Text = ""
        '
        'L_Before_Discount
        '
        Me.L_Before_Discount.Location = New System.Drawing.Point(552, 192)
        Me.L_Before_Discount.Name = "L_Before_Discount"
        Me.L_Before_Discount.Size = New System.Drawing.Size(260, 24)
        Me.L_Before_Discount.Text = "B4 Disc: 0"
        Me.L_Before_Discount.AutoSize = False
        '
        'CB_Print_Invoice
        '
        Me.CB_Print_Invoice.Location = New System.Drawing.Point(142, 222)
        Me.CB_Print_Invoice.Name = "CB_Print_Invoice"
        Me.CB_Print_Invoice.Size = New System.Drawing.Size(260, 24)
        Me.CB_Print_Invoice.Text = "Print Invoice"
        Me.CB_Print_Invoice.UseVisualStyleBackColor = True
        '
        'CB_Send_SMS
        '
        Me.CB_Send_SMS.Location = New System.Drawing.Point(552, 222)
        Me.CB_Send_SMS.Name = "CB_Send_SMS"
        Me.CB_Send_SMS.Size = New System.Drawing.Size(260, 24)
        Me.CB_Send_SMS.Text = "Send SMS"
        Me.CB_Send_SMS.UseVisualStyleBackColor = True
        '
        'CB_Send_Email
        '
        Me.CB_Send_Email.Location = New System.Drawing.Point(142, 252)
        Me.CB_Send_Email.Name = "CB_Send_Email"
        Me.CB_Send_Email.Size = New System.Drawing.Size(260, 24)
        Me.CB_Send_Email.Text = "Send Email"
        Me.CB_Send_Email.UseVisualStyleBackColor = True
        '
        'CB_Gift
        '
        Me.CB_Gift.Location = New System.Drawing.Point(552, 252)
        Me.CB_Gift.Name = "CB_Gift"
        Me.CB_Gift.Size = New System.Drawing.Size(260, 24)
        Me.CB_Gift.Text = "Gift Invoice"
        Me.CB_Gift.UseVisualStyleBackColor = True
        '
        'P_Manager
        '
        Me.P_Manager.Location = New System.Drawing.Point(12, 292)
        Me.P_Manager.Name = "P_Manager"
        Me.P_Manager.Size = New System.Drawing.Size(796, 72)
        Me.P_Manager.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'CB_Manager_Clearance
        '
        Me.CB_Manager_Clearance.Location = New System.Drawing.Point(6, 6)
        Me.CB_Manager_Clearance.Name = "CB_Manager_Clearance"
        Me.CB_Manager_Clearance.Size = New System.Drawing.Size(378, 24)
        Me.CB_Manager_Clearance.Text = "Manager Clearance"
        Me.CB_Manager_Clearance.UseVisualStyleBackColor = True
        '
        'L_Access_Card
        '
        Me.L_Access_Card.Location = New System.Drawing.Point(404, 6)
        Me.L_Access_Card.Name = "L_Access_Card"
        Me.L_Access_Card.Size = New System.Drawing.Size(378, 24)
        Me.L_Access_Card.Text = "Access Card"
        Me.L_Access_Card.AutoSize = False
        Me.L_Access_Card.Visible = False
        '
        'T_Access_Card
        '
        Me.T_Access_Card.Location = New System.Drawing.Point(6, 36)
        Me.T_Access_Card.Name = "T_Access_Card"
        Me.T_Access_Card.Size = New System.Drawing.Size(378, 24)
        Me.T_Access_Card.Text = ""
        Me.T_Access_Card.Visible = False
        Me.T_Access_Card.UseSystemPasswordChar = True
        '
        'DG2
        '
        Me.DG2.Location = New System.Drawing.Point(12, 374)
        Me.DG2.Name = "DG2"
        Me.DG2.Size = New System.Drawing.Size(796, 200)
        Me.DG2.AllowUserToAddRows = False
        Me.DG2.AllowUserToDeleteRows = False
        Me.DG2.ReadOnly = True
        Me.DG2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG2.MultiSelect = False
        Me.DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'DG_Temp
        '
        Me.DG_Temp.Location = New System.Drawing.Point(12, 584)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.Size = New System.Drawing.Size(796, 40)
        Me.DG_Temp.AllowUserToAddRows = False
        Me.DG_Temp.AllowUserToDeleteRows = False
        Me.DG_Temp.ReadOnly = True
        Me.DG_Temp.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Temp.MultiSelect = False
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Visible = False
        '
        'B_Calculate_Discount
        '
        Me.B_Calculate_Discount.Location = New System.Drawing.Point(12, 584)
        Me.B_Calculate_Discount.Name = "B_Calculate_Discount"
        Me.B_Calculate_Discount.Size = New System.Drawing.Size(182, 32)
        Me.B_Calculate_Discount.Text = "Calculate Discount"
        Me.B_Calculate_Discount.UseVisualStyleBackColor = True
        '
        'B_Save_And_Close
        '
        Me.B_Save_And_Close.Location = New System.Drawing.Point(202, 584)
        Me.B_Save_And_Close.Name = "B_Save_And_Close"
        Me.B_Save_And_Close.Size = New System.Drawing.Size(137, 32)
        Me.B_Save_And_Close.Text = "Save && Close"
        Me.B_Save_And_Close.UseVisualStyleBackColor = True
        '
        'B_Credit_Invoice
        '
        Me.B_Credit_Invoice.Location = New System.Drawing.Point(347, 584)
        Me.B_Credit_Invoice.Name = "B_Credit_Invoice"
        Me.B_Credit_Invoice.Size = New System.Drawing.Size(146, 32)
        Me.B_Credit_Invoice.Text = "Credit Invoice"
        Me.B_Credit_Invoice.UseVisualStyleBackColor = True
        Me.P_Manager.Controls.Add(Me.CB_Manager_Clearance)
        Me.P_Manager.Controls.Add(Me.L_Access_Card)
        Me.P_Manager.Controls.Add(Me.T_Access_Card)
        '
        'Frm_Operation_Close_Order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 634)
        Me.Controls.Add(Me.B_Credit_Invoice)
        Me.Controls.Add(Me.B_Save_And_Close)
        Me.Controls.Add(Me.B_Calculate_Discount)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.DG2)
        Me.Controls.Add(Me.P_Manager)
        Me.Controls.Add(Me.CB_Gift)
        Me.Controls.Add(Me.CB_Send_Email)
        Me.Controls.Add(Me.CB_Send_SMS)
        Me.Controls.Add(Me.CB_Print_Invoice)
        Me.Controls.Add(Me.L_Before_Discount)
        Me.Controls.Add(Me.T_Remarks)
        Me.Controls.Add(Me.L_Remarks)
        Me.Controls.Add(Me.T_Paid_LBP)
        Me.Controls.Add(Me.L_Paid_LBP)
        Me.Controls.Add(Me.T_Paid_USD)
        Me.Controls.Add(Me.L_Paid_USD)
        Me.Controls.Add(Me.CB_Payment_Method)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.T_Total)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.T_Discount)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.T_S_Total)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Shift_ID)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Operation_Day_Order_ID)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Operation_Day)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Entry_Date)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_I_ID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_O_ID)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Operation_Close_Order"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations -> Orders -> Close Order"
        Me.P_Manager.ResumeLayout(False)
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_O_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_I_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Entry_Date As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_Operation_Day As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_Operation_Day_Order_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents T_Shift_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_S_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents T_Discount As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents T_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CB_Payment_Method As System.Windows.Forms.ComboBox
    Friend WithEvents L_Paid_USD As System.Windows.Forms.Label
    Friend WithEvents T_Paid_USD As System.Windows.Forms.TextBox
    Friend WithEvents L_Paid_LBP As System.Windows.Forms.Label
    Friend WithEvents T_Paid_LBP As System.Windows.Forms.TextBox
    Friend WithEvents L_Remarks As System.Windows.Forms.Label
    Friend WithEvents T_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents L_Before_Discount As System.Windows.Forms.Label
    Friend WithEvents CB_Print_Invoice As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Send_SMS As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Send_Email As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Gift As System.Windows.Forms.CheckBox
    Friend WithEvents P_Manager As System.Windows.Forms.Panel
    Friend WithEvents CB_Manager_Clearance As System.Windows.Forms.CheckBox
    Friend WithEvents L_Access_Card As System.Windows.Forms.Label
    Friend WithEvents T_Access_Card As System.Windows.Forms.TextBox
    Friend WithEvents DG2 As System.Windows.Forms.DataGridView
    Friend WithEvents DG_Temp As System.Windows.Forms.DataGridView
    Friend WithEvents B_Calculate_Discount As System.Windows.Forms.Button
    Friend WithEvents B_Save_And_Close As System.Windows.Forms.Button
    Friend WithEvents B_Credit_Invoice As System.Windows.Forms.Button
End Class

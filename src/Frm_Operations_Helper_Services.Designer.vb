<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Helper_Services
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
        Me.T_Client_Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Client_Mobile = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Client_Balance = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_Helper = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Helper_Operations_Client_Name = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CB_Status = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DTP_Start_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DTP_End_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.L_Status = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_Helpers_Charges_Client_Name = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.T_Charge_Amount = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.T_Charge_Remarks = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_Helper_Expenses_T_Name = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.T_Expense_Amount = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.T_Expense_Remarks = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.T_Reminders_Client_Name = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DTP_Reminder_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.T_Reminder_Text = New System.Windows.Forms.TextBox()
        Me.DG_Operations = New System.Windows.Forms.DataGridView()
        CType(Me.DG_Operations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B_Client = New System.Windows.Forms.Button()
        Me.B_Filter_Client = New System.Windows.Forms.Button()
        Me.B_Save_Operation = New System.Windows.Forms.Button()
        Me.B_Save_Charge = New System.Windows.Forms.Button()
        Me.B_Expense_Account = New System.Windows.Forms.Button()
        Me.B_Save_Expense = New System.Windows.Forms.Button()
        Me.B_Save_Reminder = New System.Windows.Forms.Button()
        Me.B_Other_Branches = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 22)
        Me.Label1.Text = "Client"
        Me.Label1.AutoSize = False
        '
        'T_Client_Name
        '
        Me.T_Client_Name.Location = New System.Drawing.Point(142, 12)
        Me.T_Client_Name.Name = "T_Client_Name"
        Me.T_Client_Name.Size = New System.Drawing.Size(300, 24)
        Me.T_Client_Name.Text = ""
        Me.T_Client_Name.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(462, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 22)
        Me.Label2.Text = "Mobile"
        Me.Label2.AutoSize = False
        '
        'T_Client_Mobile
        '
        Me.T_Client_Mobile.Location = New System.Drawing.Point(592, 12)
        Me.T_Client_Mobile.Name = "T_Client_Mobile"
        Me.T_Client_Mobile.Size = New System.Drawing.Size(300, 24)
        Me.T_Client_Mobile.Text = ""
        Me.T_Client_Mobile.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 22)
        Me.Label3.Text = "Balance"
        Me.Label3.AutoSize = False
        '
        'T_Client_Balance
        '
        Me.T_Client_Balance.Location = New System.Drawing.Point(142, 42)
        Me.T_Client_Balance.Name = "T_Client_Balance"
        Me.T_Client_Balance.Size = New System.Drawing.Size(300, 24)
        Me.T_Client_Balance.Text = ""
        Me.T_Client_Balance.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(462, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 22)
        Me.Label4.Text = "Helper"
        Me.Label4.AutoSize = False
        '
        'CB_Helper
        '
        Me.CB_Helper.Location = New System.Drawing.Point(592, 42)
        Me.CB_Helper.Name = "CB_Helper"
        Me.CB_Helper.Size = New System.Drawing.Size(300, 24)
        Me.CB_Helper.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 22)
        Me.Label5.Text = "Operation Client"
        Me.Label5.AutoSize = False
        '
        'T_Helper_Operations_Client_Name
        '
        Me.T_Helper_Operations_Client_Name.Location = New System.Drawing.Point(142, 72)
        Me.T_Helper_Operations_Client_Name.Name = "T_Helper_Operations_Client_Name"
        Me.T_Helper_Operations_Client_Name.Size = New System.Drawing.Size(300, 24)
        Me.T_Helper_Operations_Client_Name.Text = ""
        Me.T_Helper_Operations_Client_Name.ReadOnly = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(462, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 22)
        Me.Label6.Text = "Status"
        Me.Label6.AutoSize = False
        '
        'CB_Status
        '
        Me.CB_Status.Location = New System.Drawing.Point(592, 72)
        Me.CB_Status.Name = "CB_Status"
        Me.CB_Status.Size = New System.Drawing.Size(300, 24)
        Me.CB_Status.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 22)
        Me.Label7.Text = "Start Date"
        Me.Label7.AutoSize = False
        '
        'DTP_Start_Date
        '
        Me.DTP_Start_Date.Location = New System.Drawing.Point(142, 102)
        Me.DTP_Start_Date.Name = "DTP_Start_Date"
        Me.DTP_Start_Date.Size = New System.Drawing.Size(300, 24)
        Me.DTP_Start_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(462, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 22)
        Me.Label8.Text = "End Date"
        Me.Label8.AutoSize = False
        '
        'DTP_End_Date
        '
        Me.DTP_End_Date.Location = New System.Drawing.Point(592, 102)
        Me.DTP_End_Date.Name = "DTP_End_Date"
        Me.DTP_End_Date.Size = New System.Drawing.Size(300, 24)
        Me.DTP_End_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 22)
        Me.Label9.Text = "Remarks"
        Me.Label9.AutoSize = False
        '
        'T_Remarks
        '
        Me.T_Remarks.Location = New System.Drawing.Point(142, 132)
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Size = New System.Drawing.Size(300, 24)
        Me.T_Remarks.Text = ""
        '
        'L_Status
        '
        Me.L_Status.Location = New System.Drawing.Point(592, 132)
        Me.L_Status.Name = "L_Status"
        Me.L_Status.Size = New System.Drawing.Size(300, 24)
        Me.L_Status.Text = ""
        Me.L_Status.AutoSize = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 165)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 22)
        Me.Label10.Text = "Charge Client"
        Me.Label10.AutoSize = False
        '
        'T_Helpers_Charges_Client_Name
        '
        Me.T_Helpers_Charges_Client_Name.Location = New System.Drawing.Point(142, 162)
        Me.T_Helpers_Charges_Client_Name.Name = "T_Helpers_Charges_Client_Name"
        Me.T_Helpers_Charges_Client_Name.Size = New System.Drawing.Size(300, 24)
        Me.T_Helpers_Charges_Client_Name.Text = ""
        Me.T_Helpers_Charges_Client_Name.ReadOnly = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(462, 165)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 22)
        Me.Label11.Text = "Charge Amount"
        Me.Label11.AutoSize = False
        '
        'T_Charge_Amount
        '
        Me.T_Charge_Amount.Location = New System.Drawing.Point(592, 162)
        Me.T_Charge_Amount.Name = "T_Charge_Amount"
        Me.T_Charge_Amount.Size = New System.Drawing.Size(300, 24)
        Me.T_Charge_Amount.Text = "0"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 195)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 22)
        Me.Label12.Text = "Charge Remarks"
        Me.Label12.AutoSize = False
        '
        'T_Charge_Remarks
        '
        Me.T_Charge_Remarks.Location = New System.Drawing.Point(142, 192)
        Me.T_Charge_Remarks.Name = "T_Charge_Remarks"
        Me.T_Charge_Remarks.Size = New System.Drawing.Size(300, 24)
        Me.T_Charge_Remarks.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(462, 195)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(125, 22)
        Me.Label13.Text = "Expense Account"
        Me.Label13.AutoSize = False
        '
        'T_Helper_Expenses_T_Name
        '
        Me.T_Helper_Expenses_T_Name.Location = New System.Drawing.Point(592, 192)
        Me.T_Helper_Expenses_T_Name.Name = "T_Helper_Expenses_T_Name"
        Me.T_Helper_Expenses_T_Name.Size = New System.Drawing.Size(300, 24)
        Me.T_Helper_Expenses_T_Name.Text = ""
        Me.T_Helper_Expenses_T_Name.ReadOnly = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 225)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(125, 22)
        Me.Label14.Text = "Expense Amount"
        Me.Label14.AutoSize = False
        '
        'T_Expense_Amount
        '
        Me.T_Expense_Amount.Location = New System.Drawing.Point(142, 222)
        Me.T_Expense_Amount.Name = "T_Expense_Amount"
        Me.T_Expense_Amount.Size = New System.Drawing.Size(300, 24)
        Me.T_Expense_Amount.Text = "0"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(462, 225)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 22)
        Me.Label15.Text = "Expense Remarks"
        Me.Label15.AutoSize = False
        '
        'T_Expense_Remarks
        '
        Me.T_Expense_Remarks.Location = New System.Drawing.Point(592, 222)
        Me.T_Expense_Remarks.Name = "T_Expense_Remarks"
        Me.T_Expense_Remarks.Size = New System.Drawing.Size(300, 24)
        Me.T_Expense_Remarks.Text = ""
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 255)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 22)
        Me.Label16.Text = "Reminder Client"
        Me.Label16.AutoSize = False
        '
        'T_Reminders_Client_Name
        '
        Me.T_Reminders_Client_Name.Location = New System.Drawing.Point(142, 252)
        Me.T_Reminders_Client_Name.Name = "T_Reminders_Client_Name"
        Me.T_Reminders_Client_Name.Size = New System.Drawing.Size(300, 24)
        Me.T_Reminders_Client_Name.Text = ""
        Me.T_Reminders_Client_Name.ReadOnly = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(462, 255)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 22)
        Me.Label17.Text = "Reminder Date"
        Me.Label17.AutoSize = False
        '
        'DTP_Reminder_Date
        '
        Me.DTP_Reminder_Date.Location = New System.Drawing.Point(592, 252)
        Me.DTP_Reminder_Date.Name = "DTP_Reminder_Date"
        Me.DTP_Reminder_Date.Size = New System.Drawing.Size(300, 24)
        Me.DTP_Reminder_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(12, 285)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(125, 22)
        Me.Label18.Text = "Reminder"
        Me.Label18.AutoSize = False
        '
        'T_Reminder_Text
        '
        Me.T_Reminder_Text.Location = New System.Drawing.Point(142, 282)
        Me.T_Reminder_Text.Name = "T_Reminder_Text"
        Me.T_Reminder_Text.Size = New System.Drawing.Size(300, 24)
        Me.T_Reminder_Text.Text = ""
        '
        'DG_Operations
        '
        Me.DG_Operations.Location = New System.Drawing.Point(12, 322)
        Me.DG_Operations.Name = "DG_Operations"
        Me.DG_Operations.Size = New System.Drawing.Size(876, 220)
        Me.DG_Operations.AllowUserToAddRows = False
        Me.DG_Operations.AllowUserToDeleteRows = False
        Me.DG_Operations.ReadOnly = True
        Me.DG_Operations.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Operations.MultiSelect = False
        Me.DG_Operations.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'B_Client
        '
        Me.B_Client.Location = New System.Drawing.Point(12, 552)
        Me.B_Client.Name = "B_Client"
        Me.B_Client.Size = New System.Drawing.Size(137, 32)
        Me.B_Client.Text = "Select Client"
        Me.B_Client.UseVisualStyleBackColor = True
        '
        'B_Filter_Client
        '
        Me.B_Filter_Client.Location = New System.Drawing.Point(157, 552)
        Me.B_Filter_Client.Name = "B_Filter_Client"
        Me.B_Filter_Client.Size = New System.Drawing.Size(164, 32)
        Me.B_Filter_Client.Text = "Filter By Client"
        Me.B_Filter_Client.UseVisualStyleBackColor = True
        '
        'B_Save_Operation
        '
        Me.B_Save_Operation.Location = New System.Drawing.Point(329, 552)
        Me.B_Save_Operation.Name = "B_Save_Operation"
        Me.B_Save_Operation.Size = New System.Drawing.Size(146, 32)
        Me.B_Save_Operation.Text = "Save Operation"
        Me.B_Save_Operation.UseVisualStyleBackColor = True
        '
        'B_Save_Charge
        '
        Me.B_Save_Charge.Location = New System.Drawing.Point(483, 552)
        Me.B_Save_Charge.Name = "B_Save_Charge"
        Me.B_Save_Charge.Size = New System.Drawing.Size(119, 32)
        Me.B_Save_Charge.Text = "Save Charge"
        Me.B_Save_Charge.UseVisualStyleBackColor = True
        '
        'B_Expense_Account
        '
        Me.B_Expense_Account.Location = New System.Drawing.Point(610, 552)
        Me.B_Expense_Account.Name = "B_Expense_Account"
        Me.B_Expense_Account.Size = New System.Drawing.Size(146, 32)
        Me.B_Expense_Account.Text = "Select Account"
        Me.B_Expense_Account.UseVisualStyleBackColor = True
        '
        'B_Save_Expense
        '
        Me.B_Save_Expense.Location = New System.Drawing.Point(12, 592)
        Me.B_Save_Expense.Name = "B_Save_Expense"
        Me.B_Save_Expense.Size = New System.Drawing.Size(128, 32)
        Me.B_Save_Expense.Text = "Save Expense"
        Me.B_Save_Expense.UseVisualStyleBackColor = True
        '
        'B_Save_Reminder
        '
        Me.B_Save_Reminder.Location = New System.Drawing.Point(148, 592)
        Me.B_Save_Reminder.Name = "B_Save_Reminder"
        Me.B_Save_Reminder.Size = New System.Drawing.Size(137, 32)
        Me.B_Save_Reminder.Text = "Save Reminder"
        Me.B_Save_Reminder.UseVisualStyleBackColor = True
        '
        'B_Other_Branches
        '
        Me.B_Other_Branches.Location = New System.Drawing.Point(293, 592)
        Me.B_Other_Branches.Name = "B_Other_Branches"
        Me.B_Other_Branches.Size = New System.Drawing.Size(146, 32)
        Me.B_Other_Branches.Text = "Other Branches"
        Me.B_Other_Branches.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(447, 592)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(110, 32)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Operations_Helper_Services
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 642)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_Other_Branches)
        Me.Controls.Add(Me.B_Save_Reminder)
        Me.Controls.Add(Me.B_Save_Expense)
        Me.Controls.Add(Me.B_Expense_Account)
        Me.Controls.Add(Me.B_Save_Charge)
        Me.Controls.Add(Me.B_Save_Operation)
        Me.Controls.Add(Me.B_Filter_Client)
        Me.Controls.Add(Me.B_Client)
        Me.Controls.Add(Me.DG_Operations)
        Me.Controls.Add(Me.T_Reminder_Text)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.DTP_Reminder_Date)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.T_Reminders_Client_Name)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.T_Expense_Remarks)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.T_Expense_Amount)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.T_Helper_Expenses_T_Name)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.T_Charge_Remarks)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.T_Charge_Amount)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.T_Helpers_Charges_Client_Name)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.L_Status)
        Me.Controls.Add(Me.T_Remarks)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DTP_End_Date)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DTP_Start_Date)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CB_Status)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Helper_Operations_Client_Name)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CB_Helper)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Client_Balance)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Client_Mobile)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Client_Name)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Operations_Helper_Services"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations -> Helper Services"
        CType(Me.DG_Operations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Client_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Client_Mobile As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Client_Balance As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CB_Helper As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_Helper_Operations_Client_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CB_Status As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DTP_Start_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DTP_End_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents T_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents L_Status As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_Helpers_Charges_Client_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents T_Charge_Amount As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents T_Charge_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T_Helper_Expenses_T_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents T_Expense_Amount As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents T_Expense_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents T_Reminders_Client_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DTP_Reminder_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents T_Reminder_Text As System.Windows.Forms.TextBox
    Friend WithEvents DG_Operations As System.Windows.Forms.DataGridView
    Friend WithEvents B_Client As System.Windows.Forms.Button
    Friend WithEvents B_Filter_Client As System.Windows.Forms.Button
    Friend WithEvents B_Save_Operation As System.Windows.Forms.Button
    Friend WithEvents B_Save_Charge As System.Windows.Forms.Button
    Friend WithEvents B_Expense_Account As System.Windows.Forms.Button
    Friend WithEvents B_Save_Expense As System.Windows.Forms.Button
    Friend WithEvents B_Save_Reminder As System.Windows.Forms.Button
    Friend WithEvents B_Other_Branches As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

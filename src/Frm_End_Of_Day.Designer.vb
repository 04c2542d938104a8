<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_End_Of_Day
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
        Me.T_Operation_Day = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Operation_Day_Order_ID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Shift_ID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Open_Orders = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Unpaid_Orders = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Total_Sales = New System.Windows.Forms.TextBox()
        Me.CB_Send_SMS = New System.Windows.Forms.CheckBox()
        Me.L_Status = New System.Windows.Forms.Label()
        Me.B_End_Day = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 22)
        Me.Label1.Text = "Operation Day"
        Me.Label1.AutoSize = False
        '
        'T_Operation_Day
        '
        Me.T_Operation_Day.Location = New System.Drawing.Point(142, 12)
        Me.T_Operation_Day.Name = "T_Operation_Day"
        Me.T_Operation_Day.Size = New System.Drawing.Size(260, 24)
        Me.T_Operation_Day.Text = ""
        Me.T_Operation_Day.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(422, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 22)
        Me.Label2.Text = "Day Order ID"
        Me.Label2.AutoSize = False
        '
        'T_Operation_Day_Order_ID
        '
        Me.T_Operation_Day_Order_ID.Location = New System.Drawing.Point(552, 12)
        Me.T_Operation_Day_Order_ID.Name = "T_Operation_Day_Order_ID"
        Me.T_Operation_Day_Order_ID.Size = New System.Drawing.Size(260, 24)
        Me.T_Operation_Day_Order_ID.Text = ""
        Me.T_Operation_Day_Order_ID.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 22)
        Me.Label3.Text = "Shift ID"
        Me.Label3.AutoSize = False
        '
        'T_Shift_ID
        '
        Me.T_Shift_ID.Location = New System.Drawing.Point(142, 42)
        Me.T_Shift_ID.Name = "T_Shift_ID"
        Me.T_Shift_ID.Size = New System.Drawing.Size(260, 24)
        Me.T_Shift_ID.Text = ""
        Me.T_Shift_ID.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(422, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 22)
        Me.Label4.Text = "Open Orders"
        Me.Label4.AutoSize = False
        '
        'T_Open_Orders
        '
        Me.T_Open_Orders.Location = New System.Drawing.Point(552, 42)
        Me.T_Open_Orders.Name = "T_Open_Orders"
        Me.T_Open_Orders.Size = New System.Drawing.Size(260, 24)
        Me.T_Open_Orders.Text = ""
        Me.T_Open_Orders.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 22)
        Me.Label5.Text = "Unpaid Orders"
        Me.Label5.AutoSize = False
        '
        'T_Unpaid_Orders
        '
        Me.T_Unpaid_Orders.Location = New System.Drawing.Point(142, 72)
        Me.T_Unpaid_Orders.Name = "T_Unpaid_Orders"
        Me.T_Unpaid_Orders.Size = New System.Drawing.Size(260, 24)
        Me.T_Unpaid_Orders.Text = ""
        Me.T_Unpaid_Orders.ReadOnly = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(422, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 22)
        Me.Label6.Text = "Total Sales"
        Me.Label6.AutoSize = False
        '
        'T_Total_Sales
        '
        Me.T_Total_Sales.Location = New System.Drawing.Point(552, 72)
        Me.T_Total_Sales.Name = "T_Total_Sales"
        Me.T_Total_Sales.Size = New System.Drawing.Size(260, 24)
        Me.T_Total_Sales.Text = ""
        Me.T_Total_Sales.ReadOnly = True
        '
        'CB_Send_SMS
        '
        Me.CB_Send_SMS.Location = New System.Drawing.Point(142, 102)
        Me.CB_Send_SMS.Name = "CB_Send_SMS"
        Me.CB_Send_SMS.Size = New System.Drawing.Size(260, 24)
        Me.CB_Send_SMS.Text = "Send SMS Summary"
        Me.CB_Send_SMS.UseVisualStyleBackColor = True
        '
        'L_Status
        '
        Me.L_Status.Location = New System.Drawing.Point(552, 102)
        Me.L_Status.Name = "L_Status"
        Me.L_Status.Size = New System.Drawing.Size(260, 24)
        Me.L_Status.Text = ""
        Me.L_Status.AutoSize = False
        '
        'B_End_Day
        '
        Me.B_End_Day.Location = New System.Drawing.Point(12, 142)
        Me.B_End_Day.Name = "B_End_Day"
        Me.B_End_Day.Size = New System.Drawing.Size(110, 32)
        Me.B_End_Day.Text = "End Day"
        Me.B_End_Day.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(130, 142)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(110, 32)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_End_Of_Day
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 192)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_End_Day)
        Me.Controls.Add(Me.L_Status)
        Me.Controls.Add(Me.CB_Send_SMS)
        Me.Controls.Add(Me.T_Total_Sales)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Unpaid_Orders)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Open_Orders)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Shift_ID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Operation_Day_Order_ID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Operation_Day)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_End_Of_Day"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daily Management -> End Of Day"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Operation_Day As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Operation_Day_Order_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Shift_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_Open_Orders As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_Unpaid_Orders As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents T_Total_Sales As System.Windows.Forms.TextBox
    Friend WithEvents CB_Send_SMS As System.Windows.Forms.CheckBox
    Friend WithEvents L_Status As System.Windows.Forms.Label
    Friend WithEvents B_End_Day As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

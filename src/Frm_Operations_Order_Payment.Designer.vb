<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Order_Payment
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
        Me.T_Client = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Entry_Date = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CB_Payment_Method = New System.Windows.Forms.ComboBox()
        Me.L_Paid_USD = New System.Windows.Forms.Label()
        Me.T_Paid_USD = New System.Windows.Forms.TextBox()
        Me.L_Paid_LBP = New System.Windows.Forms.Label()
        Me.T_Paid_LBP = New System.Windows.Forms.TextBox()
        Me.CB_Print_Invoice = New System.Windows.Forms.CheckBox()
        Me.L_Status = New System.Windows.Forms.Label()
        Me.DG2 = New System.Windows.Forms.DataGridView()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B_Pay = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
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
        Me.Label3.Text = "Client"
        Me.Label3.AutoSize = False
        '
        'T_Client
        '
        Me.T_Client.Location = New System.Drawing.Point(142, 42)
        Me.T_Client.Name = "T_Client"
        Me.T_Client.Size = New System.Drawing.Size(260, 24)
        Me.T_Client.Text = ""
        Me.T_Client.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(422, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 22)
        Me.Label4.Text = "Order Date"
        Me.Label4.AutoSize = False
        '
        'T_Entry_Date
        '
        Me.T_Entry_Date.Location = New System.Drawing.Point(552, 42)
        Me.T_Entry_Date.Name = "T_Entry_Date"
        Me.T_Entry_Date.Size = New System.Drawing.Size(260, 24)
        Me.T_Entry_Date.Text = ""
        Me.T_Entry_Date.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 22)
        Me.Label5.Text = "Total"
        Me.Label5.AutoSize = False
        '
        'T_Total
        '
        Me.T_Total.Location = New System.Drawing.Point(142, 72)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(260, 24)
        Me.T_Total.Text = ""
        Me.T_Total.ReadOnly = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(422, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 22)
        Me.Label6.Text = "Payment Method"
        Me.Label6.AutoSize = False
        '
        'CB_Payment_Method
        '
        Me.CB_Payment_Method.Location = New System.Drawing.Point(552, 72)
        Me.CB_Payment_Method.Name = "CB_Payment_Method"
        Me.CB_Payment_Method.Size = New System.Drawing.Size(260, 24)
        Me.CB_Payment_Method.Text = ""
        '
        'L_Paid_USD
        '
        Me.L_Paid_USD.Location = New System.Drawing.Point(12, 105)
        Me.L_Paid_USD.Name = "L_Paid_USD"
        Me.L_Paid_USD.Size = New System.Drawing.Size(125, 22)
        Me.L_Paid_USD.Text = "Paid USD"
        Me.L_Paid_USD.AutoSize = False
        '
        'T_Paid_USD
        '
        Me.T_Paid_USD.Location = New System.Drawing.Point(142, 102)
        Me.T_Paid_USD.Name = "T_Paid_USD"
        Me.T_Paid_USD.Size = New System.Drawing.Size(260, 24)
        Me.T_Paid_USD.Text = ""
        '
        'L_Paid_LBP
        '
        Me.L_Paid_LBP.Location = New System.Drawing.Point(422, 105)
        Me.L_Paid_LBP.Name = "L_Paid_LBP"
        Me.L_Paid_LBP.Size = New System.Drawing.Size(125, 22)
        Me.L_Paid_LBP.Text = "Paid LBP"
        Me.L_Paid_LBP.AutoSize = False
        '
        'T_Paid_LBP
        '
        Me.T_Paid_LBP.Location = New System.Drawing.Point(552, 102)
        Me.T_Paid_LBP.Name = "T_Paid_LBP"
        Me.T_Paid_LBP.Size = New System.Drawing.Size(260, 24)
        Me.T_Paid_LBP.Text = ""
        '
        'CB_Print_Invoice
        '
        Me.CB_Print_Invoice.Location = New System.Drawing.Point(142, 132)
        Me.CB_Print_Invoice.Name = "CB_Print_Invoice"
        Me.CB_Print_Invoice.Size = New System.Drawing.Size(260, 24)
        Me.CB_Print_Invoice.Text = "Print Invoice"
        Me.CB_Print_Invoice.UseVisualStyleBackColor = True
        '
        'L_Status
        '
        Me.L_Status.Location = New System.Drawing.Point(552, 132)
        Me.L_Status.Name = "L_Status"
        Me.L_Status.Size = New System.Drawing.Size(260, 24)
        Me.L_Status.Text = ""
        Me.L_Status.AutoSize = False
        '
        'DG2
        '
        Me.DG2.Location = New System.Drawing.Point(12, 172)
        Me.DG2.Name = "DG2"
        Me.DG2.Size = New System.Drawing.Size(796, 200)
        Me.DG2.AllowUserToAddRows = False
        Me.DG2.AllowUserToDeleteRows = False
        Me.DG2.ReadOnly = True
        Me.DG2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG2.MultiSelect = False
        Me.DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'B_Pay
        '
        Me.B_Pay.Location = New System.Drawing.Point(12, 382)
        Me.B_Pay.Name = "B_Pay"
        Me.B_Pay.Size = New System.Drawing.Size(110, 32)
        Me.B_Pay.Text = "Pay Order"
        Me.B_Pay.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(130, 382)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(110, 32)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Operations_Order_Payment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 432)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_Pay)
        Me.Controls.Add(Me.DG2)
        Me.Controls.Add(Me.L_Status)
        Me.Controls.Add(Me.CB_Print_Invoice)
        Me.Controls.Add(Me.T_Paid_LBP)
        Me.Controls.Add(Me.L_Paid_LBP)
        Me.Controls.Add(Me.T_Paid_USD)
        Me.Controls.Add(Me.L_Paid_USD)
        Me.Controls.Add(Me.CB_Payment_Method)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Total)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Entry_Date)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Client)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_I_ID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_O_ID)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Operations_Order_Payment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations -> Orders -> Order Payment"
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_O_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_I_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Client As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_Entry_Date As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CB_Payment_Method As System.Windows.Forms.ComboBox
    Friend WithEvents L_Paid_USD As System.Windows.Forms.Label
    Friend WithEvents T_Paid_USD As System.Windows.Forms.TextBox
    Friend WithEvents L_Paid_LBP As System.Windows.Forms.Label
    Friend WithEvents T_Paid_LBP As System.Windows.Forms.TextBox
    Friend WithEvents CB_Print_Invoice As System.Windows.Forms.CheckBox
    Friend WithEvents L_Status As System.Windows.Forms.Label
    Friend WithEvents DG2 As System.Windows.Forms.DataGridView
    Friend WithEvents B_Pay As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

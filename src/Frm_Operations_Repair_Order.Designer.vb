<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Repair_Order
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
        Me.T_Supplier_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Ref_Number = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Product = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Qty = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Estimated_Price = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_DownPayment = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DTP_Entry_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B_Client = New System.Windows.Forms.Button()
        Me.B_Supplier = New System.Windows.Forms.Button()
        Me.B_Save = New System.Windows.Forms.Button()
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
        Me.T_Client_Name.Size = New System.Drawing.Size(260, 24)
        Me.T_Client_Name.Text = ""
        Me.T_Client_Name.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(422, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 22)
        Me.Label2.Text = "Supplier"
        Me.Label2.AutoSize = False
        '
        'T_Supplier_Name
        '
        Me.T_Supplier_Name.Location = New System.Drawing.Point(552, 12)
        Me.T_Supplier_Name.Name = "T_Supplier_Name"
        Me.T_Supplier_Name.Size = New System.Drawing.Size(260, 24)
        Me.T_Supplier_Name.Text = ""
        Me.T_Supplier_Name.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 22)
        Me.Label3.Text = "Ref Number"
        Me.Label3.AutoSize = False
        '
        'T_Ref_Number
        '
        Me.T_Ref_Number.Location = New System.Drawing.Point(142, 42)
        Me.T_Ref_Number.Name = "T_Ref_Number"
        Me.T_Ref_Number.Size = New System.Drawing.Size(260, 24)
        Me.T_Ref_Number.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(422, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 22)
        Me.Label4.Text = "Product"
        Me.Label4.AutoSize = False
        '
        'T_Product
        '
        Me.T_Product.Location = New System.Drawing.Point(552, 42)
        Me.T_Product.Name = "T_Product"
        Me.T_Product.Size = New System.Drawing.Size(260, 24)
        Me.T_Product.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 22)
        Me.Label5.Text = "Qty"
        Me.Label5.AutoSize = False
        '
        'T_Qty
        '
        Me.T_Qty.Location = New System.Drawing.Point(142, 72)
        Me.T_Qty.Name = "T_Qty"
        Me.T_Qty.Size = New System.Drawing.Size(260, 24)
        Me.T_Qty.Text = "1"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(422, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 22)
        Me.Label6.Text = "Estimated Price"
        Me.Label6.AutoSize = False
        '
        'T_Estimated_Price
        '
        Me.T_Estimated_Price.Location = New System.Drawing.Point(552, 72)
        Me.T_Estimated_Price.Name = "T_Estimated_Price"
        Me.T_Estimated_Price.Size = New System.Drawing.Size(260, 24)
        Me.T_Estimated_Price.Text = "0"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 22)
        Me.Label7.Text = "Down Payment"
        Me.Label7.AutoSize = False
        '
        'T_DownPayment
        '
        Me.T_DownPayment.Location = New System.Drawing.Point(142, 102)
        Me.T_DownPayment.Name = "T_DownPayment"
        Me.T_DownPayment.Size = New System.Drawing.Size(260, 24)
        Me.T_DownPayment.Text = "0"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(422, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 22)
        Me.Label8.Text = "Entry Date"
        Me.Label8.AutoSize = False
        '
        'DTP_Entry_Date
        '
        Me.DTP_Entry_Date.Location = New System.Drawing.Point(552, 102)
        Me.DTP_Entry_Date.Name = "DTP_Entry_Date"
        Me.DTP_Entry_Date.Size = New System.Drawing.Size(260, 24)
        Me.DTP_Entry_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 22)
        Me.Label9.Text = "Description"
        Me.Label9.AutoSize = False
        '
        'T_Description
        '
        Me.T_Description.Location = New System.Drawing.Point(142, 132)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(260, 60)
        Me.T_Description.Text = ""
        Me.T_Description.Multiline = True
        '
        'DG
        '
        Me.DG.Location = New System.Drawing.Point(12, 208)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(796, 200)
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.MultiSelect = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'B_Client
        '
        Me.B_Client.Location = New System.Drawing.Point(12, 418)
        Me.B_Client.Name = "B_Client"
        Me.B_Client.Size = New System.Drawing.Size(137, 32)
        Me.B_Client.Text = "Select Client"
        Me.B_Client.UseVisualStyleBackColor = True
        '
        'B_Supplier
        '
        Me.B_Supplier.Location = New System.Drawing.Point(157, 418)
        Me.B_Supplier.Name = "B_Supplier"
        Me.B_Supplier.Size = New System.Drawing.Size(155, 32)
        Me.B_Supplier.Text = "Select Supplier"
        Me.B_Supplier.UseVisualStyleBackColor = True
        '
        'B_Save
        '
        Me.B_Save.Location = New System.Drawing.Point(320, 418)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(110, 32)
        Me.B_Save.Text = "Save"
        Me.B_Save.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(438, 418)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(110, 32)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Operations_Repair_Order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 468)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.B_Supplier)
        Me.Controls.Add(Me.B_Client)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DTP_Entry_Date)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.T_DownPayment)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Estimated_Price)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Qty)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Product)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Ref_Number)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Supplier_Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Client_Name)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Operations_Repair_Order"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations -> Repair Order"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Client_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Supplier_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Ref_Number As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_Product As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_Qty As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents T_Estimated_Price As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_DownPayment As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DTP_Entry_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents T_Description As System.Windows.Forms.TextBox
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents B_Client As System.Windows.Forms.Button
    Friend WithEvents B_Supplier As System.Windows.Forms.Button
    Friend WithEvents B_Save As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

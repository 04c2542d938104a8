<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Transfer_New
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
        Me.T_Entry_Date = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Supplier_Name = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Qty = New System.Windows.Forms.TextBox()
        Me.L_Status = New System.Windows.Forms.Label()
        Me.DG = New System.Windows.Forms.DataGridView()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B_Supplier = New System.Windows.Forms.Button()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.B_Remove = New System.Windows.Forms.Button()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 22)
        Me.Label1.Text = "Transfer #"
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
        Me.Label2.Text = "Entry Date"
        Me.Label2.AutoSize = False
        '
        'T_Entry_Date
        '
        Me.T_Entry_Date.Location = New System.Drawing.Point(552, 12)
        Me.T_Entry_Date.Name = "T_Entry_Date"
        Me.T_Entry_Date.Size = New System.Drawing.Size(260, 24)
        Me.T_Entry_Date.Text = ""
        Me.T_Entry_Date.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 22)
        Me.Label3.Text = "Branch / Account"
        Me.Label3.AutoSize = False
        '
        'T_Supplier_Name
        '
        Me.T_Supplier_Name.Location = New System.Drawing.Point(142, 42)
        Me.T_Supplier_Name.Name = "T_Supplier_Name"
        Me.T_Supplier_Name.Size = New System.Drawing.Size(260, 24)
        Me.T_Supplier_Name.Text = ""
        Me.T_Supplier_Name.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(422, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 22)
        Me.Label4.Text = "Warehouse"
        Me.Label4.AutoSize = False
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.Location = New System.Drawing.Point(552, 42)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(260, 24)
        Me.CB_Warehouse.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 22)
        Me.Label5.Text = "Barcode"
        Me.Label5.AutoSize = False
        '
        'T_Barcode
        '
        Me.T_Barcode.Location = New System.Drawing.Point(142, 72)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(260, 24)
        Me.T_Barcode.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(422, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 22)
        Me.Label6.Text = "Qty"
        Me.Label6.AutoSize = False
        '
        'T_Qty
        '
        Me.T_Qty.Location = New System.Drawing.Point(552, 72)
        Me.T_Qty.Name = "T_Qty"
        Me.T_Qty.Size = New System.Drawing.Size(260, 24)
        Me.T_Qty.Text = "1"
        '
        'L_Status
        '
        Me.L_Status.Location = New System.Drawing.Point(142, 102)
        Me.L_Status.Name = "L_Status"
        Me.L_Status.Size = New System.Drawing.Size(260, 24)
        Me.L_Status.Text = ""
        Me.L_Status.AutoSize = False
        '
        'DG
        '
        Me.DG.Location = New System.Drawing.Point(12, 142)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(796, 260)
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.MultiSelect = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'B_Supplier
        '
        Me.B_Supplier.Location = New System.Drawing.Point(12, 412)
        Me.B_Supplier.Name = "B_Supplier"
        Me.B_Supplier.Size = New System.Drawing.Size(146, 32)
        Me.B_Supplier.Text = "Select Account"
        Me.B_Supplier.UseVisualStyleBackColor = True
        '
        'B_Add
        '
        Me.B_Add.Location = New System.Drawing.Point(166, 412)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(110, 32)
        Me.B_Add.Text = "Add Item"
        Me.B_Add.UseVisualStyleBackColor = True
        '
        'B_Remove
        '
        Me.B_Remove.Location = New System.Drawing.Point(284, 412)
        Me.B_Remove.Name = "B_Remove"
        Me.B_Remove.Size = New System.Drawing.Size(119, 32)
        Me.B_Remove.Text = "Remove Item"
        Me.B_Remove.UseVisualStyleBackColor = True
        '
        'B_Save
        '
        Me.B_Save.Location = New System.Drawing.Point(411, 412)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(137, 32)
        Me.B_Save.Text = "Save Transfer"
        Me.B_Save.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(556, 412)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(110, 32)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Operations_Transfer_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 462)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.B_Remove)
        Me.Controls.Add(Me.B_Add)
        Me.Controls.Add(Me.B_Supplier)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.L_Status)
        Me.Controls.Add(Me.T_Qty)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Supplier_Name)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Entry_Date)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_O_ID)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Operations_Transfer_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations -> Stock -> Stock Transfer"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_O_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Entry_Date As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Supplier_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CB_Warehouse As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_Barcode As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents T_Qty As System.Windows.Forms.TextBox
    Friend WithEvents L_Status As System.Windows.Forms.Label
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents B_Supplier As System.Windows.Forms.Button
    Friend WithEvents B_Add As System.Windows.Forms.Button
    Friend WithEvents B_Remove As System.Windows.Forms.Button
    Friend WithEvents B_Save As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

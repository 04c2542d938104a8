<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Move_PO_To_Stock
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
        Me.T_PO_ID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Supplier_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Entry_Date = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Total_Cost = New System.Windows.Forms.TextBox()
        Me.L_Status = New System.Windows.Forms.Label()
        Me.DG = New System.Windows.Forms.DataGridView()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B_Move_To_Stock = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 22)
        Me.Label1.Text = "PO #"
        Me.Label1.AutoSize = False
        '
        'T_PO_ID
        '
        Me.T_PO_ID.Location = New System.Drawing.Point(142, 12)
        Me.T_PO_ID.Name = "T_PO_ID"
        Me.T_PO_ID.Size = New System.Drawing.Size(260, 24)
        Me.T_PO_ID.Text = ""
        Me.T_PO_ID.ReadOnly = True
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
        Me.Label3.Text = "PO Date"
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
        Me.Label5.Text = "Total Cost"
        Me.Label5.AutoSize = False
        '
        'T_Total_Cost
        '
        Me.T_Total_Cost.Location = New System.Drawing.Point(142, 72)
        Me.T_Total_Cost.Name = "T_Total_Cost"
        Me.T_Total_Cost.Size = New System.Drawing.Size(260, 24)
        Me.T_Total_Cost.Text = ""
        Me.T_Total_Cost.ReadOnly = True
        '
        'L_Status
        '
        Me.L_Status.Location = New System.Drawing.Point(552, 72)
        Me.L_Status.Name = "L_Status"
        Me.L_Status.Size = New System.Drawing.Size(260, 24)
        Me.L_Status.Text = ""
        Me.L_Status.AutoSize = False
        '
        'DG
        '
        Me.DG.Location = New System.Drawing.Point(12, 112)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(796, 300)
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.MultiSelect = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'B_Move_To_Stock
        '
        Me.B_Move_To_Stock.Location = New System.Drawing.Point(12, 422)
        Me.B_Move_To_Stock.Name = "B_Move_To_Stock"
        Me.B_Move_To_Stock.Size = New System.Drawing.Size(137, 32)
        Me.B_Move_To_Stock.Text = "Move To Stock"
        Me.B_Move_To_Stock.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(157, 422)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(110, 32)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Operations_Move_PO_To_Stock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 472)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_Move_To_Stock)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.L_Status)
        Me.Controls.Add(Me.T_Total_Cost)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Entry_Date)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Supplier_Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_PO_ID)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Operations_Move_PO_To_Stock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations -> Stock -> Move PO To Stock"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_PO_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Supplier_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Entry_Date As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CB_Warehouse As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_Total_Cost As System.Windows.Forms.TextBox
    Friend WithEvents L_Status As System.Windows.Forms.Label
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents B_Move_To_Stock As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

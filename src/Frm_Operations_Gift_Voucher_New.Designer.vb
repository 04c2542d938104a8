<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Operations_Gift_Voucher_New
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Gift_Voucher_New))
        Me.BP_Load_Client_From = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.B_CASH = New System.Windows.Forms.Button()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.T_Name_From = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DTP_Purchase_Date = New System.Windows.Forms.DateTimePicker()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.BP_Load_Client_To = New System.Windows.Forms.Button()
        Me.T_Name_To = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTP_Expiry_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_AMOUNT = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_REF = New System.Windows.Forms.TextBox()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BP_Load_Client_From
        '
        Me.BP_Load_Client_From.BackgroundImage = CType(resources.GetObject("BP_Load_Client_From.BackgroundImage"), System.Drawing.Image)
        Me.BP_Load_Client_From.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Load_Client_From.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BP_Load_Client_From.FlatAppearance.BorderSize = 0
        Me.BP_Load_Client_From.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Load_Client_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Load_Client_From.ForeColor = System.Drawing.Color.Black
        Me.BP_Load_Client_From.Location = New System.Drawing.Point(464, 32)
        Me.BP_Load_Client_From.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BP_Load_Client_From.Name = "BP_Load_Client_From"
        Me.BP_Load_Client_From.Size = New System.Drawing.Size(59, 47)
        Me.BP_Load_Client_From.TabIndex = 18644
        Me.BP_Load_Client_From.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.BackColor = System.Drawing.Color.Gray
        Me.B_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Close.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Close.FlatAppearance.BorderSize = 0
        Me.B_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Close.ForeColor = System.Drawing.Color.White
        Me.B_Close.Location = New System.Drawing.Point(715, 565)
        Me.B_Close.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(219, 54)
        Me.B_Close.TabIndex = 18643
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = False
        '
        'B_CASH
        '
        Me.B_CASH.BackColor = System.Drawing.Color.Gray
        Me.B_CASH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_CASH.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_CASH.FlatAppearance.BorderSize = 0
        Me.B_CASH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CASH.ForeColor = System.Drawing.Color.White
        Me.B_CASH.Location = New System.Drawing.Point(217, 565)
        Me.B_CASH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_CASH.Name = "B_CASH"
        Me.B_CASH.Size = New System.Drawing.Size(219, 54)
        Me.B_CASH.TabIndex = 18642
        Me.B_CASH.Text = "Save"
        Me.B_CASH.UseVisualStyleBackColor = False
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(919, 191)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(35, 52)
        Me.DG_Temp.TabIndex = 18641
        Me.DG_Temp.Visible = False
        '
        'T_Name_From
        '
        Me.T_Name_From.BackColor = System.Drawing.Color.White
        Me.T_Name_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Name_From.ForeColor = System.Drawing.Color.Black
        Me.T_Name_From.Location = New System.Drawing.Point(27, 44)
        Me.T_Name_From.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Name_From.Name = "T_Name_From"
        Me.T_Name_From.ReadOnly = True
        Me.T_Name_From.Size = New System.Drawing.Size(412, 34)
        Me.T_Name_From.TabIndex = 18640
        Me.T_Name_From.Text = "From Client"
        Me.T_Name_From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(667, 194)
        Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 21)
        Me.Label2.TabIndex = 18639
        Me.Label2.Text = "Purchase Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(23, 343)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 21)
        Me.Label3.TabIndex = 18638
        Me.Label3.Text = "Remarks"
        '
        'DTP_Purchase_Date
        '
        Me.DTP_Purchase_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Purchase_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Purchase_Date.Location = New System.Drawing.Point(672, 222)
        Me.DTP_Purchase_Date.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_Purchase_Date.Name = "DTP_Purchase_Date"
        Me.DTP_Purchase_Date.Size = New System.Drawing.Size(188, 27)
        Me.DTP_Purchase_Date.TabIndex = 18636
        '
        'T_Remarks
        '
        Me.T_Remarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Remarks.ForeColor = System.Drawing.Color.Black
        Me.T_Remarks.Location = New System.Drawing.Point(27, 369)
        Me.T_Remarks.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.T_Remarks.Multiline = True
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Size = New System.Drawing.Size(989, 101)
        Me.T_Remarks.TabIndex = 18637
        '
        'BP_Load_Client_To
        '
        Me.BP_Load_Client_To.BackgroundImage = CType(resources.GetObject("BP_Load_Client_To.BackgroundImage"), System.Drawing.Image)
        Me.BP_Load_Client_To.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Load_Client_To.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BP_Load_Client_To.FlatAppearance.BorderSize = 0
        Me.BP_Load_Client_To.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Load_Client_To.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Load_Client_To.ForeColor = System.Drawing.Color.Black
        Me.BP_Load_Client_To.Location = New System.Drawing.Point(464, 121)
        Me.BP_Load_Client_To.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BP_Load_Client_To.Name = "BP_Load_Client_To"
        Me.BP_Load_Client_To.Size = New System.Drawing.Size(59, 47)
        Me.BP_Load_Client_To.TabIndex = 18646
        Me.BP_Load_Client_To.UseVisualStyleBackColor = True
        '
        'T_Name_To
        '
        Me.T_Name_To.BackColor = System.Drawing.Color.White
        Me.T_Name_To.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Name_To.ForeColor = System.Drawing.Color.Black
        Me.T_Name_To.Location = New System.Drawing.Point(27, 130)
        Me.T_Name_To.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Name_To.Name = "T_Name_To"
        Me.T_Name_To.ReadOnly = True
        Me.T_Name_To.Size = New System.Drawing.Size(412, 34)
        Me.T_Name_To.TabIndex = 18645
        Me.T_Name_To.Text = "To Client"
        Me.T_Name_To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(959, 194)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 21)
        Me.Label1.TabIndex = 18648
        Me.Label1.Text = "Expiry Date"
        '
        'DTP_Expiry_Date
        '
        Me.DTP_Expiry_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Expiry_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Expiry_Date.Location = New System.Drawing.Point(963, 222)
        Me.DTP_Expiry_Date.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_Expiry_Date.Name = "DTP_Expiry_Date"
        Me.DTP_Expiry_Date.Size = New System.Drawing.Size(188, 27)
        Me.DTP_Expiry_Date.TabIndex = 18647
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(23, 222)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(133, 21)
        Me.Label6.TabIndex = 18650
        Me.Label6.Text = "Voucher Amount"
        '
        'T_AMOUNT
        '
        Me.T_AMOUNT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_AMOUNT.ForeColor = System.Drawing.Color.Black
        Me.T_AMOUNT.Location = New System.Drawing.Point(27, 257)
        Me.T_AMOUNT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_AMOUNT.Name = "T_AMOUNT"
        Me.T_AMOUNT.Size = New System.Drawing.Size(210, 27)
        Me.T_AMOUNT.TabIndex = 18649
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(307, 222)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 21)
        Me.Label4.TabIndex = 18654
        Me.Label4.Text = "Voucher Ref#"
        '
        'T_REF
        '
        Me.T_REF.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_REF.ForeColor = System.Drawing.Color.Black
        Me.T_REF.Location = New System.Drawing.Point(313, 257)
        Me.T_REF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_REF.Name = "T_REF"
        Me.T_REF.Size = New System.Drawing.Size(210, 27)
        Me.T_REF.TabIndex = 18653
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Gray
        Me.L_Warehouse.Location = New System.Drawing.Point(817, 32)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(123, 25)
        Me.L_Warehouse.TabIndex = 18700
        Me.L_Warehouse.Text = "Warehouse"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(793, 61)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(199, 33)
        Me.CB_Warehouse.TabIndex = 18701
        '
        'Frm_Operations_Gift_Voucher_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1241, 641)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_REF)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_AMOUNT)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DTP_Expiry_Date)
        Me.Controls.Add(Me.BP_Load_Client_To)
        Me.Controls.Add(Me.T_Name_To)
        Me.Controls.Add(Me.BP_Load_Client_From)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_CASH)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.T_Name_From)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DTP_Purchase_Date)
        Me.Controls.Add(Me.T_Remarks)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Frm_Operations_Gift_Voucher_New"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations Gift Voucher New"
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BP_Load_Client_From As Button
    Friend WithEvents B_Close As Button
    Friend WithEvents B_CASH As Button
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents T_Name_From As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents DTP_Purchase_Date As DateTimePicker
    Friend WithEvents T_Remarks As TextBox
    Friend WithEvents BP_Load_Client_To As Button
    Friend WithEvents T_Name_To As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DTP_Expiry_Date As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents T_AMOUNT As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_REF As TextBox
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse As ComboBox
End Class

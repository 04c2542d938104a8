<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Inventory_Validation_Report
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Inventory_Validation_Report))
        Me.DG_TEMP = New System.Windows.Forms.DataGridView()
        Me.P_Gold = New System.Windows.Forms.Panel()
        Me.T_Total_Qty = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CB_S_Category = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CB_Supplier = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_Barcode_Prefix = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Description = New System.Windows.Forms.TextBox()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Gold.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG_TEMP
        '
        Me.DG_TEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_TEMP.Location = New System.Drawing.Point(1329, 38)
        Me.DG_TEMP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG_TEMP.Name = "DG_TEMP"
        Me.DG_TEMP.RowHeadersWidth = 51
        Me.DG_TEMP.Size = New System.Drawing.Size(51, 32)
        Me.DG_TEMP.TabIndex = 2033
        Me.DG_TEMP.Visible = False
        '
        'P_Gold
        '
        Me.P_Gold.Controls.Add(Me.T_Total_Qty)
        Me.P_Gold.Controls.Add(Me.Label18)
        Me.P_Gold.Location = New System.Drawing.Point(19, 780)
        Me.P_Gold.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.P_Gold.Name = "P_Gold"
        Me.P_Gold.Size = New System.Drawing.Size(230, 74)
        Me.P_Gold.TabIndex = 2035
        '
        'T_Total_Qty
        '
        Me.T_Total_Qty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Total_Qty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total_Qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_Qty.ForeColor = System.Drawing.Color.Black
        Me.T_Total_Qty.Location = New System.Drawing.Point(6, 29)
        Me.T_Total_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Total_Qty.Name = "T_Total_Qty"
        Me.T_Total_Qty.ReadOnly = True
        Me.T_Total_Qty.Size = New System.Drawing.Size(189, 26)
        Me.T_Total_Qty.TabIndex = 1933
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(6, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(106, 20)
        Me.Label18.TabIndex = 1934
        Me.Label18.Text = "TOTAL QTY"
        '
        'DG
        '
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(19, 149)
        Me.DG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1705, 624)
        Me.DG.TabIndex = 2032
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(22, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(106, 20)
        Me.Label29.TabIndex = 2031
        Me.Label29.Text = "CATEGORY"
        '
        'CB_S_Category
        '
        Me.CB_S_Category.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_S_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_S_Category.ForeColor = System.Drawing.Color.Black
        Me.CB_S_Category.FormattingEnabled = True
        Me.CB_S_Category.Location = New System.Drawing.Point(25, 38)
        Me.CB_S_Category.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_S_Category.Name = "CB_S_Category"
        Me.CB_S_Category.Size = New System.Drawing.Size(397, 28)
        Me.CB_S_Category.TabIndex = 2028
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(697, 14)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(97, 20)
        Me.Label23.TabIndex = 2030
        Me.Label23.Text = "BARCODE"
        '
        'T_Barcode
        '
        Me.T_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(700, 37)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(199, 26)
        Me.T_Barcode.TabIndex = 2029
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(1484, 800)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(219, 54)
        Me.Button5.TabIndex = 2036
        Me.Button5.Text = "Close"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1001, 52)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(219, 54)
        Me.Button1.TabIndex = 2037
        Me.Button1.Text = "LOAD REPORT"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(465, 12)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(124, 20)
        Me.L_Warehouse.TabIndex = 18688
        Me.L_Warehouse.Text = "WAREHOUSE"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(461, 35)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(199, 28)
        Me.CB_Warehouse.TabIndex = 18689
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(33, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 20)
        Me.Label10.TabIndex = 18692
        Me.Label10.Text = "SUPPLIER"
        '
        'CB_Supplier
        '
        Me.CB_Supplier.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Supplier.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Supplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Supplier.ForeColor = System.Drawing.Color.Black
        Me.CB_Supplier.FormattingEnabled = True
        Me.CB_Supplier.Items.AddRange(New Object() {"Purchase Order", "Diamond PO", "Production"})
        Me.CB_Supplier.Location = New System.Drawing.Point(26, 110)
        Me.CB_Supplier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Supplier.Name = "CB_Supplier"
        Me.CB_Supplier.Size = New System.Drawing.Size(385, 28)
        Me.CB_Supplier.TabIndex = 18693
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(458, 87)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(165, 20)
        Me.Label13.TabIndex = 18774
        Me.Label13.Text = "BARCODE PREFIX"
        '
        'T_Barcode_Prefix
        '
        Me.T_Barcode_Prefix.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode_Prefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode_Prefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Barcode_Prefix.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode_Prefix.Location = New System.Drawing.Point(461, 110)
        Me.T_Barcode_Prefix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Barcode_Prefix.Name = "T_Barcode_Prefix"
        Me.T_Barcode_Prefix.Size = New System.Drawing.Size(199, 26)
        Me.T_Barcode_Prefix.TabIndex = 18773
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(697, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.TabIndex = 18776
        Me.Label1.Text = "DESCRIPTION"
        '
        'T_Description
        '
        Me.T_Description.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(700, 111)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(199, 26)
        Me.T_Description.TabIndex = 18775
        '
        'Frm_Inventory_Validation_Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1826, 1018)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.T_Barcode_Prefix)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CB_Supplier)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.DG_TEMP)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.P_Gold)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.CB_S_Category)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Frm_Inventory_Validation_Report"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Frm_Inventory_Validation_Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Gold.ResumeLayout(False)
        Me.P_Gold.PerformLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG_TEMP As DataGridView
    Friend WithEvents Button5 As Button
    Friend WithEvents P_Gold As Panel
    Friend WithEvents T_Total_Qty As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents DG As DataGridView
    Friend WithEvents Label29 As Label
    Friend WithEvents CB_S_Category As ComboBox
    Friend WithEvents Label23 As Label
    Friend WithEvents T_Barcode As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents CB_Supplier As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents T_Barcode_Prefix As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents T_Description As TextBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Stock_Transfer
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
        Me.DG_DROP = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Qty_Target = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Qty_Source = New System.Windows.Forms.TextBox()
        Me.B_Submit = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.B_CLose = New System.Windows.Forms.Button()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CB_Warehouse_Target = New System.Windows.Forms.ComboBox()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse_Source = New System.Windows.Forms.ComboBox()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG_DROP
        '
        Me.DG_DROP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_DROP.Location = New System.Drawing.Point(250, 168)
        Me.DG_DROP.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_DROP.Name = "DG_DROP"
        Me.DG_DROP.RowHeadersWidth = 51
        Me.DG_DROP.Size = New System.Drawing.Size(52, 32)
        Me.DG_DROP.TabIndex = 18726
        Me.DG_DROP.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(363, 236)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 20)
        Me.Label5.TabIndex = 18721
        Me.Label5.Text = "QTY TARGET"
        '
        'T_Qty_Target
        '
        Me.T_Qty_Target.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Qty_Target.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Qty_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Qty_Target.ForeColor = System.Drawing.Color.Black
        Me.T_Qty_Target.Location = New System.Drawing.Point(363, 261)
        Me.T_Qty_Target.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Qty_Target.Name = "T_Qty_Target"
        Me.T_Qty_Target.Size = New System.Drawing.Size(197, 26)
        Me.T_Qty_Target.TabIndex = 18720
        Me.T_Qty_Target.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(31, 236)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 20)
        Me.Label4.TabIndex = 18719
        Me.Label4.Text = "QTY SOURCE"
        '
        'T_Qty_Source
        '
        Me.T_Qty_Source.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Qty_Source.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Qty_Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Qty_Source.ForeColor = System.Drawing.Color.Black
        Me.T_Qty_Source.Location = New System.Drawing.Point(31, 261)
        Me.T_Qty_Source.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Qty_Source.Name = "T_Qty_Source"
        Me.T_Qty_Source.ReadOnly = True
        Me.T_Qty_Source.Size = New System.Drawing.Size(197, 26)
        Me.T_Qty_Source.TabIndex = 18718
        Me.T_Qty_Source.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Submit
        '
        Me.B_Submit.BackColor = System.Drawing.Color.Gray
        Me.B_Submit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Submit.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Submit.FlatAppearance.BorderSize = 0
        Me.B_Submit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Submit.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Submit.ForeColor = System.Drawing.Color.White
        Me.B_Submit.Location = New System.Drawing.Point(31, 339)
        Me.B_Submit.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Submit.Name = "B_Submit"
        Me.B_Submit.Size = New System.Drawing.Size(197, 65)
        Me.B_Submit.TabIndex = 18717
        Me.B_Submit.Text = "SUBMIT TRANSFER"
        Me.B_Submit.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(363, 100)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 20)
        Me.Label3.TabIndex = 18716
        Me.Label3.Text = "DESCRIPTION"
        '
        'T_Description
        '
        Me.T_Description.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(363, 125)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Multiline = True
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(197, 75)
        Me.T_Description.TabIndex = 18715
        Me.T_Description.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(39, 100)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 20)
        Me.Label2.TabIndex = 18714
        Me.Label2.Text = "BARCODE"
        '
        'B_CLose
        '
        Me.B_CLose.BackColor = System.Drawing.Color.Gray
        Me.B_CLose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_CLose.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_CLose.FlatAppearance.BorderSize = 0
        Me.B_CLose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLose.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLose.ForeColor = System.Drawing.Color.White
        Me.B_CLose.Location = New System.Drawing.Point(367, 339)
        Me.B_CLose.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLose.Name = "B_CLose"
        Me.B_CLose.Size = New System.Drawing.Size(197, 65)
        Me.B_CLose.TabIndex = 18713
        Me.B_CLose.Text = "CLOSE"
        Me.B_CLose.UseVisualStyleBackColor = False
        '
        'T_Barcode
        '
        Me.T_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(39, 125)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(197, 26)
        Me.T_Barcode.TabIndex = 18712
        Me.T_Barcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(359, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(198, 20)
        Me.Label1.TabIndex = 18710
        Me.Label1.Text = "TARGET WAREHOUSE"
        '
        'CB_Warehouse_Target
        '
        Me.CB_Warehouse_Target.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse_Target.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Warehouse_Target.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse_Target.FormattingEnabled = True
        Me.CB_Warehouse_Target.Location = New System.Drawing.Point(363, 42)
        Me.CB_Warehouse_Target.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse_Target.Name = "CB_Warehouse_Target"
        Me.CB_Warehouse_Target.Size = New System.Drawing.Size(197, 28)
        Me.CB_Warehouse_Target.TabIndex = 18711
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(41, 18)
        Me.L_Warehouse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(203, 20)
        Me.L_Warehouse.TabIndex = 18708
        Me.L_Warehouse.Text = "SOURCE WAREHOUSE"
        '
        'CB_Warehouse_Source
        '
        Me.CB_Warehouse_Source.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse_Source.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse_Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Warehouse_Source.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse_Source.FormattingEnabled = True
        Me.CB_Warehouse_Source.Location = New System.Drawing.Point(43, 42)
        Me.CB_Warehouse_Source.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Warehouse_Source.Name = "CB_Warehouse_Source"
        Me.CB_Warehouse_Source.Size = New System.Drawing.Size(197, 28)
        Me.CB_Warehouse_Source.TabIndex = 18709
        '
        'Frm_Operations_Stock_Transfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(619, 432)
        Me.Controls.Add(Me.DG_DROP)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Qty_Target)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Qty_Source)
        Me.Controls.Add(Me.B_Submit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.B_CLose)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB_Warehouse_Target)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse_Source)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Operations_Stock_Transfer"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations Stock Transfer"
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG_DROP As DataGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents T_Qty_Target As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Qty_Source As TextBox
    Friend WithEvents B_Submit As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Description As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents B_CLose As Button
    Friend WithEvents T_Barcode As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents CB_Warehouse_Target As ComboBox
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse_Source As ComboBox
End Class

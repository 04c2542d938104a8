<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Setup_Money_Transfer_Configuration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Setup_Money_Transfer_Configuration))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Type = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Min = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CB_Account = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_Currency = New System.Windows.Forms.ComboBox()
        Me.RB_Flat_Rate = New System.Windows.Forms.RadioButton()
        Me.RB_Thresholds = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Comission = New System.Windows.Forms.TextBox()
        Me.T_Rate = New System.Windows.Forms.TextBox()
        Me.T_Max = New System.Windows.Forms.TextBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CB_Section = New System.Windows.Forms.ComboBox()
        Me.Panel1.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_Warehouse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L_Warehouse.Location = New System.Drawing.Point(31, 81)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(61, 25)
        Me.L_Warehouse.TabIndex = 18691
        Me.L_Warehouse.Text = "Type"
        '
        'CB_Type
        '
        Me.CB_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Type.ForeColor = System.Drawing.Color.Black
        Me.CB_Type.FormattingEnabled = True
        Me.CB_Type.Location = New System.Drawing.Point(159, 77)
        Me.CB_Type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Type.Name = "CB_Type"
        Me.CB_Type.Size = New System.Drawing.Size(213, 33)
        Me.CB_Type.TabIndex = 18692
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(10, 17)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 21)
        Me.Label3.TabIndex = 18690
        Me.Label3.Text = "Min"
        '
        'T_Min
        '
        Me.T_Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Min.ForeColor = System.Drawing.Color.Black
        Me.T_Min.Location = New System.Drawing.Point(120, 14)
        Me.T_Min.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Min.Name = "T_Min"
        Me.T_Min.Size = New System.Drawing.Size(116, 26)
        Me.T_Min.TabIndex = 18689
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(31, 133)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 25)
        Me.Label1.TabIndex = 18693
        Me.Label1.Text = "Account"
        '
        'CB_Account
        '
        Me.CB_Account.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Account.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Account.ForeColor = System.Drawing.Color.Black
        Me.CB_Account.FormattingEnabled = True
        Me.CB_Account.Location = New System.Drawing.Point(159, 130)
        Me.CB_Account.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Account.Name = "CB_Account"
        Me.CB_Account.Size = New System.Drawing.Size(213, 33)
        Me.CB_Account.TabIndex = 18694
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(31, 194)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 25)
        Me.Label2.TabIndex = 18695
        Me.Label2.Text = "Currency"
        '
        'CB_Currency
        '
        Me.CB_Currency.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Currency.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Currency.ForeColor = System.Drawing.Color.White
        Me.CB_Currency.FormattingEnabled = True
        Me.CB_Currency.Items.AddRange(New Object() {"USD", "LBP"})
        Me.CB_Currency.Location = New System.Drawing.Point(159, 192)
        Me.CB_Currency.BackColor = Color.Gray
        Me.CB_Currency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Currency.Name = "CB_Currency"
        Me.CB_Currency.Size = New System.Drawing.Size(213, 33)
        Me.CB_Currency.TabIndex = 18696
        '
        'RB_Flat_Rate
        '
        Me.RB_Flat_Rate.AutoSize = True
        Me.RB_Flat_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RB_Flat_Rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RB_Flat_Rate.Location = New System.Drawing.Point(434, 53)
        Me.RB_Flat_Rate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RB_Flat_Rate.Name = "RB_Flat_Rate"
        Me.RB_Flat_Rate.Size = New System.Drawing.Size(119, 29)
        Me.RB_Flat_Rate.TabIndex = 18697
        Me.RB_Flat_Rate.TabStop = True
        Me.RB_Flat_Rate.Text = "Flat Rate"
        Me.RB_Flat_Rate.UseVisualStyleBackColor = True
        '
        'RB_Thresholds
        '
        Me.RB_Thresholds.AutoSize = True
        Me.RB_Thresholds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RB_Thresholds.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RB_Thresholds.Location = New System.Drawing.Point(434, 100)
        Me.RB_Thresholds.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RB_Thresholds.Name = "RB_Thresholds"
        Me.RB_Thresholds.Size = New System.Drawing.Size(141, 29)
        Me.RB_Thresholds.TabIndex = 18698
        Me.RB_Thresholds.TabStop = True
        Me.RB_Thresholds.Text = "Thresholds"
        Me.RB_Thresholds.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.T_Comission)
        Me.Panel1.Controls.Add(Me.T_Rate)
        Me.Panel1.Controls.Add(Me.T_Max)
        Me.Panel1.Controls.Add(Me.T_Min)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(596, 2)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(834, 295)
        Me.Panel1.TabIndex = 18699
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(120, 190)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 46)
        Me.Button1.TabIndex = 18702
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(10, 142)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 21)
        Me.Label6.TabIndex = 18695
        Me.Label6.Text = "Comission%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(10, 97)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 21)
        Me.Label5.TabIndex = 18694
        Me.Label5.Text = "Rate"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(10, 57)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 21)
        Me.Label4.TabIndex = 18693
        Me.Label4.Text = "Max"
        '
        'T_Comission
        '
        Me.T_Comission.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Comission.ForeColor = System.Drawing.Color.Black
        Me.T_Comission.Location = New System.Drawing.Point(120, 138)
        Me.T_Comission.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Comission.Name = "T_Comission"
        Me.T_Comission.Size = New System.Drawing.Size(116, 26)
        Me.T_Comission.TabIndex = 18692
        '
        'T_Rate
        '
        Me.T_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Rate.ForeColor = System.Drawing.Color.Black
        Me.T_Rate.Location = New System.Drawing.Point(120, 94)
        Me.T_Rate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Rate.Name = "T_Rate"
        Me.T_Rate.Size = New System.Drawing.Size(116, 26)
        Me.T_Rate.TabIndex = 18691
        '
        'T_Max
        '
        Me.T_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Max.ForeColor = System.Drawing.Color.Black
        Me.T_Max.Location = New System.Drawing.Point(120, 54)
        Me.T_Max.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Max.Name = "T_Max"
        Me.T_Max.Size = New System.Drawing.Size(116, 26)
        Me.T_Max.TabIndex = 18690
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(12, 304)
        Me.DG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1415, 490)
        Me.DG.TabIndex = 18700
        '
        'Column1
        '
        Me.Column1.HeaderText = "DELETE"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 63
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1234, 801)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(192, 54)
        Me.Button2.TabIndex = 18701
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(31, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 25)
        Me.Label7.TabIndex = 18702
        Me.Label7.Text = "Section"
        '
        'CB_Section
        '
        Me.CB_Section.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Section.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Section.ForeColor = System.Drawing.Color.White
        Me.CB_Section.FormattingEnabled = True
        Me.CB_Section.Items.AddRange(New Object() {"SEND", "RECEIVE"})
        Me.CB_Section.Location = New System.Drawing.Point(159, 19)
        Me.CB_Section.BackColor = Color.Gray
        Me.CB_Section.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Section.Name = "CB_Section"
        Me.CB_Section.Size = New System.Drawing.Size(213, 33)
        Me.CB_Section.TabIndex = 18703
        '
        'Frm_Setup_Money_Transfer_Configuration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1441, 922)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CB_Section)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.RB_Thresholds)
        Me.Controls.Add(Me.RB_Flat_Rate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CB_Currency)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB_Account)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Type)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Frm_Setup_Money_Transfer_Configuration"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Money Transfer Configuration"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Type As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Min As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents CB_Account As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CB_Currency As ComboBox
    Friend WithEvents RB_Flat_Rate As RadioButton
    Friend WithEvents RB_Thresholds As RadioButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Comission As TextBox
    Friend WithEvents T_Rate As TextBox
    Friend WithEvents T_Max As TextBox
    Friend WithEvents DG As DataGridView
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents CB_Section As ComboBox
End Class

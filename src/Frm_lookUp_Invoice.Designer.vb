<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_lookUp_Invoice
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_lookUp_Invoice))
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.DTP_To = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Invoice_Number = New System.Windows.Forms.TextBox()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Client_Filter = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.B_Return_From_Branch = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle3
        Me.DG.Location = New System.Drawing.Point(12, 181)
        Me.DG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.RowTemplate.Height = 45
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1007, 330)
        Me.DG.TabIndex = 1843
        '
        'Column1
        '
        Me.Column1.HeaderText = "SELECT"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 67
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(167, 38)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(149, 26)
        Me.DTP_From.TabIndex = 1845
        '
        'DTP_To
        '
        Me.DTP_To.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_To.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_To.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_To.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_To.Location = New System.Drawing.Point(167, 86)
        Me.DTP_To.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_To.Name = "DTP_To"
        Me.DTP_To.Size = New System.Drawing.Size(149, 26)
        Me.DTP_To.TabIndex = 1846
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(16, 38)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(132, 24)
        Me.Label15.TabIndex = 1847
        Me.Label15.Text = "FROM DATE"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 24)
        Me.Label1.TabIndex = 1848
        Me.Label1.Text = "TO DATE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(335, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 24)
        Me.Label2.TabIndex = 1849
        Me.Label2.Text = "INVOICE#"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Invoice_Number
        '
        Me.T_Invoice_Number.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Invoice_Number.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Invoice_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_Invoice_Number.ForeColor = System.Drawing.Color.Black
        Me.T_Invoice_Number.Location = New System.Drawing.Point(520, 19)
        Me.T_Invoice_Number.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Invoice_Number.Name = "T_Invoice_Number"
        Me.T_Invoice_Number.Size = New System.Drawing.Size(228, 30)
        Me.T_Invoice_Number.TabIndex = 1850
        '
        'T_Barcode
        '
        Me.T_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(520, 76)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(228, 30)
        Me.T_Barcode.TabIndex = 1855
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(335, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 24)
        Me.Label3.TabIndex = 1854
        Me.Label3.Text = "BARCODE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Client_Filter
        '
        Me.T_Client_Filter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Client_Filter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Client_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.T_Client_Filter.ForeColor = System.Drawing.Color.Black
        Me.T_Client_Filter.Location = New System.Drawing.Point(520, 136)
        Me.T_Client_Filter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Client_Filter.Name = "T_Client_Filter"
        Me.T_Client_Filter.Size = New System.Drawing.Size(228, 30)
        Me.T_Client_Filter.TabIndex = 1857
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(335, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(162, 24)
        Me.Label4.TabIndex = 1856
        Me.Label4.Text = "CLIENT FILTER"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(789, 522)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(230, 62)
        Me.B_Search.TabIndex = 18649
        Me.B_Search.Text = "CLOSE"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(789, 20)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 62)
        Me.Button2.TabIndex = 18650
        Me.Button2.Text = "SEARCH"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'B_Return_From_Branch
        '
        Me.B_Return_From_Branch.BackColor = System.Drawing.Color.Gray
        Me.B_Return_From_Branch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Return_From_Branch.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Return_From_Branch.FlatAppearance.BorderSize = 0
        Me.B_Return_From_Branch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Return_From_Branch.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Return_From_Branch.ForeColor = System.Drawing.Color.White
        Me.B_Return_From_Branch.Location = New System.Drawing.Point(789, 101)
        Me.B_Return_From_Branch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Return_From_Branch.Name = "B_Return_From_Branch"
        Me.B_Return_From_Branch.Size = New System.Drawing.Size(230, 62)
        Me.B_Return_From_Branch.TabIndex = 18651
        Me.B_Return_From_Branch.Text = "RETURN FROM BRANCH"
        Me.B_Return_From_Branch.UseVisualStyleBackColor = False
        '
        'Frm_lookUp_Invoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1053, 597)
        Me.Controls.Add(Me.B_Return_From_Branch)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.T_Client_Filter)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Invoice_Number)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_To)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.DG)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Frm_lookUp_Invoice"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LookUp Invoice"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG As DataGridView
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents DTP_To As DateTimePicker
    Friend WithEvents Label15 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents T_Invoice_Number As TextBox
    Friend WithEvents T_Barcode As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Client_Filter As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents B_Search As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents B_Return_From_Branch As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Setup_Expenses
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Setup_Expenses))
        Me.B_Delete = New System.Windows.Forms.Button()
        Me.DG1 = New System.Windows.Forms.DataGridView()
        Me.T_Expense = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.B_Update = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.T_Category = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'B_Delete
        '
        Me.B_Delete.BackColor = System.Drawing.Color.Gray
        Me.B_Delete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Delete.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Delete.FlatAppearance.BorderSize = 0
        Me.B_Delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Delete.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Delete.ForeColor = System.Drawing.Color.White
        Me.B_Delete.Location = New System.Drawing.Point(976, 245)
        Me.B_Delete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(147, 62)
        Me.B_Delete.TabIndex = 5
        Me.B_Delete.Text = "DELETE"
        Me.B_Delete.UseVisualStyleBackColor = False
        Me.B_Delete.Visible = False
        '
        'DG1
        '
        Me.DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG1.Location = New System.Drawing.Point(127, 96)
        Me.DG1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG1.Name = "DG1"
        Me.DG1.RowHeadersWidth = 51
        Me.DG1.Size = New System.Drawing.Size(51, 65)
        Me.DG1.TabIndex = 166
        Me.DG1.Visible = False
        '
        'T_Expense
        '
        Me.T_Expense.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Expense.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Expense.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Expense.ForeColor = System.Drawing.Color.Black
        Me.T_Expense.Location = New System.Drawing.Point(16, 34)
        Me.T_Expense.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Expense.Name = "T_Expense"
        Me.T_Expense.Size = New System.Drawing.Size(327, 26)
        Me.T_Expense.TabIndex = 1
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(976, 478)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(147, 62)
        Me.Button4.TabIndex = 170
        Me.Button4.Text = "CLOSE"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'B_Update
        '
        Me.B_Update.BackColor = System.Drawing.Color.Gray
        Me.B_Update.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Update.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Update.FlatAppearance.BorderSize = 0
        Me.B_Update.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Update.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Update.ForeColor = System.Drawing.Color.White
        Me.B_Update.Location = New System.Drawing.Point(976, 136)
        Me.B_Update.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Update.Name = "B_Update"
        Me.B_Update.Size = New System.Drawing.Size(147, 62)
        Me.B_Update.TabIndex = 4
        Me.B_Update.Text = "UPDATE"
        Me.B_Update.UseVisualStyleBackColor = False
        Me.B_Update.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(976, 19)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(147, 62)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "ADD"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 20)
        Me.Label1.TabIndex = 164
        Me.Label1.Text = "Expense Type"
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle14
        Me.DG.Location = New System.Drawing.Point(16, 96)
        Me.DG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(718, 443)
        Me.DG.TabIndex = 171
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "Select Item"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 25
        '
        'T_Category
        '
        Me.T_Category.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Category.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Category.ForeColor = System.Drawing.Color.Black
        Me.T_Category.Location = New System.Drawing.Point(370, 37)
        Me.T_Category.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Category.Name = "T_Category"
        Me.T_Category.Size = New System.Drawing.Size(340, 26)
        Me.T_Category.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(370, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 20)
        Me.Label2.TabIndex = 173
        Me.Label2.Text = "Category"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frm_Setup_Expenses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1235, 576)
        Me.Controls.Add(Me.T_Category)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.B_Delete)
        Me.Controls.Add(Me.DG1)
        Me.Controls.Add(Me.T_Expense)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.B_Update)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Frm_Setup_Expenses"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup -> Expense Types"
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents B_Delete As Button
    Friend WithEvents DG1 As DataGridView
    Friend WithEvents T_Expense As TextBox
    Friend WithEvents Button4 As Button
    Friend WithEvents B_Update As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents DG As DataGridView
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents T_Category As TextBox
    Friend WithEvents Label2 As Label
End Class

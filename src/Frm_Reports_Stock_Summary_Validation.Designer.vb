<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Stock_Summary_Validation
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.L_Category = New System.Windows.Forms.Label()
        Me.CB_Category = New System.Windows.Forms.ComboBox()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.DG_Drop = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.B_Load_Details = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RB_Qty_All = New System.Windows.Forms.RadioButton()
        Me.RB_QTY_Greater_Zero = New System.Windows.Forms.RadioButton()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'L_Category
        '
        Me.L_Category.AutoSize = True
        Me.L_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_Category.ForeColor = System.Drawing.Color.Black
        Me.L_Category.Location = New System.Drawing.Point(19, 50)
        Me.L_Category.Name = "L_Category"
        Me.L_Category.Size = New System.Drawing.Size(63, 16)
        Me.L_Category.TabIndex = 1891
        Me.L_Category.Text = "Category"
        '
        'CB_Category
        '
        Me.CB_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Category.ForeColor = System.Drawing.Color.Black
        Me.CB_Category.FormattingEnabled = True
        Me.CB_Category.Location = New System.Drawing.Point(136, 50)
        Me.CB_Category.Name = "CB_Category"
        Me.CB_Category.Size = New System.Drawing.Size(274, 24)
        Me.CB_Category.TabIndex = 1890
        '
        'T_Description
        '
        Me.T_Description.BackColor = System.Drawing.Color.White
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Description.ForeColor = System.Drawing.Color.Red
        Me.T_Description.Location = New System.Drawing.Point(136, 18)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(274, 22)
        Me.T_Description.TabIndex = 1889
        Me.T_Description.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle3
        Me.DG.Location = New System.Drawing.Point(12, 101)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(810, 495)
        Me.DG.TabIndex = 1887
        '
        'DG_Drop
        '
        Me.DG_Drop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Drop.Location = New System.Drawing.Point(342, 47)
        Me.DG_Drop.Name = "DG_Drop"
        Me.DG_Drop.RowHeadersWidth = 51
        Me.DG_Drop.Size = New System.Drawing.Size(39, 26)
        Me.DG_Drop.TabIndex = 1886
        Me.DG_Drop.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(19, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 16)
        Me.Label5.TabIndex = 1885
        Me.Label5.Text = "Description Filter"
        '
        'B_Load_Details
        '
        Me.B_Load_Details.BackColor = System.Drawing.Color.Gray
        Me.B_Load_Details.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Load_Details.FlatAppearance.BorderSize = 4
        Me.B_Load_Details.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Load_Details.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Load_Details.ForeColor = System.Drawing.Color.White
        Me.B_Load_Details.Location = New System.Drawing.Point(672, 18)
        Me.B_Load_Details.Name = "B_Load_Details"
        Me.B_Load_Details.Size = New System.Drawing.Size(137, 55)
        Me.B_Load_Details.TabIndex = 1880
        Me.B_Load_Details.Text = "Load Report"
        Me.B_Load_Details.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RB_Qty_All)
        Me.GroupBox2.Controls.Add(Me.RB_QTY_Greater_Zero)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(493, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(127, 67)
        Me.GroupBox2.TabIndex = 1892
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Quantity"
        '
        'RB_Qty_All
        '
        Me.RB_Qty_All.AutoSize = True
        Me.RB_Qty_All.Checked = True
        Me.RB_Qty_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Qty_All.ForeColor = System.Drawing.Color.Black
        Me.RB_Qty_All.Location = New System.Drawing.Point(66, 40)
        Me.RB_Qty_All.Name = "RB_Qty_All"
        Me.RB_Qty_All.Size = New System.Drawing.Size(49, 20)
        Me.RB_Qty_All.TabIndex = 267
        Me.RB_Qty_All.TabStop = True
        Me.RB_Qty_All.Text = "ALL"
        Me.RB_Qty_All.UseVisualStyleBackColor = True
        '
        'RB_QTY_Greater_Zero
        '
        Me.RB_QTY_Greater_Zero.AutoSize = True
        Me.RB_QTY_Greater_Zero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_QTY_Greater_Zero.ForeColor = System.Drawing.Color.Black
        Me.RB_QTY_Greater_Zero.Location = New System.Drawing.Point(66, 13)
        Me.RB_QTY_Greater_Zero.Name = "RB_QTY_Greater_Zero"
        Me.RB_QTY_Greater_Zero.Size = New System.Drawing.Size(43, 20)
        Me.RB_QTY_Greater_Zero.TabIndex = 265
        Me.RB_QTY_Greater_Zero.Text = "> 0"
        Me.RB_QTY_Greater_Zero.UseVisualStyleBackColor = True
        '
        'B_CLOSE
        '
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.B_CLOSE.FlatAppearance.BorderSize = 0
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(731, 628)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 47)
        Me.B_CLOSE.TabIndex = 1896
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Reports_Stock_Summary_Validation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1155, 687)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.L_Category)
        Me.Controls.Add(Me.CB_Category)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.DG_Drop)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.B_Load_Details)
        Me.Name = "Frm_Reports_Stock_Summary_Validation"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stock_Summary_Validation"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Drop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents L_Category As Label
    Friend WithEvents CB_Category As ComboBox
    Friend WithEvents T_Description As TextBox
    Friend WithEvents DG As DataGridView
    Friend WithEvents DG_Drop As DataGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents B_Load_Details As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents RB_Qty_All As RadioButton
    Friend WithEvents RB_QTY_Greater_Zero As RadioButton
    Friend WithEvents B_CLOSE As Button
End Class

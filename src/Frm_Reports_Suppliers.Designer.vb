<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Suppliers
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Reports_Suppliers))
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.L_CASH = New System.Windows.Forms.Label()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.B_Print_Report = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.T_LookUp = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CB_Qty_All = New System.Windows.Forms.CheckBox()
        Me.CB_QTY_Greater_Zero = New System.Windows.Forms.CheckBox()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG.Location = New System.Drawing.Point(12, 157)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(899, 371)
        Me.DG.TabIndex = 608
        '
        'L_CASH
        '
        Me.L_CASH.AutoSize = True
        Me.L_CASH.BackColor = System.Drawing.Color.White
        Me.L_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_CASH.ForeColor = System.Drawing.Color.Black
        Me.L_CASH.Location = New System.Drawing.Point(31, 588)
        Me.L_CASH.Name = "L_CASH"
        Me.L_CASH.Size = New System.Drawing.Size(58, 16)
        Me.L_CASH.TabIndex = 607
        Me.L_CASH.Text = "TOTAL  "
        '
        'T_Total
        '
        Me.T_Total.BackColor = System.Drawing.Color.White
        Me.T_Total.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total.ForeColor = System.Drawing.Color.Black
        Me.T_Total.HideSelection = False
        Me.T_Total.Location = New System.Drawing.Point(110, 589)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(216, 15)
        Me.T_Total.TabIndex = 606
        Me.T_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Print_Report
        '
        Me.B_Print_Report.BackColor = System.Drawing.Color.Gray
        Me.B_Print_Report.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Print_Report.FlatAppearance.BorderSize = 4
        Me.B_Print_Report.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print_Report.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Print_Report.ForeColor = System.Drawing.Color.White
        Me.B_Print_Report.Location = New System.Drawing.Point(401, 570)
        Me.B_Print_Report.Name = "B_Print_Report"
        Me.B_Print_Report.Size = New System.Drawing.Size(142, 53)
        Me.B_Print_Report.TabIndex = 605
        Me.B_Print_Report.Text = "Print Report"
        Me.B_Print_Report.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(466, 35)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 16)
        Me.Label15.TabIndex = 604
        Me.Label15.Text = "Search Box"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_LookUp
        '
        Me.T_LookUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_LookUp.ForeColor = System.Drawing.Color.Black
        Me.T_LookUp.Location = New System.Drawing.Point(371, 63)
        Me.T_LookUp.Name = "T_LookUp"
        Me.T_LookUp.Size = New System.Drawing.Size(296, 22)
        Me.T_LookUp.TabIndex = 603
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CB_Qty_All)
        Me.GroupBox2.Controls.Add(Me.CB_QTY_Greater_Zero)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(187, 92)
        Me.GroupBox2.TabIndex = 602
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Account Balance"
        '
        'CB_Qty_All
        '
        Me.CB_Qty_All.AutoSize = True
        Me.CB_Qty_All.BackColor = System.Drawing.Color.Gray
        Me.CB_Qty_All.Checked = True
        Me.CB_Qty_All.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Qty_All.ForeColor = System.Drawing.Color.White
        Me.CB_Qty_All.Location = New System.Drawing.Point(127, 51)
        Me.CB_Qty_All.Name = "CB_Qty_All"
        Me.CB_Qty_All.Size = New System.Drawing.Size(42, 20)
        Me.CB_Qty_All.TabIndex = 255
        Me.CB_Qty_All.Text = "All"
        Me.CB_Qty_All.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB_Qty_All.UseVisualStyleBackColor = True
        '
        'CB_QTY_Greater_Zero
        '
        Me.CB_QTY_Greater_Zero.AutoSize = True
        Me.CB_QTY_Greater_Zero.BackColor = System.Drawing.Color.Gray
        Me.CB_QTY_Greater_Zero.ForeColor = System.Drawing.Color.White
        Me.CB_QTY_Greater_Zero.Location = New System.Drawing.Point(127, 13)
        Me.CB_QTY_Greater_Zero.Name = "CB_QTY_Greater_Zero"
        Me.CB_QTY_Greater_Zero.Size = New System.Drawing.Size(47, 20)
        Me.CB_QTY_Greater_Zero.TabIndex = 254
        Me.CB_QTY_Greater_Zero.Text = " > 0"
        Me.CB_QTY_Greater_Zero.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB_QTY_Greater_Zero.UseVisualStyleBackColor = True
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderSize = 4
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(751, 42)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(132, 60)
        Me.B_Search.TabIndex = 601
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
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
        Me.B_CLOSE.Location = New System.Drawing.Point(785, 570)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 53)
        Me.B_CLOSE.TabIndex = 1896
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Reports_Suppliers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1020, 687)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.L_CASH)
        Me.Controls.Add(Me.T_Total)
        Me.Controls.Add(Me.B_Print_Report)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.T_LookUp)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.B_Search)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm_Reports_Suppliers"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports Suppliers"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents L_CASH As System.Windows.Forms.Label
    Friend WithEvents T_Total As System.Windows.Forms.TextBox
    Friend WithEvents B_Print_Report As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents T_LookUp As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Qty_All As System.Windows.Forms.CheckBox
    Friend WithEvents CB_QTY_Greater_Zero As System.Windows.Forms.CheckBox
    Friend WithEvents B_Search As System.Windows.Forms.Button
    Friend WithEvents B_CLOSE As System.Windows.Forms.Button
End Class

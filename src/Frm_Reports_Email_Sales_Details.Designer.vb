<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Email_Sales_Details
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
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.L_Discount = New System.Windows.Forms.Label()
        Me.T_Discounted_Amounts = New System.Windows.Forms.TextBox()
        Me.L_CASH = New System.Windows.Forms.Label()
        Me.T_CASH = New System.Windows.Forms.TextBox()
        Me.B_Print = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(23, 32)
        Me.DG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(273, 70)
        Me.DG.TabIndex = 617
        Me.DG.Visible = False
        '
        'L_Discount
        '
        Me.L_Discount.AutoSize = True
        Me.L_Discount.BackColor = System.Drawing.Color.White
        Me.L_Discount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Discount.ForeColor = System.Drawing.Color.Black
        Me.L_Discount.Location = New System.Drawing.Point(41, 267)
        Me.L_Discount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Discount.Name = "L_Discount"
        Me.L_Discount.Size = New System.Drawing.Size(173, 22)
        Me.L_Discount.TabIndex = 635
        Me.L_Discount.Text = "TOTAL  DISCOUNTS"
        Me.L_Discount.Visible = False
        '
        'T_Discounted_Amounts
        '
        Me.T_Discounted_Amounts.BackColor = System.Drawing.Color.White
        Me.T_Discounted_Amounts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Discounted_Amounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Discounted_Amounts.ForeColor = System.Drawing.Color.Black
        Me.T_Discounted_Amounts.HideSelection = False
        Me.T_Discounted_Amounts.Location = New System.Drawing.Point(23, 300)
        Me.T_Discounted_Amounts.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Discounted_Amounts.Name = "T_Discounted_Amounts"
        Me.T_Discounted_Amounts.Size = New System.Drawing.Size(261, 26)
        Me.T_Discounted_Amounts.TabIndex = 634
        Me.T_Discounted_Amounts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_Discounted_Amounts.Visible = False
        '
        'L_CASH
        '
        Me.L_CASH.AutoSize = True
        Me.L_CASH.BackColor = System.Drawing.Color.White
        Me.L_CASH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_CASH.ForeColor = System.Drawing.Color.Black
        Me.L_CASH.Location = New System.Drawing.Point(23, 209)
        Me.L_CASH.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_CASH.Name = "L_CASH"
        Me.L_CASH.Size = New System.Drawing.Size(129, 22)
        Me.L_CASH.TabIndex = 633
        Me.L_CASH.Text = "TOTAL  SALES"
        Me.L_CASH.Visible = False
        '
        'T_CASH
        '
        Me.T_CASH.BackColor = System.Drawing.Color.White
        Me.T_CASH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CASH.ForeColor = System.Drawing.Color.Black
        Me.T_CASH.HideSelection = False
        Me.T_CASH.Location = New System.Drawing.Point(23, 235)
        Me.T_CASH.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_CASH.Name = "T_CASH"
        Me.T_CASH.Size = New System.Drawing.Size(242, 26)
        Me.T_CASH.TabIndex = 632
        Me.T_CASH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_CASH.Visible = False
        '
        'B_Print
        '
        Me.B_Print.BackColor = System.Drawing.Color.Gray
        Me.B_Print.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Print.FlatAppearance.BorderSize = 4
        Me.B_Print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Print.ForeColor = System.Drawing.Color.White
        Me.B_Print.Location = New System.Drawing.Point(296, 222)
        Me.B_Print.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_Print.Name = "B_Print"
        Me.B_Print.Size = New System.Drawing.Size(247, 53)
        Me.B_Print.TabIndex = 631
        Me.B_Print.Text = "Print Report"
        Me.B_Print.UseVisualStyleBackColor = True
        Me.B_Print.Visible = False
        '
        'Frm_Reports_Email_Sales_Details
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(584, 353)
        Me.Controls.Add(Me.L_Discount)
        Me.Controls.Add(Me.T_Discounted_Amounts)
        Me.Controls.Add(Me.L_CASH)
        Me.Controls.Add(Me.T_CASH)
        Me.Controls.Add(Me.B_Print)
        Me.Controls.Add(Me.DG)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Frm_Reports_Email_Sales_Details"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales Details"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG As DataGridView
    Friend WithEvents L_Discount As Label
    Friend WithEvents T_Discounted_Amounts As TextBox
    Friend WithEvents L_CASH As Label
    Friend WithEvents T_CASH As TextBox
    Friend WithEvents B_Print As Button
End Class

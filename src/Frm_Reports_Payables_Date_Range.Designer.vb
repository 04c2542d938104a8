<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Payables_Date_Range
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Cheques = New System.Windows.Forms.TextBox()
        Me.T_Total_USD_Cheques = New System.Windows.Forms.TextBox()
        Me.B_Print_Report = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Total_LBP_Cash = New System.Windows.Forms.TextBox()
        Me.L_CASH = New System.Windows.Forms.Label()
        Me.T_Total_USD_Cash = New System.Windows.Forms.TextBox()
        Me.DG_Details = New System.Windows.Forms.DataGridView()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(397, 605)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 16)
        Me.Label7.TabIndex = 642
        Me.Label7.Text = "CHEQUES"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(186, 608)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 16)
        Me.Label5.TabIndex = 641
        Me.Label5.Text = "CASH"
        '
        'T_Total_LBP_Cheques
        '
        Me.T_Total_LBP_Cheques.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Cheques.HideSelection = False
        Me.T_Total_LBP_Cheques.Location = New System.Drawing.Point(356, 657)
        Me.T_Total_LBP_Cheques.Name = "T_Total_LBP_Cheques"
        Me.T_Total_LBP_Cheques.Size = New System.Drawing.Size(176, 22)
        Me.T_Total_LBP_Cheques.TabIndex = 640
        Me.T_Total_LBP_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Total_USD_Cheques
        '
        Me.T_Total_USD_Cheques.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Cheques.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_USD_Cheques.ForeColor = System.Drawing.Color.Black
        Me.T_Total_USD_Cheques.HideSelection = False
        Me.T_Total_USD_Cheques.Location = New System.Drawing.Point(356, 626)
        Me.T_Total_USD_Cheques.Name = "T_Total_USD_Cheques"
        Me.T_Total_USD_Cheques.Size = New System.Drawing.Size(176, 22)
        Me.T_Total_USD_Cheques.TabIndex = 639
        Me.T_Total_USD_Cheques.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Print_Report
        '
        Me.B_Print_Report.BackColor = System.Drawing.Color.Gray
        Me.B_Print_Report.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Print_Report.FlatAppearance.BorderSize = 4
        Me.B_Print_Report.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Print_Report.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Print_Report.ForeColor = System.Drawing.Color.White
        Me.B_Print_Report.Location = New System.Drawing.Point(654, 628)
        Me.B_Print_Report.Name = "B_Print_Report"
        Me.B_Print_Report.Size = New System.Drawing.Size(142, 53)
        Me.B_Print_Report.TabIndex = 637
        Me.B_Print_Report.Text = "Print Report"
        Me.B_Print_Report.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(24, 660)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 636
        Me.Label2.Text = "TOTAL LBP"
        '
        'T_Total_LBP_Cash
        '
        Me.T_Total_LBP_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_LBP_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_LBP_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_LBP_Cash.HideSelection = False
        Me.T_Total_LBP_Cash.Location = New System.Drawing.Point(130, 660)
        Me.T_Total_LBP_Cash.Name = "T_Total_LBP_Cash"
        Me.T_Total_LBP_Cash.Size = New System.Drawing.Size(176, 22)
        Me.T_Total_LBP_Cash.TabIndex = 635
        Me.T_Total_LBP_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_CASH
        '
        Me.L_CASH.AutoSize = True
        Me.L_CASH.BackColor = System.Drawing.Color.White
        Me.L_CASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.L_CASH.ForeColor = System.Drawing.Color.Black
        Me.L_CASH.Location = New System.Drawing.Point(24, 628)
        Me.L_CASH.Name = "L_CASH"
        Me.L_CASH.Size = New System.Drawing.Size(62, 16)
        Me.L_CASH.TabIndex = 634
        Me.L_CASH.Text = "TOTAL $"
        '
        'T_Total_USD_Cash
        '
        Me.T_Total_USD_Cash.BackColor = System.Drawing.Color.White
        Me.T_Total_USD_Cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total_USD_Cash.ForeColor = System.Drawing.Color.Black
        Me.T_Total_USD_Cash.HideSelection = False
        Me.T_Total_USD_Cash.Location = New System.Drawing.Point(130, 629)
        Me.T_Total_USD_Cash.Name = "T_Total_USD_Cash"
        Me.T_Total_USD_Cash.Size = New System.Drawing.Size(176, 22)
        Me.T_Total_USD_Cash.TabIndex = 633
        Me.T_Total_USD_Cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG_Details
        '
        Me.DG_Details.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Details.BackgroundColor = System.Drawing.Color.White
        Me.DG_Details.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Details.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG_Details.Location = New System.Drawing.Point(13, 87)
        Me.DG_Details.Name = "DG_Details"
        Me.DG_Details.RowHeadersVisible = False
        Me.DG_Details.RowHeadersWidth = 51
        Me.DG_Details.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Details.Size = New System.Drawing.Size(1052, 494)
        Me.DG_Details.TabIndex = 632
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(11, 13)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 16)
        Me.Label15.TabIndex = 645
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(94, 7)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(137, 22)
        Me.DTP_From.TabIndex = 644
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(11, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 16)
        Me.Label3.TabIndex = 647
        Me.Label3.Text = "TO"
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderSize = 4
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(345, 9)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(118, 55)
        Me.B_Search.TabIndex = 643
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(94, 42)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(137, 22)
        Me.DTP_TO.TabIndex = 646
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(511, 33)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(39, 26)
        Me.DG_Temp.TabIndex = 648
        Me.DG_Temp.Visible = False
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
        Me.B_CLOSE.Location = New System.Drawing.Point(919, 629)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 53)
        Me.B_CLOSE.TabIndex = 1896
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Reports_Payables_Date_Range
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1155, 687)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.DTP_TO)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Total_LBP_Cheques)
        Me.Controls.Add(Me.T_Total_USD_Cheques)
        Me.Controls.Add(Me.B_Print_Report)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Total_LBP_Cash)
        Me.Controls.Add(Me.L_CASH)
        Me.Controls.Add(Me.T_Total_USD_Cash)
        Me.Controls.Add(Me.DG_Details)
        Me.Name = "Frm_Reports_Payables_Date_Range"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports Payables Date Range"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG_Details, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_Total_LBP_Cheques As System.Windows.Forms.TextBox
    Friend WithEvents T_Total_USD_Cheques As System.Windows.Forms.TextBox
    Friend WithEvents B_Print_Report As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Total_LBP_Cash As System.Windows.Forms.TextBox
    Friend WithEvents L_CASH As System.Windows.Forms.Label
    Friend WithEvents T_Total_USD_Cash As System.Windows.Forms.TextBox
    Friend WithEvents DG_Details As System.Windows.Forms.DataGridView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DTP_From As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents B_Search As System.Windows.Forms.Button
    Friend WithEvents DTP_TO As System.Windows.Forms.DateTimePicker
    Friend WithEvents DG_Temp As System.Windows.Forms.DataGridView
    Friend WithEvents B_CLOSE As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Licenses_Alert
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
        Me.Label25 = New System.Windows.Forms.Label()
        Me.T_Total = New System.Windows.Forms.TextBox()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.B_Delete_Task = New System.Windows.Forms.Button()
        Me.B_Complete_Tasks = New System.Windows.Forms.Button()
        Me.RB_Not_Processed = New System.Windows.Forms.RadioButton()
        Me.RB_Processed = New System.Windows.Forms.RadioButton()
        Me.RB_All = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_License_Amount = New System.Windows.Forms.TextBox()
        Me.DTP_Expiry_Date = New System.Windows.Forms.DateTimePicker()
        Me.B_Add_Voucher = New System.Windows.Forms.Button()
        Me.T_NAME = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(801, 797)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 24)
        Me.Label25.TabIndex = 1885
        Me.Label25.Text = "TOTAL"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Total
        '
        Me.T_Total.BackColor = System.Drawing.Color.White
        Me.T_Total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Total.ForeColor = System.Drawing.Color.Black
        Me.T_Total.Location = New System.Drawing.Point(904, 795)
        Me.T_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Total.Name = "T_Total"
        Me.T_Total.Size = New System.Drawing.Size(203, 26)
        Me.T_Total.TabIndex = 1886
        Me.T_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_CLOSE
        '
        Me.B_CLOSE.BackColor = System.Drawing.Color.Gray
        Me.B_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_CLOSE.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.B_CLOSE.FlatAppearance.BorderSize = 0
        Me.B_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_CLOSE.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_CLOSE.ForeColor = System.Drawing.Color.White
        Me.B_CLOSE.Location = New System.Drawing.Point(1153, 755)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(199, 82)
        Me.B_CLOSE.TabIndex = 1884
        Me.B_CLOSE.Text = "CLOSE"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Location = New System.Drawing.Point(16, 154)
        Me.DG.Margin = New System.Windows.Forms.Padding(4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 57
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1152, 576)
        Me.DG.TabIndex = 1883
        '
        'Column1
        '
        Me.Column1.HeaderText = "Select"
        Me.Column1.MinimumWidth = 7
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 53
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(35, 46)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 24)
        Me.Label15.TabIndex = 1880
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(145, 38)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(181, 26)
        Me.DTP_From.TabIndex = 1879
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(35, 82)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 24)
        Me.Label3.TabIndex = 1882
        Me.Label3.Text = "TO"
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(1061, 33)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(157, 68)
        Me.B_Search.TabIndex = 1878
        Me.B_Search.Text = "SEARCH"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(145, 81)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(181, 26)
        Me.DTP_TO.TabIndex = 1881
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.B_Delete_Task)
        Me.Panel1.Controls.Add(Me.B_Complete_Tasks)
        Me.Panel1.Location = New System.Drawing.Point(16, 752)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(664, 110)
        Me.Panel1.TabIndex = 1887
        Me.Panel1.Visible = False
        '
        'B_Delete_Task
        '
        Me.B_Delete_Task.BackColor = System.Drawing.Color.Gray
        Me.B_Delete_Task.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Delete_Task.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.B_Delete_Task.FlatAppearance.BorderSize = 0
        Me.B_Delete_Task.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Delete_Task.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Delete_Task.ForeColor = System.Drawing.Color.White
        Me.B_Delete_Task.Location = New System.Drawing.Point(371, 26)
        Me.B_Delete_Task.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Delete_Task.Name = "B_Delete_Task"
        Me.B_Delete_Task.Size = New System.Drawing.Size(241, 57)
        Me.B_Delete_Task.TabIndex = 620
        Me.B_Delete_Task.Text = "DELETE"
        Me.B_Delete_Task.UseVisualStyleBackColor = False
        '
        'B_Complete_Tasks
        '
        Me.B_Complete_Tasks.BackColor = System.Drawing.Color.Gray
        Me.B_Complete_Tasks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Complete_Tasks.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.B_Complete_Tasks.FlatAppearance.BorderSize = 0
        Me.B_Complete_Tasks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Complete_Tasks.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Complete_Tasks.ForeColor = System.Drawing.Color.White
        Me.B_Complete_Tasks.Location = New System.Drawing.Point(81, 26)
        Me.B_Complete_Tasks.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Complete_Tasks.Name = "B_Complete_Tasks"
        Me.B_Complete_Tasks.Size = New System.Drawing.Size(241, 57)
        Me.B_Complete_Tasks.TabIndex = 619
        Me.B_Complete_Tasks.Text = "PROCESS"
        Me.B_Complete_Tasks.UseVisualStyleBackColor = False
        '
        'RB_Not_Processed
        '
        Me.RB_Not_Processed.AutoSize = True
        Me.RB_Not_Processed.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Not_Processed.Location = New System.Drawing.Point(389, 10)
        Me.RB_Not_Processed.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Not_Processed.Name = "RB_Not_Processed"
        Me.RB_Not_Processed.Size = New System.Drawing.Size(209, 28)
        Me.RB_Not_Processed.TabIndex = 1889
        Me.RB_Not_Processed.Text = "NOT PROCESSED"
        Me.RB_Not_Processed.UseVisualStyleBackColor = True
        '
        'RB_Processed
        '
        Me.RB_Processed.AutoSize = True
        Me.RB_Processed.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Processed.Location = New System.Drawing.Point(389, 53)
        Me.RB_Processed.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_Processed.Name = "RB_Processed"
        Me.RB_Processed.Size = New System.Drawing.Size(158, 28)
        Me.RB_Processed.TabIndex = 1890
        Me.RB_Processed.Text = "PROCESSED"
        Me.RB_Processed.UseVisualStyleBackColor = True
        '
        'RB_All
        '
        Me.RB_All.AutoSize = True
        Me.RB_All.Checked = True
        Me.RB_All.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_All.Location = New System.Drawing.Point(389, 96)
        Me.RB_All.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_All.Name = "RB_All"
        Me.RB_All.Size = New System.Drawing.Size(71, 28)
        Me.RB_All.TabIndex = 1891
        Me.RB_All.TabStop = True
        Me.RB_All.Text = "ALL"
        Me.RB_All.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.T_License_Amount)
        Me.Panel2.Controls.Add(Me.DTP_Expiry_Date)
        Me.Panel2.Controls.Add(Me.B_Add_Voucher)
        Me.Panel2.Location = New System.Drawing.Point(1201, 176)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(594, 196)
        Me.Panel2.TabIndex = 1892
        Me.Panel2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(296, 15)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(199, 24)
        Me.Label2.TabIndex = 1893
        Me.Label2.Text = "LICESNE AMOUNT"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(51, 15)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(204, 24)
        Me.Label1.TabIndex = 1893
        Me.Label1.Text = "NEW EXPIRY DATE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_License_Amount
        '
        Me.T_License_Amount.BackColor = System.Drawing.Color.White
        Me.T_License_Amount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_License_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_License_Amount.ForeColor = System.Drawing.Color.Black
        Me.T_License_Amount.Location = New System.Drawing.Point(300, 57)
        Me.T_License_Amount.Margin = New System.Windows.Forms.Padding(4)
        Me.T_License_Amount.Name = "T_License_Amount"
        Me.T_License_Amount.Size = New System.Drawing.Size(149, 26)
        Me.T_License_Amount.TabIndex = 1894
        Me.T_License_Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTP_Expiry_Date
        '
        Me.DTP_Expiry_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Expiry_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Expiry_Date.Location = New System.Drawing.Point(55, 57)
        Me.DTP_Expiry_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Expiry_Date.Name = "DTP_Expiry_Date"
        Me.DTP_Expiry_Date.Size = New System.Drawing.Size(160, 27)
        Me.DTP_Expiry_Date.TabIndex = 18644
        '
        'B_Add_Voucher
        '
        Me.B_Add_Voucher.BackColor = System.Drawing.Color.Gray
        Me.B_Add_Voucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add_Voucher.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Add_Voucher.FlatAppearance.BorderSize = 0
        Me.B_Add_Voucher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add_Voucher.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add_Voucher.ForeColor = System.Drawing.Color.White
        Me.B_Add_Voucher.Location = New System.Drawing.Point(300, 112)
        Me.B_Add_Voucher.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add_Voucher.Name = "B_Add_Voucher"
        Me.B_Add_Voucher.Size = New System.Drawing.Size(149, 63)
        Me.B_Add_Voucher.TabIndex = 1981
        Me.B_Add_Voucher.Text = "UPDATE"
        Me.B_Add_Voucher.UseVisualStyleBackColor = False
        '
        'T_NAME
        '
        Me.T_NAME.BackColor = System.Drawing.Color.White
        Me.T_NAME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_NAME.ForeColor = System.Drawing.Color.Red
        Me.T_NAME.Location = New System.Drawing.Point(627, 47)
        Me.T_NAME.Margin = New System.Windows.Forms.Padding(4)
        Me.T_NAME.Name = "T_NAME"
        Me.T_NAME.Size = New System.Drawing.Size(364, 26)
        Me.T_NAME.TabIndex = 1900
        Me.T_NAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(622, 13)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(159, 25)
        Me.Label5.TabIndex = 1899
        Me.Label5.Text = "NAME FILTER"
        '
        'Frm_Reports_Licenses_Alert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1924, 890)
        Me.Controls.Add(Me.T_NAME)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.RB_All)
        Me.Controls.Add(Me.RB_Processed)
        Me.Controls.Add(Me.RB_Not_Processed)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.T_Total)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.DTP_TO)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Reports_Licenses_Alert"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports Licenses Alert"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label25 As Label
    Friend WithEvents T_Total As TextBox
    Friend WithEvents B_CLOSE As Button
    Friend WithEvents DG As DataGridView
    Friend WithEvents Label15 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents B_Search As Button
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents B_Delete_Task As Button
    Friend WithEvents B_Complete_Tasks As Button
    Friend WithEvents RB_Not_Processed As RadioButton
    Friend WithEvents RB_Processed As RadioButton
    Friend WithEvents RB_All As RadioButton
    Friend WithEvents Panel2 As Panel
    Friend WithEvents B_Add_Voucher As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents DTP_Expiry_Date As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents T_License_Amount As TextBox
    Friend WithEvents T_NAME As TextBox
    Friend WithEvents Label5 As Label
End Class

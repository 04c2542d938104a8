<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reports_Sales_Comparison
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Reports_Sales_Comparison))
        Me.Label21 = New System.Windows.Forms.Label()
        Me.T_Sales_After_Returns = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTP_TO = New System.Windows.Forms.DateTimePicker()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTP_From_1 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTP_TO_1 = New System.Windows.Forms.DateTimePicker()
        Me.T_Sales_After_Returns_1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.P_Increase = New System.Windows.Forms.PictureBox()
        Me.P_Decrease = New System.Windows.Forms.PictureBox()
        Me.L_Sales = New System.Windows.Forms.Label()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Increase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Decrease, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(104, 201)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(122, 16)
        Me.Label21.TabIndex = 1883
        Me.Label21.Text = "Sales After Returns"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_Sales_After_Returns
        '
        Me.T_Sales_After_Returns.BackColor = System.Drawing.Color.White
        Me.T_Sales_After_Returns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Sales_After_Returns.ForeColor = System.Drawing.Color.Black
        Me.T_Sales_After_Returns.Location = New System.Drawing.Point(77, 220)
        Me.T_Sales_After_Returns.Name = "T_Sales_After_Returns"
        Me.T_Sales_After_Returns.Size = New System.Drawing.Size(180, 22)
        Me.T_Sales_After_Returns.TabIndex = 1884
        Me.T_Sales_After_Returns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.DTP_From)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DTP_TO)
        Me.Panel1.Controls.Add(Me.T_Sales_After_Returns)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(355, 268)
        Me.Panel1.TabIndex = 1887
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(102, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 25)
        Me.Label2.TabIndex = 1889
        Me.Label2.Text = "Period 1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(68, 76)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 16)
        Me.Label15.TabIndex = 1886
        Me.Label15.Text = "FROM"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From
        '
        Me.DTP_From.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(151, 76)
        Me.DTP_From.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(137, 22)
        Me.DTP_From.TabIndex = 1885
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(68, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 16)
        Me.Label1.TabIndex = 1888
        Me.Label1.Text = "TO"
        '
        'DTP_TO
        '
        Me.DTP_TO.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO.Location = New System.Drawing.Point(151, 114)
        Me.DTP_TO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_TO.Name = "DTP_TO"
        Me.DTP_TO.Size = New System.Drawing.Size(137, 22)
        Me.DTP_TO.TabIndex = 1887
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.DTP_From_1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.DTP_TO_1)
        Me.Panel2.Controls.Add(Me.T_Sales_After_Returns_1)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(641, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(355, 268)
        Me.Panel2.TabIndex = 1890
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(102, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 25)
        Me.Label3.TabIndex = 1889
        Me.Label3.Text = "Period 2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(68, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 16)
        Me.Label4.TabIndex = 1886
        Me.Label4.Text = "FROM"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_From_1
        '
        Me.DTP_From_1.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_From_1.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_From_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_From_1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From_1.Location = New System.Drawing.Point(151, 76)
        Me.DTP_From_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_From_1.Name = "DTP_From_1"
        Me.DTP_From_1.Size = New System.Drawing.Size(137, 22)
        Me.DTP_From_1.TabIndex = 1885
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(68, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 16)
        Me.Label5.TabIndex = 1888
        Me.Label5.Text = "TO"
        '
        'DTP_TO_1
        '
        Me.DTP_TO_1.CalendarForeColor = System.Drawing.Color.Navy
        Me.DTP_TO_1.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.DTP_TO_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_TO_1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_TO_1.Location = New System.Drawing.Point(151, 114)
        Me.DTP_TO_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DTP_TO_1.Name = "DTP_TO_1"
        Me.DTP_TO_1.Size = New System.Drawing.Size(137, 22)
        Me.DTP_TO_1.TabIndex = 1887
        '
        'T_Sales_After_Returns_1
        '
        Me.T_Sales_After_Returns_1.BackColor = System.Drawing.Color.White
        Me.T_Sales_After_Returns_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Sales_After_Returns_1.ForeColor = System.Drawing.Color.Black
        Me.T_Sales_After_Returns_1.Location = New System.Drawing.Point(122, 201)
        Me.T_Sales_After_Returns_1.Name = "T_Sales_After_Returns_1"
        Me.T_Sales_After_Returns_1.Size = New System.Drawing.Size(180, 22)
        Me.T_Sales_After_Returns_1.TabIndex = 1884
        Me.T_Sales_After_Returns_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(149, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(122, 16)
        Me.Label6.TabIndex = 1883
        Me.Label6.Text = "Sales After Returns"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Search.FlatAppearance.BorderSize = 4
        Me.B_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Location = New System.Drawing.Point(437, 29)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(139, 45)
        Me.B_Search.TabIndex = 1891
        Me.B_Search.Text = "Search"
        Me.B_Search.UseVisualStyleBackColor = True
        '
        'DG_Temp
        '
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Temp.Location = New System.Drawing.Point(519, 12)
        Me.DG_Temp.Name = "DG_Temp"
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(39, 26)
        Me.DG_Temp.TabIndex = 1892
        Me.DG_Temp.Visible = False
        '
        'P_Increase
        '
        Me.P_Increase.BackgroundImage = CType(resources.GetObject("P_Increase.BackgroundImage"), System.Drawing.Image)
        Me.P_Increase.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P_Increase.Location = New System.Drawing.Point(407, 80)
        Me.P_Increase.Name = "P_Increase"
        Me.P_Increase.Size = New System.Drawing.Size(185, 156)
        Me.P_Increase.TabIndex = 1893
        Me.P_Increase.TabStop = False
        Me.P_Increase.Visible = False
        '
        'P_Decrease
        '
        Me.P_Decrease.BackgroundImage = CType(resources.GetObject("P_Decrease.BackgroundImage"), System.Drawing.Image)
        Me.P_Decrease.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P_Decrease.ErrorImage = CType(resources.GetObject("P_Decrease.ErrorImage"), System.Drawing.Image)
        Me.P_Decrease.Location = New System.Drawing.Point(407, 80)
        Me.P_Decrease.Name = "P_Decrease"
        Me.P_Decrease.Size = New System.Drawing.Size(185, 166)
        Me.P_Decrease.TabIndex = 1894
        Me.P_Decrease.TabStop = False
        Me.P_Decrease.Visible = False
        '
        'L_Sales
        '
        Me.L_Sales.AutoSize = True
        Me.L_Sales.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Sales.ForeColor = System.Drawing.Color.Gray
        Me.L_Sales.Location = New System.Drawing.Point(305, 303)
        Me.L_Sales.Name = "L_Sales"
        Me.L_Sales.Size = New System.Drawing.Size(101, 37)
        Me.L_Sales.TabIndex = 1890
        Me.L_Sales.Text = "Sales"
        Me.L_Sales.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_Sales.Visible = False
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
        Me.B_CLOSE.Location = New System.Drawing.Point(446, 561)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 47)
        Me.B_CLOSE.TabIndex = 1896
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Reports_Sales_Comparison
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1155, 630)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.L_Sales)
        Me.Controls.Add(Me.P_Decrease)
        Me.Controls.Add(Me.P_Increase)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Reports_Sales_Comparison"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports Sales Comparison"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Increase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Decrease, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents T_Sales_After_Returns As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DTP_From As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTP_TO As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DTP_From_1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DTP_TO_1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents T_Sales_After_Returns_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents B_Search As System.Windows.Forms.Button
    Friend WithEvents DG_Temp As System.Windows.Forms.DataGridView
    Friend WithEvents P_Increase As System.Windows.Forms.PictureBox
    Friend WithEvents P_Decrease As System.Windows.Forms.PictureBox
    Friend WithEvents L_Sales As System.Windows.Forms.Label
    Friend WithEvents B_CLOSE As System.Windows.Forms.Button
End Class

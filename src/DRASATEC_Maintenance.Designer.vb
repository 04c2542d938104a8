<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRASATEC_Maintenance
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
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGrid = New System.Windows.Forms.DataGridView()
        Me.T_Query = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.T_Application_Version = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Database_Version = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.T_Image_Directory = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_New = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.B_View = New System.Windows.Forms.Button()
        Me.B_Sales_Archive_Query = New System.Windows.Forms.Button()
        Me.T_Sales_Archive_Query = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGrid
        '
        Me.DataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGrid.BackgroundColor = System.Drawing.Color.White
        Me.DataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGrid.GridColor = System.Drawing.Color.White
        Me.DataGrid.Location = New System.Drawing.Point(16, 263)
        Me.DataGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGrid.Name = "DataGrid"
        Me.DataGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGrid.RowHeadersVisible = False
        Me.DataGrid.RowHeadersWidth = 51
        Me.DataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGrid.Size = New System.Drawing.Size(631, 101)
        Me.DataGrid.TabIndex = 161
        '
        'T_Query
        '
        Me.T_Query.Location = New System.Drawing.Point(17, 154)
        Me.T_Query.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Query.Multiline = True
        Me.T_Query.Name = "T_Query"
        Me.T_Query.Size = New System.Drawing.Size(628, 86)
        Me.T_Query.TabIndex = 162
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(665, 274)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(141, 90)
        Me.Button1.TabIndex = 163
        Me.Button1.Text = "Execute Query"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(1088, 274)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(141, 90)
        Me.Button3.TabIndex = 167
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(899, 274)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(141, 90)
        Me.Button5.TabIndex = 171
        Me.Button5.Text = "Print Last Service"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Gray
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(1088, 151)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(141, 90)
        Me.Button6.TabIndex = 172
        Me.Button6.Text = "Alter Table"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'T_Application_Version
        '
        Me.T_Application_Version.Location = New System.Drawing.Point(1468, 50)
        Me.T_Application_Version.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Application_Version.Name = "T_Application_Version"
        Me.T_Application_Version.Size = New System.Drawing.Size(264, 22)
        Me.T_Application_Version.TabIndex = 173
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1317, 54)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 17)
        Me.Label3.TabIndex = 174
        Me.Label3.Text = "Application Version"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1317, 87)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 17)
        Me.Label4.TabIndex = 176
        Me.Label4.Text = "Database Version"
        '
        'T_Database_Version
        '
        Me.T_Database_Version.Location = New System.Drawing.Point(1468, 84)
        Me.T_Database_Version.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Database_Version.Name = "T_Database_Version"
        Me.T_Database_Version.Size = New System.Drawing.Size(264, 22)
        Me.T_Database_Version.TabIndex = 175
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Gray
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(1468, 116)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(265, 50)
        Me.Button7.TabIndex = 177
        Me.Button7.Text = "Update DB Version"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Gray
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(899, 151)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(141, 90)
        Me.Button8.TabIndex = 178
        Me.Button8.Text = "Dashboard"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Gray
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(1295, 151)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(141, 90)
        Me.Button10.TabIndex = 185
        Me.Button10.Text = "Test New Report Sample"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'T_Image_Directory
        '
        Me.T_Image_Directory.Location = New System.Drawing.Point(89, 31)
        Me.T_Image_Directory.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Image_Directory.Name = "T_Image_Directory"
        Me.T_Image_Directory.Size = New System.Drawing.Size(477, 22)
        Me.T_Image_Directory.TabIndex = 186
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 34)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 17)
        Me.Label7.TabIndex = 187
        Me.Label7.Text = "Directory"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Gray
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(588, 22)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(219, 41)
        Me.Button11.TabIndex = 188
        Me.Button11.Text = "Reduce Image to Folder"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Gray
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(588, 84)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(219, 41)
        Me.Button12.TabIndex = 191
        Me.Button12.Text = "Reduce Image"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 96)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 17)
        Me.Label8.TabIndex = 190
        Me.Label8.Text = "Query"
        '
        'T_New
        '
        Me.T_New.Location = New System.Drawing.Point(89, 92)
        Me.T_New.Margin = New System.Windows.Forms.Padding(4)
        Me.T_New.Name = "T_New"
        Me.T_New.Size = New System.Drawing.Size(477, 22)
        Me.T_New.TabIndex = 189
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Gray
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(943, 22)
        Me.Button13.Margin = New System.Windows.Forms.Padding(4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(191, 53)
        Me.Button13.TabIndex = 192
        Me.Button13.Text = "TEST SMS"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Gray
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(943, 82)
        Me.Button14.Margin = New System.Windows.Forms.Padding(4)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(191, 53)
        Me.Button14.TabIndex = 193
        Me.Button14.Text = "RETRIEVE BALANCE"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Gray
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(1468, 188)
        Me.Button15.Margin = New System.Windows.Forms.Padding(4)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(265, 53)
        Me.Button15.TabIndex = 194
        Me.Button15.Text = "Apply HF"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'B_View
        '
        Me.B_View.BackColor = System.Drawing.Color.Gray
        Me.B_View.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_View.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_View.FlatAppearance.BorderSize = 0
        Me.B_View.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_View.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_View.ForeColor = System.Drawing.Color.White
        Me.B_View.Location = New System.Drawing.Point(665, 154)
        Me.B_View.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B_View.Name = "B_View"
        Me.B_View.Size = New System.Drawing.Size(142, 48)
        Me.B_View.TabIndex = 18651
        Me.B_View.Text = "REMOVE LAST HF"
        Me.B_View.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B_View.UseCompatibleTextRendering = True
        Me.B_View.UseVisualStyleBackColor = True
        '
        'B_Sales_Archive_Query
        '
        Me.B_Sales_Archive_Query.BackColor = System.Drawing.Color.Gray
        Me.B_Sales_Archive_Query.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Sales_Archive_Query.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_Sales_Archive_Query.FlatAppearance.BorderSize = 0
        Me.B_Sales_Archive_Query.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Sales_Archive_Query.Font = New System.Drawing.Font("Gotham Bold", 8.2!)
        Me.B_Sales_Archive_Query.ForeColor = System.Drawing.Color.White
        Me.B_Sales_Archive_Query.Location = New System.Drawing.Point(276, 404)
        Me.B_Sales_Archive_Query.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B_Sales_Archive_Query.Name = "B_Sales_Archive_Query"
        Me.B_Sales_Archive_Query.Size = New System.Drawing.Size(158, 64)
        Me.B_Sales_Archive_Query.TabIndex = 18832
        Me.B_Sales_Archive_Query.Text = "Update Sales Archive Query"
        Me.B_Sales_Archive_Query.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B_Sales_Archive_Query.UseCompatibleTextRendering = True
        Me.B_Sales_Archive_Query.UseVisualStyleBackColor = True
        '
        'T_Sales_Archive_Query
        '
        Me.T_Sales_Archive_Query.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Sales_Archive_Query.Location = New System.Drawing.Point(17, 404)
        Me.T_Sales_Archive_Query.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Sales_Archive_Query.Multiline = True
        Me.T_Sales_Archive_Query.Name = "T_Sales_Archive_Query"
        Me.T_Sales_Archive_Query.Size = New System.Drawing.Size(236, 155)
        Me.T_Sales_Archive_Query.TabIndex = 18831
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(665, 392)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(141, 90)
        Me.Button2.TabIndex = 18833
        Me.Button2.Text = "Extract all names"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(666, 490)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(141, 90)
        Me.Button4.TabIndex = 18834
        Me.Button4.Text = "Extract MSG box text"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Gray
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(666, 588)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(141, 90)
        Me.Button9.TabIndex = 18835
        Me.Button9.Text = "Extract MSG box title"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Gray
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(830, 392)
        Me.Button16.Margin = New System.Windows.Forms.Padding(4)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(141, 90)
        Me.Button16.TabIndex = 18836
        Me.Button16.Text = "Extract All Controls Labels And MSG"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Gray
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(830, 490)
        Me.Button17.Margin = New System.Windows.Forms.Padding(4)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(141, 90)
        Me.Button17.TabIndex = 18837
        Me.Button17.Text = "Compare VS RESX File"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Gray
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(1067, 503)
        Me.Button18.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(467, 59)
        Me.Button18.TabIndex = 18839
        Me.Button18.Text = "Update Background Images to DimGray"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Gray
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(1067, 423)
        Me.Button19.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(467, 59)
        Me.Button19.TabIndex = 18838
        Me.Button19.Text = "Remove All Background Images from Textbox"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'DRASATEC_Maintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1816, 912)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.B_Sales_Archive_Query)
        Me.Controls.Add(Me.T_Sales_Archive_Query)
        Me.Controls.Add(Me.B_View)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.T_New)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Image_Directory)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Database_Version)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Application_Version)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.T_Query)
        Me.Controls.Add(Me.DataGrid)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "DRASATEC_Maintenance"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DRASATEC Maintenance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGrid As Windows.Forms.DataGridView
    Friend WithEvents T_Query As Windows.Forms.TextBox
    Friend WithEvents Button1 As Windows.Forms.Button
    Friend WithEvents Button3 As Windows.Forms.Button
    Friend WithEvents Button5 As Windows.Forms.Button
    Friend WithEvents Button6 As Windows.Forms.Button
    Friend WithEvents T_Application_Version As Windows.Forms.TextBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents T_Database_Version As Windows.Forms.TextBox
    Friend WithEvents Button7 As Windows.Forms.Button
    Friend WithEvents Button8 As Windows.Forms.Button
    Friend WithEvents Button10 As Windows.Forms.Button
    Friend WithEvents T_Image_Directory As Windows.Forms.TextBox
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents Button11 As Windows.Forms.Button
    Friend WithEvents Button12 As Windows.Forms.Button
    Friend WithEvents Label8 As Windows.Forms.Label
    Friend WithEvents T_New As Windows.Forms.TextBox
    Friend WithEvents Button13 As Windows.Forms.Button
    Friend WithEvents Button14 As Windows.Forms.Button
    Friend WithEvents Button15 As Windows.Forms.Button
    Friend WithEvents B_View As Windows.Forms.Button
    Friend WithEvents B_Sales_Archive_Query As Windows.Forms.Button
    Friend WithEvents T_Sales_Archive_Query As Windows.Forms.TextBox
    Friend WithEvents Button2 As Windows.Forms.Button
    Friend WithEvents Button4 As Windows.Forms.Button
    Friend WithEvents Button9 As Windows.Forms.Button
    Friend WithEvents Button16 As Windows.Forms.Button
    Friend WithEvents Button17 As Windows.Forms.Button
    Friend WithEvents Button18 As Windows.Forms.Button
    Friend WithEvents Button19 As Windows.Forms.Button
End Class

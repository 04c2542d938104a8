<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Clients_List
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.L_Client_ID = New System.Windows.Forms.Label()
        Me.T_ID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Parent_Name = New System.Windows.Forms.TextBox()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CB_Birthday = New System.Windows.Forms.CheckBox()
        Me.DTP_DOB = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Mobile = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.L_Warehouse = New System.Windows.Forms.Label()
        Me.CB_Warehouse = New System.Windows.Forms.ComboBox()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_Client_ID
        '
        Me.L_Client_ID.AutoSize = True
        Me.L_Client_ID.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Client_ID.ForeColor = System.Drawing.Color.Black
        Me.L_Client_ID.Location = New System.Drawing.Point(14, 5)
        Me.L_Client_ID.Name = "L_Client_ID"
        Me.L_Client_ID.Size = New System.Drawing.Size(84, 20)
        Me.L_Client_ID.TabIndex = 1802
        Me.L_Client_ID.Text = "Client ID"
        '
        'T_ID
        '
        Me.T_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_ID.ForeColor = System.Drawing.Color.Black
        Me.T_ID.Location = New System.Drawing.Point(14, 30)
        Me.T_ID.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.T_ID.Name = "T_ID"
        Me.T_ID.Size = New System.Drawing.Size(194, 26)
        Me.T_ID.TabIndex = 1803
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(321, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 20)
        Me.Label1.TabIndex = 1805
        Me.Label1.Text = "Full Name"
        '
        'T_Parent_Name
        '
        Me.T_Parent_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Parent_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Parent_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Parent_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Parent_Name.Location = New System.Drawing.Point(325, 33)
        Me.T_Parent_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Parent_Name.Name = "T_Parent_Name"
        Me.T_Parent_Name.ReadOnly = True
        Me.T_Parent_Name.Size = New System.Drawing.Size(340, 26)
        Me.T_Parent_Name.TabIndex = 1804
        '
        'B_Add
        '
        Me.B_Add.BackColor = System.Drawing.Color.Gray
        Me.B_Add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.B_Add.FlatAppearance.BorderSize = 0
        Me.B_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add.ForeColor = System.Drawing.Color.White
        Me.B_Add.Location = New System.Drawing.Point(803, 180)
        Me.B_Add.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(207, 59)
        Me.B_Add.TabIndex = 1806
        Me.B_Add.Text = "Add"
        Me.B_Add.UseVisualStyleBackColor = False
        '
        'T_Name
        '
        Me.T_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Name.ForeColor = System.Drawing.Color.Black
        Me.T_Name.Location = New System.Drawing.Point(14, 116)
        Me.T_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.Size = New System.Drawing.Size(282, 26)
        Me.T_Name.TabIndex = 1807
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(14, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 20)
        Me.Label2.TabIndex = 1808
        Me.Label2.Text = "Name"
        '
        'CB_Birthday
        '
        Me.CB_Birthday.BackColor = System.Drawing.Color.Gray
        Me.CB_Birthday.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CB_Birthday.FlatAppearance.BorderSize = 0
        Me.CB_Birthday.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Birthday.ForeColor = System.Drawing.Color.White
        Me.CB_Birthday.Location = New System.Drawing.Point(551, 83)
        Me.CB_Birthday.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Birthday.Name = "CB_Birthday"
        Me.CB_Birthday.Size = New System.Drawing.Size(178, 25)
        Me.CB_Birthday.TabIndex = 1851
        Me.CB_Birthday.Text = "Birthday"
        Me.CB_Birthday.UseVisualStyleBackColor = False
        '
        'DTP_DOB
        '
        Me.DTP_DOB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.DTP_DOB.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_DOB.Location = New System.Drawing.Point(551, 116)
        Me.DTP_DOB.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.DTP_DOB.Name = "DTP_DOB"
        Me.DTP_DOB.Size = New System.Drawing.Size(179, 26)
        Me.DTP_DOB.TabIndex = 1850
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(335, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 20)
        Me.Label3.TabIndex = 1853
        Me.Label3.Text = "Mobile"
        '
        'T_Mobile
        '
        Me.T_Mobile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Mobile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Mobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Mobile.ForeColor = System.Drawing.Color.Black
        Me.T_Mobile.Location = New System.Drawing.Point(335, 116)
        Me.T_Mobile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Mobile.Name = "T_Mobile"
        Me.T_Mobile.Size = New System.Drawing.Size(178, 26)
        Me.T_Mobile.TabIndex = 1852
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(14, 153)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 20)
        Me.Label10.TabIndex = 1855
        Me.Label10.Text = "Remarks"
        '
        'T_Remarks
        '
        Me.T_Remarks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Remarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Remarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Remarks.ForeColor = System.Drawing.Color.Black
        Me.T_Remarks.Location = New System.Drawing.Point(18, 180)
        Me.T_Remarks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.T_Remarks.Multiline = True
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Size = New System.Drawing.Size(711, 59)
        Me.T_Remarks.TabIndex = 1854
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle8
        Me.DG.Location = New System.Drawing.Point(2, 247)
        Me.DG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DG.Name = "DG"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.RowTemplate.Height = 45
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1193, 286)
        Me.DG.TabIndex = 1856
        '
        'Column1
        '
        Me.Column1.HeaderText = "DELETE"
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "DELETE"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 68
        '
        'B_Close
        '
        Me.B_Close.BackColor = System.Drawing.Color.Gray
        Me.B_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Close.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.B_Close.FlatAppearance.BorderSize = 0
        Me.B_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Close.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Close.ForeColor = System.Drawing.Color.White
        Me.B_Close.Location = New System.Drawing.Point(812, 541)
        Me.B_Close.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(198, 60)
        Me.B_Close.TabIndex = 1857
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = False
        '
        'L_Warehouse
        '
        Me.L_Warehouse.AutoSize = True
        Me.L_Warehouse.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.L_Warehouse.Location = New System.Drawing.Point(808, 83)
        Me.L_Warehouse.Name = "L_Warehouse"
        Me.L_Warehouse.Size = New System.Drawing.Size(106, 20)
        Me.L_Warehouse.TabIndex = 18694
        Me.L_Warehouse.Text = "Warehouse"
        '
        'CB_Warehouse
        '
        Me.CB_Warehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CB_Warehouse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Warehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CB_Warehouse.ForeColor = System.Drawing.Color.Black
        Me.CB_Warehouse.FormattingEnabled = True
        Me.CB_Warehouse.Location = New System.Drawing.Point(803, 116)
        Me.CB_Warehouse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CB_Warehouse.Name = "CB_Warehouse"
        Me.CB_Warehouse.Size = New System.Drawing.Size(207, 33)
        Me.CB_Warehouse.TabIndex = 18695
        '
        'Frm_Clients_List
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1209, 614)
        Me.Controls.Add(Me.L_Warehouse)
        Me.Controls.Add(Me.CB_Warehouse)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.T_Remarks)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Mobile)
        Me.Controls.Add(Me.CB_Birthday)
        Me.Controls.Add(Me.DTP_DOB)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Name)
        Me.Controls.Add(Me.B_Add)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Parent_Name)
        Me.Controls.Add(Me.L_Client_ID)
        Me.Controls.Add(Me.T_ID)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Frm_Clients_List"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Clients List"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L_Client_ID As System.Windows.Forms.Label
    Friend WithEvents T_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Parent_Name As System.Windows.Forms.TextBox
    Friend WithEvents B_Add As System.Windows.Forms.Button
    Friend WithEvents T_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CB_Birthday As System.Windows.Forms.CheckBox
    Friend WithEvents DTP_DOB As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Mobile As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents T_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents B_Close As System.Windows.Forms.Button
    Friend WithEvents L_Warehouse As System.Windows.Forms.Label
    Friend WithEvents CB_Warehouse As System.Windows.Forms.ComboBox
End Class

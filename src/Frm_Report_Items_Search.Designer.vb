<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Report_Items_Search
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Report_Items_Search))
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_TOTAL_COUNT = New System.Windows.Forms.TextBox()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.DG_ALL = New System.Windows.Forms.DataGridView()
        Me.B_O_Close = New System.Windows.Forms.Button()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.B_Search_Other_Branches = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_ALL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(49, 745)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 24)
        Me.Label5.TabIndex = 624
        Me.Label5.Text = "TOTAL  COUNT"
        '
        'T_TOTAL_COUNT
        '
        Me.T_TOTAL_COUNT.BackColor = System.Drawing.Color.White
        Me.T_TOTAL_COUNT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_TOTAL_COUNT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_TOTAL_COUNT.ForeColor = System.Drawing.Color.Black
        Me.T_TOTAL_COUNT.HideSelection = False
        Me.T_TOTAL_COUNT.Location = New System.Drawing.Point(257, 746)
        Me.T_TOTAL_COUNT.Margin = New System.Windows.Forms.Padding(4)
        Me.T_TOTAL_COUNT.Name = "T_TOTAL_COUNT"
        Me.T_TOTAL_COUNT.Size = New System.Drawing.Size(297, 19)
        Me.T_TOTAL_COUNT.TabIndex = 623
        '
        'T_Description
        '
        Me.T_Description.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(359, 47)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(347, 26)
        Me.T_Description.TabIndex = 620
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 23)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 24)
        Me.Label3.TabIndex = 618
        Me.Label3.Text = "Barcode"
        '
        'T_Barcode
        '
        Me.T_Barcode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Barcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Barcode.ForeColor = System.Drawing.Color.Black
        Me.T_Barcode.Location = New System.Drawing.Point(16, 47)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(301, 26)
        Me.T_Barcode.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(355, 23)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 24)
        Me.Label4.TabIndex = 617
        Me.Label4.Text = "Description"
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
        Me.DG.Location = New System.Drawing.Point(16, 100)
        Me.DG.Margin = New System.Windows.Forms.Padding(4)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 51
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1765, 287)
        Me.DG.TabIndex = 616
        '
        'DG_ALL
        '
        Me.DG_ALL.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_ALL.BackgroundColor = System.Drawing.Color.White
        Me.DG_ALL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_ALL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_ALL.DefaultCellStyle = DataGridViewCellStyle4
        Me.DG_ALL.Location = New System.Drawing.Point(16, 394)
        Me.DG_ALL.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_ALL.Name = "DG_ALL"
        Me.DG_ALL.RowHeadersVisible = False
        Me.DG_ALL.RowHeadersWidth = 51
        Me.DG_ALL.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_ALL.Size = New System.Drawing.Size(1752, 324)
        Me.DG_ALL.TabIndex = 625
        '
        'B_O_Close
        '
        Me.B_O_Close.BackColor = System.Drawing.Color.Gray
        Me.B_O_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_O_Close.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_O_Close.FlatAppearance.BorderSize = 0
        Me.B_O_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_O_Close.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_O_Close.ForeColor = System.Drawing.Color.White
        Me.B_O_Close.Location = New System.Drawing.Point(792, 726)
        Me.B_O_Close.Margin = New System.Windows.Forms.Padding(4)
        Me.B_O_Close.Name = "B_O_Close"
        Me.B_O_Close.Size = New System.Drawing.Size(213, 62)
        Me.B_O_Close.TabIndex = 18647
        Me.B_O_Close.Text = "Close"
        Me.B_O_Close.UseVisualStyleBackColor = False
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
        Me.B_Search.Location = New System.Drawing.Point(776, 25)
        Me.B_Search.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search.Name = "B_Search"
        Me.B_Search.Size = New System.Drawing.Size(229, 62)
        Me.B_Search.TabIndex = 18648
        Me.B_Search.Text = "Stock Search"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'B_Search_Other_Branches
        '
        Me.B_Search_Other_Branches.BackColor = System.Drawing.Color.Gray
        Me.B_Search_Other_Branches.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Search_Other_Branches.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Search_Other_Branches.FlatAppearance.BorderSize = 0
        Me.B_Search_Other_Branches.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Search_Other_Branches.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Search_Other_Branches.ForeColor = System.Drawing.Color.White
        Me.B_Search_Other_Branches.Location = New System.Drawing.Point(1043, 23)
        Me.B_Search_Other_Branches.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Search_Other_Branches.Name = "B_Search_Other_Branches"
        Me.B_Search_Other_Branches.Size = New System.Drawing.Size(388, 62)
        Me.B_Search_Other_Branches.TabIndex = 18649
        Me.B_Search_Other_Branches.Text = "Search Other Branches"
        Me.B_Search_Other_Branches.UseVisualStyleBackColor = False
        '
        'Frm_Report_Items_Search
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1924, 798)
        Me.Controls.Add(Me.B_Search_Other_Branches)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.B_O_Close)
        Me.Controls.Add(Me.DG_ALL)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_TOTAL_COUNT)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Barcode)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DG)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Report_Items_Search"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Items Search"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_ALL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_TOTAL_COUNT As System.Windows.Forms.TextBox
    Friend WithEvents T_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Barcode As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents DG_ALL As System.Windows.Forms.DataGridView
    Friend WithEvents B_O_Close As System.Windows.Forms.Button
    Friend WithEvents B_Search As System.Windows.Forms.Button
    Friend WithEvents B_Search_Other_Branches As System.Windows.Forms.Button
End Class

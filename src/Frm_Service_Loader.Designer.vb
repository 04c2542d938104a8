<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Service_Loader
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DG1 = New System.Windows.Forms.DataGridView()
        Me.DG_FAST_HEADER = New System.Windows.Forms.DataGridView()
        Me.T_Header = New System.Windows.Forms.TextBox()
        Me.T_D_ID = New System.Windows.Forms.TextBox()
        Me.T_Header_Row = New System.Windows.Forms.TextBox()
        Me.DG_TEMP = New System.Windows.Forms.DataGridView()
        Me.T_Column = New System.Windows.Forms.TextBox()
        Me.T_ROW = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_FAST_HEADER, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG1
        '
        Me.DG1.BackgroundColor = System.Drawing.Color.White
        Me.DG1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DG1.ColumnHeadersHeight = 29
        Me.DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DG1.ColumnHeadersVisible = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG1.Location = New System.Drawing.Point(7, 161)
        Me.DG1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG1.Name = "DG1"
        Me.DG1.RowHeadersVisible = False
        Me.DG1.RowHeadersWidth = 51
        Me.DG1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DG1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DG1.Size = New System.Drawing.Size(1333, 372)
        Me.DG1.TabIndex = 564
        '
        'DG_FAST_HEADER
        '
        Me.DG_FAST_HEADER.BackgroundColor = System.Drawing.Color.White
        Me.DG_FAST_HEADER.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_FAST_HEADER.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_FAST_HEADER.ColumnHeadersVisible = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_FAST_HEADER.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_FAST_HEADER.Location = New System.Drawing.Point(103, 26)
        Me.DG_FAST_HEADER.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_FAST_HEADER.Name = "DG_FAST_HEADER"
        Me.DG_FAST_HEADER.RowHeadersVisible = False
        Me.DG_FAST_HEADER.RowHeadersWidth = 51
        Me.DG_FAST_HEADER.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DG_FAST_HEADER.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DG_FAST_HEADER.Size = New System.Drawing.Size(1148, 142)
        Me.DG_FAST_HEADER.TabIndex = 563
        '
        'T_Header
        '
        Me.T_Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Header.Location = New System.Drawing.Point(683, 431)
        Me.T_Header.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Header.Name = "T_Header"
        Me.T_Header.Size = New System.Drawing.Size(37, 34)
        Me.T_Header.TabIndex = 566
        Me.T_Header.Visible = False
        '
        'T_D_ID
        '
        Me.T_D_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_D_ID.Location = New System.Drawing.Point(623, 431)
        Me.T_D_ID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_D_ID.Name = "T_D_ID"
        Me.T_D_ID.Size = New System.Drawing.Size(37, 34)
        Me.T_D_ID.TabIndex = 565
        Me.T_D_ID.Visible = False
        '
        'T_Header_Row
        '
        Me.T_Header_Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Header_Row.Location = New System.Drawing.Point(459, 418)
        Me.T_Header_Row.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Header_Row.Name = "T_Header_Row"
        Me.T_Header_Row.Size = New System.Drawing.Size(37, 34)
        Me.T_Header_Row.TabIndex = 570
        Me.T_Header_Row.Visible = False
        '
        'DG_TEMP
        '
        Me.DG_TEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_TEMP.Location = New System.Drawing.Point(835, 418)
        Me.DG_TEMP.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DG_TEMP.Name = "DG_TEMP"
        Me.DG_TEMP.RowHeadersWidth = 51
        Me.DG_TEMP.Size = New System.Drawing.Size(52, 44)
        Me.DG_TEMP.TabIndex = 569
        Me.DG_TEMP.Visible = False
        '
        'T_Column
        '
        Me.T_Column.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Column.Location = New System.Drawing.Point(605, 442)
        Me.T_Column.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Column.Name = "T_Column"
        Me.T_Column.Size = New System.Drawing.Size(37, 34)
        Me.T_Column.TabIndex = 568
        Me.T_Column.Visible = False
        '
        'T_ROW
        '
        Me.T_ROW.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_ROW.Location = New System.Drawing.Point(652, 430)
        Me.T_ROW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_ROW.Name = "T_ROW"
        Me.T_ROW.Size = New System.Drawing.Size(37, 34)
        Me.T_ROW.TabIndex = 567
        Me.T_ROW.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1160, 566)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(148, 62)
        Me.Button4.TabIndex = 571
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Frm_Service_Loader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1344, 657)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.T_Header_Row)
        Me.Controls.Add(Me.DG_TEMP)
        Me.Controls.Add(Me.T_Column)
        Me.Controls.Add(Me.T_ROW)
        Me.Controls.Add(Me.T_Header)
        Me.Controls.Add(Me.T_D_ID)
        Me.Controls.Add(Me.DG1)
        Me.Controls.Add(Me.DG_FAST_HEADER)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Frm_Service_Loader"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Service Loader"
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_FAST_HEADER, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DG1 As DataGridView
    Friend WithEvents DG_FAST_HEADER As DataGridView
    Friend WithEvents T_Header As TextBox
    Friend WithEvents T_D_ID As TextBox
    Friend WithEvents T_Header_Row As TextBox
    Friend WithEvents DG_TEMP As DataGridView
    Friend WithEvents T_Column As TextBox
    Friend WithEvents T_ROW As TextBox
    Friend WithEvents Button4 As Button
End Class

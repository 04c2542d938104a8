<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_LookUp_Transfers
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DG_Open_Orders = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.B_Close = New System.Windows.Forms.Button()
        CType(Me.DG_Open_Orders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG_Open_Orders
        '
        Me.DG_Open_Orders.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Open_Orders.BackgroundColor = System.Drawing.Color.White
        Me.DG_Open_Orders.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Open_Orders.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn2})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Open_Orders.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG_Open_Orders.Location = New System.Drawing.Point(16, 89)
        Me.DG_Open_Orders.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Open_Orders.Name = "DG_Open_Orders"
        Me.DG_Open_Orders.RowHeadersVisible = False
        Me.DG_Open_Orders.RowHeadersWidth = 51
        Me.DG_Open_Orders.RowTemplate.Height = 40
        Me.DG_Open_Orders.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Open_Orders.Size = New System.Drawing.Size(812, 498)
        Me.DG_Open_Orders.TabIndex = 1880
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.HeaderText = "Select Order"
        Me.DataGridViewButtonColumn2.MinimumWidth = 6
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.Text = "Select Order"
        Me.DataGridViewButtonColumn2.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn2.Width = 94
        '
        'B_Save
        '
        Me.B_Save.BackColor = System.Drawing.Color.Gray
        Me.B_Save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Save.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.B_Save.FlatAppearance.BorderSize = 0
        Me.B_Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save.ForeColor = System.Drawing.Color.White
        Me.B_Save.Location = New System.Drawing.Point(596, 20)
        Me.B_Save.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(232, 59)
        Me.B_Save.TabIndex = 1879
        Me.B_Save.Text = "NEW TRANSFER"
        Me.B_Save.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(28, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 24)
        Me.Label1.TabIndex = 1878
        Me.Label1.Text = "OPEN TRANSFERS"
        '
        'B_Close
        '
        Me.B_Close.BackColor = System.Drawing.Color.Gray
        Me.B_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Close.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Close.FlatAppearance.BorderSize = 0
        Me.B_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Close.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Close.ForeColor = System.Drawing.Color.White
        Me.B_Close.Location = New System.Drawing.Point(596, 614)
        Me.B_Close.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(232, 59)
        Me.B_Close.TabIndex = 1881
        Me.B_Close.Text = "CLOSE"
        Me.B_Close.UseVisualStyleBackColor = False
        '
        'Frm_LookUp_Transfers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(907, 686)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.DG_Open_Orders)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.Label1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_LookUp_Transfers"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LookUp Transfers"
        CType(Me.DG_Open_Orders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DG_Open_Orders As DataGridView
    Friend WithEvents DataGridViewButtonColumn2 As DataGridViewButtonColumn
    Friend WithEvents B_Save As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents B_Close As Button
End Class

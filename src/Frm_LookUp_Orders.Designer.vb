<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_LookUp_Orders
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
        Me.B_CLOSE = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.DG_Open_Orders = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.P_Admin = New System.Windows.Forms.Panel()
        Me.B_Switch_Counter = New System.Windows.Forms.Button()
        Me.CB_COUNTER = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.DG_Open_Orders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Admin.SuspendLayout()
        Me.SuspendLayout()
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
        Me.B_CLOSE.Location = New System.Drawing.Point(712, 581)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(236, 53)
        Me.B_CLOSE.TabIndex = 488
        Me.B_CLOSE.Text = "CLOSE"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(22, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 24)
        Me.Label1.TabIndex = 489
        Me.Label1.Text = "OPEN ORDERS"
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
        Me.B_Save.Location = New System.Drawing.Point(703, 6)
        Me.B_Save.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(236, 53)
        Me.B_Save.TabIndex = 490
        Me.B_Save.Text = "NEW ORDER"
        Me.B_Save.UseVisualStyleBackColor = False
        '
        'DG_Open_Orders
        '
        Me.DG_Open_Orders.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Open_Orders.BackgroundColor = System.Drawing.Color.White
        Me.DG_Open_Orders.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Open_Orders.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn2})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Open_Orders.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_Open_Orders.Location = New System.Drawing.Point(16, 62)
        Me.DG_Open_Orders.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Open_Orders.Name = "DG_Open_Orders"
        Me.DG_Open_Orders.RowHeadersVisible = False
        Me.DG_Open_Orders.RowHeadersWidth = 51
        Me.DG_Open_Orders.RowTemplate.Height = 40
        Me.DG_Open_Orders.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Open_Orders.Size = New System.Drawing.Size(932, 498)
        Me.DG_Open_Orders.TabIndex = 1876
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
        'P_Admin
        '
        Me.P_Admin.Controls.Add(Me.B_Switch_Counter)
        Me.P_Admin.Controls.Add(Me.CB_COUNTER)
        Me.P_Admin.Controls.Add(Me.Label2)
        Me.P_Admin.Location = New System.Drawing.Point(12, 567)
        Me.P_Admin.Name = "P_Admin"
        Me.P_Admin.Size = New System.Drawing.Size(650, 82)
        Me.P_Admin.TabIndex = 2008
        Me.P_Admin.Visible = False
        '
        'B_Switch_Counter
        '
        Me.B_Switch_Counter.BackColor = System.Drawing.Color.Gray
        Me.B_Switch_Counter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Switch_Counter.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Switch_Counter.FlatAppearance.BorderSize = 0
        Me.B_Switch_Counter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Switch_Counter.Font = New System.Drawing.Font("Gotham Bold", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Switch_Counter.ForeColor = System.Drawing.Color.White
        Me.B_Switch_Counter.Location = New System.Drawing.Point(392, 14)
        Me.B_Switch_Counter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.B_Switch_Counter.Name = "B_Switch_Counter"
        Me.B_Switch_Counter.Size = New System.Drawing.Size(236, 53)
        Me.B_Switch_Counter.TabIndex = 2008
        Me.B_Switch_Counter.Text = "SWITCH COUNTER"
        Me.B_Switch_Counter.UseVisualStyleBackColor = False
        '
        'CB_COUNTER
        '
        Me.CB_COUNTER.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_COUNTER.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.CB_COUNTER.ForeColor = System.Drawing.Color.Black
        Me.CB_COUNTER.FormattingEnabled = True
        Me.CB_COUNTER.Location = New System.Drawing.Point(19, 34)
        Me.CB_COUNTER.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.CB_COUNTER.Name = "CB_COUNTER"
        Me.CB_COUNTER.Size = New System.Drawing.Size(308, 32)
        Me.CB_COUNTER.TabIndex = 2009
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 12.2!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(20, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 25)
        Me.Label2.TabIndex = 2008
        Me.Label2.Text = "COUNTER"
        '
        'Frm_LookUp_Orders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(973, 656)
        Me.Controls.Add(Me.P_Admin)
        Me.Controls.Add(Me.DG_Open_Orders)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_LookUp_Orders"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LookUp Orders"
        CType(Me.DG_Open_Orders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Admin.ResumeLayout(False)
        Me.P_Admin.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents B_CLOSE As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents B_Save As Button
    Friend WithEvents DG_Open_Orders As DataGridView
    Friend WithEvents DataGridViewButtonColumn2 As DataGridViewButtonColumn
    Friend WithEvents P_Admin As Panel
    Friend WithEvents B_Switch_Counter As Button
    Friend WithEvents CB_COUNTER As ComboBox
    Friend WithEvents Label2 As Label
End Class

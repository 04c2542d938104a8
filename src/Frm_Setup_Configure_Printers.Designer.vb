<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Setup_Configure_Printers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Setup_Configure_Printers))
        Me.CB_Orders_1 = New System.Windows.Forms.ComboBox()
        Me.CB_Cashier = New System.Windows.Forms.ComboBox()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DG_DROP = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CB_Orders_2 = New System.Windows.Forms.ComboBox()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CB_Orders_1
        '
        Me.CB_Orders_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Orders_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Orders_1.FormattingEnabled = True
        Me.CB_Orders_1.Location = New System.Drawing.Point(255, 42)
        Me.CB_Orders_1.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Orders_1.Name = "CB_Orders_1"
        Me.CB_Orders_1.Size = New System.Drawing.Size(371, 28)
        Me.CB_Orders_1.TabIndex = 492
        '
        'CB_Cashier
        '
        Me.CB_Cashier.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Cashier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Cashier.FormattingEnabled = True
        Me.CB_Cashier.Location = New System.Drawing.Point(255, 171)
        Me.CB_Cashier.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Cashier.Name = "CB_Cashier"
        Me.CB_Cashier.Size = New System.Drawing.Size(371, 28)
        Me.CB_Cashier.TabIndex = 493
        '
        'B_Add
        '
        Me.B_Add.BackColor = System.Drawing.Color.Gray
        Me.B_Add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Add.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Add.FlatAppearance.BorderSize = 0
        Me.B_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Add.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Add.ForeColor = System.Drawing.Color.White
        Me.B_Add.Location = New System.Drawing.Point(397, 233)
        Me.B_Add.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(229, 53)
        Me.B_Add.TabIndex = 610
        Me.B_Add.Text = "Update Printers"
        Me.B_Add.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(45, 46)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(166, 24)
        Me.Label2.TabIndex = 612
        Me.Label2.Text = "Orders Printer 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(45, 175)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(158, 24)
        Me.Label3.TabIndex = 613
        Me.Label3.Text = "Cashier Printer"
        '
        'DG_DROP
        '
        Me.DG_DROP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_DROP.Location = New System.Drawing.Point(26, 222)
        Me.DG_DROP.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_DROP.Name = "DG_DROP"
        Me.DG_DROP.RowHeadersWidth = 51
        Me.DG_DROP.Size = New System.Drawing.Size(41, 36)
        Me.DG_DROP.TabIndex = 614
        Me.DG_DROP.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(45, 106)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 24)
        Me.Label1.TabIndex = 616
        Me.Label1.Text = "Orders Printer 2"
        '
        'CB_Orders_2
        '
        Me.CB_Orders_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CB_Orders_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Orders_2.FormattingEnabled = True
        Me.CB_Orders_2.Location = New System.Drawing.Point(255, 102)
        Me.CB_Orders_2.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Orders_2.Name = "CB_Orders_2"
        Me.CB_Orders_2.Size = New System.Drawing.Size(371, 28)
        Me.CB_Orders_2.TabIndex = 615
        '
        'Frm_Setup_Configure_Printers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(661, 299)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB_Orders_2)
        Me.Controls.Add(Me.DG_DROP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.B_Add)
        Me.Controls.Add(Me.CB_Cashier)
        Me.Controls.Add(Me.CB_Orders_1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Setup_Configure_Printers"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Configure Printers"
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CB_Orders_1 As ComboBox
    Friend WithEvents CB_Cashier As ComboBox
    Friend WithEvents B_Add As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents DG_DROP As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents CB_Orders_2 As ComboBox
End Class

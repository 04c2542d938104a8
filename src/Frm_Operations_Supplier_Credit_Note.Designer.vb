<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Supplier_Credit_Note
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Operations_Supplier_Credit_Note))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Amount = New System.Windows.Forms.TextBox()
        Me.BP_Load = New System.Windows.Forms.Button()
        Me.T_Reason = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.B_Save_Close = New System.Windows.Forms.Button()
        Me.DG_DROP = New System.Windows.Forms.DataGridView()
        Me.B_CLOSE = New System.Windows.Forms.Button()
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(31, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 1846
        Me.Label3.Text = "Amount"
        '
        'T_Amount
        '
        Me.T_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Amount.ForeColor = System.Drawing.Color.Black
        Me.T_Amount.Location = New System.Drawing.Point(24, 101)
        Me.T_Amount.Name = "T_Amount"
        Me.T_Amount.Size = New System.Drawing.Size(165, 22)
        Me.T_Amount.TabIndex = 1845
        '
        'BP_Load
        '
        Me.BP_Load.BackColor = System.Drawing.Color.White
        Me.BP_Load.BackgroundImage = CType(resources.GetObject("BP_Load.BackgroundImage"), System.Drawing.Image)
        Me.BP_Load.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BP_Load.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.BP_Load.FlatAppearance.BorderSize = 0
        Me.BP_Load.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Load.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Load.ForeColor = System.Drawing.Color.White
        Me.BP_Load.Location = New System.Drawing.Point(305, 6)
        Me.BP_Load.Name = "BP_Load"
        Me.BP_Load.Size = New System.Drawing.Size(61, 66)
        Me.BP_Load.TabIndex = 1840
        Me.BP_Load.UseVisualStyleBackColor = False
        '
        'T_Reason
        '
        Me.T_Reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Reason.ForeColor = System.Drawing.Color.Black
        Me.T_Reason.Location = New System.Drawing.Point(24, 193)
        Me.T_Reason.Multiline = True
        Me.T_Reason.Name = "T_Reason"
        Me.T_Reason.Size = New System.Drawing.Size(560, 96)
        Me.T_Reason.TabIndex = 1842
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(21, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 1841
        Me.Label4.Text = "Reason"
        '
        'T_Name
        '
        Me.T_Name.BackColor = System.Drawing.Color.White
        Me.T_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.T_Name.ForeColor = System.Drawing.Color.Red
        Me.T_Name.Location = New System.Drawing.Point(24, 32)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.Size = New System.Drawing.Size(276, 22)
        Me.T_Name.TabIndex = 1839
        Me.T_Name.Text = "Select Supplier"
        Me.T_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_Save_Close
        '
        Me.B_Save_Close.BackColor = System.Drawing.Color.Gray
        Me.B_Save_Close.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Save_Close.FlatAppearance.BorderSize = 4
        Me.B_Save_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save_Close.ForeColor = System.Drawing.Color.White
        Me.B_Save_Close.Location = New System.Drawing.Point(141, 322)
        Me.B_Save_Close.Name = "B_Save_Close"
        Me.B_Save_Close.Size = New System.Drawing.Size(155, 48)
        Me.B_Save_Close.TabIndex = 1848
        Me.B_Save_Close.Text = "Save && Close"
        Me.B_Save_Close.UseVisualStyleBackColor = True
        '
        'DG_DROP
        '
        Me.DG_DROP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_DROP.Location = New System.Drawing.Point(447, 52)
        Me.DG_DROP.Name = "DG_DROP"
        Me.DG_DROP.RowHeadersWidth = 51
        Me.DG_DROP.Size = New System.Drawing.Size(47, 30)
        Me.DG_DROP.TabIndex = 1849
        Me.DG_DROP.Visible = False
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
        Me.B_CLOSE.Location = New System.Drawing.Point(359, 322)
        Me.B_CLOSE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.B_CLOSE.Name = "B_CLOSE"
        Me.B_CLOSE.Size = New System.Drawing.Size(146, 47)
        Me.B_CLOSE.TabIndex = 1896
        Me.B_CLOSE.Text = "Close"
        Me.B_CLOSE.UseVisualStyleBackColor = False
        '
        'Frm_Operations_Supplier_Credit_Note
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(610, 399)
        Me.Controls.Add(Me.B_CLOSE)
        Me.Controls.Add(Me.DG_DROP)
        Me.Controls.Add(Me.B_Save_Close)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Amount)
        Me.Controls.Add(Me.BP_Load)
        Me.Controls.Add(Me.T_Reason)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Name)
        Me.Name = "Frm_Operations_Supplier_Credit_Note"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Supplier Credit Note"
        CType(Me.DG_DROP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Amount As TextBox
    Friend WithEvents BP_Load As Button
    Friend WithEvents T_Reason As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents T_Name As TextBox
    Friend WithEvents B_Save_Close As Button
    Friend WithEvents DG_DROP As DataGridView
    Friend WithEvents B_CLOSE As Button
End Class

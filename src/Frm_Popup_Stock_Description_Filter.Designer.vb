<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Popup_Stock_Description_Filter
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B_Select = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 22)
        Me.Label1.Text = "Description"
        Me.Label1.AutoSize = False
        '
        'T_Description
        '
        Me.T_Description.Location = New System.Drawing.Point(142, 12)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(490, 24)
        Me.T_Description.Text = ""
        '
        'DG
        '
        Me.DG.Location = New System.Drawing.Point(12, 52)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(616, 280)
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.MultiSelect = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'B_Select
        '
        Me.B_Select.Location = New System.Drawing.Point(12, 342)
        Me.B_Select.Name = "B_Select"
        Me.B_Select.Size = New System.Drawing.Size(110, 32)
        Me.B_Select.Text = "Select"
        Me.B_Select.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(130, 342)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(110, 32)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Popup_Stock_Description_Filter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 392)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_Select)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Popup_Stock_Description_Filter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stock Description Filter"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Description As System.Windows.Forms.TextBox
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents B_Select As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

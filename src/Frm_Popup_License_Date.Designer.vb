<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Popup_License_Date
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
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.T_Description = New System.Windows.Forms.TextBox()
        Me.B_Set_Price = New System.Windows.Forms.Button()
        Me.L_Main_Curr = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DTP_Renenwal_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gray
        Me.Panel4.Location = New System.Drawing.Point(12, 281)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(688, 34)
        Me.Panel4.TabIndex = 1940
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Location = New System.Drawing.Point(0, 47)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(13, 267)
        Me.Panel3.TabIndex = 1939
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(679, 49)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(25, 482)
        Me.Panel2.TabIndex = 1938
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Gotham Bold", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(401, 223)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(208, 50)
        Me.Button1.TabIndex = 1937
        Me.Button1.Text = "CANCEL"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'T_Description
        '
        Me.T_Description.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Description.ForeColor = System.Drawing.Color.Black
        Me.T_Description.Location = New System.Drawing.Point(83, 103)
        Me.T_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Description.Name = "T_Description"
        Me.T_Description.Size = New System.Drawing.Size(526, 26)
        Me.T_Description.TabIndex = 1945
        '
        'B_Set_Price
        '
        Me.B_Set_Price.BackColor = System.Drawing.Color.Gray
        Me.B_Set_Price.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Set_Price.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Set_Price.FlatAppearance.BorderSize = 0
        Me.B_Set_Price.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Set_Price.Font = New System.Drawing.Font("Gotham Bold", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Set_Price.ForeColor = System.Drawing.Color.White
        Me.B_Set_Price.Location = New System.Drawing.Point(79, 223)
        Me.B_Set_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Set_Price.Name = "B_Set_Price"
        Me.B_Set_Price.Size = New System.Drawing.Size(277, 50)
        Me.B_Set_Price.TabIndex = 1935
        Me.B_Set_Price.Text = "SET REMINDER"
        Me.B_Set_Price.UseVisualStyleBackColor = False
        '
        'L_Main_Curr
        '
        Me.L_Main_Curr.AutoSize = True
        Me.L_Main_Curr.Font = New System.Drawing.Font("Gotham Bold", 18.0!)
        Me.L_Main_Curr.ForeColor = System.Drawing.Color.White
        Me.L_Main_Curr.Location = New System.Drawing.Point(274, 9)
        Me.L_Main_Curr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Main_Curr.Name = "L_Main_Curr"
        Me.L_Main_Curr.Size = New System.Drawing.Size(182, 36)
        Me.L_Main_Curr.TabIndex = 1875
        Me.L_Main_Curr.Text = "REMINDER"
        Me.L_Main_Curr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.Controls.Add(Me.L_Main_Curr)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(695, 49)
        Me.Panel1.TabIndex = 1931
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gray
        Me.Panel5.Location = New System.Drawing.Point(683, 47)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(13, 267)
        Me.Panel5.TabIndex = 1940
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Gotham Bold", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(78, 70)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(253, 29)
        Me.Label10.TabIndex = 18645
        Me.Label10.Text = "ITEM DESCRIPTION"
        '
        'DTP_Renenwal_Date
        '
        Me.DTP_Renenwal_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Renenwal_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Renenwal_Date.Location = New System.Drawing.Point(332, 162)
        Me.DTP_Renenwal_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.DTP_Renenwal_Date.Name = "DTP_Renenwal_Date"
        Me.DTP_Renenwal_Date.Size = New System.Drawing.Size(277, 27)
        Me.DTP_Renenwal_Date.TabIndex = 18643
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Gotham Bold", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(74, 162)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 29)
        Me.Label1.TabIndex = 18646
        Me.Label1.Text = "REMINDER DATE"
        '
        'Frm_Popup_License_Date
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(695, 306)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DTP_Renenwal_Date)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.T_Description)
        Me.Controls.Add(Me.B_Set_Price)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Popup_License_Date"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "License Date"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents T_Description As TextBox
    Friend WithEvents B_Set_Price As Button
    Friend WithEvents L_Main_Curr As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents DTP_Renenwal_Date As DateTimePicker
    Friend WithEvents Label1 As Label
End Class

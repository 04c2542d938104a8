<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Appointments_Therapists_Schedule_Old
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
        Me.DTP_From = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DTP_To = New System.Windows.Forms.DateTimePicker()
        Me.L_Col1 = New System.Windows.Forms.Label()
        Me.CB_Col1 = New System.Windows.Forms.ComboBox()
        Me.L_Col2 = New System.Windows.Forms.Label()
        Me.CB_Col2 = New System.Windows.Forms.ComboBox()
        Me.L_Col3 = New System.Windows.Forms.Label()
        Me.CB_Col3 = New System.Windows.Forms.ComboBox()
        Me.L_Col4 = New System.Windows.Forms.Label()
        Me.CB_Col4 = New System.Windows.Forms.ComboBox()
        Me.L_Col5 = New System.Windows.Forms.Label()
        Me.CB_Col5 = New System.Windows.Forms.ComboBox()
        Me.L_Col6 = New System.Windows.Forms.Label()
        Me.CB_Col6 = New System.Windows.Forms.ComboBox()
        Me.L_Col7 = New System.Windows.Forms.Label()
        Me.CB_Col7 = New System.Windows.Forms.ComboBox()
        Me.L_Col8 = New System.Windows.Forms.Label()
        Me.CB_Col8 = New System.Windows.Forms.ComboBox()
        Me.L_Col9 = New System.Windows.Forms.Label()
        Me.CB_Col9 = New System.Windows.Forms.ComboBox()
        Me.L_Col10 = New System.Windows.Forms.Label()
        Me.CB_Col10 = New System.Windows.Forms.ComboBox()
        Me.L_Col11 = New System.Windows.Forms.Label()
        Me.CB_Col11 = New System.Windows.Forms.ComboBox()
        Me.L_Col12 = New System.Windows.Forms.Label()
        Me.CB_Col12 = New System.Windows.Forms.ComboBox()
        Me.L_Col13 = New System.Windows.Forms.Label()
        Me.CB_Col13 = New System.Windows.Forms.ComboBox()
        Me.L_Col14 = New System.Windows.Forms.Label()
        Me.CB_Col14 = New System.Windows.Forms.ComboBox()
        Me.L_Col15 = New System.Windows.Forms.Label()
        Me.CB_Col15 = New System.Windows.Forms.ComboBox()
        Me.L_Col16 = New System.Windows.Forms.Label()
        Me.CB_Col16 = New System.Windows.Forms.ComboBox()
        Me.L_Col17 = New System.Windows.Forms.Label()
        Me.CB_Col17 = New System.Windows.Forms.ComboBox()
        Me.L_Col18 = New System.Windows.Forms.Label()
        Me.CB_Col18 = New System.Windows.Forms.ComboBox()
        Me.L_Col19 = New System.Windows.Forms.Label()
        Me.CB_Col19 = New System.Windows.Forms.ComboBox()
        Me.L_Col20 = New System.Windows.Forms.Label()
        Me.CB_Col20 = New System.Windows.Forms.ComboBox()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.B_Update = New System.Windows.Forms.Button()
        Me.B_Delete = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "FROM DATE"
        Me.DTP_From.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_From.Location = New System.Drawing.Point(100, 12)
        Me.DTP_From.Name = "DTP_From"
        Me.DTP_From.Size = New System.Drawing.Size(120, 20)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(240, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "TO DATE"
        Me.DTP_To.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_To.Location = New System.Drawing.Point(310, 12)
        Me.DTP_To.Name = "DTP_To"
        Me.DTP_To.Size = New System.Drawing.Size(120, 20)
        Me.L_Col1.AutoSize = True
        Me.L_Col1.Location = New System.Drawing.Point(12, 50)
        Me.L_Col1.Name = "L_Col1"
        Me.L_Col1.Text = "COLUMN 1"
        Me.CB_Col1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col1.Location = New System.Drawing.Point(12, 66)
        Me.CB_Col1.Name = "CB_Col1"
        Me.CB_Col1.Size = New System.Drawing.Size(180, 21)
        Me.L_Col2.AutoSize = True
        Me.L_Col2.Location = New System.Drawing.Point(212, 50)
        Me.L_Col2.Name = "L_Col2"
        Me.L_Col2.Text = "COLUMN 2"
        Me.CB_Col2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col2.Location = New System.Drawing.Point(212, 66)
        Me.CB_Col2.Name = "CB_Col2"
        Me.CB_Col2.Size = New System.Drawing.Size(180, 21)
        Me.L_Col3.AutoSize = True
        Me.L_Col3.Location = New System.Drawing.Point(412, 50)
        Me.L_Col3.Name = "L_Col3"
        Me.L_Col3.Text = "COLUMN 3"
        Me.CB_Col3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col3.Location = New System.Drawing.Point(412, 66)
        Me.CB_Col3.Name = "CB_Col3"
        Me.CB_Col3.Size = New System.Drawing.Size(180, 21)
        Me.L_Col4.AutoSize = True
        Me.L_Col4.Location = New System.Drawing.Point(612, 50)
        Me.L_Col4.Name = "L_Col4"
        Me.L_Col4.Text = "COLUMN 4"
        Me.CB_Col4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col4.Location = New System.Drawing.Point(612, 66)
        Me.CB_Col4.Name = "CB_Col4"
        Me.CB_Col4.Size = New System.Drawing.Size(180, 21)
        Me.L_Col5.AutoSize = True
        Me.L_Col5.Location = New System.Drawing.Point(812, 50)
        Me.L_Col5.Name = "L_Col5"
        Me.L_Col5.Text = "COLUMN 5"
        Me.CB_Col5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col5.Location = New System.Drawing.Point(812, 66)
        Me.CB_Col5.Name = "CB_Col5"
        Me.CB_Col5.Size = New System.Drawing.Size(180, 21)
        Me.L_Col6.AutoSize = True
        Me.L_Col6.Location = New System.Drawing.Point(12, 100)
        Me.L_Col6.Name = "L_Col6"
        Me.L_Col6.Text = "COLUMN 6"
        Me.CB_Col6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col6.Location = New System.Drawing.Point(12, 116)
        Me.CB_Col6.Name = "CB_Col6"
        Me.CB_Col6.Size = New System.Drawing.Size(180, 21)
        Me.L_Col7.AutoSize = True
        Me.L_Col7.Location = New System.Drawing.Point(212, 100)
        Me.L_Col7.Name = "L_Col7"
        Me.L_Col7.Text = "COLUMN 7"
        Me.CB_Col7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col7.Location = New System.Drawing.Point(212, 116)
        Me.CB_Col7.Name = "CB_Col7"
        Me.CB_Col7.Size = New System.Drawing.Size(180, 21)
        Me.L_Col8.AutoSize = True
        Me.L_Col8.Location = New System.Drawing.Point(412, 100)
        Me.L_Col8.Name = "L_Col8"
        Me.L_Col8.Text = "COLUMN 8"
        Me.CB_Col8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col8.Location = New System.Drawing.Point(412, 116)
        Me.CB_Col8.Name = "CB_Col8"
        Me.CB_Col8.Size = New System.Drawing.Size(180, 21)
        Me.L_Col9.AutoSize = True
        Me.L_Col9.Location = New System.Drawing.Point(612, 100)
        Me.L_Col9.Name = "L_Col9"
        Me.L_Col9.Text = "COLUMN 9"
        Me.CB_Col9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col9.Location = New System.Drawing.Point(612, 116)
        Me.CB_Col9.Name = "CB_Col9"
        Me.CB_Col9.Size = New System.Drawing.Size(180, 21)
        Me.L_Col10.AutoSize = True
        Me.L_Col10.Location = New System.Drawing.Point(812, 100)
        Me.L_Col10.Name = "L_Col10"
        Me.L_Col10.Text = "COLUMN 10"
        Me.CB_Col10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col10.Location = New System.Drawing.Point(812, 116)
        Me.CB_Col10.Name = "CB_Col10"
        Me.CB_Col10.Size = New System.Drawing.Size(180, 21)
        Me.L_Col11.AutoSize = True
        Me.L_Col11.Location = New System.Drawing.Point(12, 150)
        Me.L_Col11.Name = "L_Col11"
        Me.L_Col11.Text = "COLUMN 11"
        Me.CB_Col11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col11.Location = New System.Drawing.Point(12, 166)
        Me.CB_Col11.Name = "CB_Col11"
        Me.CB_Col11.Size = New System.Drawing.Size(180, 21)
        Me.L_Col12.AutoSize = True
        Me.L_Col12.Location = New System.Drawing.Point(212, 150)
        Me.L_Col12.Name = "L_Col12"
        Me.L_Col12.Text = "COLUMN 12"
        Me.CB_Col12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col12.Location = New System.Drawing.Point(212, 166)
        Me.CB_Col12.Name = "CB_Col12"
        Me.CB_Col12.Size = New System.Drawing.Size(180, 21)
        Me.L_Col13.AutoSize = True
        Me.L_Col13.Location = New System.Drawing.Point(412, 150)
        Me.L_Col13.Name = "L_Col13"
        Me.L_Col13.Text = "COLUMN 13"
        Me.CB_Col13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col13.Location = New System.Drawing.Point(412, 166)
        Me.CB_Col13.Name = "CB_Col13"
        Me.CB_Col13.Size = New System.Drawing.Size(180, 21)
        Me.L_Col14.AutoSize = True
        Me.L_Col14.Location = New System.Drawing.Point(612, 150)
        Me.L_Col14.Name = "L_Col14"
        Me.L_Col14.Text = "COLUMN 14"
        Me.CB_Col14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col14.Location = New System.Drawing.Point(612, 166)
        Me.CB_Col14.Name = "CB_Col14"
        Me.CB_Col14.Size = New System.Drawing.Size(180, 21)
        Me.L_Col15.AutoSize = True
        Me.L_Col15.Location = New System.Drawing.Point(812, 150)
        Me.L_Col15.Name = "L_Col15"
        Me.L_Col15.Text = "COLUMN 15"
        Me.CB_Col15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col15.Location = New System.Drawing.Point(812, 166)
        Me.CB_Col15.Name = "CB_Col15"
        Me.CB_Col15.Size = New System.Drawing.Size(180, 21)
        Me.L_Col16.AutoSize = True
        Me.L_Col16.Location = New System.Drawing.Point(12, 200)
        Me.L_Col16.Name = "L_Col16"
        Me.L_Col16.Text = "COLUMN 16"
        Me.CB_Col16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col16.Location = New System.Drawing.Point(12, 216)
        Me.CB_Col16.Name = "CB_Col16"
        Me.CB_Col16.Size = New System.Drawing.Size(180, 21)
        Me.L_Col17.AutoSize = True
        Me.L_Col17.Location = New System.Drawing.Point(212, 200)
        Me.L_Col17.Name = "L_Col17"
        Me.L_Col17.Text = "COLUMN 17"
        Me.CB_Col17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col17.Location = New System.Drawing.Point(212, 216)
        Me.CB_Col17.Name = "CB_Col17"
        Me.CB_Col17.Size = New System.Drawing.Size(180, 21)
        Me.L_Col18.AutoSize = True
        Me.L_Col18.Location = New System.Drawing.Point(412, 200)
        Me.L_Col18.Name = "L_Col18"
        Me.L_Col18.Text = "COLUMN 18"
        Me.CB_Col18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col18.Location = New System.Drawing.Point(412, 216)
        Me.CB_Col18.Name = "CB_Col18"
        Me.CB_Col18.Size = New System.Drawing.Size(180, 21)
        Me.L_Col19.AutoSize = True
        Me.L_Col19.Location = New System.Drawing.Point(612, 200)
        Me.L_Col19.Name = "L_Col19"
        Me.L_Col19.Text = "COLUMN 19"
        Me.CB_Col19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col19.Location = New System.Drawing.Point(612, 216)
        Me.CB_Col19.Name = "CB_Col19"
        Me.CB_Col19.Size = New System.Drawing.Size(180, 21)
        Me.L_Col20.AutoSize = True
        Me.L_Col20.Location = New System.Drawing.Point(812, 200)
        Me.L_Col20.Name = "L_Col20"
        Me.L_Col20.Text = "COLUMN 20"
        Me.CB_Col20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Col20.Location = New System.Drawing.Point(812, 216)
        Me.CB_Col20.Name = "CB_Col20"
        Me.CB_Col20.Size = New System.Drawing.Size(180, 21)
        Me.B_Save.Location = New System.Drawing.Point(12, 255)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(100, 27)
        Me.B_Save.Text = "SAVE"
        Me.B_Update.Location = New System.Drawing.Point(122, 255)
        Me.B_Update.Name = "B_Update"
        Me.B_Update.Size = New System.Drawing.Size(100, 27)
        Me.B_Update.Text = "UPDATE"
        Me.B_Delete.Location = New System.Drawing.Point(232, 255)
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(100, 27)
        Me.B_Delete.Text = "DELETE"
        Me.B_Close.Location = New System.Drawing.Point(342, 255)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(100, 27)
        Me.B_Close.Text = "CLOSE"
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.Location = New System.Drawing.Point(12, 295)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(990, 250)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 560)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DTP_From)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DTP_To)
        Me.Controls.Add(Me.L_Col1)
        Me.Controls.Add(Me.CB_Col1)
        Me.Controls.Add(Me.L_Col2)
        Me.Controls.Add(Me.CB_Col2)
        Me.Controls.Add(Me.L_Col3)
        Me.Controls.Add(Me.CB_Col3)
        Me.Controls.Add(Me.L_Col4)
        Me.Controls.Add(Me.CB_Col4)
        Me.Controls.Add(Me.L_Col5)
        Me.Controls.Add(Me.CB_Col5)
        Me.Controls.Add(Me.L_Col6)
        Me.Controls.Add(Me.CB_Col6)
        Me.Controls.Add(Me.L_Col7)
        Me.Controls.Add(Me.CB_Col7)
        Me.Controls.Add(Me.L_Col8)
        Me.Controls.Add(Me.CB_Col8)
        Me.Controls.Add(Me.L_Col9)
        Me.Controls.Add(Me.CB_Col9)
        Me.Controls.Add(Me.L_Col10)
        Me.Controls.Add(Me.CB_Col10)
        Me.Controls.Add(Me.L_Col11)
        Me.Controls.Add(Me.CB_Col11)
        Me.Controls.Add(Me.L_Col12)
        Me.Controls.Add(Me.CB_Col12)
        Me.Controls.Add(Me.L_Col13)
        Me.Controls.Add(Me.CB_Col13)
        Me.Controls.Add(Me.L_Col14)
        Me.Controls.Add(Me.CB_Col14)
        Me.Controls.Add(Me.L_Col15)
        Me.Controls.Add(Me.CB_Col15)
        Me.Controls.Add(Me.L_Col16)
        Me.Controls.Add(Me.CB_Col16)
        Me.Controls.Add(Me.L_Col17)
        Me.Controls.Add(Me.CB_Col17)
        Me.Controls.Add(Me.L_Col18)
        Me.Controls.Add(Me.CB_Col18)
        Me.Controls.Add(Me.L_Col19)
        Me.Controls.Add(Me.CB_Col19)
        Me.Controls.Add(Me.L_Col20)
        Me.Controls.Add(Me.CB_Col20)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.B_Update)
        Me.Controls.Add(Me.B_Delete)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.DG)
        Me.Name = "Frm_Appointments_Therapists_Schedule_Old"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Appointments Therapists Schedule"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents DTP_To As DateTimePicker
    Friend WithEvents L_Col1 As Label
    Friend WithEvents CB_Col1 As ComboBox
    Friend WithEvents L_Col2 As Label
    Friend WithEvents CB_Col2 As ComboBox
    Friend WithEvents L_Col3 As Label
    Friend WithEvents CB_Col3 As ComboBox
    Friend WithEvents L_Col4 As Label
    Friend WithEvents CB_Col4 As ComboBox
    Friend WithEvents L_Col5 As Label
    Friend WithEvents CB_Col5 As ComboBox
    Friend WithEvents L_Col6 As Label
    Friend WithEvents CB_Col6 As ComboBox
    Friend WithEvents L_Col7 As Label
    Friend WithEvents CB_Col7 As ComboBox
    Friend WithEvents L_Col8 As Label
    Friend WithEvents CB_Col8 As ComboBox
    Friend WithEvents L_Col9 As Label
    Friend WithEvents CB_Col9 As ComboBox
    Friend WithEvents L_Col10 As Label
    Friend WithEvents CB_Col10 As ComboBox
    Friend WithEvents L_Col11 As Label
    Friend WithEvents CB_Col11 As ComboBox
    Friend WithEvents L_Col12 As Label
    Friend WithEvents CB_Col12 As ComboBox
    Friend WithEvents L_Col13 As Label
    Friend WithEvents CB_Col13 As ComboBox
    Friend WithEvents L_Col14 As Label
    Friend WithEvents CB_Col14 As ComboBox
    Friend WithEvents L_Col15 As Label
    Friend WithEvents CB_Col15 As ComboBox
    Friend WithEvents L_Col16 As Label
    Friend WithEvents CB_Col16 As ComboBox
    Friend WithEvents L_Col17 As Label
    Friend WithEvents CB_Col17 As ComboBox
    Friend WithEvents L_Col18 As Label
    Friend WithEvents CB_Col18 As ComboBox
    Friend WithEvents L_Col19 As Label
    Friend WithEvents CB_Col19 As ComboBox
    Friend WithEvents L_Col20 As Label
    Friend WithEvents CB_Col20 As ComboBox
    Friend WithEvents B_Save As Button
    Friend WithEvents B_Update As Button
    Friend WithEvents B_Delete As Button
    Friend WithEvents B_Close As Button
    Friend WithEvents DG As DataGridView
End Class

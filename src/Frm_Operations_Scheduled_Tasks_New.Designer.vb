<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Operations_Scheduled_Tasks_New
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
        Me.CB_Schedule_Type = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.DTP_Start_Date = New System.Windows.Forms.DateTimePicker()
        Me.T_Details = New System.Windows.Forms.TextBox()
        Me.CB_Recurrent_Type = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTP_Next_Date = New System.Windows.Forms.DateTimePicker()
        Me.L_Period = New System.Windows.Forms.Label()
        Me.T_Period = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'CB_Schedule_Type
        '
        Me.CB_Schedule_Type.BackColor = System.Drawing.Color.White
        Me.CB_Schedule_Type.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Schedule_Type.ForeColor = System.Drawing.Color.Black
        Me.CB_Schedule_Type.FormattingEnabled = True
        Me.CB_Schedule_Type.Items.AddRange(New Object() {"Personal", "Shop", "Emoloyees", "Other"})
        Me.CB_Schedule_Type.Location = New System.Drawing.Point(227, 137)
        Me.CB_Schedule_Type.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.CB_Schedule_Type.Name = "CB_Schedule_Type"
        Me.CB_Schedule_Type.Size = New System.Drawing.Size(248, 27)
        Me.CB_Schedule_Type.TabIndex = 316
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(53, 140)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 21)
        Me.Label5.TabIndex = 317
        Me.Label5.Text = "Schedule Type"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(53, 43)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(158, 21)
        Me.Label2.TabIndex = 315
        Me.Label2.Text = "Schedule Start Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(53, 270)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 21)
        Me.Label3.TabIndex = 314
        Me.Label3.Text = "Details"
        '
        'B_Save
        '
        Me.B_Save.BackColor = System.Drawing.Color.Gray
        Me.B_Save.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Save.FlatAppearance.BorderSize = 4
        Me.B_Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Save.ForeColor = System.Drawing.Color.White
        Me.B_Save.Location = New System.Drawing.Point(624, 527)
        Me.B_Save.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(239, 57)
        Me.B_Save.TabIndex = 312
        Me.B_Save.Text = "Save Schedule"
        Me.B_Save.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.BackColor = System.Drawing.Color.Gray
        Me.B_Close.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Close.FlatAppearance.BorderSize = 4
        Me.B_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Close.ForeColor = System.Drawing.Color.White
        Me.B_Close.Location = New System.Drawing.Point(1233, 527)
        Me.B_Close.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(241, 57)
        Me.B_Close.TabIndex = 313
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'DTP_Start_Date
        '
        Me.DTP_Start_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Start_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Start_Date.Location = New System.Drawing.Point(227, 37)
        Me.DTP_Start_Date.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.DTP_Start_Date.Name = "DTP_Start_Date"
        Me.DTP_Start_Date.Size = New System.Drawing.Size(248, 27)
        Me.DTP_Start_Date.TabIndex = 310
        '
        'T_Details
        '
        Me.T_Details.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Details.ForeColor = System.Drawing.Color.Black
        Me.T_Details.Location = New System.Drawing.Point(57, 297)
        Me.T_Details.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.T_Details.Multiline = True
        Me.T_Details.Name = "T_Details"
        Me.T_Details.Size = New System.Drawing.Size(1036, 121)
        Me.T_Details.TabIndex = 311
        '
        'CB_Recurrent_Type
        '
        Me.CB_Recurrent_Type.BackColor = System.Drawing.Color.White
        Me.CB_Recurrent_Type.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Recurrent_Type.ForeColor = System.Drawing.Color.Black
        Me.CB_Recurrent_Type.FormattingEnabled = True
        Me.CB_Recurrent_Type.Items.AddRange(New Object() {"One Time", "Days", "Weeks", "Months"})
        Me.CB_Recurrent_Type.Location = New System.Drawing.Point(687, 41)
        Me.CB_Recurrent_Type.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.CB_Recurrent_Type.Name = "CB_Recurrent_Type"
        Me.CB_Recurrent_Type.Size = New System.Drawing.Size(175, 27)
        Me.CB_Recurrent_Type.TabIndex = 318
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(531, 44)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 21)
        Me.Label1.TabIndex = 319
        Me.Label1.Text = "Recurrent Type"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(531, 144)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 21)
        Me.Label4.TabIndex = 321
        Me.Label4.Text = "Next Date"
        '
        'DTP_Next_Date
        '
        Me.DTP_Next_Date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_Next_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTP_Next_Date.Location = New System.Drawing.Point(687, 138)
        Me.DTP_Next_Date.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.DTP_Next_Date.Name = "DTP_Next_Date"
        Me.DTP_Next_Date.Size = New System.Drawing.Size(175, 27)
        Me.DTP_Next_Date.TabIndex = 320
        '
        'L_Period
        '
        Me.L_Period.AutoSize = True
        Me.L_Period.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Period.ForeColor = System.Drawing.Color.Black
        Me.L_Period.Location = New System.Drawing.Point(929, 47)
        Me.L_Period.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Period.Name = "L_Period"
        Me.L_Period.Size = New System.Drawing.Size(86, 21)
        Me.L_Period.TabIndex = 323
        Me.L_Period.Text = "# Of Days"
        Me.L_Period.Visible = False
        '
        'T_Period
        '
        Me.T_Period.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Period.ForeColor = System.Drawing.Color.Black
        Me.T_Period.Location = New System.Drawing.Point(1041, 43)
        Me.T_Period.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.T_Period.Name = "T_Period"
        Me.T_Period.Size = New System.Drawing.Size(209, 27)
        Me.T_Period.TabIndex = 322
        Me.T_Period.Visible = False
        '
        'Frm_Operations_Scheduled_Tasks_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1821, 918)
        Me.Controls.Add(Me.L_Period)
        Me.Controls.Add(Me.T_Period)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DTP_Next_Date)
        Me.Controls.Add(Me.CB_Recurrent_Type)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB_Schedule_Type)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.DTP_Start_Date)
        Me.Controls.Add(Me.T_Details)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Frm_Operations_Scheduled_Tasks_New"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operations - > Scheduled Task ->New"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CB_Schedule_Type As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents B_Save As Button
    Friend WithEvents B_Close As Button
    Friend WithEvents DTP_Start_Date As DateTimePicker
    Friend WithEvents T_Details As TextBox
    Friend WithEvents CB_Recurrent_Type As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents DTP_Next_Date As DateTimePicker
    Friend WithEvents L_Period As Label
    Friend WithEvents T_Period As TextBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Appointments_Therapists_Schedule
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
        Me.CB_Therapist = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DTP_Date = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CB_Start = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_End = New System.Windows.Forms.ComboBox()
        Me.CB_Day_Off = New System.Windows.Forms.CheckBox()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.B_Delete = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DG_Appointments = New System.Windows.Forms.DataGridView()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Appointments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "THERAPIST"
        '
        'CB_Therapist
        '
        Me.CB_Therapist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Therapist.Location = New System.Drawing.Point(100, 12)
        Me.CB_Therapist.Name = "CB_Therapist"
        Me.CB_Therapist.Size = New System.Drawing.Size(200, 21)
        Me.CB_Therapist.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(320, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "DATE"
        '
        'DTP_Date
        '
        Me.DTP_Date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_Date.Location = New System.Drawing.Point(370, 12)
        Me.DTP_Date.Name = "DTP_Date"
        Me.DTP_Date.Size = New System.Drawing.Size(120, 20)
        Me.DTP_Date.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "FROM"
        '
        'CB_Start
        '
        Me.CB_Start.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Start.Location = New System.Drawing.Point(100, 47)
        Me.CB_Start.Name = "CB_Start"
        Me.CB_Start.Size = New System.Drawing.Size(100, 21)
        Me.CB_Start.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(220, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "TO"
        '
        'CB_End
        '
        Me.CB_End.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_End.Location = New System.Drawing.Point(260, 47)
        Me.CB_End.Name = "CB_End"
        Me.CB_End.Size = New System.Drawing.Size(100, 21)
        Me.CB_End.TabIndex = 3
        '
        'CB_Day_Off
        '
        Me.CB_Day_Off.AutoSize = True
        Me.CB_Day_Off.Location = New System.Drawing.Point(380, 49)
        Me.CB_Day_Off.Name = "CB_Day_Off"
        Me.CB_Day_Off.Text = "DAY OFF"
        Me.CB_Day_Off.TabIndex = 4
        '
        'B_Add
        '
        Me.B_Add.Location = New System.Drawing.Point(500, 44)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(100, 27)
        Me.B_Add.Text = "ADD"
        Me.B_Add.TabIndex = 5
        '
        'B_Delete
        '
        Me.B_Delete.Location = New System.Drawing.Point(610, 44)
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(100, 27)
        Me.B_Delete.Text = "DELETE"
        Me.B_Delete.TabIndex = 6
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(720, 44)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(100, 27)
        Me.B_Close.Text = "CLOSE"
        Me.B_Close.TabIndex = 7
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Location = New System.Drawing.Point(12, 85)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(808, 220)
        Me.DG.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 315)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "APPOINTMENTS OF THE THERAPIST"
        '
        'DG_Appointments
        '
        Me.DG_Appointments.AllowUserToAddRows = False
        Me.DG_Appointments.AllowUserToDeleteRows = False
        Me.DG_Appointments.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG_Appointments.Location = New System.Drawing.Point(12, 335)
        Me.DG_Appointments.Name = "DG_Appointments"
        Me.DG_Appointments.ReadOnly = True
        Me.DG_Appointments.RowHeadersVisible = False
        Me.DG_Appointments.Size = New System.Drawing.Size(808, 150)
        Me.DG_Appointments.TabIndex = 9
        '
        'Frm_Appointments_Therapists_Schedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 500)
        Me.Controls.Add(Me.DG_Appointments)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_Delete)
        Me.Controls.Add(Me.B_Add)
        Me.Controls.Add(Me.CB_Day_Off)
        Me.Controls.Add(Me.CB_End)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CB_Start)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DTP_Date)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CB_Therapist)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Appointments_Therapists_Schedule"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Appointments Therapists Schedule"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Appointments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents CB_Therapist As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents DTP_Date As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents CB_Start As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents CB_End As ComboBox
    Friend WithEvents CB_Day_Off As CheckBox
    Friend WithEvents B_Add As Button
    Friend WithEvents B_Delete As Button
    Friend WithEvents B_Close As Button
    Friend WithEvents DG As DataGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents DG_Appointments As DataGridView
End Class

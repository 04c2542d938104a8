<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Accounts_Client_New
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
        Me.L_Client_ID = New System.Windows.Forms.Label()
        Me.T_ID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Code = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Mobile = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Mobile_2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_EMAIL = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_Address = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_MOF = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_Room = New System.Windows.Forms.TextBox()
        Me.L_Discount = New System.Windows.Forms.Label()
        Me.T_Discount = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CB_Group = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CB_Nationality = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DTP_DOB = New Date_Text_Picker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DTP_Reset_Date = New Date_Text_Picker()
        Me.CB_Birthday = New System.Windows.Forms.CheckBox()
        Me.CB_Club = New System.Windows.Forms.CheckBox()
        Me.CB_Fidelity = New System.Windows.Forms.CheckBox()
        Me.L_Status = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_Remarks = New System.Windows.Forms.TextBox()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.B_Update = New System.Windows.Forms.Button()
        Me.B_Delete = New System.Windows.Forms.Button()
        Me.B_Clients_List = New System.Windows.Forms.Button()
        Me.B_Medical_Summary = New System.Windows.Forms.Button()
        Me.B_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'L_Client_ID
        '
        Me.L_Client_ID.Location = New System.Drawing.Point(12, 15)
        Me.L_Client_ID.Name = "L_Client_ID"
        Me.L_Client_ID.Visible = False
        Me.L_Client_ID.Size = New System.Drawing.Size(125, 22)
        Me.L_Client_ID.Text = "Client ID"
        Me.L_Client_ID.AutoSize = False
        '
        'T_ID
        '
        Me.T_ID.Location = New System.Drawing.Point(142, 12)
        Me.T_ID.Name = "T_ID"
        Me.T_ID.Size = New System.Drawing.Size(260, 24)
        Me.T_ID.Text = ""
        Me.T_ID.ReadOnly = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(422, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 22)
        Me.Label1.Text = "Code"
        Me.Label1.AutoSize = False
        '
        'T_Code
        '
        Me.T_Code.Location = New System.Drawing.Point(552, 12)
        Me.T_Code.Name = "T_Code"
        Me.T_Code.Size = New System.Drawing.Size(260, 24)
        Me.T_Code.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 22)
        Me.Label2.Text = "Name"
        Me.Label2.AutoSize = False
        '
        'T_Name
        '
        Me.T_Name.Location = New System.Drawing.Point(142, 42)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.Size = New System.Drawing.Size(260, 24)
        Me.T_Name.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(422, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 22)
        Me.Label3.Text = "Mobile"
        Me.Label3.AutoSize = False
        '
        'T_Mobile
        '
        Me.T_Mobile.Location = New System.Drawing.Point(552, 42)
        Me.T_Mobile.Name = "T_Mobile"
        Me.T_Mobile.Size = New System.Drawing.Size(260, 24)
        Me.T_Mobile.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 22)
        Me.Label4.Text = "Mobile 2"
        Me.Label4.AutoSize = False
        '
        'T_Mobile_2
        '
        Me.T_Mobile_2.Location = New System.Drawing.Point(142, 72)
        Me.T_Mobile_2.Name = "T_Mobile_2"
        Me.T_Mobile_2.Size = New System.Drawing.Size(260, 24)
        Me.T_Mobile_2.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(422, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 22)
        Me.Label5.Text = "Email"
        Me.Label5.AutoSize = False
        '
        'T_EMAIL
        '
        Me.T_EMAIL.Location = New System.Drawing.Point(552, 72)
        Me.T_EMAIL.Name = "T_EMAIL"
        Me.T_EMAIL.Size = New System.Drawing.Size(260, 24)
        Me.T_EMAIL.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 22)
        Me.Label6.Text = "Address"
        Me.Label6.AutoSize = False
        '
        'T_Address
        '
        Me.T_Address.Location = New System.Drawing.Point(142, 102)
        Me.T_Address.Name = "T_Address"
        Me.T_Address.Size = New System.Drawing.Size(260, 24)
        Me.T_Address.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(422, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 22)
        Me.Label7.Text = "MOF"
        Me.Label7.AutoSize = False
        '
        'T_MOF
        '
        Me.T_MOF.Location = New System.Drawing.Point(552, 102)
        Me.T_MOF.Name = "T_MOF"
        Me.T_MOF.Size = New System.Drawing.Size(260, 24)
        Me.T_MOF.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 135)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 22)
        Me.Label8.Text = "Room"
        Me.Label8.AutoSize = False
        '
        'T_Room
        '
        Me.T_Room.Location = New System.Drawing.Point(142, 132)
        Me.T_Room.Name = "T_Room"
        Me.T_Room.Size = New System.Drawing.Size(260, 24)
        Me.T_Room.Text = ""
        '
        'L_Discount
        '
        Me.L_Discount.Location = New System.Drawing.Point(422, 135)
        Me.L_Discount.Name = "L_Discount"
        Me.L_Discount.Size = New System.Drawing.Size(125, 22)
        Me.L_Discount.Text = "Fidelity Discount %"
        Me.L_Discount.AutoSize = False
        '
        'T_Discount
        '
        Me.T_Discount.Location = New System.Drawing.Point(552, 132)
        Me.T_Discount.Name = "T_Discount"
        Me.T_Discount.Size = New System.Drawing.Size(260, 24)
        Me.T_Discount.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 22)
        Me.Label9.Text = "Group"
        Me.Label9.AutoSize = False
        '
        'CB_Group
        '
        Me.CB_Group.Location = New System.Drawing.Point(142, 162)
        Me.CB_Group.Name = "CB_Group"
        Me.CB_Group.Size = New System.Drawing.Size(260, 24)
        Me.CB_Group.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(422, 165)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 22)
        Me.Label10.Text = "Nationality"
        Me.Label10.AutoSize = False
        '
        'CB_Nationality
        '
        Me.CB_Nationality.Location = New System.Drawing.Point(552, 162)
        Me.CB_Nationality.Name = "CB_Nationality"
        Me.CB_Nationality.Size = New System.Drawing.Size(260, 24)
        Me.CB_Nationality.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 195)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 22)
        Me.Label11.Text = "Date Of Birth"
        Me.Label11.AutoSize = False
        '
        'DTP_DOB
        '
        Me.DTP_DOB.Location = New System.Drawing.Point(142, 192)
        Me.DTP_DOB.Name = "DTP_DOB"
        Me.DTP_DOB.Size = New System.Drawing.Size(260, 24)
        Me.DTP_DOB.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(422, 195)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 22)
        Me.Label12.Text = "Reset Date"
        Me.Label12.AutoSize = False
        '
        'DTP_Reset_Date
        '
        Me.DTP_Reset_Date.Location = New System.Drawing.Point(552, 192)
        Me.DTP_Reset_Date.Name = "DTP_Reset_Date"
        Me.DTP_Reset_Date.Size = New System.Drawing.Size(260, 24)
        Me.DTP_Reset_Date.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'CB_Birthday
        '
        Me.CB_Birthday.Location = New System.Drawing.Point(142, 222)
        Me.CB_Birthday.Name = "CB_Birthday"
        Me.CB_Birthday.Size = New System.Drawing.Size(260, 24)
        Me.CB_Birthday.Text = "Birthday SMS"
        Me.CB_Birthday.UseVisualStyleBackColor = True
        '
        'CB_Club
        '
        Me.CB_Club.Location = New System.Drawing.Point(552, 222)
        Me.CB_Club.Name = "CB_Club"
        Me.CB_Club.Size = New System.Drawing.Size(260, 24)
        Me.CB_Club.Text = "Club Member"
        Me.CB_Club.UseVisualStyleBackColor = True
        '
        'CB_Fidelity
        '
        Me.CB_Fidelity.Location = New System.Drawing.Point(142, 252)
        Me.CB_Fidelity.Name = "CB_Fidelity"
        Me.CB_Fidelity.Size = New System.Drawing.Size(260, 24)
        Me.CB_Fidelity.Text = "Fidelity Discount"
        Me.CB_Fidelity.UseVisualStyleBackColor = True
        '
        'L_Status
        '
        Me.L_Status.Location = New System.Drawing.Point(552, 252)
        Me.L_Status.Name = "L_Status"
        Me.L_Status.Size = New System.Drawing.Size(260, 24)
        Me.L_Status.Text = ""
        Me.L_Status.AutoSize = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 285)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(125, 22)
        Me.Label13.Text = "Remarks"
        Me.Label13.AutoSize = False
        '
        'T_Remarks
        '
        Me.T_Remarks.Location = New System.Drawing.Point(142, 282)
        Me.T_Remarks.Name = "T_Remarks"
        Me.T_Remarks.Size = New System.Drawing.Size(260, 60)
        Me.T_Remarks.Text = ""
        Me.T_Remarks.Multiline = True
        '
        'B_Save
        '
        Me.B_Save.Location = New System.Drawing.Point(12, 358)
        Me.B_Save.Name = "B_Save"
        Me.B_Save.Size = New System.Drawing.Size(110, 32)
        Me.B_Save.Text = "Save"
        Me.B_Save.UseVisualStyleBackColor = True
        '
        'B_Update
        '
        Me.B_Update.Location = New System.Drawing.Point(130, 358)
        Me.B_Update.Name = "B_Update"
        Me.B_Update.Enabled = False
        Me.B_Update.Size = New System.Drawing.Size(110, 32)
        Me.B_Update.Text = "Update"
        Me.B_Update.UseVisualStyleBackColor = True
        '
        'B_Delete
        '
        Me.B_Delete.Location = New System.Drawing.Point(248, 358)
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Enabled = False
        Me.B_Delete.Size = New System.Drawing.Size(110, 32)
        Me.B_Delete.Text = "Delete"
        Me.B_Delete.UseVisualStyleBackColor = True
        '
        'B_Clients_List
        '
        Me.B_Clients_List.Location = New System.Drawing.Point(366, 358)
        Me.B_Clients_List.Name = "B_Clients_List"
        Me.B_Clients_List.Size = New System.Drawing.Size(128, 32)
        Me.B_Clients_List.Text = "Clients List"
        Me.B_Clients_List.UseVisualStyleBackColor = True
        '
        'B_Medical_Summary
        '
        Me.B_Medical_Summary.Location = New System.Drawing.Point(502, 358)
        Me.B_Medical_Summary.Name = "B_Medical_Summary"
        Me.B_Medical_Summary.Size = New System.Drawing.Size(155, 32)
        Me.B_Medical_Summary.Text = "Medical Summary"
        Me.B_Medical_Summary.UseVisualStyleBackColor = True
        '
        'B_Close
        '
        Me.B_Close.Location = New System.Drawing.Point(665, 358)
        Me.B_Close.Name = "B_Close"
        Me.B_Close.Size = New System.Drawing.Size(110, 32)
        Me.B_Close.Text = "Close"
        Me.B_Close.UseVisualStyleBackColor = True
        '
        'Frm_Accounts_Client_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 408)
        Me.Controls.Add(Me.B_Close)
        Me.Controls.Add(Me.B_Medical_Summary)
        Me.Controls.Add(Me.B_Clients_List)
        Me.Controls.Add(Me.B_Delete)
        Me.Controls.Add(Me.B_Update)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.T_Remarks)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.L_Status)
        Me.Controls.Add(Me.CB_Fidelity)
        Me.Controls.Add(Me.CB_Club)
        Me.Controls.Add(Me.CB_Birthday)
        Me.Controls.Add(Me.DTP_Reset_Date)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DTP_DOB)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.CB_Nationality)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CB_Group)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.T_Discount)
        Me.Controls.Add(Me.L_Discount)
        Me.Controls.Add(Me.T_Room)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.T_MOF)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Address)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.T_EMAIL)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.T_Mobile_2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.T_Mobile)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.T_Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.T_Code)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_ID)
        Me.Controls.Add(Me.L_Client_ID)
        Me.Name = "Frm_Accounts_Client_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Accounts -> Client -> New"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents L_Client_ID As System.Windows.Forms.Label
    Friend WithEvents T_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_Code As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents T_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Mobile As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents T_Mobile_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents T_EMAIL As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents T_Address As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents T_MOF As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents T_Room As System.Windows.Forms.TextBox
    Friend WithEvents L_Discount As System.Windows.Forms.Label
    Friend WithEvents T_Discount As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CB_Group As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CB_Nationality As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DTP_DOB As Date_Text_Picker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DTP_Reset_Date As Date_Text_Picker
    Friend WithEvents CB_Birthday As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Club As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Fidelity As System.Windows.Forms.CheckBox
    Friend WithEvents L_Status As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents B_Save As System.Windows.Forms.Button
    Friend WithEvents B_Update As System.Windows.Forms.Button
    Friend WithEvents B_Delete As System.Windows.Forms.Button
    Friend WithEvents B_Clients_List As System.Windows.Forms.Button
    Friend WithEvents B_Medical_Summary As System.Windows.Forms.Button
    Friend WithEvents B_Close As System.Windows.Forms.Button
End Class

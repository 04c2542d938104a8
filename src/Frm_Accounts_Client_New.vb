Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' New client / client profile on the Clients table. The caller sets the mode: B_Save enabled for a
''' new client, B_Update/B_Delete enabled (and T_ID filled) for an existing one. Receiver names the
''' form that opened this one; after a new client is saved it is handed back to that form.
''' Modelled on Frm_Accounts_Supplier_New.
''' </summary>
Public Class Frm_Accounts_Client_New
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public Receiver As String
    ''' <summary>
    ''' Fingerprint read from Clients.ThumbImp by the caller; written back when set.
    ''' </summary>
    Public Template As DPFP.Template

    Private Sub Frm_Accounts_Client_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        ' The ID box follows its caption, which the callers show only for an existing client.
        T_ID.Visible = L_Client_ID.Visible
        B_Clients_List.Enabled = (T_ID.Text <> "")
        B_Medical_Summary.Enabled = (T_ID.Text <> "")

        Dim Group As String = CB_Group.Text
        CB_Group.Items.Clear()
        Dim dt As New DataTable
        sql = " select Groups FROM Setup_Group where delete_Flag='0' order by Groups asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Try
            adp.Fill(dt)
        Catch
        End Try
        For Each r As DataRow In dt.Rows
            CB_Group.Items.Add(r(0).ToString)
        Next
        CB_Group.Text = Group

        Dim Nationality As String = CB_Nationality.Text
        CB_Nationality.Items.Clear()
        Dim dtn As New DataTable
        sql = " select distinct Nationality FROM Clients where Nationality is not null and Nationality <> '' order by Nationality asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Try
            adp.Fill(dtn)
        Catch
        End Try
        For Each r As DataRow In dtn.Rows
            CB_Nationality.Items.Add(r(0).ToString)
        Next
        CB_Nationality.Text = Nationality

        ' The discount box shows only for a fidelity client; callers may hide it even then.
        If T_Discount.Text = "" Then T_Discount.Text = "0"
        If Not CB_Fidelity.Checked Then
            L_Discount.Visible = False
            T_Discount.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Ticking Fidelity shows the discount box; unticking clears the discount. Callers set the box
    ''' before the form is shown, and then leave the discount hidden.
    ''' </summary>
    Private Sub CB_Fidelity_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Fidelity.CheckedChanged
        If Not Me.Visible Then Exit Sub
        L_Discount.Visible = CB_Fidelity.Checked
        T_Discount.Visible = CB_Fidelity.Checked
        If CB_Fidelity.Checked = False Then
            T_Discount.Text = "0"
        ElseIf T_Discount.Text = "0" Or T_Discount.Text = "" Then
            ' The group's discount is the default fidelity discount.
            Dim dt As New DataTable
            sql = "select Discount from Setup_Group where Groups=@Groups and delete_flag='0'"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Groups", CB_Group.Text)
            adp = New SqlDataAdapter(cmd)
            Try
                adp.Fill(dt)
                If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)(0)) Then T_Discount.Text = dt.Rows(0)(0).ToString
            Catch
            End Try
        End If
    End Sub

    Private Sub Text_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Name.KeyPress, T_EMAIL.KeyPress, T_Address.KeyPress, T_Remarks.KeyPress, T_MOF.KeyPress, T_Code.KeyPress, T_Room.KeyPress
        ' The single quote is refused, as in the other account forms.
        e.Handled = (Asc(e.KeyChar) = 39)
    End Sub

    Private Sub Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Mobile.KeyPress, T_Mobile_2.KeyPress
        e.Handled = Not (Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8)
    End Sub

    Private Sub T_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Discount.KeyPress
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        ElseIf Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Then
            Dim Temp_Value As String = T_Discount.Text + e.KeyChar.ToString
            e.Handled = Not (IsNumeric(Temp_Value) AndAlso CDbl(Temp_Value) <= 100)
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub T_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_ID.KeyPress
        e.Handled = True
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The fidelity discount saved: the discount box, which unticking Fidelity clears. (Some callers tick
    ''' the box from another column than the discount, so the box alone does not decide.)
    ''' </summary>
    Function Discount_Value() As String
        If T_Discount.Text = "" Or Not IsNumeric(T_Discount.Text) Then Return "0"
        Return T_Discount.Text
    End Function

    Sub Add_Client_Parameters()
        cmd.Parameters.AddWithValue("@Name", T_Name.Text.Trim)
        cmd.Parameters.AddWithValue("@Mobile", T_Mobile.Text.Trim)
        cmd.Parameters.AddWithValue("@Mobile2", T_Mobile_2.Text.Trim)
        cmd.Parameters.AddWithValue("@Email", T_EMAIL.Text.Trim)
        cmd.Parameters.AddWithValue("@Address", T_Address.Text)
        cmd.Parameters.AddWithValue("@Remarks", T_Remarks.Text)
        cmd.Parameters.AddWithValue("@DOB", DTP_DOB.Value.ToString("dd MMM yyyy"))
        cmd.Parameters.AddWithValue("@Fidelity_Discount", Discount_Value())
        cmd.Parameters.AddWithValue("@Code", T_Code.Text.Trim)
        cmd.Parameters.AddWithValue("@Groups", CB_Group.Text)
        cmd.Parameters.AddWithValue("@Club_Member", If(CB_Club.Checked, "1", "0"))
        cmd.Parameters.AddWithValue("@Room", T_Room.Text)
        cmd.Parameters.AddWithValue("@Nationality", CB_Nationality.Text)
        cmd.Parameters.AddWithValue("@MOF", T_MOF.Text)
        cmd.Parameters.AddWithValue("@Bday_Flag", If(CB_Birthday.Checked, "1", "0"))
        cmd.Parameters.AddWithValue("@Bday_Date", DTP_DOB.Value.ToString("dd MMM yyyy"))
        cmd.Parameters.AddWithValue("@Reset_Date", DTP_Reset_Date.Value.ToString("dd MMM yyyy"))
        If Template IsNot Nothing Then
            Dim Data As New IO.MemoryStream
            Template.Serialize(Data)
            cmd.Parameters.Add("@ThumbImp", SqlDbType.VarBinary).Value = Data.ToArray
        End If
    End Sub

    ''' <summary>
    ''' Inserts a new client. Name and mobile are mandatory, and a live client with the same mobile
    ''' (or the same code) is refused.
    ''' </summary>
    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        If T_Name.Text.Trim = "" Then
            LocalizedMsgBox("Name Is Mandatory")
            Exit Sub
        End If
        If T_Mobile.Text.Trim = "" Then
            LocalizedMsgBox("Mobile Is Mandatory")
            Exit Sub
        End If
        If Client_Exists("") Then Exit Sub

        sql = "insert into Clients (Tenant,Warehouse,Name,Account_Balance,Account_Balance_Room,Mobile,Mobile2,Email,Address,Remarks,Active_Date,Delete_Flag,DOB,Fidelity_Discount,Code,Groups,Club_Member,Room,Nationality,MOF,Bday_Flag,Bday_Date,Sessions,Last_Transaction_Date,Reset_Date" &
            If(Template IsNot Nothing, ",ThumbImp", "") &
            ") values (@Tenant,@Warehouse,@Name,'0','0',@Mobile,@Mobile2,@Email,@Address,@Remarks,@Active_Date,'0',@DOB,@Fidelity_Discount,@Code,@Groups,@Club_Member,@Room,@Nationality,@MOF,@Bday_Flag,@Bday_Date,'0',@Active_Date,@Reset_Date" &
            If(Template IsNot Nothing, ",@ThumbImp", "") & "); select SCOPE_IDENTITY()"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Tenant", If(Frm_Main.Tenant, ""))
        cmd.Parameters.AddWithValue("@Warehouse", If(ConfigurationManager.AppSettings.Get("Default Warehouse"), ""))
        cmd.Parameters.AddWithValue("@Active_Date", CStr(Now))
        Add_Client_Parameters()
        Dim New_ID As Object
        con.Open()
        Try
            New_ID = cmd.ExecuteScalar()
        Finally
            con.Close()
        End Try
        If New_ID Is Nothing OrElse IsDBNull(New_ID) Then
            ' Fallback when the server gives no identity back: the newest row with this mobile.
            Dim dt As New DataTable
            sql = "select max(ID) from Clients where Mobile=@Mobile and Name=@Name and delete_flag='0'"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Mobile", T_Mobile.Text.Trim)
            cmd.Parameters.AddWithValue("@Name", T_Name.Text.Trim)
            adp = New SqlDataAdapter(cmd)
            adp.Fill(dt)
            New_ID = dt.Rows(0)(0)
        End If
        T_ID.Text = CStr(CLng(CDbl(New_ID.ToString)))
        Hand_Back_Client()
        LocalizedMsgBox("Client successfully Saved")
        Me.Close()
    End Sub

    ''' <summary>
    ''' True (with a message) when another live client already has this mobile or code.
    ''' </summary>
    Function Client_Exists(Own_ID As String) As Boolean
        Dim dt As New DataTable
        sql = " select count(ID) from Clients where delete_Flag='0' and ID<>@ID and (Mobile=@Mobile or (@Code<>'' and Code=@Code)) "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", If(Own_ID = "", "0", Own_ID))
        cmd.Parameters.AddWithValue("@Mobile", T_Mobile.Text.Trim)
        cmd.Parameters.AddWithValue("@Code", T_Code.Text.Trim)
        adp = New SqlDataAdapter(cmd)
        adp.Fill(dt)
        If CInt(dt.Rows(0)(0)) > 0 Then
            LocalizedMsgBox("Client Already Exists")
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Gives the new client to the form that asked for it, when that form is open.
    ''' </summary>
    Sub Hand_Back_Client()
        If (Receiver = "Order New" Or Receiver = "Operation New" Or Receiver = "New") AndAlso Application.OpenForms().OfType(Of Frm_Operations_New).Any Then
            Frm_Operations_New.C_ID = T_ID.Text
            Frm_Operations_New.T_Client_Name.Text = T_Name.Text
            Frm_Operations_New.Balance_Before = "0"
        ElseIf Receiver = "Quotation New" AndAlso Application.OpenForms().OfType(Of Frm_Operations_Quotation_New).Any Then
            Frm_Operations_Quotation_New.C_ID = T_ID.Text
            Frm_Operations_Quotation_New.T_Client_Name.Text = T_Name.Text
            Frm_Operations_Quotation_New.Balance_Before = "0"
        ElseIf Receiver = "APT" AndAlso Application.OpenForms().OfType(Of Frm_Appointment_Set).Any Then
            Frm_Appointment_Set.C_ID = T_ID.Text
            Frm_Appointment_Set.Mobile = T_Mobile.Text
            Frm_Appointment_Set.T_Client_Name.Text = T_Name.Text & "-" & T_Mobile.Text
        End If
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        If T_ID.Text = "" Then
            LocalizedMsgBox("Client is mandatory")
            Exit Sub
        End If
        Dim Ans = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update this Client ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !")
        If Ans <> MsgBoxResult.Yes Then Exit Sub
        If T_Name.Text.Trim = "" Then
            LocalizedMsgBox("Name Is Mandatory")
            Exit Sub
        End If
        If T_Mobile.Text.Trim = "" Then
            LocalizedMsgBox("Mobile Is Mandatory")
            Exit Sub
        End If
        If Client_Exists(T_ID.Text) Then Exit Sub
        sql = " Update Clients set Name=@Name,Mobile=@Mobile,Mobile2=@Mobile2,Email=@Email,Address=@Address,Remarks=@Remarks,DOB=@DOB,Fidelity_Discount=@Fidelity_Discount,Code=@Code,Groups=@Groups,Club_Member=@Club_Member,Room=@Room,Nationality=@Nationality,MOF=@MOF,Bday_Flag=@Bday_Flag,Bday_Date=@Bday_Date,Reset_Date=@Reset_Date" &
            If(Template IsNot Nothing, ",ThumbImp=@ThumbImp", "") & " where ID=@ID"
        cmd = New SqlCommand(sql, con)
        Add_Client_Parameters()
        cmd.Parameters.AddWithValue("@ID", T_ID.Text)
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        If Receiver = "Sales New" AndAlso Application.OpenForms().OfType(Of Frm_Operations_New).Any Then
            Frm_Operations_New.T_Client_Name.Text = T_Name.Text
        End If
        LocalizedMsgBox("Client Successfully Updated")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Marks the client deleted (Delete_Flag '1' with user and date); the row stays.
    ''' </summary>
    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        If T_ID.Text = "" Then
            LocalizedMsgBox("Client is mandatory")
            Exit Sub
        End If
        Dim Ans = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete this Client ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
        If Ans <> MsgBoxResult.Yes Then Exit Sub
        sql = " Update Clients set Delete_Flag='1',Delete_User=@Delete_User,Delete_Date=@Delete_Date where ID=@ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper())
        cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
        cmd.Parameters.AddWithValue("@ID", T_ID.Text)
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        LocalizedMsgBox("Client Successfully Deleted")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The client's other contacts (Clients_List), for this client.
    ''' </summary>
    Private Sub B_Clients_List_Click(sender As Object, e As EventArgs) Handles B_Clients_List.Click
        If T_ID.Text = "" Then Exit Sub
        Frm_Clients_List.T_ID.Text = T_ID.Text
        Frm_Clients_List.T_Parent_Name.Text = T_Name.Text
        Frm_Clients_List.Show()
    End Sub

    ''' <summary>
    ''' The client's medical summary (Clients_Medical_Summary), for this client.
    ''' </summary>
    Private Sub B_Medical_Summary_Click(sender As Object, e As EventArgs) Handles B_Medical_Summary.Click
        If T_ID.Text = "" Then Exit Sub
        Frm_Client_Medical_Summary.T_ID.Text = T_ID.Text
        Frm_Client_Medical_Summary.T_Name.Text = T_Name.Text
        Frm_Client_Medical_Summary.Show()
    End Sub
End Class

''' <summary>
''' The profile's date pickers. The callers put a database date's text in Text (e.g. "5/17/1990 12:00:00 AM");
''' Mono's picker takes only text in its own display format, so a date text sets the Value.
''' </summary>
Public Class Date_Text_Picker
    Inherits DateTimePicker
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(value As String)
            If IsDate(value) Then
                Me.Value = CDate(value)
            Else
                MyBase.Text = value
            End If
        End Set
    End Property
End Class

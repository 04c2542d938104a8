' Adds, edits and soft-deletes supplier rows in the Suppliers table. On load the form localizes
' and lays out its controls, then builds one connection that the three button handlers open and
' close around each command. Save counts live rows with the same name and mobile, reads that count
' back through the grid, and inserts only when it is zero. Update and Delete act on the row whose
' id is in the T_S_ID box, where typing is blocked. KeyPress handlers reject the apostrophe in the
' free-text boxes and all typed keys in the id box and the type list.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Accounts_Supplier_New
    Dim sql As String
    ''' <summary>
    ''' Created in Load and shared by Save, Update and Delete; each handler opens it just before its
    ''' command and closes it right after.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub Frm_Accounts_Supplier_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Get(0) takes the first appSettings entry by position, so reordering that config section
        ' changes which connection string is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Me.TopMost = True

    End Sub
    ''' <summary>
    ''' Swallows every typed key, so the id box holds only what code puts there; Update and Delete
    ''' use it as the row key.
    ''' </summary>
    Private Sub T_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_S_ID.KeyPress
        e.Handled = True
    End Sub
    Private Sub T_FName_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles T_Name.KeyPress
        ' Character code 39 is the apostrophe; it is discarded and every other key passes through
        ' unchanged.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_EMAIL_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles T_EMAIL.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Address_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles T_Address.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Mobile_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles T_Mobile.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        If T_Name.Text = "" Then
            MsgBox("Name Is Mandatory")
            Exit Sub
        End If
        If CB_Type.Text = "" Then
            MsgBox("Type Is Mandatory")
            Exit Sub
        End If
        ' Only rows with delete_Flag '0' are counted, so a soft-deleted supplier with the same
        ' name and mobile does not block a new one.
        sql = " select count(name) from Suppliers where Name=@Name and mobile =@mobile and delete_Flag='0' "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Name", T_Name.Text.ToString())
        cmd.Parameters.AddWithValue("@mobile", T_Mobile.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            ' The Finally closes the connection even if the query throws, so the next click can
            ' open it again.
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        ' The one-cell result is bound to the grid DG and read back from cell (0,0); for example,
        ' with no match the cell holds 0 and the insert goes ahead.
        DG.DataSource = dt
        Dim numAcc As Integer = DG.Item(0, 0).Value

        ' Save is refused when that count is 1 or more; the match needs both name and mobile, so the same
        ' name with a different mobile is accepted.
        If numAcc >= 1 Then
            MsgBox("Supplier Already Exists")
        Else

            ' New rows start with account_balance '0' and delete_flag '0'; Active_Date gets the
            ' date picker's display text rather than a DateTime value.
            sql = "insert into Suppliers (Tenant,Name,Type,account_balance,Phone,mobile,email,address,Active_Date,remarks,MOF,delete_flag) values (@Tenant,@Name,@Type,'0',@Phone,@mobile,@email,@address,@Active_Date,@remarks,@MOF,'0')"
            cmd = New SqlCommand(sql, con)
            ' When Frm_Main.Tenant is Nothing, an empty string is stored instead.
            cmd.Parameters.AddWithValue("@Tenant", If(Frm_Main.Tenant, ""))
            cmd.Parameters.AddWithValue("@Name", T_Name.Text.ToString())
            cmd.Parameters.AddWithValue("@Type", CB_Type.Text)
            cmd.Parameters.AddWithValue("@Phone", T_Phone.Text.ToString())
            cmd.Parameters.AddWithValue("@mobile", T_Mobile.Text.ToString())
            cmd.Parameters.AddWithValue("@email", T_EMAIL.Text.ToString())
            cmd.Parameters.AddWithValue("@address", T_Address.Text.ToString())
            cmd.Parameters.AddWithValue("@Active_Date", DTP_Active_Date.Text.ToString())
            cmd.Parameters.AddWithValue("@remarks", T_Remarks.Text.ToString())
            cmd.Parameters.AddWithValue("@MOF", T_MOF.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            MsgBox("Supplier successfully Saved")
            Me.Close()
        End If
    End Sub


    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click

        Dim mess As Object = "Are you sure you want to Update this Supplier ?"
        ' Combining DefaultButton2 with YesNo puts the focus on No, so pressing Enter by accident
        ' cancels.
        Dim sty As Object = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        Dim tit As Object = "Confirm Update !"
        Dim Ans As Object = Cls_Other_Functions.LocalizedMsgBox(mess, sty, tit)
        If Ans = MsgBoxResult.Yes Then

            ' These checks run only after the user has confirmed with Yes.
            If T_Name.Text = "" Then
                MsgBox("Name Is Mandatory")
                Exit Sub
            End If
            If CB_Type.Text = "" Then
                MsgBox("Type Is Mandatory")
                Exit Sub
            End If

            ' Unlike Save, there is no duplicate check; Tenant, account_balance, Active_Date and
            ' delete_flag are left as they were, and the row is matched by id alone.
            sql = " Update Suppliers set Name =  @Name,Type=@Type,Phone=@Phone,mobile =  @mobile" + _
                ",email = @email,address = @address,remarks=@remarks, MOF=@MOF   where id= @id"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", T_Name.Text.ToString())
            cmd.Parameters.AddWithValue("@Type", CB_Type.Text)
            cmd.Parameters.AddWithValue("@Phone", T_Phone.Text)
            cmd.Parameters.AddWithValue("@mobile", T_Mobile.Text.ToString())
            cmd.Parameters.AddWithValue("@email", T_EMAIL.Text.ToString())
            cmd.Parameters.AddWithValue("@address", T_Address.Text.ToString())
            cmd.Parameters.AddWithValue("@remarks", T_Remarks.Text)
            cmd.Parameters.AddWithValue("@MOF", T_MOF.Text)
            cmd.Parameters.AddWithValue("@id", T_S_ID.Text.ToString())
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("Supplier Successfully Updated")
            Me.Close()

        End If

    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click

        Dim mess As Object = "Are you sure you want to Delete this Supplier ?"
        Dim sty As Object = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        Dim tit As Object = "Confirm Delete !"
        Dim Ans As Object = Cls_Other_Functions.LocalizedMsgBox(mess, sty, tit)
        If Ans = MsgBoxResult.Yes Then


            ' Soft delete: the row stays in the table with delete_flag '1', which the Save
            ' duplicate check then ignores. The user recorded is the login box text in upper case,
            ' and the date is Now converted to a string in the current culture's format.
            sql = " Update Suppliers set delete_flag='1',delete_user=@delete_user,delete_date =@delete_date where id= @id"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@delete_user", Frm_Login.T_USER.Text.ToUpper())
            cmd.Parameters.AddWithValue("@delete_date", CStr(Now))
            cmd.Parameters.AddWithValue("@id", T_S_ID.Text.ToString())
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("Supplier Successfully Deleted")
            Me.Close()

        End If

    End Sub
    Private Sub T_Remarks_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Remarks.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_MOF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_MOF.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Blocks typed characters so a type can only be chosen from the list, which keeps the
    ''' mandatory-type check meaningful.
    ''' </summary>
    Private Sub CB_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Type.KeyPress
        e.Handled = True
    End Sub
    Private Sub CB_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Type.SelectedIndexChanged

    End Sub
End Class

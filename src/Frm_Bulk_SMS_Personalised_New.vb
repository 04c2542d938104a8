' Holds a form that sends a personalised SMS to each client, either all clients or the clients of
' one chosen group. On load it fills the sender-ID and group lists from the database. The send
' button numbers a new batch, reads the recipients, normalises each mobile number and sends one
' message per row. Load_Grid then copies the batch's stored results into Z_Bulk_SMS and opens the
' print form with the batch total and ID. Every query shares the one connection, opening it just
' before use and closing it right after.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Bulk_SMS_Personalised_New
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    ''' <summary>
    ''' Each of these builds a single recipient per send, because both are cleared after every row.
    ''' </summary>
    Dim Mob, Mobiles_String, Mobiles_String_Int As String
    ''' <summary>
    ''' Next batch number, set in Button1_Click and read by Load_Grid to select and report that
    ''' batch's rows.
    ''' </summary>
    Dim Bulk_ID As String
    Private Sub Frm_Bulk_SMS_Personalised_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' Uses the first appSettings entry by position, so its order in the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        sql = " select Sender_Id FROM Setup_Sender_Id "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt

        ' Copies the first grid column into the combo; the loop stops before the grid's last row,
        ' and any exception ends the filling quietly.
        Try
            Dim X As Int16 = 0
            With DG_Temp
                Do
                    Me.CB_Sender_ID.Items.Add(.Item(0, X).Value.ToString)
                    X += 1
                Loop Until X = DG_Temp.Rows.Count - 1
            End With
        Catch ex As Exception
        End Try
        ' Only groups not flagged as deleted are offered, in ascending order.
        sql = " select Groups FROM Setup_Group where delete_Flag='0' order by Groups asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG.DataSource = dt1

        Try
            Dim X As Int16 = 0
            With DG
                Do
                    Me.CB_Group.Items.Add(.Item(0, X).Value.ToString)
                    X += 1
                Loop Until X = DG.Rows.Count - 1
            End With
        Catch ex As Exception

        End Try

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both body parts are required even though an empty client name sends only the second
        ' part.
        If T_SMS_Body_1.Text = "" Or T_SMS_Body_2.Text = "" Then
            MsgBox("SMS Body is mandatory")
            Exit Sub
        End If
        If CB_Sender_ID.Text = "" Then
            MsgBox("Sender ID is mandatory")
            Exit Sub
        End If

        ' MAX over an empty table yields NULL, which becomes an empty string below, so the first
        ' batch is numbered 1; a max of 41 gives 42.
        sql = " select max(Bulk_ID) from Bulk_SMS_Details "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Bulk_ID = DG_Temp.Item(0, 0).Value.ToString()
        If Bulk_ID = "" Then
            Bulk_ID = "1"
        Else
            Bulk_ID = CStr(CInt(Bulk_ID) + 1)
        End If
        ' With no group chosen, recipients come from both client tables; with a group, only
        ' Clients is filtered by it.
        If CB_Group.Text = "" Then
            sql = " select Mobile,Name from Clients where delete_Flag='0' " & _
            " Union all select Mobile,Name from Clients_List where delete_Flag='0' "
        Else
            sql = " select Mobile,Name from Clients where delete_Flag='0'
                    and Groups =@Groups"
        End If

        cmd = New SqlCommand(sql, con)
        If CB_Group.Text <> "" Then
            cmd.Parameters.AddWithValue("@Groups", CB_Group.Text)
        End If
        adp = New SqlDataAdapter(cmd)
        Dim Msg_Response As String
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_Temp.DataSource = dt1

        Dim x As Integer = 0
        With DG_Temp
            ' Reads every row but the grid's last one, and each row triggers its own send call.
            Do While x < DG_Temp.Rows.Count - 1
                Mob = .Item(0, x).Value.ToString().Trim()
                ' An 8-digit number starting with "03" drops its leading 0 and gets "961":
                ' "03123456" becomes "9613123456". Any other 8-digit number gets "961" prepended:
                ' "71123456" becomes "96171123456".
                If Mob.StartsWith("03") And Mob.Length = 8 Then
                    Mob = "961" & Mob.Substring(1, 7)
                ElseIf Mob.Length = 8 Then
                    Mob = "961" & Mob
                ElseIf Mob.Length > 8 Then
                    Mob = Mob
                Else
                    GoTo Done
                End If

                ' The prefix decides the route: "961" numbers go to FnSendSMSType3, all others to
                ' FnSendSMSType3_Int.
                If Mob.StartsWith("961") Then
                    If Mobiles_String = "" Then
                        Mobiles_String = Mob
                    Else
                        Mobiles_String = Mobiles_String & "," & Mob
                    End If
                Else
                    If Mobiles_String_Int = "" Then
                        Mobiles_String_Int = Mob
                    Else
                        Mobiles_String_Int = Mobiles_String_Int & "," & Mob
                    End If

                End If
                Dim CustomerName As String = DG_Temp.Item(1, x).Value.ToString().Trim()
                ' Without a name only the second body part is sent; with one the message reads
                ' body1, space, name, comma, space, body2, e.g. "Dear" and "Client" and "thanks"
                ' give "Dear Client, thanks".
                If CustomerName = "" Then
                    If Mob.StartsWith("961") Then
                        Msg_Response = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, T_SMS_Body_2.Text, CB_Sender_ID.Text)
                    Else
                        Msg_Response = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mobiles_String_Int, T_SMS_Body_2.Text, CB_Sender_ID.Text)
                    End If

                Else
                    If Mob.StartsWith("961") Then
                        Msg_Response = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, T_SMS_Body_1.Text & " " & CustomerName & ", " & T_SMS_Body_2.Text, CB_Sender_ID.Text)
                    Else

                        Msg_Response = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mobiles_String_Int, T_SMS_Body_1.Text & " " & CustomerName & ", " & T_SMS_Body_2.Text, CB_Sender_ID.Text)
                    End If
                End If
                ' Clearing both strings keeps the next row from resending to this number.
                Mobiles_String_Int = ""
                Mobiles_String = ""
Done:
                x += 1
            Loop
        End With
        MsgBox("SMS Sending Process Finalized, Report will be populated Shortly")
        ' Load_Grid relies on Bulk_ID still holding this batch's number.
        Load_Grid()


        Me.Close()
    End Sub
    Sub Load_Grid()
        ' Empties the report table so it holds only the current batch.
        sql = "Delete Z_Bulk_SMS"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        sql = "select Count(*) from Bulk_SMS_Details where  Bulk_ID=@Bulk_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Bulk_ID", Bulk_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        ' Total is the number of detail rows stored for this batch.
        Dim Total As String = DG_Temp.Item(0, 0).Value.ToString()

        sql = "select * from Bulk_SMS_Details where  Bulk_ID=@Bulk_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Bulk_ID", Bulk_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt3)
        con.Close()
        DG.DataSource = dt3
        ' Column 0 is skipped; columns 1 to 7 are copied by position, so the insert depends on
        ' Bulk_SMS_Details keeping this column order.
        DG.Columns(0).Visible = False
        Dim X As Integer = 0
        Dim dt2 As DataTable
        With DG
            Do While X < DG.Rows.Count - 1

                con.Open()
                ' One insert per detail row, with the batch total repeated on each row.
                Using command As New SqlCommand("INSERT INTO Z_Bulk_SMS (Total,Bulk_ID, Trasaction_Date, Sender_ID, Mobile_Number, SMS_Body, Response_Code, Status) VALUES(@val1, @val2,@val3, @val4,@val5, @val6,@val7,@val8)", con)
                    command.Parameters.AddWithValue("@val1", Total)
                    command.Parameters.AddWithValue("@val2", .Item(1, X).Value.ToString)
                    command.Parameters.AddWithValue("@val3", .Item(2, X).Value.ToString)
                    command.Parameters.AddWithValue("@val4", .Item(3, X).Value.ToString)
                    command.Parameters.AddWithValue("@val5", .Item(4, X).Value.ToString)
                    command.Parameters.AddWithValue("@val6", .Item(5, X).Value.ToString)
                    command.Parameters.AddWithValue("@val7", .Item(6, X).Value.ToString)
                    command.Parameters.AddWithValue("@val8", .Item(7, X).Value.ToString)
                    command.ExecuteNonQuery()

                End Using
                con.Close()

                X += 1
            Loop
        End With

        ' Rebinds DG to the id='0' query after the copy is finished.
        sql = "select * from Bulk_SMS_Details where  id='0'"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        dt2 = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG.DataSource = dt2
        DG.Columns(0).Visible = False

        ' The print form reads the total and batch ID, so they are set before it is shown.
        Frm_Print_Bulk_SMS.Total_SMS = Total
        Frm_Print_Bulk_SMS.Bulk_ID = Bulk_ID
        Frm_Print_Bulk_SMS.Show()
        Me.Close()
    End Sub
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub CB_Sender_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Sender_ID.KeyPress
        ' Swallowing every key makes the combo selectable from its list only.
        e.Handled = True
    End Sub

    Private Sub T_SMS_Body_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_SMS_Body_1.KeyPress
        ' Blocks the apostrophe (character code 39) in the first body part.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_SMS_Body_2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_SMS_Body_2.KeyPress
        ' At 120 characters every key except backspace (code 8) is refused; below that the
        ' ampersand (code 38) is still refused.
        If Len(T_SMS_Body_2.Text) >= 120 And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        Else
            e.Handled = False
            If Asc(e.KeyChar) = 38 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        End If

    End Sub

    Private Sub T_SMS_Body_2_TextChanged(sender As Object, e As EventArgs) Handles T_SMS_Body_2.TextChanged
        ' The count is shown before truncation, so text pasted past 120 briefly shows its full
        ' length until the change below fires again.
        T_Count.Text = CStr(T_SMS_Body_2.Text.Length)
        If Len(T_SMS_Body_2.Text) >= 120 Then
            T_SMS_Body_2.Text = T_SMS_Body_2.Text.Substring(0, 120)
        End If
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub CB_Group_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Group.KeyPress
        ' Blocks typing so the group must come from the loaded list or stay empty for all clients.
        e.Handled = True
    End Sub

    Private Sub CB_Group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Group.SelectedIndexChanged

    End Sub
End Class

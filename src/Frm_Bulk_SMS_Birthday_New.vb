' Lets a user pick a date, load the clients whose birthday falls on that day, and send each one a
' personalised SMS. Load fills the sender-ID list from Setup_Sender_Id. Button2 loads the matching
' clients into DG_Clients. Button1 then checks the inputs, works out a new bulk ID and sends one
' message per client row. The key handlers keep some characters out of the two body boxes and cap
' the second box at 120 characters.
Imports System.Configuration
Imports System.Data.SqlClient
Public Class Frm_Bulk_SMS_Birthday_New
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    Dim Mob As String
    ''' <summary>
    ''' Mobiles_String and Mobiles_String_Int collect numbers for a send. They are cleared right
    ''' after each send, so each call carries only one number.
    ''' </summary>
    Dim Mobiles_String As String
    Dim Mobiles_String_Int As String
    Dim Bulk_ID As String

    ''' <summary>
    ''' The query result is read back through the DG_Temp grid, not straight from the table.
    ''' </summary>
    Private Sub Frm_Bulk_SMS_Birthday_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        sql = " select Sender_Id FROM Setup_Sender_Id "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As DataTable = New DataTable
        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
        Finally
            con.Close()
        End Try
        DG_Temp.DataSource = dt1

        Try
            Dim i_i As Int16 = 0
            Do
                Me.CB_Sender_ID.Items.Add(DG_Temp.Item(0, i_i).Value.ToString)
                i_i = i_i + 1
            Loop Until i_i = DG_Temp.Rows.Count - 1
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A count of 0 (never loaded) or 1 (only the blank new-row line) means no clients are loaded.
        If DG_Clients.RowCount <= 1 Then
            Cls_Other_Functions.LocalizedMsgBox("No Client were loaded")
            Exit Sub
        ElseIf T_SMS_Body_1.Text = "" Or T_SMS_Body_2.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("SMS Body is mandatory")
        ElseIf CB_Sender_ID.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Sender ID is mandatory")
        Else
            ' The new bulk ID is the largest stored Bulk_ID plus one, for example 41 becomes 42.
            ' An empty table gives DBNull, whose ToString is "", so the ID starts at 1. Every
            ' message in this run shares that ID.
            sql = " select max(Bulk_ID) from Bulk_SMS_Details "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As DataTable = New DataTable
            Try
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
            Finally
                con.Close()
            End Try
            DG_Temp.DataSource = dt
            Bulk_ID = DG_Temp.Item(0, 0).Value.ToString
            If Bulk_ID = "" Then
                Bulk_ID = "1"
            Else
                Bulk_ID = CInt(Bulk_ID) + 1
            End If


            Dim i_i As Int16 = 0
            Do
                Mob = DG_Clients.Item(0, i_i).Value.ToString.Trim
                ' A number starting with 03 and 8 characters long drops its leading 0 and gets 961
                ' in front, so 03123456 becomes 9613123456. Any other 8-character number just gets
                ' 961 in front. Longer numbers are kept as they are. Shorter ones are skipped with
                ' no message sent.
                If Mob.StartsWith("03") And Mob.Length = 8 Then
                    Mob = "961" + Mob.Substring(1, 7)
                ElseIf Mob.Length = 8 Then
                    Mob = "961" + Mob
                ElseIf Mob.Length > 8 Then
                    Mob = Mob
                Else
                    GoTo Mobile_No_Type_1
                End If

                ' Numbers starting with 961 go to the local send function. All others go to the
                ' international one.
                If Mob.StartsWith("961") Then
                    If Mobiles_String = "" Then
                        Mobiles_String = Mob
                    Else
                        Mobiles_String = Mobiles_String + "," + Mob
                    End If
                Else

                    If Mobiles_String_Int = "" Then
                        Mobiles_String_Int = Mob
                    Else
                        Mobiles_String_Int = Mobiles_String_Int + "," + Mob
                    End If

                End If
                Dim SMS_BODY_1 As String
                Dim Client_nAME As String = DG_Clients.Item(1, i_i).Value.ToString.Trim
                If Client_nAME = "" Then
                    Client_nAME = "Valuable Customer"
                End If

                If Mob.StartsWith("961") Then
                    ' The text is body 1, a space, the client name (or "Valuable Customer" if
                    ' blank), a comma and space, then body 2.
                    SMS_BODY_1 = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, T_SMS_Body_1.Text + " " + Client_nAME + ", " + T_SMS_Body_2.Text, Me.CB_Sender_ID.Text)
                    Mobiles_String = ""
                Else
                    SMS_BODY_1 = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mobiles_String_Int, T_SMS_Body_1.Text + " " + Client_nAME + ", " + T_SMS_Body_2.Text, Me.CB_Sender_ID.Text)
                    Mobiles_String_Int = ""
                End If

Mobile_No_Type_1:
                i_i = i_i + 1
            Loop Until i_i = DG_Clients.Rows.Count - 1


            Cls_Other_Functions.LocalizedMsgBox("SMS Sending in progress...Please wait until page is closed")
            Me.Close()
        End If
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub CB_Sender_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Sender_ID.KeyPress
        ' Typed keys are discarded, so the sender ID can only be chosen from the list.
        e.Handled = True
    End Sub

    Private Sub T_SMS_Body_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_SMS_Body_1.KeyPress
        ' Character code 39 is the apostrophe, which is blocked from the first body.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Matches only month and day, so the year of birth is ignored. For 15 March the query
        ' compares Month to '3' and Day to '15'. UNION ALL keeps duplicates, so a number in both
        ' tables appears twice.
        sql = " select Mobile,Name from Clients where delete_Flag='0'
and  id not in (0,1,-1) and Month(Bday_Date) = '" + CStr(CDate(Me.DTP_From.Text).Month) + "' 
and  Day(Bday_Date)= '" + CStr(CDate(Me.DTP_From.Text).Day) + "' and bday_Flag='1'  Union all select Mobile,Name from Clients_List where delete_Flag='0' 
            and  id not in (0,1,-1) and Month(Bday_Date) = '" + CStr(CDate(Me.DTP_From.Text).Month) + "' 
            and  Day(Bday_Date)= '" + CStr(CDate(Me.DTP_From.Text).Day) + "' and bday_Flag='1' "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As DataTable = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Clients.DataSource = dt
    End Sub

    Private Sub T_SMS_Body_2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_SMS_Body_2.KeyPress

        Dim SMS_length As Integer = Len(Me.T_SMS_Body_2.Text)

        ' Once 120 characters are reached, only backspace (code 8) gets through. The ampersand
        ' (code 38) is always blocked.
        If SMS_length >= 120 And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
            Exit Sub
        Else
            e.Handled = False

            If Asc(e.KeyChar) = 38 Then
                e.Handled = True
                Exit Sub
            Else
                e.Handled = False
            End If

        End If
    End Sub

    Private Sub T_SMS_Body_2_TextChanged(sender As Object, e As EventArgs) Handles T_SMS_Body_2.TextChanged
        Me.T_Count.Text = Me.T_SMS_Body_2.Text.Length
        ' Pasted text skips the KeyPress limit, so it is cut back to 120 characters here.
        If Len(Me.T_SMS_Body_2.Text) >= 120 Then
            Me.T_SMS_Body_2.Text = Me.T_SMS_Body_2.Text.Substring(0, 120)
        End If
    End Sub
End Class

' Sends one SMS text in bulk to phone numbers from tap_log that do not belong to active clients,
' and can also send a single test message. On load it fills the sender-ID list from
' Setup_Sender_Id and shows how many candidate numbers there are. The bulk button takes the next
' batch id as max(Bulk_ID)+1, normalises each number, sorts it into a local (961-prefixed) or an
' international comma-separated list, and hands both lists to Cls_Send_SMS_Broadnet every ten rows
' and once at the end. The shared fields (con, sql, cmd, adp, Mob, the two list strings and
' Bulk_ID) are reused by each handler, and con is only created in the Load handler, so the other
' handlers depend on Load having run.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Bulk_SMS_Call_Log
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    Dim Mob As String
    ''' <summary>
    ''' Comma-separated local numbers gathered since the last send; it is reset to empty after each
    ''' send so no number goes out twice.
    ''' </summary>
    Dim Mobiles_String As String
    ''' <summary>
    ''' Same as Mobiles_String but for numbers that do not start with 961; they are sent through the
    ''' _Int call.
    ''' </summary>
    Dim Mobiles_String_Int As String
    ''' <summary>
    ''' Batch id kept as a string between handlers; Load_Grid reads it to select the rows of the
    ''' batch just sent.
    ''' </summary>
    Dim Bulk_ID As String
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If T_SMS_Body.Text = "" Then

            Cls_Other_Functions.LocalizedMsgBox("SMS Body is mandatory")
            Exit Sub
        End If
        If CB_Sender_ID.Text = "" Then

            Cls_Other_Functions.LocalizedMsgBox("Sender ID is mandatory")
            Exit Sub
        End If
        ' Hiding the button keeps a second click from starting another batch while the send loop
        ' runs; the form closes at the end, so it is never shown again.
        Button1.Visible = False

        sql = " select max(Bulk_ID) from Bulk_SMS_Details "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt_Max_ID As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_Max_ID)
        con.Close()
        DG_Temp.DataSource = dt_Max_ID


        ' The max is read back through the grid cell. On an empty table MAX returns NULL, whose
        ' ToString is "", so the first batch becomes "1"; a max of 41 becomes CInt("41") + 1 = 42,
        ' stored back as "42".
        Bulk_ID = DG_Temp.Item(0, 0).Value.ToString
        If Bulk_ID = "" Then
            Bulk_ID = "1"
        Else
            Bulk_ID = CInt(Bulk_ID) + 1
        End If

        ' Takes distinct tap_log numbers that do not start with 04, 01 or 09 and are not held by a
        ' Clients or Clients_List row whose delete_Flag is '0'.
        sql = " select distinct (Mobile) from tap_log where
            ( mobile not like '04%' and mobile not like '01%' and mobile not like '09%' )
            and mobile not in (select distinct (mobile) from Clients where delete_Flag='0'  " _
            & " Union all select distinct (Mobile) from Clients_List where delete_Flag='0' ) "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt4 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt4)
        con.Close()
        DG_Temp.DataSource = dt4
        Dim cnt As String = DG_Temp.RowCount - 1
        Dim i As Integer = 0
        ' The loop stops at Rows.Count - 1, so the grid's last row is not read.
        Do While i < DG_Temp.Rows.Count - 1
            Mob = DG_Temp.Item(0, i).Value.ToString
            Mob = Mob.Trim
            ' Worked cases: "03123456" becomes "961" + "3123456" = "9613123456"; another 8-digit
            ' value such as "71234567" becomes "96171234567"; longer values are kept unchanged;
            ' shorter ones are skipped.
            If Mob.StartsWith("03") And Mob.Length = 8 Then
                Mob = "961" + Mob.Substring(1, 7)
            ElseIf Mob.Length = 8 Then
                Mob = "961" + Mob
            ElseIf Mob.Length > 8 Then
                Mob = Mob
            Else
                GoTo Skip_No
            End If
            ' The 961 prefix decides the route, so a long value such as "0096170123456" goes to
            ' the international list.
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
' Reached both by falling through and by GoTo Skip_No, since VB labels ignore case; skipped rows
' still advance i.
skip_No:
            i = i + 1
            ' i counts rows read, skipped ones included, so both lists are sent after rows 10, 20,
            ' 30 and so on; one send holds at most ten numbers split between the two lists.
            If (i Mod 10 = 0) Then
                Dim val As String
                If Mobiles_String <> "" Then
                    val = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, T_SMS_Body.Text, CB_Sender_ID.Text)
                    Mobiles_String = ""
                End If
                If Mobiles_String_Int <> "" Then
                    val = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mobiles_String_Int, T_SMS_Body.Text, CB_Sender_ID.Text)
                    Mobiles_String_Int = ""
                End If
            End If
        Loop
        ' Sends whatever is left after the last multiple of ten, for example the last 3 numbers
        ' out of 23 rows.
        Dim value_ As String
        If Mobiles_String <> "" Then
            value_ = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, T_SMS_Body.Text, CB_Sender_ID.Text)
        End If
        If Mobiles_String_Int <> "" Then
            value_ = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mobiles_String_Int, T_SMS_Body.Text, CB_Sender_ID.Text)
        End If
        Cls_Other_Functions.LocalizedMsgBox("SMS Sending in progress...Please wait until page is closed")
        Me.Close()


    End Sub

    ''' <summary>
    ''' Rebuilds Z_Bulk_SMS from the Bulk_SMS_Details rows of the current Bulk_ID, then passes the
    ''' total and id to Frm_Print_Bulk_SMS and closes this form.
    ''' </summary>
    Public Sub Load_Grid()
        ' Clearing the staging table first leaves only this batch's rows in it.
        sql = "Delete Z_Bulk_SMS"
        cmd = New SqlCommand(sql, con)

        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()


        sql = "select Count(*) from Bulk_SMS_Details where  Bulk_ID=@Bulk_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Bulk_ID", Bulk_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt3)
        con.Close()
        DG_Temp.DataSource = dt3
        ' Total is kept as text and written into every staging row copied below.
        Dim Total As String = DG_Temp.Item(0, 0).Value.ToString

        sql = "select * from Bulk_SMS_Details where  Bulk_ID=@Bulk_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Bulk_ID", Bulk_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG.DataSource = dt2
        ' Columns 1 to 7 are copied by position, so their order in Bulk_SMS_Details has to match
        ' the INSERT column list.
        DG.Columns(0).Visible = False

        Dim i As Int16 = 0
        ' Do...Loop Until checks after the body, so row 0 is inserted before the first test; with
        ' 5 grid rows, i runs 0 to 3.
        Do

            con.Open()
            Using command As New SqlCommand("INSERT INTO Z_Bulk_SMS (Total,Bulk_ID, Trasaction_Date, Sender_ID, Mobile_Number, SMS_Body, Response_Code, Status) VALUES(@val1, @val2,@val3, @val4,@val5, @val6,@val7,@val8)", con)
                command.Parameters.AddWithValue("@val1", Total)
                command.Parameters.AddWithValue("@val2", DG.Item(1, i).Value.ToString)
                command.Parameters.AddWithValue("@val3", DG.Item(2, i).Value.ToString)
                command.Parameters.AddWithValue("@val4", DG.Item(3, i).Value.ToString)
                command.Parameters.AddWithValue("@val5", DG.Item(4, i).Value.ToString)
                command.Parameters.AddWithValue("@val6", DG.Item(5, i).Value.ToString)
                command.Parameters.AddWithValue("@val7", DG.Item(6, i).Value.ToString)
                command.Parameters.AddWithValue("@val8", DG.Item(7, i).Value.ToString)
                command.ExecuteNonQuery()
            End Using
            con.Close()

            i = i + 1
        Loop Until i = DG.Rows.Count - 1
        ' Rebinds DG to the rows whose id is '0', which replaces the batch view before the print
        ' form opens.
        sql = "select * from Bulk_SMS_Details where  id='0'"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt22 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt22)
        con.Close()
        DG.DataSource = dt22
        DG.Columns(0).Visible = False

        ' Values go on the print form's default instance before Show so it can read them when it
        ' loads.
        Frm_Print_Bulk_SMS.Total_SMS = Total
        Frm_Print_Bulk_SMS.Bulk_ID = Bulk_ID
        Frm_Print_Bulk_SMS.Show()
        Me.Close()
    End Sub

    Private Sub Frm_Bulk_SMS_Call_Log_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so entry order in the
        ' config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.[Get](0)

        sql = " select Sender_Id FROM Setup_Sender_Id "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        ' The empty Catch ends filling without a message if anything throws, such as reading past
        ' the last row, and keeps the items already added.
        Try


            Dim i As Int16 = 0
            Do

                CB_Sender_ID.Items.Add(DG_Temp.Item(0, i).Value.ToString)

                i = i + 1
            Loop Until i = DG_Temp.Rows.Count - 1
        Catch
        End Try


        ' Counts distinct numbers starting with 00961, 03, 7, 9 or 8 that no active Clients or
        ' Clients_List row holds.
        sql = " select distinct (Mobile) from tap_log where ( mobile like '00961%' or mobile like '03%' or mobile like '7%' or mobile like '9%' or mobile like '8%') and   mobile not in (select distinct (mobile) from Clients where delete_Flag='0'  " _
            & " Union all select distinct (Mobile) from Clients_List where delete_Flag='0' ) "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt4 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt4)
        con.Close()
        DG_Temp.DataSource = dt4
        ' RowCount - 1 leaves the grid's last row out of the displayed total.
        T_Total_Clients.Text = DG_Temp.RowCount - 1
    End Sub

    Private Sub CB_Sender_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Sender_ID.KeyPress
        ' Rejecting every keystroke means a sender id can only be picked from the list, not typed.
        e.Handled = True
    End Sub

    Private Sub T_SMS_Body_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_SMS_Body.KeyPress
        ' Once 160 characters are reached, only backspace (character code 8) is accepted.
        If Len(T_SMS_Body.Text) >= 160 And Not Asc(e.KeyChar) = 8 Then
            e.Handled = True
        Else
            e.Handled = False
            If Asc(e.KeyChar) = 38 Then
                e.Handled = True ' do not allow '&' to be entered in the Text
            Else
                e.Handled = False
            End If
        End If
    End Sub

    Private Sub T_SMS_Body_TextChanged(sender As Object, e As EventArgs) Handles T_SMS_Body.TextChanged
        T_Count.Text = T_SMS_Body.Text.Length
        ' Text that arrives without key presses, such as a paste, is cut back to 160 characters
        ' here; T_Count is set before the cut.
        If Not Len(T_SMS_Body.Text) < 160 Then
            T_SMS_Body.Text = T_SMS_Body.Text.Substring(0, 160)
        End If
    End Sub

    ''' <summary>
    ''' Sends the message to one typed number under a new batch id, then copies that batch's rows
    ''' into Z_Bulk_SMS.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If T_SMS_Body.Text = "" Then

            Cls_Other_Functions.LocalizedMsgBox("SMS Body is mandatory")
            Exit Sub
        End If
        If T_Test_Mobile.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Test Mobile Number is mandatory")
            Exit Sub
        End If


        If CB_Sender_ID.Text = "" Then

            Cls_Other_Functions.LocalizedMsgBox("Sender ID is mandatory")
            Exit Sub
        End If

        sql = " select max(Bulk_ID) from Bulk_SMS_Details "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt_Max_ID As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_Max_ID)
        con.Close()
        DG_Temp.DataSource = dt_Max_ID

        Bulk_ID = DG_Temp.Item(0, 0).Value.ToString
        If Bulk_ID = "" Then
            Bulk_ID = "1"
        Else
            Bulk_ID = CInt(Bulk_ID) + 1
        End If


        ' Only 8-digit input is accepted here: "03123456" becomes "9613123456" and "70123456"
        ' becomes "96170123456"; any other length stops with a message.
        Mob = T_Test_Mobile.Text
        If Mob.StartsWith("03") And Mob.Length = 8 Then
            Mob = "961" + Mob.Substring(1, 7)
        ElseIf Mob.Length = 8 Then
            Mob = "961" + Mob
        Else
            Cls_Other_Functions.LocalizedMsgBox("Invalid Mobile Number entered")
            Exit Sub
        End If

        Mobiles_String = Mob


        If Mobiles_String <> "" Then
            Dim val As String = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, T_SMS_Body.Text, CB_Sender_ID.Text)
            Mobiles_String = ""
            Cls_Other_Functions.LocalizedMsgBox("SMS Sending in progress...Please wait until page is closed")
            ' The copy adds to Z_Bulk_SMS without clearing it first, so rows from earlier runs
            ' remain alongside this batch.
            sql = "select Count(*) from Bulk_SMS_Details where  Bulk_ID=@Bulk_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Bulk_ID", Bulk_ID)
            adp = New SqlDataAdapter(cmd)
            Dim dt3 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt3)
            con.Close()
            DG_Temp.DataSource = dt3
            Dim Total As String = DG_Temp.Item(0, 0).Value.ToString
            sql = "select * from Bulk_SMS_Details where  Bulk_ID=@Bulk_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Bulk_ID", Bulk_ID)
            adp = New SqlDataAdapter(cmd)
            Dim dt2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt2)
            con.Close()
            DG.DataSource = dt2
            DG.Columns(0).Visible = False

            Dim i As Int16 = 0
            Do

                con.Open()
                ' Finally closes the connection even when an insert throws; the exception still
                ' leaves the handler.
                Try
                    Using Insert_Line As New SqlCommand("INSERT INTO Z_Bulk_SMS (Total,Bulk_ID, Trasaction_Date, Sender_ID, Mobile_Number, SMS_Body, Response_Code, Status) VALUES(@val1, @val2,@val3, @val4,@val5, @val6,@val7,@val8)", con)
                        Insert_Line.Parameters.AddWithValue("@val1", Total)
                        Insert_Line.Parameters.AddWithValue("@val2", DG.Item(1, i).Value.ToString)
                        Insert_Line.Parameters.AddWithValue("@val3", DG.Item(2, i).Value.ToString)
                        Insert_Line.Parameters.AddWithValue("@val4", DG.Item(3, i).Value.ToString)
                        Insert_Line.Parameters.AddWithValue("@val5", DG.Item(4, i).Value.ToString)
                        Insert_Line.Parameters.AddWithValue("@val6", DG.Item(5, i).Value.ToString)
                        Insert_Line.Parameters.AddWithValue("@val7", DG.Item(6, i).Value.ToString)
                        Insert_Line.Parameters.AddWithValue("@val8", DG.Item(7, i).Value.ToString)
                        Insert_Line.ExecuteNonQuery()
                    End Using
                Finally
                    con.Close()
                End Try

                i = i + 1
            Loop Until i = DG.Rows.Count - 1
            ' Clearing the number makes the next test need a fresh entry.
            T_Test_Mobile.Clear()
        End If


    End Sub

    ''' <summary>
    ''' Keystrokes other than digits and backspace are dropped.
    ''' </summary>
    Private Sub T_Test_Mobile_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Test_Mobile.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False 'do not suppres event
        Else
            e.Handled = True 'suppress the event
        End If
    End Sub


End Class

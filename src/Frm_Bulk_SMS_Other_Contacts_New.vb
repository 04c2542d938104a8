' Sends a typed SMS to mobile numbers from Other_Contacts that are not active clients, or sends
' one test message, through Cls_Send_SMS_Broadnet. On load the form builds its connection, fills
' the sender list and shows a count of eligible numbers. Each send first takes the next Bulk_ID
' from Bulk_SMS_Details, converts the numbers to the 961 form and passes them to FnSendSMSType3
' under that ID. Afterwards the rows stored for that Bulk_ID are copied into Z_Bulk_SMS, and the
' bulk path then opens Frm_Print_Bulk_SMS with the total and the ID. The shared connection con is
' opened and closed around each query, so Load must run before anything else.
Imports System.Data.SqlClient
Public Class Frm_Bulk_SMS_Other_Contacts_New
    ''' <summary>
    ''' Every method reuses the query text, command and adapter, and each new query replaces them.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created in the Load handler. Every other method depends on it and opens it only for the span
    ''' of one query.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    Dim Mob As String
    Dim Mobiles_String As String
    ''' <summary>
    ''' Kept as a string. Both send buttons set it and Load_Grid reads it later, so Load_Grid must
    ''' run after a send.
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
        ' The next batch ID is the table's maximum plus one. With no rows, MAX returns NULL, the
        ' cell text is empty and the ID becomes 1. For example, a maximum of 41 gives 42.
        sql = " select max(Bulk_ID) from Bulk_SMS_Details "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Bulk_ID = DG_Temp.Item(0, 0).Value.ToString
        If Bulk_ID = "" Then
            Bulk_ID = "1"
        Else
            Bulk_ID = CInt(Bulk_ID) + 1
        End If
        ' Candidates are distinct non-deleted Other_Contacts numbers that are absent from active
        ' clients. The count shown on load uses a different query, which also filters by prefix
        ' and excludes Clients_List.
        sql = " select distinct(Mobile) from Other_Contacts where delete_Flag='0' and Mobile not in ( select mobile from clients where delete_flag='0')  "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_Temp.DataSource = dt1
        Dim Tot As String
        Dim RC As String
        RC = DG_Temp.RowCount - 1
        Dim k As Integer
        k = 0
        Mobiles_String = ""
        ' Stops one short of Rows.Count, so the grid's final row is not read.
        Do Until k >= DG_Temp.Rows.Count - 1
            Mob = DG_Temp.Item(0, k).Value.ToString.Trim
            ' A number of the form 03xxxxxx drops its leading 0 and gets 961, so 03123456 becomes
            ' 9613123456. A number of the form 7xxxxxxx just gets 961, so 71234567 becomes
            ' 96171234567. Anything else, including other lengths, is skipped.
            If Mob.StartsWith("03") And Len(Mob) = 8 Then
                Mob = "961" + Mob.Substring(1, 7)
            ElseIf Mob.StartsWith("7") And Len(Mob) = 8 Then
                Mob = "961" + Mob
            Else
                GoTo skip0
            End If
            If Mobiles_String = "" Then
                Mobiles_String = Mob
            Else
                Mobiles_String = Mobiles_String + "," + Mob
            End If
skip0:
            k = k + 1
            ' k counts grid rows, skipped ones included, so a batch is sent after every 100 rows
            ' read and may hold fewer than 100 numbers. The list is then reset, and every batch
            ' goes out under the same Bulk_ID.
            If k Mod 100 = 0 Then
                Tot = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, T_SMS_Body.Text, CB_Sender_ID.Text)
                Mobiles_String = ""
            End If
        Loop
        ' Sends the numbers left over after the last full hundred.
        If Mobiles_String <> "" Then
            Tot = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, T_SMS_Body.Text, CB_Sender_ID.Text)
        End If

        Cls_Other_Functions.LocalizedMsgBox("SMS Sending in progress...Please wait until page is closed")
        ' If copying the results fails, the connection is closed so that the form can still close.
        Try
            Load_Grid()
        Catch
            con.Close()
        End Try
        Me.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds Z_Bulk_SMS from the Bulk_SMS_Details rows of the current Bulk_ID and opens the
    ''' print form with them. A send must already have set Bulk_ID.
    ''' </summary>
    Public Sub Load_Grid()
        ' All earlier rows are removed, so Z_Bulk_SMS holds only this batch.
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
        Dim total As String
        ' The count is passed on as text and repeated in the Total column of each copied row.
        total = DG_Temp.Item(0, 0).Value.ToString
        sql = "select * from Bulk_SMS_Details where  Bulk_ID=@Bulk_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Bulk_ID", Bulk_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dtp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dtp)
        con.Close()
        DG.DataSource = dtp
        ' Column 0 is hidden. Copying uses columns 1 to 7 in order as Bulk_ID, date, sender,
        ' mobile, body, response code and status.
        DG.Columns(0).Visible = False
        Dim i As Integer
        i = 0
        ' This is a post-test loop, so the first row is always inserted, and the loop ends when i
        ' reaches Rows.Count - 1.
        Do
            con.Open()
            Using cmd As New SqlCommand("INSERT INTO Z_Bulk_SMS (Total,Bulk_ID, Trasaction_Date, Sender_ID, Mobile_Number, SMS_Body, Response_Code, Status) VALUES(@val1, @val2,@val3, @val4,@val5, @val6,@val7,@val8)", con)
                cmd.Parameters.AddWithValue("@val1", total)
                cmd.Parameters.AddWithValue("@val2", DG.Item(1, i).Value.ToString)
                cmd.Parameters.AddWithValue("@val3", DG.Item(2, i).Value.ToString)
                cmd.Parameters.AddWithValue("@val4", DG.Item(3, i).Value.ToString)
                cmd.Parameters.AddWithValue("@val5", DG.Item(4, i).Value.ToString)
                cmd.Parameters.AddWithValue("@val6", DG.Item(5, i).Value.ToString)
                cmd.Parameters.AddWithValue("@val7", DG.Item(6, i).Value.ToString)
                cmd.Parameters.AddWithValue("@val8", DG.Item(7, i).Value.ToString)
                cmd.ExecuteNonQuery()
            End Using
            con.Close()
            i = i + 1
        Loop Until i = DG.Rows.Count - 1
        ' Rebinds DG to the rows whose id is '0', which replaces the batch on screen.
        sql = "select * from Bulk_SMS_Details where  id='0'"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dtO As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dtO)
        con.Close()
        DG.DataSource = dtO
        DG.Columns(0).Visible = False
        ' The print form reads these two shared values, so they are set before Show.
        Frm_Print_Bulk_SMS.Total_SMS = total
        Frm_Print_Bulk_SMS.Bulk_ID = Bulk_ID
        Frm_Print_Bulk_SMS.Show()
    End Sub
    Private Sub Frm_Bulk_SMS_Other_Contacts_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first entry in the application's appSettings.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        sql = " select Sender_Id FROM Setup_Sender_Id "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Dim i As Int16
        ' An exception while reading sender rows ends the filling and is ignored, keeping the
        ' items already added.
        Try
            i = 0
            Do
                CB_Sender_ID.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                i = i + 1
            Loop Until i = DG_Temp.Rows.Count - 1
        Catch
        End Try
        ' Counts distinct numbers starting with 03, 7, 9 or 8 that appear in neither the
        ' non-deleted Clients nor the non-deleted Clients_List rows.
        sql = " select distinct (Mobile) from Other_Contacts where ( mobile like '03%' or mobile like '7%' or mobile like '9%' or mobile like '8%') and   mobile not in (select distinct (mobile) from Clients where delete_Flag='0'  " _
             & " Union all select distinct (Mobile) from Clients_List where delete_Flag='0' ) "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_Temp.DataSource = dt1
        ' A row count of 1 means only the grid's final row is present, so zero is shown. Otherwise
        ' that row is subtracted from the count.
        If DG_Temp.RowCount = 1 Then
            T_Total_Clients.Text = "0"
        Else
            T_Total_Clients.Text = (DG_Temp.RowCount - 1)
        End If
    End Sub

    Private Sub T_SMS_Body_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_SMS_Body.KeyPress
        ' At 160 characters, every key except backspace (code 8) is blocked. Below that, only the
        ' ampersand (code 38) is blocked.
        If Len(T_SMS_Body.Text) >= 160 And Asc(e.KeyChar) <> 8 Then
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

    ''' <summary>
    ''' Sends the message to one test number under a fresh Bulk_ID and copies its stored rows into
    ''' Z_Bulk_SMS. Unlike the bulk path, it neither clears that table first nor opens the print
    ''' form.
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
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Bulk_ID = DG_Temp.Item(0, 0).Value.ToString
        If Bulk_ID = "" Then
            Bulk_ID = "1"
        Else
            Bulk_ID = CInt(Bulk_ID) + 1
        End If
        Mob = T_Test_Mobile.Text
        ' Any 8-character entry is accepted. 03123456 becomes 9613123456, and any other entry,
        ' such as 81234567, becomes 96181234567. All other lengths are refused.
        If Mob.StartsWith("03") And Mob.Length = 8 Then
            Mob = "961" + Mob.Substring(1, 7)
        ElseIf Mob.Length = 8 Then
            Mob = "961" + Mob
        Else
            Cls_Other_Functions.LocalizedMsgBox("Invalid Mobile Number entered")
            Exit Sub
        End If
        Mobiles_String = Mob
        Dim Tot As String
        If Mobiles_String <> "" Then
            Tot = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, T_SMS_Body.Text, CB_Sender_ID.Text)
            Cls_Other_Functions.LocalizedMsgBox("SMS Sending in progress...Please wait until page is closed")
            sql = "select Count(*) from Bulk_SMS_Details where  Bulk_ID=@Bulk_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Bulk_ID", Bulk_ID)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            DG_Temp.DataSource = dt1
            Dim total As String
            total = DG_Temp.Item(0, 0).Value.ToString
            sql = "select * from Bulk_SMS_Details where  Bulk_ID=@Bulk_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Bulk_ID", Bulk_ID)
            adp = New SqlDataAdapter(cmd)
            Dim dtp As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtp)
            con.Close()
            DG.DataSource = dtp
            DG.Columns(0).Visible = False
            Dim i As Int16
            i = 0
            Do
                con.Open()
                Using cmd As New SqlCommand("INSERT INTO Z_Bulk_SMS (Total,Bulk_ID, Trasaction_Date, Sender_ID, Mobile_Number, SMS_Body, Response_Code, Status) VALUES(@val1, @val2,@val3, @val4,@val5, @val6,@val7,@val8)", con)
                    cmd.Parameters.AddWithValue("@val1", total)
                    cmd.Parameters.AddWithValue("@val2", DG.Item(1, i).Value.ToString)
                    cmd.Parameters.AddWithValue("@val3", DG.Item(2, i).Value.ToString)
                    cmd.Parameters.AddWithValue("@val4", DG.Item(3, i).Value.ToString)
                    cmd.Parameters.AddWithValue("@val5", DG.Item(4, i).Value.ToString)
                    cmd.Parameters.AddWithValue("@val6", DG.Item(5, i).Value.ToString)
                    cmd.Parameters.AddWithValue("@val7", DG.Item(6, i).Value.ToString)
                    cmd.Parameters.AddWithValue("@val8", DG.Item(7, i).Value.ToString)
                    cmd.ExecuteNonQuery()
                End Using
                con.Close()
                i = i + 1
            Loop Until i = DG.Rows.Count - 1
            T_Test_Mobile.Clear()
        End If
    End Sub

    Private Sub T_Test_Mobile_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Test_Mobile.KeyPress
        ' Typed input is limited to digits and backspace.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the current length, then cuts the text back to 160 characters when it grows past that
    ''' limit, as a paste can, since the KeyPress check does not catch that case.
    ''' </summary>
    Private Sub T_SMS_Body_TextChanged(sender As Object, e As EventArgs) Handles T_SMS_Body.TextChanged
        T_Count.Text = (T_SMS_Body.Text).Length
        If Len(T_SMS_Body.Text) >= 160 Then
            T_SMS_Body.Text = (T_SMS_Body.Text).Substring(0, 160)
            Exit Sub
        End If
    End Sub
End Class

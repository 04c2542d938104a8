' A Windows form that sends one SMS to a single mobile number, optionally opening the message with
' a greeting that uses the client's name. On load it reads the connection string, three preset
' message texts and their button labels from app settings, and fills the sender ID list from the
' database. The send button works out the next batch ID from the highest stored one, normalizes
' the mobile number and passes the message to the Broadnet sender class. Load_Grid copies the
' current batch's detail rows into the Z_Bulk_SMS table and opens the print form for that batch,
' filtering by an empty ID if no batch ID is set.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Bulk_SMS_Single_Client
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer

    ''' <summary>
    ''' Bulk_ID is set by the send button and read later by Load_Grid, so the value from the last
    ''' send carries over between them.
    ''' </summary>
    Dim Mob, Mobiles_String, Bulk_ID As String
    Dim SMS1, SMS2, SMS3 As String

    Private Sub Frm_Bulk_SMS_Single_Client_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is taken by position as the first app setting, so the order of
        ' entries in the config decides which connection is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        SMS1 = ConfigurationManager.AppSettings.Get("SMS1")
        SMS2 = ConfigurationManager.AppSettings.Get("SMS2")
        SMS3 = ConfigurationManager.AppSettings.Get("SMS3")

        RB_SMS1.Text = ConfigurationManager.AppSettings.Get("SMS1 Name")
        RB_SMS2.Text = ConfigurationManager.AppSettings.Get("SMS2 Name")
        RB_SMS3.Text = ConfigurationManager.AppSettings.Get("SMS3 Name")


        sql = " select Sender_Id FROM Setup_Sender_Id "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt_2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_2)
        con.Close()
        DG_Temp.DataSource = dt_2
        ' The loop copies the first column of each row and stops when k reaches Rows.Count - 1, so
        ' the last grid row is left out. With 3 rows, k takes the values 0 and 1. With a single
        ' row, k never equals 0, and the loop runs until an index error, which the empty Catch
        ' absorbs.
        Try
            Dim k As Int16 = 0
Sender_ID_loop:
            CB_Sender_ID.Items.Add(DG_Temp.Item(0, k).Value.ToString)
            k = k + 1
            If k <> DG_Temp.Rows.Count - 1 Then GoTo Sender_ID_loop

        Catch ex As Exception

        End Try
    End Sub
    Public Sub Load_Grid()

        ' Z_Bulk_SMS is emptied first, so it only ever holds the rows of the batch being printed.
        sql = "Delete Z_Bulk_SMS"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        sql = "select Count(*) from Bulk_SMS_Details where  Bulk_ID=@Bulk_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Bulk_ID", If(Bulk_ID, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt_2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_2)
        con.Close()
        DG_Temp.DataSource = dt_2
        ' The row count is read as text and stored unchanged in the Total column of every copied
        ' row.
        Dim Total_SMS As String = DG_Temp.Item(0, 0).Value.ToString

        sql = "select * from Bulk_SMS_Details where  Bulk_ID=@Bulk_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Bulk_ID", If(Bulk_ID, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        DG.DataSource = dt
        DG.Columns(0).Visible = False
        Dim j As Int16 = 0
        ' If the grid has no rows other than its last one, the copy step is skipped.
        If DG.Rows.Count - 1 <= 0 Then GoTo Bulk_SMS_Done
Bulk_SMS_Loop:
        con.Open()
        Try
        ' Grid columns 1 through 7 map in order onto the insert parameters. Column 0 is hidden and
        ' is not copied.
        Using command As New SqlCommand("INSERT INTO Z_Bulk_SMS (Total,Bulk_ID, Trasaction_Date, Sender_ID, Mobile_Number, SMS_Body, Response_Code, Status) VALUES(@val1, @val2,@val3, @val4,@val5, @val6,@val7,@val8)", con)
            command.Parameters.AddWithValue("@val1", Total_SMS)
            command.Parameters.AddWithValue("@val2", DG.Item(1, j).Value.ToString)
            command.Parameters.AddWithValue("@val3", DG.Item(2, j).Value.ToString)
            command.Parameters.AddWithValue("@val4", DG.Item(3, j).Value.ToString)
            command.Parameters.AddWithValue("@val5", DG.Item(4, j).Value.ToString)
            command.Parameters.AddWithValue("@val6", DG.Item(5, j).Value.ToString)
            command.Parameters.AddWithValue("@val7", DG.Item(6, j).Value.ToString)
            command.Parameters.AddWithValue("@val8", DG.Item(7, j).Value.ToString)
            command.ExecuteNonQuery()

        End Using
        Finally
        ' The connection is closed even when an insert fails, so the next pass's Open does not
        ' meet an already open connection.
        con.Close()
        End Try
        j = j + 1
        If j <> DG.Rows.Count - 1 Then GoTo Bulk_SMS_Loop
Bulk_SMS_Done:

        ' The grid is rebound to rows whose id is '0', which replaces the batch rows shown before
        ' the print form opens.
        sql = "select * from Bulk_SMS_Details where  id='0'"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt_3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_3)
        con.Close()

        DG.DataSource = dt_3
        DG.Columns(0).Visible = False
        ' The total and the batch ID are handed to the print form before it is shown.
        Frm_Print_Bulk_SMS.Total_SMS = Total_SMS
        Frm_Print_Bulk_SMS.Bulk_ID = Bulk_ID
        Frm_Print_Bulk_SMS.Show()
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Close()
    End Sub

    Private Sub CB_Sender_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Sender_ID.KeyPress
        ' Every keystroke is discarded, so a sender ID can only be chosen from the list.
        e.Handled = True
    End Sub

    Private Sub T_SMS_Body_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_SMS_Body.KeyPress
        ' Once 160 characters are reached, only backspace (code 8) is accepted. The ampersand
        ' (code 38) is always rejected.
        If Len(T_SMS_Body.Text) >= 160 And Not Asc(e.KeyChar) = 8 Then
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

    Private Sub T_SMS_Body_TextChanged(sender As Object, e As EventArgs) Handles T_SMS_Body.TextChanged

        T_Count.Text = T_SMS_Body.Text.Length

        ' With the greeting option checked, the body is cut to 120 characters instead of 160,
        ' which leaves 40 characters for the greeting.
        If Not CB_SMS_Client_Name.Checked Then
            If Not Len(T_SMS_Body.Text) < 160 Then T_SMS_Body.Text = T_SMS_Body.Text.Substring(0, 160)

        Else
            If Not Len(T_SMS_Body.Text) < 120 Then T_SMS_Body.Text = T_SMS_Body.Text.Substring(0, 120)
        End If

    End Sub

    Private Sub T_Mobile_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Mobile.KeyPress
        ' Only digits and backspace are accepted in the mobile number box.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then e.Handled = False Else e.Handled = True
    End Sub

    Private Sub RB_SMS1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_SMS1.CheckedChanged
        RB_CHECK()
    End Sub

    ''' <summary>
    ''' Each preset radio button calls this, and it replaces any text already typed with the
    ''' matching preset from app settings.
    ''' </summary>
    Sub RB_CHECK()
        If RB_SMS1.Checked Then
            T_SMS_Body.Text = SMS1
        ElseIf RB_SMS2.Checked Then
            T_SMS_Body.Text = SMS2
        ElseIf RB_SMS3.Checked Then
            T_SMS_Body.Text = SMS3
        End If


    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If T_SMS_Body.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("SMS Body is mandatory")
            Exit Sub
        End If
        If CB_Sender_ID.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Sender ID is mandatory")
            Exit Sub
        End If

        ' The next batch ID is the highest stored ID plus one. An empty table gives an empty
        ' value, which becomes "1". A maximum of 41 gives 42.
        sql = " select max(Bulk_ID) from Bulk_SMS_Details "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt_2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_2)
        con.Close()
        DG_Temp.DataSource = dt_2

        Bulk_ID = DG_Temp.Item(0, 0).Value.ToString
        If Bulk_ID = "" Then
            Bulk_ID = "1"
        Else
            Bulk_ID = CInt(Bulk_ID) + 1
        End If


        Mob = T_Mobile.Text
        ' For example, "03123456" becomes "961" plus "3123456", and "71123456" becomes
        ' "96171123456". Numbers of any other length pass through unchanged.
        If Mob.StartsWith("03") And Mob.Length = 8 Then
            Mob = "961" + Mob.Substring(1, 7)
        ElseIf Mob.Length = 8 Then
            Mob = "961" + Mob
        Else
            Mob = Mob

        End If

        Dim Response_Code As String
        If CB_SMS_Client_Name.Checked Then
            ' The greeted text is kept apart from the box, so the 120-character trim in
            ' TextChanged does not apply to it.
            Dim Greeted_Body As String = "Dear " + T_Name.Text + ", " + T_SMS_Body.Text
            ' Numbers starting with 961 go through FnSendSMSType3, and all other numbers go
            ' through FnSendSMSType3_Int.
            If Mob.StartsWith("961") Then
                Response_Code = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mob, Greeted_Body, CB_Sender_ID.Text)
            Else
                Response_Code = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mob, Greeted_Body, CB_Sender_ID.Text)
            End If

        Else
            If Mob.StartsWith("961") Then
                Response_Code = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mob, T_SMS_Body.Text, CB_Sender_ID.Text)
            Else
                Response_Code = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mob, T_SMS_Body.Text, CB_Sender_ID.Text)
            End If
        End If

        ' The notice is shown once the send call returns, whatever code it gave back, and the form
        ' then closes.
        Cls_Other_Functions.LocalizedMsgBox("SMS Sending in Progress...Press Ok and Wait")


        Close()
    End Sub

    Private Sub CB_Sender_ID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Sender_ID.SelectedIndexChanged

    End Sub

    Private Sub RB_SMS2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_SMS2.CheckedChanged
        RB_CHECK()
    End Sub

    Private Sub RB_SMS3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_SMS3.CheckedChanged
        RB_CHECK()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles BP_Button2.Click

        ' The lookup form's T_Receiver is set to "Single SMS" before the form is shown.
        Frm_LookUp.T_Receiver.Text = "Single SMS"

        Frm_LookUp.Show()

    End Sub
End Class

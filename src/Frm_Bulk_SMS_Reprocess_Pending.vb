' Lists queued bulk SMS failures for a date range and lets the user resend them, or cancel one or
' all of them, recording the user and time on each row it changes. Every handler shares the one
' connection built in the load handler, along with the sql, cmd and adp fields, and opens the
' connection only around each command. After any change the grid is reloaded through
' B_Load_Details_Click, which also refreshes the pending count. The form must therefore be loaded
' before any other handler runs.
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports Seagull.BarTender.Print
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.Web
Imports System.Math

Public Class Frm_Bulk_SMS_Reprocess_Pending
    Dim sql As String
    Dim con As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim adp As SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Held as text and set from Now once per send run, so every row updated in that run gets the
    ''' same Reprocess_Date.
    ''' </summary>
    Dim Entry_Date As String
    ''' <summary>
    ''' Next batch number: one above the largest Bulk_ID in Bulk_SMS_Details, or "1" when that table
    ''' has none.
    ''' </summary>
    Dim Bulk_ID As String
    Dim Mobile As String
    Dim message_Body As String
    Dim Mobiles_String As String
    Dim Result As String
    Dim Sender_ID As String


    Private Sub Frm_Bulk_SMS_Reprocess_Pending_Load(sender As Object, e As EventArgs) Handles Me.Load

        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlClient.SqlConnection
        ' Takes the first appSettings entry by position, so reordering the config file changes
        ' which database is used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        Count_Pending()


    End Sub

    Sub Count_Pending()
        ' Only 'R0' rows are counted, while the grid also lists status '0'. The label is set when
        ' the form loads and whenever the grid is reloaded.
        sql = "select count(ID) FROM Bulk_SMS_Failure where Status='R0' "
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim DT As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT)
        ' Fill leaves an already open connection open, so this explicit Close is what releases it.
        con.Close()
        DG_Temp.DataSource = DT
        ' COUNT always returns one row, so cell (0,0) of the scratch grid DG_Temp holds the
        ' number, giving a label such as "Pending SMS: 12".
        L_Pending_SMS.Text = "Pending SMS: " + DG_Temp.Item(0, 0).Value.ToString
    End Sub

    Private Sub B_Load_Details_Click(sender As Object, e As EventArgs) Handles B_Load_Details.Click
        sql = "Select ID,Entry_Date,Bulk_ID,Mobile,Body,Sender_ID,Status from Bulk_SMS_Failure where Status in ('0','R0') and entry_date between @From_Date and @To_Date"
        cmd = New SqlClient.SqlCommand(sql, con)
        ' Both bounds are sent as text and span from the start of the From day to the last second
        ' of the To day, so a one-day range covers that whole day.
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim DT As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT)
        con.Close()
        DG.DataSource = DT
        ' The grid's columns sit one place right of the query's order. Index 1 is ID, hidden here,
        ' then 4 is Mobile, 5 Body, 6 Sender_ID and 7 Status, which is the layout the other
        ' handlers read by index.
        DG.Columns.Item(1).Visible = False
        Count_Pending()


    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        Try
            ' Only a click on Column1 in a data row asks to cancel; header clicks have RowIndex
            ' -1.
            If e.RowIndex < 0 OrElse e.ColumnIndex <> Column1.Index Then Exit Sub

            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Cancel the selected SMS ?"   ' Define message.
            ' 4 + 256 + 16 = 276 gives Yes/No buttons with No as the default and a critical icon,
            ' so pressing Enter answers No.
            Style = 4 + 256 + 16   ' Define buttons.
            Title = "Confirm Cnacellation !"   ' Define title.
            Response = LocalizedMsgBox(Msg, Style, Title)   ' Display message.
            If Response = vbYes Then
                ' Status '2' marks the row cancelled, so it drops out of the '0'/'R0' grid query
                ' and the pending count.
                sql = " update Bulk_SMS_Failure set status ='2',Reprocess_By=@Reprocess_By,Reprocess_Date=@Reprocess_Date where Id= @Id"
                cmd = New SqlClient.SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Reprocess_By", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@Reprocess_Date", CStr(Now))
                ' The Id is read from column 1 of the first selected row.
                cmd.Parameters.AddWithValue("@Id", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                ' Reloads with the same date range so the cancelled row leaves the grid.
                Call B_Load_Details_Click(Nothing, Nothing)
            End If

        Catch ex As Exception
            ' Closing here keeps an error between Open and Close from leaving the shared
            ' connection open for the next handler.
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox("The SMS was not cancelled: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub B_Cancel_Click(sender As Object, e As EventArgs) Handles B_Cancel.Click
        Try

            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Cancel all the SMS in the Grid ?"   ' Define message.
            Style = 4 + 256 + 16   ' Define buttons.
            Title = "Confirm Cnacellation !"   ' Define title.
            Response = LocalizedMsgBox(Msg, Style, Title)   ' Display message.
            If Response = vbYes Then

                Dim i As Integer = 0
                ' This local shadows the Entry_Date field; Now is converted once, so every row
                ' cancelled in this pass gets the same Reprocess_Date text.
                Dim Entry_Date As String = Now
                ' The loop stops before the last grid row. Each row is its own update, so an error
                ' midway leaves earlier rows cancelled and later ones untouched.
                Do While i < DG.RowCount - 1
                    sql = " update Bulk_SMS_Failure set status ='2',Reprocess_By=@Reprocess_By,Reprocess_Date=@Reprocess_Date where Id= @Id"
                    cmd = New SqlClient.SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Reprocess_By", Frm_Login.T_USER.Text.ToUpper)
                    cmd.Parameters.AddWithValue("@Reprocess_Date", Entry_Date)
                    cmd.Parameters.AddWithValue("@Id", DG.Item(1, i).Value.ToString)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    i += 1
                Loop

                Call B_Load_Details_Click(Nothing, Nothing)
            End If

        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox("Cancellation stopped before all SMS were cancelled: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Sub Send_SMS_To_Client()

        sql = " select max(Bulk_ID) from Bulk_SMS_Details "
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim DT As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT)
        con.Close()
        DG_Temp.DataSource = DT
        Bulk_ID = DG_Temp.Item(0, 0).Value.ToString
        ' MAX over an empty table yields a database null whose text is empty, hence the start at
        ' "1"; otherwise a maximum of 41 becomes 42. That one Bulk_ID is used for every message in
        ' this run.
        If Bulk_ID = "" Then
            Bulk_ID = "1"
        Else
            Bulk_ID = CInt(Bulk_ID) + 1
        End If
        ' On an error the loop stops. Rows already handled keep status '1', the failing row and
        ' later rows stay as they were, and the grid is not reloaded.
        Try
            Dim i As Integer = 0
            Entry_Date = Now
            Do While i < DG.RowCount - 1
                Mobile = DG.Item(4, i).Value.ToString
                message_Body = DG.Item(5, i).Value.ToString
                Sender_ID = DG.Item(6, i).Value.ToString

                If DG.Item(7, i).Value.ToString = "0" Then
                    'Do not send SMS
                Else
                    Result = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobile, message_Body, Sender_ID)

                    ' Only rows that were sent are marked '1'; status '0' rows keep their status. One
                    ' the gateway refused is marked too, as FnSendSMSType3 queues it again as a new 'R0' row.
                    sql = " update Bulk_SMS_Failure set status ='1',Reprocess_By=@Reprocess_By,Reprocess_Date=@Reprocess_Date where Id= @Id"
                    cmd = New SqlClient.SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Reprocess_By", Frm_Login.T_USER.Text.ToUpper)
                    cmd.Parameters.AddWithValue("@Reprocess_Date", Entry_Date)
                    cmd.Parameters.AddWithValue("@Id", DG.Item(1, i).Value.ToString)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If

                i += 1
            Loop

            Call B_Load_Details_Click(Nothing, Nothing)
        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox("Sending stopped; the remaining SMS were not processed: " & ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    ''' <summary>
    ''' Sending starts only after the Yes/No confirmation; answering No leaves the grid and the
    ''' table untouched.
    ''' </summary>
    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        Dim Msg, Style, Title, Response
        Msg = "Are you sure you want to proceed with sending the pending SMS ?"   ' Define message.
        Style = 4 + 256 + 16   ' Define buttons.
        Title = "Confirm SMS Sending !"   ' Define title.
        Response = LocalizedMsgBox(Msg, Style, Title)   ' Display message.
        If Response = vbYes Then
            Call Send_SMS_To_Client()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes the form without changing any row.
        Me.Close()
    End Sub
End Class

Imports System.Data.SqlClient
Imports System.Configuration

Partial Public Class Frm_Appointment_Load
    Inherits System.Windows.Forms.Form

    ' Column (1 to 20) of the appointment picked with MOVE APPOINTMENT.
    Dim Source_Col_ID As String

    Private Sub Frm_Appointment_Load_Load(sender As Object, e As EventArgs) Handles Me.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Cell_Width = ConfigurationManager.AppSettings.Get("Grid Cell Width")
        Cell_Height = ConfigurationManager.AppSettings.Get("Row Template Height")
        Row_Head = "0"
        Row_Tail = "0"
        Default_Color = DG_APPT.DefaultCellStyle.BackColor
        new_load = "1"
        Source_Receiver = ""
        ' The day shows only when a therapist column setup covers it; otherwise LOAD is pressed
        ' after choosing another date.
        Try
            B_Load_Click(Nothing, Nothing)
        Catch
            If con.State = ConnectionState.Open Then con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Creates the day's empty slots, one every 15 minutes between the schedule start and end
    ''' hours.
    ''' </summary>
    Public Sub Create_Appointment_Loader()
        Create_Loader_Slots(15)
    End Sub

    ''' <summary>
    ''' Creates the day's empty slots, one every 5 minutes between the schedule start and end
    ''' hours.
    ''' </summary>
    Public Sub Create_Appointment_Loader_5()
        Create_Loader_Slots(5)
    End Sub

    Private Sub Create_Loader_Slots(Slot_Minutes As Integer)
        Dim Day As Date = CDate(Entry_Date).Date
        Dim Slot_Time As Date = Day.AddHours(CDbl(ConfigurationManager.AppSettings.Get("Schedule Start Time")))
        Dim End_Time As Date = Day.AddHours(CDbl(ConfigurationManager.AppSettings.Get("Schedule End Time")))
        Dim Columns As String = ""
        Dim Values As String = ""
        For k As Integer = 1 To 20
            Columns &= ",Doc" & k & ",ID" & k & ",Color" & k & ",A_ID" & k
            Values &= ",'','0','','0'"
        Next
        sql = "Insert into appointment_loader (Entry_Date,TIME,App_Time_Range,archive" & Columns & ") values (@Entry_Date,@TIME,@App_Time_Range,'0'" & Values & ")"
        Dim transaction As SqlTransaction = Nothing
        Try
            con.Open()
            transaction = con.BeginTransaction
            Dim Range As Integer = 1
            Do While Slot_Time < End_Time
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
                cmd.Parameters.AddWithValue("@TIME", Slot_Time)
                cmd.Parameters.AddWithValue("@App_Time_Range", CStr(Range))
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                cmd.ExecuteNonQuery()
                Range += 1
                Slot_Time = Slot_Time.AddMinutes(Slot_Minutes)
            Loop
            transaction.Commit()
        Catch ex As Exception
            If transaction IsNot Nothing Then transaction.Rollback()
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
    End Sub

    Private Sub DG_APPT_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_APPT.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ThisRow = e.RowIndex
        ThisCol = e.ColumnIndex
    End Sub

    Private Sub DG_APPT_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_APPT.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        ThisRow = e.RowIndex
        ThisCol = e.ColumnIndex
    End Sub

    Private Sub DG_APPT_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_APPT.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ThisRow = e.RowIndex
        ThisCol = e.ColumnIndex
        Open_Appointment(e.RowIndex, e.ColumnIndex)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DG_APPT.CurrentCell Is Nothing Then
            MsgBox("Select a therapist time slot")
            Exit Sub
        End If
        ThisRow = DG_APPT.CurrentCell.RowIndex
        ThisCol = DG_APPT.CurrentCell.ColumnIndex
        Open_Appointment(DG_APPT.CurrentCell.RowIndex, DG_APPT.CurrentCell.ColumnIndex)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Remembers the appointment under the selected cell; the next slot opened receives it as a
    ''' move.
    ''' </summary>
    Private Sub MoveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoveToolStripMenuItem.Click
        If DG_APPT.CurrentCell Is Nothing Then Exit Sub
        Dim Col As Integer = DG_APPT.CurrentCell.ColumnIndex
        If Col < 1 Or Col > 58 Or Col Mod 3 <> 1 Then
            MsgBox("Select an appointment to move")
            Exit Sub
        End If
        Dim k As Integer = (Col + 2) \ 3
        Dim A_ID As String = DG_APPT(60 + k, DG_APPT.CurrentCell.RowIndex).Value.ToString
        If A_ID = "" Or A_ID = "0" Then
            MsgBox("Select an appointment to move")
            Exit Sub
        End If
        Source_A_ID = A_ID
        Source_Col_ID = CStr(k)
        Source_Receiver = "Move"
        MsgBox("Double-click the new time slot of the appointment")
    End Sub

    ''' <summary>
    ''' Opens Frm_Appointment_Set on the slot at Row of the therapist column Col: the booked
    ''' appointment there, a move into the slot, or a new appointment.
    ''' </summary>
    Private Sub Open_Appointment(Row As Integer, Col As Integer)
        If Col < 1 Or Col > 58 Or Col Mod 3 <> 1 Then Exit Sub
        Dim k As Integer = (Col + 2) \ 3
        Dim Cell_A_ID As String = DG_APPT(60 + k, Row).Value.ToString

        sql = "Select App_Time_Range,TIME from appointment_Loader where Entry_Date =@Entry_Date and archive ='0' order by id asc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Entry_Date", DTP_1.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DT_Slots As New DataTable
        con.Open()
        adp.Fill(DT_Slots)
        con.Close()

        sql = "Select Col" & k & " from rt_appointment_columns where @Date between start_date and end_date"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Date", DTP_1.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DT_Col As New DataTable
        con.Open()
        adp.Fill(DT_Col)
        con.Close()

        Dim Slot_Time As Date = CDate(DT_Slots.Rows(Row).Item("TIME"))
        Frm_Appointment_Set.Close()
        Frm_Appointment_Set.Col_ID = CStr(k)
        Frm_Appointment_Set.New_Col_ID = CStr(k)
        Frm_Appointment_Set.ThisRow = CStr(Row)
        Frm_Appointment_Set.ThisCol = CStr(Col)
        Frm_Appointment_Set.Appointment_Date = DTP_1.Text
        Frm_Appointment_Set.Appointment_Time_Range = DT_Slots.Rows(Row).Item("App_Time_Range").ToString
        Frm_Appointment_Set.Time_Range = Format(Slot_Time, "hh:mm tt")
        Frm_Appointment_Set.Entry_Date_Time = CStr(DTP_1.Value.Date.Add(Slot_Time.TimeOfDay))
        Frm_Appointment_Set.Therapist_ID = DT_Col.Rows(0).Item(0).ToString
        Frm_Appointment_Set.T_Therapist.Text = DG_APPT.Columns(Col).HeaderText
        If Cell_A_ID <> "" And Cell_A_ID <> "0" Then
            Frm_Appointment_Set.A_ID = Cell_A_ID
            Frm_Appointment_Set.Source_Receiver = ""
        ElseIf Source_Receiver = "Move" Then
            Frm_Appointment_Set.A_ID = ""
            Frm_Appointment_Set.Source_Receiver = "Move"
            Frm_Appointment_Set.Source_A_ID = Source_A_ID
            Frm_Appointment_Set.Source_Col_ID = Source_Col_ID
            Source_Receiver = ""
        Else
            Frm_Appointment_Set.A_ID = ""
            Frm_Appointment_Set.Source_Receiver = ""
        End If
        Frm_Appointment_Set.Show()
    End Sub

    ''' <summary>
    ''' Sends the reminder SMS to every client booked on the day shown.
    ''' </summary>
    Private Sub B_Send_SMS_Reminder_Click(sender As Object, e As EventArgs) Handles B_Send_SMS_Reminder.Click
        sql = " select Sender_Id FROM Setup_Sender_Id "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        Dim Sender_ID As String = dt.Rows(0).Item(0).ToString

        sql = " select max(Bulk_ID) from Bulk_SMS_Details "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        dt = New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        Dim New_BULK_ID As String = dt.Rows(0).Item(0).ToString
        If New_BULK_ID = "" Then
            New_BULK_ID = "1"
        Else
            New_BULK_ID = CInt(New_BULK_ID) + 1
        End If

        sql = " select C.Mobile,C.Name,A.Time_Range from Clients C, Appointment A " &
              " where A.delete_Flag='0' and C.ID=A.C_ID and A.App_Date = @App_Date"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@App_Date", DTP_1.Text)
        adp = New SqlDataAdapter(cmd)
        dt = New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()

        Dim cellnumber, body As String
        For Each r As DataRow In dt.Rows
            cellnumber = r.Item(0).ToString.Trim
            ' Local 8-digit numbers get the 961 prefix as in the appointment book's reminder;
            ' shorter numbers are skipped.
            If cellnumber.StartsWith("03") And cellnumber.Length = 8 Then
                cellnumber = "961" + cellnumber.Substring(1, 7)
            ElseIf cellnumber.Length = 8 Then
                cellnumber = "961" + cellnumber
            ElseIf cellnumber.Length < 8 Then
                Continue For
            End If
            body = "Dear " + r.Item(1).ToString.Trim + vbCrLf +
                   ConfigurationManager.AppSettings.Get("Appt SMS Reminder Body Line1") + vbCrLf & "Date: " +
                   DTP_1.Text & " " & r.Item(2).ToString.Trim + vbCrLf +
                   ConfigurationManager.AppSettings.Get("Appt SMS Reminder Body Line2")
            Cls_Send_SMS_Broadnet.FnSendSMSType3(New_BULK_ID, cellnumber, body, Sender_ID)
        Next
        Cls_Other_Functions.LocalizedMsgBox("SMS Sending in progress...Please wait until page is closed")
    End Sub

End Class

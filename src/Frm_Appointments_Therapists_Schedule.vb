Imports System.Data.SqlClient
Imports System.Configuration

''' <summary>
''' Working hours and days off of the therapists (Appointment_Therapist_Schedule), as the
''' appointment book reads them: one row per therapist and day, Start_Time/End_Time as time text,
''' Day_Off 1 for a day off (its times empty text, as the book's typed rows read them, not NULL).
''' ST_ID/ET_ID hold the index of the chosen time in the half-hour list.
''' </summary>
Public Class Frm_Appointments_Therapists_Schedule
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Loading As Boolean

    Private Sub Frm_Appointments_Therapists_Schedule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Loading = True
        sql = "Select ID,Therapist from Setup_Therapists where delete_flag='0' order by Therapist"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        CB_Therapist.DataSource = dt
        CB_Therapist.DisplayMember = "Therapist"
        CB_Therapist.ValueMember = "ID"
        CB_Therapist.SelectedIndex = -1
        CB_Start.Items.Clear()
        CB_End.Items.Clear()
        For i As Integer = 0 To 47
            CB_Start.Items.Add(Format(Today.AddMinutes(i * 30), "hh:mm tt"))
            CB_End.Items.Add(Format(Today.AddMinutes(i * 30), "hh:mm tt"))
        Next
        DTP_Date.Value = Today
        Loading = False
        Load_Schedule()
    End Sub

    Private Sub DTP_Date_ValueChanged(sender As Object, e As EventArgs) Handles DTP_Date.ValueChanged
        If Loading Then Exit Sub
        Load_Schedule()
    End Sub

    Private Sub CB_Therapist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Therapist.SelectedIndexChanged
        If Loading Then Exit Sub
        Load_Appointments()
    End Sub

    ''' <summary>
    ''' The day's schedule rows of all therapists.
    ''' </summary>
    Sub Load_Schedule()
        sql = "Select S.ID,T.Therapist,S.Start_Time as [From],S.End_Time as [To],S.Day_Off as [Day Off] " &
              "from Appointment_Therapist_Schedule S, Setup_Therapists T " &
              "where T.ID=S.Therapist_ID and S.Delete_Flag='0' and S.App_Date=@App_Date order by T.Therapist,S.ST_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@App_Date", DTP_Date.Value.Date)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        DG.Columns(0).Visible = False
        Load_Appointments()
    End Sub

    ''' <summary>
    ''' The selected therapist's appointments on the day, as the appointment book stores them
    ''' (App_Date start, Entry_Date end).
    ''' </summary>
    Sub Load_Appointments()
        If CB_Therapist.SelectedIndex < 0 Then
            DG_Appointments.DataSource = Nothing
            Exit Sub
        End If
        sql = "Select A.App_Date as [From],A.Entry_Date as [To],A.Name as Client,A.Room from Appointment A " &
              "where A.delete_flag='0' and A.Therapist_Id=@Therapist_ID and A.App_Date between @From and @To order by A.App_Date"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Therapist_ID", CB_Therapist.SelectedValue.ToString)
        cmd.Parameters.AddWithValue("@From", DTP_Date.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_Date.Value.Date.AddSeconds(86399))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        DG_Appointments.DataSource = dt
    End Sub

    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        If CB_Therapist.SelectedIndex < 0 Then
            MsgBox("Therapist Selection is mandatory")
            Exit Sub
        End If
        If Not CB_Day_Off.Checked And (CB_Start.SelectedIndex < 0 Or CB_End.SelectedIndex < 0) Then
            MsgBox("From and To times are mandatory")
            Exit Sub
        End If
        Dim Day As Date = DTP_Date.Value.Date
        Dim Start_Time, End_Time As Object
        Dim ST_ID, ET_ID, Start_Date_Time, End_Date_Time As Object
        If CB_Day_Off.Checked Then
            Start_Time = "" : End_Time = ""
            ST_ID = DBNull.Value : ET_ID = DBNull.Value
            Start_Date_Time = DBNull.Value : End_Date_Time = DBNull.Value
        Else
            Start_Time = CB_Start.Text : End_Time = CB_End.Text
            ST_ID = CB_Start.SelectedIndex : ET_ID = CB_End.SelectedIndex
            Start_Date_Time = Day.AddMinutes(CB_Start.SelectedIndex * 30)
            ' An end at or before the start runs into the next day.
            If CB_End.SelectedIndex > CB_Start.SelectedIndex Then
                End_Date_Time = Day.AddMinutes(CB_End.SelectedIndex * 30)
            Else
                End_Date_Time = Day.AddDays(1).AddMinutes(CB_End.SelectedIndex * 30)
            End If
        End If
        Dim transaction As SqlTransaction = Nothing
        Try
            con.Open()
            transaction = con.BeginTransaction
            sql = "Insert into Appointment_Therapist_Schedule (Therapist_ID,Start_Time,ST_ID,End_Time,ET_ID,App_Date,Day_Off,Delete_Flag,Start_Date_Time,End_Date_Time) " &
                  "values (@Therapist_ID,@Start_Time,@ST_ID,@End_Time,@ET_ID,@App_Date,@Day_Off,'0',@Start_Date_Time,@End_Date_Time)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist_ID", CB_Therapist.SelectedValue.ToString)
            cmd.Parameters.AddWithValue("@Start_Time", Start_Time)
            cmd.Parameters.AddWithValue("@ST_ID", ST_ID)
            cmd.Parameters.AddWithValue("@End_Time", End_Time)
            cmd.Parameters.AddWithValue("@ET_ID", ET_ID)
            cmd.Parameters.AddWithValue("@App_Date", Day)
            cmd.Parameters.AddWithValue("@Day_Off", If(CB_Day_Off.Checked, 1, 0))
            cmd.Parameters.AddWithValue("@Start_Date_Time", Start_Date_Time)
            cmd.Parameters.AddWithValue("@End_Date_Time", End_Date_Time)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()
            transaction.Commit()
        Catch ex As Exception
            If transaction IsNot Nothing Then transaction.Rollback()
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        CB_Day_Off.Checked = False
        Load_Schedule()
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        If DG.SelectedRows.Count = 0 Then
            MsgBox("Select a schedule row")
            Exit Sub
        End If
        If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete this Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Delete !") <> vbYes Then
            Exit Sub
        End If
        sql = "Update Appointment_Therapist_Schedule set Delete_Flag='1',Delete_Date=@Delete_Date,Delete_User=@Delete_User where ID=@ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
        cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
        cmd.Parameters.AddWithValue("@ID", DG.SelectedRows(0).Cells(0).Value.ToString)
        Try
            con.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        Load_Schedule()
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Close()
    End Sub
End Class

' A form that collects one new scheduled task and saves it as a single row in Scheduled_Tasks.
' Choosing a recurrence type shows or hides the period box and relabels it, then reruns the period
' handler so DTP_Next_Date stays the start date plus the period. The connection is built in Load
' and opened only while Save runs its insert, so Save depends on Load having run first.
Imports System.Data.SqlClient
Public Class Frm_Operations_Scheduled_Tasks_New
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub CB_Recurrent_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Recurrent_Type.KeyPress
        ' Typing is blocked, so the text only comes from list items, and the exact strings
        ' compared below must match those items.
        e.Handled = True
    End Sub

    Private Sub CB_Recurrent_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Recurrent_Type.SelectedIndexChanged
        If (CB_Recurrent_Type.Text = "One Time") Then
            L_Period.Visible = False
            T_Period.Visible = False
            T_Period.Clear()
            ' A one-time task's next date is simply its start date.
            DTP_Next_Date.Text = DTP_Start_Date.Text

        ElseIf (CB_Recurrent_Type.Text = "Days") Then
            L_Period.Visible = True
            T_Period.Visible = True
            L_Period.Text = "# Of Days"

        ElseIf (CB_Recurrent_Type.Text = "Weeks") Then
            L_Period.Visible = True
            T_Period.Visible = True
            L_Period.Text = "# Of Weeks"

        ElseIf (CB_Recurrent_Type.Text = "Months") Then
            L_Period.Visible = True
            T_Period.Visible = True
            L_Period.Text = "# Of Months"

        End If
        ' Called directly so that switching type recomputes the next date from the current period;
        ' after One Time clears the box, no case below matches.
        T_Period_TextChanged(T_Period, EventArgs.Empty)
    End Sub

    Private Sub T_Period_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Period.KeyPress
        ' Asc 8 is backspace and 45 is the minus sign; a minus is accepted only into an empty box,
        ' so "-3" can be typed but "3-" cannot.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then
                If (T_Period.Text = "") Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub T_Period_TextChanged(sender As Object, e As EventArgs) Handles T_Period.TextChanged
        Try
            ' A period of "0" leaves the next date as it was. Empty or lone "-" text makes the
            ' conversion throw, which is swallowed below with no change. Example: start 1 Jan,
            ' Weeks, 3 gives 22 Jan; a negative period moves before the start.
            If (T_Period.Text <> "0") Then
                Select Case CB_Recurrent_Type.Text
                    Case "Days"
                        ' The period string is converted implicitly to a number for AddDays.
                        DTP_Next_Date.Text = CDate(DTP_Start_Date.Text).AddDays(T_Period.Text)

                    Case "Weeks"
                        DTP_Next_Date.Text = CDate(DTP_Start_Date.Text).AddDays(CInt(T_Period.Text) * 7)

                    Case "Months"
                        ' AddMonths clamps to the month's last day, so 31 Jan plus 1 month gives
                        ' the end of February.
                        DTP_Next_Date.Text = CDate(DTP_Start_Date.Text).AddMonths(CInt(T_Period.Text))
                End Select
            End If

        Catch

        End Try
    End Sub
    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub CB_Schedule_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Schedule_Type.KeyPress
        ' Asc 39 is the single quote, which is refused here and in Details.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Details_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Details.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        If (CB_Schedule_Type.Text = "") Then
            Cls_Other_Functions.LocalizedMsgBox("Schedule Type is mandatory")
        ElseIf (CB_Recurrent_Type.Text = "") Then
            Cls_Other_Functions.LocalizedMsgBox("Recurrent Type is mandatory")
        ElseIf (CB_Recurrent_Type.Text <> "One Time") And (T_Period.Text = "") Then
            Cls_Other_Functions.LocalizedMsgBox("Period Is mandatory")
        ElseIf (T_Details.Text = "") Then
            Cls_Other_Functions.LocalizedMsgBox("Details are mandatory")
        Else
            If (CB_Recurrent_Type.Text = "One Time") Then
                ' One-time rows store period and Recurrent_Flag as '0'; recurring rows take the
                ' period from the box and flag '1'. Both start Active with Delete_Flag '0'.
                sql = " Insert into Scheduled_Tasks(Start_Date, Schedule_Type,Details, Next_Date, Recurrent_type,Recurrent_Period, Recurrent_Flag, Status, Delete_Flag ) Values (  @Start_Date,@Schedule_Type,@Details,@Next_Date,@Recurrent_Type,'0','0','Active','0')"
            Else
                sql = " Insert into Scheduled_Tasks(Start_Date, Schedule_Type,Details, Next_Date, Recurrent_type,Recurrent_Period, Recurrent_Flag, Status, Delete_Flag ) Values (  @Start_Date,@Schedule_Type,@Details,@Next_Date,@Recurrent_Type,@Recurrent_Period,'1','Active','0')"
            End If

            cmd = New SqlCommand(sql, con)
            ' The dates are sent as the pickers' display text, leaving SQL Server to convert it.
            cmd.Parameters.AddWithValue("@Start_Date", DTP_Start_Date.Text)
            cmd.Parameters.AddWithValue("@Schedule_Type", CB_Schedule_Type.Text)
            cmd.Parameters.AddWithValue("@Details", T_Details.Text)
            cmd.Parameters.AddWithValue("@Next_Date", DTP_Next_Date.Text)
            cmd.Parameters.AddWithValue("@Recurrent_Type", CB_Recurrent_Type.Text)
            ' Added in both cases even though the One Time statement never references it.
            cmd.Parameters.AddWithValue("@Recurrent_Period", T_Period.Text)
            ' Finally closes the connection even when the insert throws; the exception still
            ' propagates, skipping the success message and close.
            Try
                con.Open()
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try
            Cls_Other_Functions.LocalizedMsgBox("Task Successfully Saved")
            Me.Close()

        End If
    End Sub

    Private Sub Frm_Operations_Scheduled_Tasks_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        ' The connection string is the first entry in appSettings.
        con = New SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Item(0)
    End Sub

    Private Sub CB_Schedule_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Schedule_Type.SelectedIndexChanged

    End Sub

End Class

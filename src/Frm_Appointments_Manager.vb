' Drives a DevExpress scheduler for therapist appointments. On load it fills a typed dataset from
' its table adapters and sets up the day view from app settings, then reacts to scheduler and
' storage events. Availability comes from the Appointment_Therapist_Schedule rows, and one per-day
' check gates appointment creation, hatches unavailable time cells and validates drag-and-drop
' moves. Moves and deletes are written straight to the database through table adapter queries, and
' RefreshData is then queued with BeginInvoke so the scheduler reloads after the current event
' returns. The flyout details and the SMS reminder run their own SQL against the first connection
' string in app settings.
Imports System.Data.SqlClient
Imports DevExpress.XtraScheduler
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Public Class Frm_Appointments_Manager
    Public viewTypes() As String = New String() {"Day Calendar", "Full Week Calendar", "Week Calendar", "Month Calendar", "Timeline Calendar"}

    Public Property WorkTime() As TimeOfDayInterval

    Public Property VisibleTime() As TimeOfDayInterval
    Public Property ShowWorkTimeOnly() As Boolean = True

    Private boldAppointmentFont As Font

    ''' <summary>
    ''' Every dataset table is filled before the scheduler draws, because the display, availability
    ''' and drop handlers all query DataSet1 in memory rather than the database.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Dim defaultAppointmentDisplayOptions As New AppointmentDisplayOptions
        defaultAppointmentDisplayOptions.AutoAdjustForeColor = AdjustColorMode.Disabled
        SchedulerControl1.Start = Date.Now.Date
        ' TopRowTime gets the current time of day (now minus midnight), so the day view opens
        ' scrolled to the present hour.
        SchedulerControl1.DayView.TopRowTime = Date.Now - Date.Today

        Me.ClientTableAdapter1.Fill(Me.DataSet1.Clients)
        Me.Setup_DescriptionTableAdapter1.Fill(Me.DataSet1.Setup_Description)
        Me.Setup_RoomsTableAdapter1.Fill(Me.DataSet1.Setup_Rooms)
        Me.Appointment_Status_MapTableAdapter1.Fill(Me.DataSet1.Appointment_Status_Map)
        Me.Appointment_DetailsTableAdapter1.Fill(Me.DataSet1.Appointment_Details)
        Me.Setup_Therapists1TableAdapter1.FillBy(Me.DataSet1.Setup_Therapists1)
        Me.Appointment_Therapist_ScheduleTableAdapter1.Fill(Me.DataSet1.Appointment_Therapist_Schedule)
        Me.AppointmentTableAdapter1.Fill(Me.DataSet1.Appointment)

        ' The reminder button appears only when the setting is exactly the string True; any other
        ' value, or a differently cased one, hides it.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment Reminder SMS") = "True" Then
            B_Appt_Reminder_SMS.Visible = True
        Else
            B_Appt_Reminder_SMS.Visible = False
        End If

        ' The configured start and end are hour counts converted implicitly from the setting
        ' strings, so a value of 8 gives 08:00 and 20 gives 20:00; a non-numeric setting throws
        ' here.
        SchedulerControl1.Views.DayView.VisibleTime.Start = System.TimeSpan.FromHours(System.Configuration.ConfigurationManager.AppSettings.Get("Schedule Start Time"))
        SchedulerControl1.DayView.VisibleTime.End = TimeSpan.FromHours(System.Configuration.ConfigurationManager.AppSettings.Get("Schedule End Time"))

    End Sub

#Region "Edit"
    ''' <summary>
    ''' Replaces the built-in editor with the custom details form and passes it the dataset, the
    ''' scheduler and the appointment; setting e.Handled keeps the default form from also opening.
    ''' </summary>
    Private Sub SchedulerControl1_EditAppointmentFormShowing_1(sender As Object, e As AppointmentFormEventArgs) Handles SchedulerControl1.EditAppointmentFormShowing
        'Creates custom appointment form and passes to it reference to the DataSet containing custom field "Room"
        Dim scheduler As SchedulerControl = DirectCast(sender, SchedulerControl)
        Using form As New Frm_Appointments_Manager_Details(Me.DataSet1, scheduler, e.Appointment, e.OpenRecurrenceForm)
            e.DialogResult = form.ShowDialog()
            e.Handled = True
            ' Queued with BeginInvoke so the scheduler reloads after this event returns, not
            ' inside it.
            BeginInvoke(New MethodInvoker(Function() RefreshData()))
        End Using
    End Sub
#End Region

#Region "Display"
    Private Sub SchedulerControl1_AppointmentViewInfoCustomizing(sender As Object, e As AppointmentViewInfoCustomizingEventArgs) Handles SchedulerControl1.AppointmentViewInfoCustomizing


        Dim info As AppointmentViewInfo = e.ViewInfo
        ' One bold font is built from the first appointment's font and cached in the field, then
        ' reused for every later appointment instead of allocating a Font on each paint.
        If boldAppointmentFont Is Nothing Then
            boldAppointmentFont = New Font(info.Appearance.Font, FontStyle.Bold)
        End If
        info.Appearance.Font = boldAppointmentFont


        ' Both colours come from Appointment_Status_Map. The row matched on StatusId gives the
        ' background, and a row of the same table matched on TypeId gives the text colour.
        Dim r As DataSet1.Appointment_Status_MapRow = Me.DataSet1.Appointment_Status_Map.Where(Function(vv) vv.StatusID = info.Appointment.CustomFields("StatusId")).FirstOrDefault()
        Dim r1 As DataSet1.Appointment_Status_MapRow = Me.DataSet1.Appointment_Status_Map.Where(Function(vv) vv.StatusID = info.Appointment.CustomFields("TypeId")).FirstOrDefault()
        If r IsNot Nothing Then
            info.Appearance.Options.UseForeColor = True
            info.Appearance.Options.UseBackColor = True
            ' Colours are stored as HTML strings such as #FF8000; the foreground is set only when
            ' the status row was found as well.
            info.Appearance.BackColor = Drawing.ColorTranslator.FromHtml(r.BackColor)
            If r1 IsNot Nothing Then
                info.Appearance.ForeColor = Drawing.ColorTranslator.FromHtml(r1.ForeColor)
            End If
        End If

    End Sub
#End Region

#Region "AddAppointment"
    Private Sub SchedulerControl1_AllowAppointmentConflicts(sender As Object, e As AppointmentConflictEventArgs) Handles SchedulerControl1.AllowAppointmentConflicts
        Dim interval As TimeInterval = e.Interval
    End Sub

    ''' <summary>
    ''' A new appointment is allowed only when the selected interval passes the therapist
    ''' availability check for the selected resource.
    ''' </summary>
    Private Sub SchedulerControl1_AllowAppointmentCreate(sender As Object, e As AppointmentOperationEventArgs) Handles SchedulerControl1.AllowAppointmentCreate
        e.Allow = IsIntervalAllowed(SchedulerControl1.ActiveView.SelectedInterval, SchedulerControl1.SelectedResource)
    End Sub

    ''' <summary>
    ''' Splits an interval into calendar days and checks each one; one failing day rejects the whole
    ''' interval. For 22:00 Monday to 02:00 Tuesday, start begins at Monday 00:00 and Monday is
    ''' checked. Tuesday 00:00 is still before the end, so Tuesday is checked too, and the loop
    ''' stops at Wednesday.
    ''' </summary>
    Private Function IsIntervalAllowed(ByVal interval As TimeInterval, ByVal resource As Resource) As Boolean
        Dim start As Date = interval.Start.Date
        Do While start < interval.[End]
            If Not Me.IsIntervalAllowed(interval, start, resource) Then
                Return False
            End If
            start = start.AddDays(1)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Looks up the therapist's schedule rows for one day and returns True when there are none, so
    ''' a day with no schedule is open. Otherwise the interval must overlap at least one of that
    ''' day's working windows, with touching edges not counting.
    ''' </summary>
    Private Function IsIntervalAllowed(ByVal interval As TimeInterval, ByVal dayStart As Date, ByVal Resource As Resource) As Boolean

        Dim Is_allowed As Boolean = False
        Dim schedule As List(Of DataSet1.Appointment_Therapist_ScheduleRow)
        ' Resource.Id is compared with the row's Therapist_ID, so the scheduler resources carry
        ' therapist IDs.
        schedule = Me.DataSet1.Appointment_Therapist_Schedule.Where(Function(x) x.Therapist_ID = CType(Resource, Resource).Id And x.App_Date.Date = dayStart.Date).ToList
        If schedule.Count > 0 Then
            For Each row In schedule
                Dim start As String = row.Start_Time
                Dim endTime As String = row.End_Time
                ' A null Day_Off counts as a working day.
                Dim DayOff As Boolean = If(Not row.IsDay_OffNull() AndAlso row.Day_Off = 1, True, False)
                If DayOff Then
                    ' A day-off row returns at once. It gives False when the interval starts on
                    ' this day, and True when this is a later day the interval spills into, so the
                    ' next day's day off does not block an overnight booking.
                    If interval.Start.Date = dayStart.Date Then
                        Return False
                    Else
                        Return True
                    End If
                End If
                ' Only the hour and minute of the stored time strings are used; for a Start_Time
                ' of 09:30 the window starts at dayStart plus 9 h 30 min.
                Dim timeDifference As New System.TimeSpan(Convert.ToDateTime(start).Hour, Convert.ToDateTime(start).Minute, 0)
                Dim start_date As Date = dayStart.Add(timeDifference)
                timeDifference = New System.TimeSpan(Convert.ToDateTime(endTime).Hour, Convert.ToDateTime(endTime).Minute, 0)
                Dim end_date As Date = dayStart.Add(timeDifference)

                'FOR NEXT DAY TIMINGS 
                If end_date <= start_date Then
                    ' An end at or before the start is read as crossing midnight. 20:00 to 02:00
                    ' becomes 20:00 today to 02:00 tomorrow, and equal start and end times give a
                    ' full 24-hour window.
                    end_date = end_date.AddDays(1)
                End If

                Dim therapist_available_interval As New TimeInterval(start_date, end_date)
                ' Because the check excludes bounds, a slot that only touches the window, such as
                ' 17:00-17:30 against a window ending at 17:00, does not count as available.
                Is_allowed = interval.IntersectsWithExcludingBounds(therapist_available_interval)
                If Is_allowed Then
                    Return Is_allowed
                End If
            Next
        End If


        If schedule.Count = 0 Then
            Return True
        Else
            Return Is_allowed
        End If

    End Function
#End Region
    ''' <summary>
    ''' Paints unavailable time cells with a grey diagonal-cross hatch instead of the default look,
    ''' using the same per-day availability check as creation and dropping.
    ''' </summary>
    Private Sub SchedulerControl1_CustomDrawTimeCell(sender As Object, e As CustomDrawObjectEventArgs) Handles SchedulerControl1.CustomDrawTimeCell
        Dim scheduler As SchedulerControl = DirectCast(sender, SchedulerControl)
        Dim cell As Drawing.SchedulerViewCellBase = TryCast(TryCast(e.ObjectInfo, Drawing.SchedulerViewCellBase), Drawing.SchedulerViewCellBase)

        ' Other objects are left to the scheduler's own drawing, because e.Handled has not been
        ' set yet at this point.
        If TypeOf e.ObjectInfo IsNot Drawing.SchedulerViewCellBase Then
            Return
        End If

        Dim viewInfoResource As Resource = CType(TryCast(e.ObjectInfo, Drawing.SchedulerViewCellBase), Drawing.SelectableIntervalViewInfo).Resource
        Dim viewInfoInterval As TimeInterval = CType(TryCast(e.ObjectInfo, Drawing.SchedulerViewCellBase), Drawing.SelectableIntervalViewInfo).Interval
        ' When the cell's resource has RowHandle -1, the scheduler's selected resource is checked
        ' in its place.
        Dim resource_ As Resource = CType(If(viewInfoResource.RowHandle = -1, scheduler.SelectedResource, viewInfoResource), Resource)


        ' Every day of the visible range is walked, but only days that overlap the cell's interval
        ' are checked. span.Days truncates, so a range shorter than one full day checks nothing
        ' and the cell draws normally.
        Dim first As Date = scheduler.ActiveView.GetVisibleIntervals().Start
        Dim last As Date = scheduler.ActiveView.GetVisibleIntervals().[End]
        Dim span As TimeSpan = last.Subtract(first)
        Dim drawHatch As Boolean = False


        ' Handled is set before drawing so the scheduler skips its own paint; DrawDefault below
        ' restores it when no hatch was drawn.
        e.Handled = True

        ' The cell is hatched if the check fails for any day in the visible range that the
        ' cell's interval overlaps.
        For i As Integer = 0 To span.Days - 1
            Dim dayStart As Date = first
            dayStart = dayStart.AddDays(i)

            ' The overlap test means a 30-minute cell at Tuesday 10:00 is never checked against
            ' Monday or Wednesday.
            If dayStart < viewInfoInterval.End AndAlso dayStart.AddDays(1) > viewInfoInterval.Start AndAlso Not IsIntervalAllowed(CType(TryCast(e.ObjectInfo, Drawing.SchedulerViewCellBase).Interval, TimeInterval), dayStart, resource_) Then
                drawHatch = True
                Dim rect As New System.Drawing.Rectangle(CType(TryCast(e.ObjectInfo, Drawing.SchedulerViewCellBase).Bounds.X, Integer), CType(TryCast(e.ObjectInfo, Drawing.SchedulerViewCellBase).Bounds.Y, Integer), CType(TryCast(e.ObjectInfo, Drawing.SchedulerViewCellBase).Bounds.Width, Integer), _
                CType(TryCast(e.ObjectInfo, Drawing.SchedulerViewCellBase).Bounds.Height, Integer))
                Using HatchBrush As HatchBrush = New System.Drawing.Drawing2D.HatchBrush(System.Drawing.Drawing2D.HatchStyle.DiagonalCross, System.Drawing.Color.DarkGray, System.Drawing.Color.LightGray)
                    cell.Graphics.FillRectangle(HatchBrush, rect)
                End Using
            End If
        Next

        If Not drawHatch Then
            e.DrawDefault()
        End If
    End Sub

    Private Sub SchedulerControl1_AppointmentDrop(sender As Object, e As AppointmentDragEventArgs) Handles SchedulerControl1.AppointmentDrop
        '      sender is Scheduler  
        '      e.Allow shuld reflect if appointment can be swaped or not
        '       e.SourceAppoitment shuld update its therapist ID and entry date based on e.HitResource and e.HitInterval respectively, where source appointment is the e appointment moved

        Dim ROOM_ID As Integer = Convert.ToInt32(e.SourceAppointment.CustomFields("RoomID"))
        Dim APP_ID As Integer = Convert.ToInt32(e.SourceAppointment.CustomFields("AID"))
        Dim Therapist_ID As Integer = Convert.ToInt32(e.HitResource.Id)
        Dim HitInterval As DevExpress.XtraScheduler.TimeInterval = e.HitInterval
        ' Availability is checked only for the day the drop lands on, not for each day the moved
        ' interval covers.
        Dim Is_allowed As Boolean = IsIntervalAllowed(HitInterval, e.HitInterval.Start.Date, e.HitResource)
        Dim Status_Id As Integer = Convert.ToInt32(e.SourceAppointment.CustomFields("StatusId"))
        ' Status 4 always blocks the move; the integer is compared with the string through
        ' implicit conversion.
        If Status_Id = "4" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Appointment Already Checked Out. Move is not allowed.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
            e.Allow = False
        Else
            ' When the main form's Move_CheckIN_Appt flag is 1, appointments with status 3 are
            ' locked in place as well.
            If Frm_Main.Move_CheckIN_Appt = "1" Then
                If Status_Id = "3" Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("Appointment Already Checked In. Move is not allowed.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
                    e.Allow = False
                    Return
                End If

            End If
            ' The database is written only when the slot is available and the start time changed.
            ' A drop at the same start only sets e.Allow from availability, so a change of
            ' therapist alone is not saved here.
            If Is_allowed And e.HitInterval.Start <> e.SourceAppointment.Start Then

                Try 'Check If Room Has Space
                    Dim room = Me.DataSet1.Setup_Rooms.Where(Function(x) x.ID = ROOM_ID).FirstOrDefault
                    ' The room takes the move while its Reservations value is greater than the
                    ' number of appointments returned for that room, date and time range. With
                    ' Reservations 2 and one booking found, the move goes ahead.
                    Dim aPP_Count As Integer = Me.AppointmentTableAdapter1.GetAppByRoomID(ROOM_ID, APP_ID, e.HitInterval.Start.Date.ToString, e.HitInterval.Start.TimeOfDay.ToString, e.HitInterval.End.TimeOfDay.ToString).Count
                    If Convert.ToInt32(room.Reservations) > aPP_Count Then

                        'find the total time of appointment
                        Dim app_detail = Me.DataSet1.Appointment.Where(Function(x) x.A_ID = e.SourceAppointment.CustomFields("AID")).FirstOrDefault
                        Dim APP_Detail_Service = Me.DataSet1.Appointment_Details.Where(Function(x) x.A_ID = app_detail.A_ID).ToList
                        ' Seconds are dropped from the new start, and the end is recomputed from
                        ' the service durations rather than kept from the old length.
                        Dim app_Start_Date As Date = New DateTime(e.HitInterval.Start.Year, e.HitInterval.Start.Month, e.HitInterval.Start.Day, e.HitInterval.Start.Hour, e.HitInterval.Start.Minute, 0)
                        Dim app_End_Date As Date = SetToDate(app_Start_Date, APP_Detail_Service)
                        ' The appointment row and each of its detail rows are updated with the new
                        ' start, the room and the hit therapist; any exception in this block is
                        ' caught below and the move is refused.
                        AppointmentTableAdapter1.UpdateAppointmentByID(Convert.ToInt32(app_detail.ID), Convert.ToInt32(app_detail.A_ID), app_Start_Date, app_End_Date, app_detail.C_ID, app_detail.Name, ROOM_ID, room.Room, app_detail.Remarks, Therapist_ID, app_detail.StatusId, app_detail.TypeId, app_detail.PaymentTypeId)
                        For Each appDetailRow In APP_Detail_Service
                            Appointment_DetailsTableAdapter1.UpdateAppointmentDetailByID(app_Start_Date, Convert.ToInt32(appDetailRow.A_ID), appDetailRow.Service_ID, appDetailRow.C_ID, ROOM_ID, Therapist_ID)
                        Next

                        ' Deferred so the scheduler reloads from the changed tables after the drop
                        ' event completes.
                        BeginInvoke(New MethodInvoker(Function() e.Allow = RefreshData()))

                    Else
                        DevExpress.XtraEditors.XtraMessageBox.Show("No further reservation allowed. Please choose a different Room", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
                        e.Allow = False

                    End If


                Catch ex As Exception
                    DevExpress.XtraEditors.XtraMessageBox.Show("Error while moving Appointment.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
                    e.Allow = False
                End Try
            Else
                If Is_allowed = False Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("Therapist not available. Please choose a different time slot", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
                End If
                e.Allow = Is_allowed
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the durations of all of the appointment's services to the start time. A null Duration
    ''' adds nothing, and service IDs not found in Setup_Description are skipped. For services of 30
    ''' and 45 minutes starting at 10:00, the end is 11:15.
    ''' </summary>
    Private Function SetToDate(app_Date As DateTime, appDetails As List(Of DataSet1.Appointment_DetailsRow)) As Date

        Dim totalDuration As Integer = 0

        For Each appDetailRow In appDetails
            Dim servRow = Me.DataSet1.Setup_Description.Where(Function(x) x.ID = appDetailRow.Service_ID).FirstOrDefault
            If servRow IsNot Nothing Then
                totalDuration += Convert.ToInt32(If(servRow.IsDurationNull, 0, servRow.Duration))
            End If
        Next
        Dim END_DATE As DateTime = app_Date.AddMinutes(totalDuration)
        Return END_DATE
    End Function

#Region "Refresh Data"

    ''' <summary>
    ''' Reloads the scheduler only when its state allows a refresh, and always returns True so it
    ''' can serve as the body of a Function lambda passed to BeginInvoke.
    ''' </summary>
    Private Function RefreshData() As Boolean

        If SchedulerControl1.Services.SchedulerState.IsDataRefreshAllowed = True Then
            SchedulerControl1.RefreshData()
        End If
        Return True
    End Function

#End Region

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DTP.ValueChanged
        ' Moving the picker changes the scheduler's start date; the picker's text is also the date
        ' the SMS reminder sends for.
        SchedulerControl1.Start = DirectCast(sender, DateTimePicker).Value
    End Sub

#Region "PRINT"
    ''' <summary>
    ''' Both print helpers show a message and stop when the scheduler reports that printing is
    ''' unavailable.
    ''' </summary>
    Public Sub ShowSchedulerPreview(ByVal scheduler As DevExpress.XtraScheduler.SchedulerControl)
        If Not scheduler.IsPrintingAvailable Then
            MessageBox.Show("The 'DevExpress.XtraPrinting.vX.Y.dll' is not found", "Error")
            Return
        End If
        scheduler.ShowPrintPreview()
    End Sub
    Public Sub PrintScheduler(ByVal scheduler As DevExpress.XtraScheduler.SchedulerControl)
        If Not scheduler.IsPrintingAvailable Then
            MessageBox.Show("The 'DevExpress.XtraPrinting.vX.Y.dll' is not found", "Error")
            Return
        End If
        scheduler.Print()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ShowSchedulerPreview(SchedulerControl1)
    End Sub
#End Region

#Region "ResourceLoad"
    ''' <summary>
    ''' Runs once the resource list loads. When the image setting is True, each resource with an
    ''' ImageLocation custom field gets its header picture loaded from that file path and shown at
    ''' 50 by 50.
    ''' </summary>
    Private Sub SchedulerStorage1_ResourceCollectionLoaded(sender As Object, e As EventArgs) Handles SchedulerStorage1.ResourceCollectionLoaded

        If System.Configuration.ConfigurationManager.AppSettings.Get("Therapist Appointment Image") = "True" Then
            Dim storage As SchedulerStorage = DirectCast(sender, SchedulerStorage)
            If storage.Resources.Count > 0 Then
                SchedulerControl1.OptionsView.ResourceHeaders.ImageSize = New Size(50, 50)
                SchedulerControl1.OptionsView.ResourceHeaders.ImageSizeMode = CType(3, HeaderImageSizeMode)
                For Each resource As Resource In storage.Resources.Items
                    If Not String.IsNullOrEmpty(CStr(resource.CustomFields("ImageLocation"))) Then
                        ' Image.FromFile throws if the path is missing or the file is not an
                        ' image, and nothing here catches it.
                        resource.SetImage(Drawing.Image.FromFile(CStr(resource.CustomFields("ImageLocation"))))
                    End If
                Next resource
            End If
        End If
    End Sub
#End Region

#Region "Delete"

    ''' <summary>
    ''' Performs the database delete itself, not only the permission test, and returns whether it
    ''' deleted. Access levels 1, 2, 4 and 5 delete whatever the status; other levels delete only
    ''' appointments whose StatusId is 1 or 2.
    ''' </summary>
    Private Function IsDeleteAllowed(access As Integer, apt As Appointment) As Boolean
        Dim status As String = apt.CustomFields("StatusId")

        Select Case access
            Case 1, 2, 4, 5 ' Case 5 is super admin
                AppointmentTableAdapter1.DeleteAppointmentByID(Convert.ToInt32(apt.CustomFields("AID")))
                Return True
        End Select

        If apt.CustomFields("StatusId") = "1" Or apt.CustomFields("StatusId") = "2" Then 'Any User can delete of Pending and Confirmed
            AppointmentTableAdapter1.DeleteAppointmentByID(Convert.ToInt32(apt.CustomFields("AID")))
            Return True
        End If

        Return False
    End Function
#End Region

#Region "Deleting"
    Private Sub SchedulerStorage1_AppointmentDeleting(sender As Object, e As PersistentObjectCancelEventArgs) Handles SchedulerStorage1.AppointmentDeleting

        ' The access right is read from the login form's text box and converted to Integer
        ' implicitly.
        Dim IS_DELETE_ALLOWED As Boolean = IsDeleteAllowed(Frm_Login.T_Access_Right.Text, DirectCast(e.Object, Appointment))

        If Not IS_DELETE_ALLOWED Then
            DevExpress.XtraEditors.XtraMessageBox.Show("You do not have access to delete the Appointment(s)", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
        End If
        BeginInvoke(New MethodInvoker(Function() RefreshData()))
        ' Cancelling a refused delete keeps the appointment in scheduler storage. An allowed
        ' delete has already removed the row from the database, and the queued refresh reloads the
        ' view.
        e.Cancel = If(IS_DELETE_ALLOWED, False, True)

    End Sub
#End Region

#Region "Flyout"
    ''' <summary>
    ''' Builds the hover card for an appointment from a direct SQL lookup of its active services
    ''' plus the in-memory appointment and client rows.
    ''' </summary>
    Private Sub SchedulerControl1_AppointmentFlyoutShowing(sender As Object, e As AppointmentFlyoutShowingEventArgs) Handles SchedulerControl1.AppointmentFlyoutShowing
        Dim APP_ID As Integer = Convert.ToInt32(e.FlyoutData.Appointment.CustomFields("AID"))

        'GET SERVICES
        Dim conn As New SqlConnection
        conn.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Dim strsql As String = "Select description From setup_Description where id In
                (select service_id from appointment_details where A_ID=@A_ID and delete_Flag='0' )"
        Dim cmd As New SqlCommand(strsql, conn)
        cmd.Parameters.AddWithValue("@A_ID", APP_ID.ToString)
        Dim Descdata As New SqlDataAdapter(cmd)
        Dim dt As DataTable = New DataTable
        Dim services As String = ""
        conn.Open()
        ' ExecuteNonQuery runs the select once and Fill runs it again, so the query executes
        ' twice.
        Descdata.SelectCommand.ExecuteNonQuery()
        Descdata.Fill(dt)
        conn.Close()

        ' Appends one description per line. The loop body runs before its end test, so with no
        ' rows Rows(0) throws and the empty catch leaves services as an empty string. With two
        ' rows, k takes 0 and 1 and the loop stops at 2.
        Try
            Dim k As Integer = 0
            Do
                services += dt.Rows(k).ItemArray(0).ToString() + vbNewLine
                k += 1
            Loop Until k = dt.Rows.Count
        Catch
        End Try

        Dim Client_ID As Integer = Convert.ToInt32(e.FlyoutData.Appointment.CustomFields("CID"))
        ' For appointments without a positive AID, e.Control is left unset.
        If APP_ID > 0 Then
            Dim app = Me.DataSet1.Appointment.Where(Function(x) x.A_ID = APP_ID).FirstOrDefault
            Dim clientRow = Me.DataSet1.Clients.Where(Function(c) c.ID = Client_ID).FirstOrDefault

            ' Each null date or text column becomes an empty string so the flyout never receives
            ' DBNull; the client fields are empty when the client row is missing.
            Dim flyoutData As New ApptFlyout With {
                .ClientName = If(clientRow Is Nothing, String.Empty, clientRow.Name + "   Mobile: " + clientRow.Mobile),
                .StartDate = If(app.IsApp_DateNull, String.Empty, Convert.ToString(app.App_Date)),
                .EndDate = If(app.IsEntry_DateNull, String.Empty, Convert.ToString(app.Entry_Date)),
                .CheckInDate = If(app.IsCheckIn_DateNull, String.Empty, Convert.ToString(app.CheckIn_Date)),
                .CheckOutDate = If(app.IsCheckOut_DateNull, String.Empty, Convert.ToString(app.CheckOut_Date)),
                .Room = If(app.IsRoomNull, String.Empty, app.Room),
                .ClientRemarks = If(clientRow Is Nothing OrElse clientRow.IsRemarksNull, String.Empty, clientRow.Remarks),
                .ApptRemarks = If(app.IsRemarksNull, String.Empty, app.Remarks),
                .Services = services
            }

            e.Control = New Frm_Appointment_Flyout(flyoutData)

        End If


    End Sub
#End Region

#Region "Other Buttons"
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Frm_Appointment_Load.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles B_Appt_Reminder_SMS.Click
        Send_Appointment_SMS_Reminder()
    End Sub

#End Region

    ''' <summary>
    ''' Sends one reminder SMS per appointment on the picker's date in three steps. It reads the
    ''' sender ID, derives a new bulk ID, then selects client mobiles and appointment times and
    ''' sends to each.
    ''' </summary>
    Public Sub Send_Appointment_SMS_Reminder()

        Dim conn As New SqlConnection
        conn.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Dim strsql As String = " select Sender_Id FROM Setup_Sender_Id "

        Dim cmd As New SqlCommand(strsql, conn)
        Dim Descdata As New SqlDataAdapter(cmd)
        Dim dt As DataTable = New DataTable
        conn.Open()
        Descdata.SelectCommand.ExecuteNonQuery()
        Descdata.Fill(dt)
        conn.Close()

        ' The first Setup_Sender_Id row supplies the sender; an empty table throws here.
        Dim Sender_ID As String = dt.Rows(0).ItemArray(0)

        'get new bulk id
        strsql = " select max(Bulk_ID) from Bulk_SMS_Details "
        cmd = New SqlCommand(strsql, conn)
        Descdata = New SqlDataAdapter(cmd)
        dt = New DataTable
        conn.Open()
        Descdata.SelectCommand.ExecuteNonQuery()
        Descdata.Fill(dt)
        conn.Close()

        ' The new bulk ID is the current maximum plus one, so 41 becomes 42. MAX over an empty
        ' table gives a null that reads as an empty string, which gives 1.
        Dim New_BULK_ID As String
        If dt.Rows.Count = 0 Then
            New_BULK_ID = "1"
        Else
            New_BULK_ID = dt.Rows(0).ItemArray(0).ToString()
            If New_BULK_ID = "" Then
                New_BULK_ID = "1"
            Else
                New_BULK_ID = CInt(New_BULK_ID) + 1
            End If
        End If

        strsql = " select C.Mobile,C.Name,A.App_Date from 
            Clients C, Appointment A
            where A.delete_Flag='0' and C.ID=A.C_ID and Statusid <>5
              and A.App_Date between @From_Date and @To_Date"

        cmd = New SqlCommand(strsql, conn)
        ' The range is built by appending midnight and 11:59:59 PM to the picker's displayed text,
        ' so it depends on the text format the picker shows.
        cmd.Parameters.AddWithValue("@From_Date", Me.DTP.Text + " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", Me.DTP.Text + " 11:59:59 PM")
        Descdata = New SqlDataAdapter(cmd)
        dt = New DataTable
        conn.Open()
        Descdata.SelectCommand.ExecuteNonQuery()
        Descdata.Fill(dt)
        conn.Close()

        ' The results pass through the DG_TEMP grid and are read back by column index: 0 is the
        ' mobile, 1 the name and 2 the appointment date.
        DG_TEMP.DataSource = dt

        Dim resp, cellnumber, body As String
        Dim i As Short = 0
        ' The loop stops at Rows.Count - 1, so the grid's last row is not read.
        Do While i < DG_TEMP.Rows.Count - 1
            cellnumber = DG_TEMP.Item(0, i).Value.ToString.Trim
            ' Eight-digit numbers get 961 in front, and one starting with 03 first loses its
            ' leading 0. So 03123456 becomes 9613123456 and 71123456 becomes 96171123456. Longer
            ' numbers are sent unchanged, and shorter ones jump to up2 and are skipped.
            If (cellnumber.StartsWith("03") And cellnumber.Length = 8) Then
                cellnumber = "961" + cellnumber.Substring(1, 7)
            Else
                If (cellnumber.Length = 8) Then
                    cellnumber = "961" + cellnumber
                Else
                    If cellnumber.Length > 8 Then
                        GoTo up1
                    Else
                        GoTo up2
                    End If
                End If
            End If
up1:
            ' The body joins the client name, two configured lines and the appointment date, with
            ' the text 0:00.000 removed from the date.
            body = "Dear " + DG_TEMP.Item(1, i).Value.ToString.Trim + vbCrLf +
                   System.Configuration.ConfigurationManager.AppSettings.Get("Appt SMS Reminder Body Line1") + vbCrLf & "Date: " +
                   DG_TEMP.Item(2, i).Value.ToString.Trim.Replace("0:00.000", "") + vbCrLf +
                   System.Configuration.ConfigurationManager.AppSettings.Get("Appt SMS Reminder Body Line2")

            ' All messages in one run share the same bulk ID and sender ID; the response is stored
            ' but not checked.
            resp = Cls_Send_SMS_Broadnet.FnSendSMSType3(New_BULK_ID, cellnumber, body, Sender_ID)

up2:
            i += 1
        Loop

        Cls_Other_Functions.LocalizedMsgBox("SMS Sending in progress...Please wait until page is closed")

    End Sub

    Private Sub SchedulerControl1_Click(sender As Object, e As EventArgs) Handles SchedulerControl1.Click

    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork

    End Sub

    ''' <summary>
    ''' Writes the current user's short date format as dd MMM yyyy and long date format as dd,MMMM
    ''' yyyy in the registry; any failure is ignored.
    ''' </summary>
    Private Sub B_Refresh_Click(sender As Object, e As EventArgs) Handles B_Refresh.Click
        Try
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd MMM yyyy")
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "slongdate", "dd,MMMM yyyy")
        Catch
        End Try


    End Sub
End Class

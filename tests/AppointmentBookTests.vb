' The appointment book (D1, D2): Frm_Appointments_Manager opened from the home screen's APPOINTMENTS
' button shows the day by therapist; an appointment is created by double-clicking a free cell
' (Frm_Appointments_Manager_Details with Frm_LookUp_Appointment for the client and Frm_Service_Loader for
' the services), moved by dragging, edited, deleted, and the day's schedule is previewed for printing.
' The scheduler is driven as a user does: mouse and key events in its client coordinates.
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Drawing

Public Class AppointmentBookTests

#Region "Master data and database"

    Private Shared Function NewId(table As String, column As String, value As String) As Decimal
        Return CDec(Db.Scalar("select max(ID) from " & table & " where " & column & "=@p0", value))
    End Function

    ''' <summary>Rooms, therapists, a client and services of one test (their setup screens belong to other parts).</summary>
    Private Class Book
        Public Tag As String
        Public Day As Date
        Public TherapistA, TherapistB As Decimal
        Public TherapistAName, TherapistBName As String
        Public Room, RoomB As Decimal
        Public RoomName, RoomBName As String
        Public Client As Decimal
        Public ClientName, Mobile As String
        Public Massage, Facial As Decimal
        Public MassageName, FacialName As String
    End Class

    Private Shared DayCounter As Integer

    Private Shared Function NewBook() As Book
        Dim b As New Book With {.Tag = Unique("AB")}
        DayCounter += 1
        b.Day = Date.Today.AddDays(200 + (CInt(Date.Now.TimeOfDay.TotalSeconds) Mod 5000) + DayCounter)
        b.TherapistAName = b.Tag & "TA" : b.TherapistBName = b.Tag & "TB"
        Exec("insert into Setup_Therapists (Therapist,delete_flag,Show_Flag,Order_Flag) values (@p0,'0',1,1)", b.TherapistAName)
        Exec("insert into Setup_Therapists (Therapist,delete_flag,Show_Flag,Order_Flag) values (@p0,'0',1,2)", b.TherapistBName)
        b.TherapistA = NewId("Setup_Therapists", "Therapist", b.TherapistAName)
        b.TherapistB = NewId("Setup_Therapists", "Therapist", b.TherapistBName)
        b.RoomName = b.Tag & "R"
        Exec("insert into Setup_Rooms (Room,Reservations,delete_flag) values (@p0,2,'0')", b.RoomName)
        b.Room = NewId("Setup_Rooms", "Room", b.RoomName)
        b.RoomBName = b.Tag & "RB"
        Exec("insert into Setup_Rooms (Room,Reservations,delete_flag) values (@p0,1,'0')", b.RoomBName)
        b.RoomB = NewId("Setup_Rooms", "Room", b.RoomBName)
        b.ClientName = b.Tag & "C"
        b.Mobile = "7" & b.Tag.Substring(b.Tag.Length - 7)
        Exec("insert into Clients (Name,Mobile,Remarks,Code,Fidelity_Discount,Delete_Flag) values (@p0,@p1,'regular','',0,'0')", b.ClientName, b.Mobile)
        b.Client = NewId("Clients", "Name", b.ClientName)
        b.MassageName = b.Tag & "Massage" : b.FacialName = b.Tag & "Facial"
        Exec("insert into Setup_Description (Description,Duration,Price,delete_flag) values (@p0,'60',50,'0')", b.MassageName)
        Exec("insert into Setup_Description (Description,Duration,Price,delete_flag) values (@p0,'30',20,'0')", b.FacialName)
        b.Massage = NewId("Setup_Description", "Description", b.MassageName)
        b.Facial = NewId("Setup_Description", "Description", b.FacialName)
        Return b
    End Function

    Private Shared Function Appointments(b As Book) As DataTable
        Return Db.Query("select A_ID,App_Date,Entry_Date,Therapist_Id,Room_ID,Room,C_ID,Name,Remarks,StatusId,delete_flag from Appointment where C_ID=@p0 order by A_ID", b.Client)
    End Function

    Private Shared Function Services(aid As Object) As List(Of Decimal)
        Return Db.Query("select Service_Id from Appointment_Details where A_ID=@p0 and isnull(delete_flag,'0')='0' order by ID", aid).
            Rows.Cast(Of DataRow).Select(Function(r) CDec(r(0))).ToList()
    End Function

#End Region

#Region "Driving the forms"

    ''' <summary>Acts on dialogs as they come up (each once), while a test waits in their modal loops.</summary>
    Private Class Dialogs
        Implements IDisposable
        Private ReadOnly steps As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
        Private ReadOnly seen As New HashSet(Of Form)
        Private ReadOnly timer As New Timer With {.Interval = 150}
        Public ReadOnly Errors As New List(Of String)
        Public ReadOnly Done As New List(Of String)

        Public Sub New()
            AddHandler timer.Tick, AddressOf Tick
            timer.Start()
        End Sub

        Public Sub [On](Of T As Form)(act As Action(Of T), Optional ready As Func(Of T, Boolean) = Nothing)
            steps.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(
                Function(f) TypeOf f Is T AndAlso (ready Is Nothing OrElse ready(CType(f, T))), Sub(f) act(CType(f, T))))
        End Sub

        Public Sub OnTitle(prefix As String, act As Action(Of Form))
            steps.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) f.Text.StartsWith(prefix), act))
        End Sub

        Public Running As Integer
        Public ReadOnly Property Pending As Integer
            Get
                Return steps.Count + Running
            End Get
        End Property

        Private Sub Tick(sender As Object, e As EventArgs)
            For Each f In Application.OpenForms.Cast(Of Form).ToList()
                If Not f.Visible OrElse seen.Contains(f) Then Continue For
                Dim i = steps.FindIndex(Function(s) s.Key(f))
                If i < 0 Then Continue For
                Dim st = steps(i)
                steps.RemoveAt(i)
                seen.Add(f)
                Running += 1
                ' Run outside the Tick: Mono does not fire a timer again while its Tick runs, and the step may
                ' open a dialog of its own.
                f.BeginInvoke(New MethodInvoker(Sub() RunStep(f, st)))
            Next
        End Sub

        Private Sub RunStep(f As Form, st As KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
            Dim act = st.Value
            ' A form that opens a dialog while it loads (the details form's client look-up) is acted on
            ' only once its loading is over: until then the step goes back for a later tick.
            If New Diagnostics.StackTrace().GetFrames().Any(Function(fr) fr.GetMethod() IsNot Nothing AndAlso fr.GetMethod().Name = "OnLoad" AndAlso fr.GetMethod().DeclaringType Is f.GetType()) Then
                seen.Remove(f)
                steps.Insert(0, st)
                Running -= 1
                Return
            End If
            Try
                act(f)
                Done.Add(f.GetType().Name)
            Catch ex As Exception
                Errors.Add(f.GetType().Name & ": " & ex.ToString())
            Finally
                Running -= 1
            End Try
            ' A dialog the step left open would hold the test: close it.
            If f.Visible AndAlso f.Modal Then
                Errors.Add(f.GetType().Name & " was left open")
                f.DialogResult = DialogResult.Cancel
            End If
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            timer.Stop()
            timer.Dispose()
        End Sub
    End Class

    Private Shared Sub Invoke(target As Object, method As String, arg As Object)
        Dim t = target.GetType()
        Dim m As MethodInfo = Nothing
        Do While m Is Nothing AndAlso t IsNot Nothing
            m = t.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly, Nothing, {arg.GetType()}, Nothing)
            t = t.BaseType
        Loop
        m.Invoke(target, {arg})
    End Sub

    Private Shared Function Mouse(p As Point, Optional clicks As Integer = 1) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, clicks, p.X, p.Y, 0)
    End Function

    ''' <summary>The scheduler's current on-screen layout (columns, cells, appointment rectangles).</summary>
    Private Shared Function Layout(sc As Control) As Object
        Return sc.GetType().GetMethod("CurrentLayout", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(sc, Nothing)
    End Function

    Private Shared Function ColumnOf(sc As Control, therapist As Decimal) As Integer
        Dim cols = CType(Layout(sc).GetType().GetField("Columns").GetValue(Layout(sc)), IList)
        For i = 0 To cols.Count - 1
            Dim id = cols(i).GetType().GetProperty("Id").GetValue(cols(i))
            If id IsNot Nothing AndAlso Convert.ToDecimal(id) = therapist Then Return i
        Next
        Throw New Xunit.Sdk.XunitException("therapist " & therapist & " has no column")
    End Function

    ''' <summary>Centre of the time cell of a therapist's column at a time of the day shown.</summary>
    Private Shared Function Cell(mgr As POS.Frm_Appointments_Manager, therapist As Decimal, time As TimeSpan) As Point
        Dim sc = mgr.SchedulerControl1
        Dim L = Layout(sc)
        Dim row = CInt((time - sc.Views.DayView.VisibleTime.Start).TotalMinutes \ 30)
        Dim r = CType(L.GetType().GetMethod("CellRect").Invoke(L, {ColumnOf(sc, therapist), row}), Rectangle)
        Assert.True(CType(L.GetType().GetProperty("GridRect").GetValue(L), Rectangle).Contains(r), "the cell at " & time.ToString() & " is scrolled out of view")
        Return New Point(r.X + r.Width \ 2, r.Y + r.Height \ 2)
    End Function

    ''' <summary>The rectangle an appointment (by A_ID) is drawn in, or Nothing when it is not on screen.</summary>
    Private Shared Function Drawn(mgr As POS.Frm_Appointments_Manager, aid As Object) As Rectangle?
        Dim L = Layout(mgr.SchedulerControl1)
        For Each kv In CType(L.GetType().GetField("Appointments").GetValue(L), IEnumerable)
            Dim apt = kv.GetType().GetProperty("Key").GetValue(kv)
            Dim fields = apt.GetType().GetProperty("CustomFields").GetValue(apt)
            Dim v = fields.GetType().GetProperty("Item").GetValue(fields, {"AID"})
            If v IsNot Nothing AndAlso Convert.ToDecimal(v) = Convert.ToDecimal(aid) Then Return CType(kv.GetType().GetProperty("Value").GetValue(kv), Rectangle)
        Next
        Return Nothing
    End Function

    Private Shared Function OpenBookOn(day As Date) As POS.Frm_Appointments_Manager
        CloseBook()                                   ' so APPOINTMENTS loads the book (and this test's therapists) anew
        Ui.OpenMain("2")
        ' The home screen's buttons work once the business day is started.
        If Not Forms.Frm_Main.P2.Enabled Then Ui.Click(Forms.Frm_Main.MI_Start_Day)
        Dim msgs = Ui.Click(Forms.Frm_Main.B_New_Appointment)
        Dim mgr = Forms.Frm_Appointments_Manager
        Assert.True(mgr.Visible, "APPOINTMENTS did not open the appointment book: " & String.Join(" | ", msgs))
        mgr.DTP.Value = day
        Ui.Pump(300)
        Return mgr
    End Function

    Private Shared Sub CloseBook()
        For Each f In Application.OpenForms.OfType(Of POS.Frm_Appointments_Manager)().ToList()
            Ui.Run(Sub() f.Close())
        Next
    End Sub

    ''' <summary>Runs a scheduler gesture while the dialogs it opens are handled, and waits for them.</summary>
    Private Shared Function Gesture(d As Dialogs, action As Action) As List(Of String)
        Dim msgs = Ui.Run(Sub()
                              action()
                              Dim until = DateTime.Now.AddSeconds(20)
                              Do While d.Pending > 0 AndAlso DateTime.Now < until
                                  Ui.Pump(100)
                              Loop
                          End Sub)
        Assert.True(d.Errors.Count = 0, String.Join(vbLf, d.Errors))
        Assert.True(d.Pending = 0, "dialogs not seen; done: " & String.Join(",", d.Done) & "; messages: " & String.Join(" | ", msgs))
        Return msgs
    End Function

    Private Shared Sub DoubleClick(sc As Control, p As Point)
        Invoke(sc, "OnMouseDown", Mouse(p))
        Invoke(sc, "OnMouseUp", Mouse(p))
        Invoke(sc, "OnMouseDoubleClick", Mouse(p, 2))
    End Sub

    ''' <summary>The details form of a new appointment has its client from the look-up.</summary>
    Private Shared Function Loaded(f As POS.Frm_Appointments_Manager_Details) As Boolean
        Return f.T_Name.Text <> ""
    End Function

    ''' <summary>Picks the service from Frm_Service_Loader: its header tile (RT_HEADER), then the service tile.</summary>
    Private Shared Sub PickFromLoader(loader As POS.Frm_Service_Loader, b As Book, serviceName As String)
        ' The header tile of this test and the service row it opens (da_fast_sales of the tile's category).
        Dim hdr = loader.DG_FAST_HEADER
        Dim hit As DataGridViewCell = Nothing
        For Each r As DataGridViewRow In hdr.Rows
            For Each c As DataGridViewCell In r.Cells
                If Not r.IsNewRow AndAlso If(c.Value, "").ToString() = b.Tag Then hit = c
            Next
        Next
        Assert.NotNull(hit)
        Dim category = (hit.ColumnIndex + 1) + 7 * hit.RowIndex
        Exec("insert into da_fast_sales (c1,c2,c3,c4,c5,c6,row,type) values (@p0,@p1,@p0,@p1,@p0,@p1,1,@p2)", b.Massage, b.Facial, CStr(category))
        hdr.CurrentCell = hit
        Invoke(hdr, "OnCellClick", New DataGridViewCellEventArgs(hit.ColumnIndex, hit.RowIndex))
        Dim dg = loader.DG1
        For Each r As DataGridViewRow In dg.Rows
            For Each c As DataGridViewCell In r.Cells
                If c.ColumnIndex < 6 AndAlso Not r.IsNewRow AndAlso If(c.Value, "").ToString().Trim() = serviceName Then
                    dg.CurrentCell = c
                    Invoke(dg, "OnCellClick", New DataGridViewCellEventArgs(c.ColumnIndex, c.RowIndex))
                    loader.Button4.PerformClick()
                    Return
                End If
            Next
        Next
        Throw New Xunit.Sdk.XunitException("service tile " & serviceName & " not shown")
    End Sub

    ''' <summary>
    ''' Double-clicks the free cell of therapist A at 13:00, picks the client in the look-up by mobile, the
    ''' room, the massage from the service loader and the facial from the services list, and saves.
    ''' </summary>
    Private Shared Function CreateByDoubleClick(mgr As POS.Frm_Appointments_Manager, b As Book, Optional room As Decimal = 0) As List(Of String)
        If room = 0 Then room = b.Room
        Exec("insert into RT_HEADER (COL1,COL2,COL3,COL4,COL5,COL6,COL7,row) values (@p0,'','','','','','',99)", b.Tag)
        Using d As New Dialogs()
            d.On(Of POS.Frm_LookUp_Appointment)(Sub(f)
                                                    f.T_Mobile.Text = b.Mobile
                                                    Ui.Screenshot("/tmp/appt_lookup.png")
                                                    f.B_Search.PerformClick()
                                                End Sub)
            d.On(Of POS.Frm_Appointments_Manager_Details)(
                Sub(f)
                    Assert.Equal(b.ClientName, f.T_Name.Text)
                    Assert.Equal(b.TherapistAName, f.TherapistBox.Text)
                    f.CB_Room.SelectedValue = room
                    ' services: the loader (double-click on the Services label), then the list and Add Service
                    d.On(Of POS.Frm_Service_Loader)(Sub(l) PickFromLoader(l, b, b.MassageName))
                    Invoke(f.L_Services, "OnDoubleClick", EventArgs.Empty)
                    f.CB_Services.SelectedValue = b.FacialName
                    f.B_AddService.PerformClick()
                    f.T_App_Remarks.Text = "first visit"
                    f.B_Save.PerformClick()
                End Sub, AddressOf Loaded)
            Return Gesture(d, Sub() DoubleClick(mgr.SchedulerControl1, Cell(mgr, b.TherapistA, New TimeSpan(13, 0, 0))))
        End Using
    End Function

#End Region

    <Fact>
    Public Sub CreateAppointmentByDoubleClickOnAFreeCell()
        Dim b = NewBook()
        Try
            Dim mgr = OpenBookOn(b.Day)
            CreateByDoubleClick(mgr, b)
            Ui.Pump(500)

            Dim rows = Appointments(b)
            Assert.Equal(1, rows.Rows.Count)
            Dim a = rows.Rows(0)
            Assert.Equal(b.Day.AddHours(13), CDate(a("App_Date")))
            Assert.Equal(b.Day.AddHours(14.5), CDate(a("Entry_Date")))     ' 60 + 30 minutes of services
            Assert.Equal(b.TherapistA, CDec(a("Therapist_Id")))
            Assert.Equal(b.Room, CDec(a("Room_ID")))
            Assert.Equal(b.RoomName, a("Room").ToString.Trim)
            Assert.Equal(b.ClientName, a("Name").ToString.Trim)
            Assert.Equal("first visit", a("Remarks").ToString.Trim)
            Assert.Equal(1, CInt(a("StatusId")))                             ' Reserved
            Assert.Equal({b.Massage, b.Facial}, Services(a("A_ID")).ToArray())

            ' on screen: in therapist A's column, from 13:00 down to 14:30
            Dim r = Drawn(mgr, a("A_ID"))
            Assert.True(r.HasValue, "the new appointment is not drawn")
            Dim top = Cell(mgr, b.TherapistA, New TimeSpan(13, 0, 0)), bottom = Cell(mgr, b.TherapistA, New TimeSpan(14, 0, 0))
            Assert.True(r.Value.Contains(top) AndAlso r.Value.Contains(bottom), "drawn at " & r.Value.ToString())
            Ui.Screenshot("/tmp/appt_created.png")
        Finally
            CloseBook()
        End Try
    End Sub

    ''' <summary>Books one appointment through the book (13:00, therapist A, massage + facial) and returns its A_ID.</summary>
    Private Shared Function Booked(mgr As POS.Frm_Appointments_Manager, b As Book, Optional room As Decimal = 0) As Object
        CreateByDoubleClick(mgr, b, room)
        Ui.Pump(300)
        Dim rows = Appointments(b)
        Assert.Equal(1, rows.Rows.Count)
        Return rows.Rows(0)("A_ID")
    End Function

    Private Shared Sub Drag(sc As Control, from As Point, [to] As Point)
        Invoke(sc, "OnMouseDown", Mouse(from))
        For i = 1 To 5
            Dim p As New Point(from.X + ([to].X - from.X) * i \ 5, from.Y + ([to].Y - from.Y) * i \ 5)
            Invoke(sc, "OnMouseMove", Mouse(p))
        Next
        Invoke(sc, "OnMouseUp", Mouse([to]))
    End Sub

    <Fact>
    Public Sub MoveAppointmentByDragToAnotherTherapistAndTime()
        Dim b = NewBook()
        Try
            Dim mgr = OpenBookOn(b.Day)
            Dim aid = Booked(mgr, b)
            Dim shown = Ui.Run(Sub() Drag(mgr.SchedulerControl1, Cell(mgr, b.TherapistA, New TimeSpan(13, 0, 0)), Cell(mgr, b.TherapistB, New TimeSpan(15, 0, 0))))
            Assert.Empty(shown)

            Dim a = Appointments(b).Rows(0)
            Assert.Equal(b.Day.AddHours(15), CDate(a("App_Date")))
            Assert.Equal(b.Day.AddHours(16.5), CDate(a("Entry_Date")))
            Assert.Equal(b.TherapistB, CDec(a("Therapist_Id")))
            Assert.Equal(b.Room, CDec(a("Room_ID")))
            Dim details = Db.Query("select Therapist_ID,App_Date from Appointment_Details where A_ID=@p0", aid)
            Assert.Equal(2, details.Rows.Count)
            For Each r As DataRow In details.Rows
                Assert.Equal(b.TherapistB, CDec(r("Therapist_ID")))
                Assert.Equal(b.Day.AddHours(15), CDate(r("App_Date")))
            Next

            Ui.Pump(300)
            Dim drawnAt = Drawn(mgr, aid)
            Assert.True(drawnAt.HasValue)
            Assert.True(drawnAt.Value.Contains(Cell(mgr, b.TherapistB, New TimeSpan(15, 0, 0))), "drawn at " & drawnAt.Value.ToString())
            Assert.False(drawnAt.Value.Contains(Cell(mgr, b.TherapistA, New TimeSpan(13, 0, 0))))
            Ui.Screenshot("/tmp/appt_moved.png")
        Finally
            CloseBook()
        End Try
    End Sub

    ' With moving checked-in appointments turned off (Move_CheckIN_Appt "1"), a checked-in appointment
    ' dragged to another time is refused and stays stored where it was.
    <Fact>
    Public Sub CheckedInAppointmentIsNotMovedWhenMovingCheckedInIsOff()
        Dim b = NewBook()
        Dim before = Forms.Frm_Main.Move_CheckIN_Appt
        Try
            Dim mgr = OpenBookOn(b.Day)
            Dim aid = Booked(mgr, b)
            Exec("update Appointment set StatusId=3 where A_ID=@p0", aid)
            mgr = OpenBookOn(b.Day)
            Forms.Frm_Main.Move_CheckIN_Appt = "1"
            Dim shown = Ui.Run(Sub() Drag(mgr.SchedulerControl1, Cell(mgr, b.TherapistA, New TimeSpan(13, 0, 0)), Cell(mgr, b.TherapistB, New TimeSpan(15, 0, 0))))
            Assert.Equal({"Appointment Already Checked In. Move is not allowed."}, shown.ToArray())
            Dim a = Appointments(b).Rows(0)
            Assert.Equal(b.Day.AddHours(13), CDate(a("App_Date")))
            Assert.Equal(b.TherapistA, CDec(a("Therapist_Id")))
            For Each r As DataRow In Db.Query("select Therapist_ID,App_Date from Appointment_Details where A_ID=@p0", aid).Rows
                Assert.Equal(b.TherapistA, CDec(r("Therapist_ID")))
                Assert.Equal(b.Day.AddHours(13), CDate(r("App_Date")))
            Next
        Finally
            Forms.Frm_Main.Move_CheckIN_Appt = before
            CloseBook()
        End Try
    End Sub

    <Fact>
    Public Sub EditAppointment_RoomRemarksAndServices()
        Dim b = NewBook()
        Try
            Dim mgr = OpenBookOn(b.Day)
            Dim aid = Booked(mgr, b)
            Using d As New Dialogs()
                d.On(Of POS.Frm_Appointments_Manager_Details)(
                    Sub(f)
                        Assert.Equal("UPDATE", f.B_Save.Text)
                        Assert.Equal(b.ClientName, f.T_Name.Text)
                        Assert.Equal(b.RoomName, f.CB_Room.Text)
                        Assert.Equal("first visit", f.T_App_Remarks.Text)
                        ' the client's last services are listed
                        Assert.Equal(2, f.DG_Last_Services.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                        ' drop the massage (Delete button of its row), add a second facial, change room and remarks
                        Dim massage = f.DG.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("Description").Value) = b.MassageName)
                        Invoke(f.DG, "OnCellContentClick", New DataGridViewCellEventArgs(5, massage.Index))
                        f.CB_Services.SelectedValue = b.FacialName
                        f.B_AddService.PerformClick()
                        f.CB_Room.SelectedValue = b.RoomB
                        f.T_App_Remarks.Text = "moved to the quiet room"
                        Ui.Pump(200)
                        Ui.Screenshot("/tmp/appt_details.png")
                        f.B_Save.PerformClick()
                    End Sub)
                Gesture(d, Sub() DoubleClick(mgr.SchedulerControl1, Cell(mgr, b.TherapistA, New TimeSpan(13, 30, 0))))
            End Using

            Dim a = Appointments(b).Rows(0)
            Assert.Equal(aid, a("A_ID"))
            Assert.Equal(b.RoomB, CDec(a("Room_ID")))
            Assert.Equal(b.RoomBName, a("Room").ToString.Trim)
            Assert.Equal("moved to the quiet room", a("Remarks").ToString.Trim)
            Assert.Equal(b.Day.AddHours(13), CDate(a("App_Date")))
            Assert.Equal(b.Day.AddHours(14), CDate(a("Entry_Date")))       ' two facials of 30 minutes
            Assert.Equal({b.Facial, b.Facial}, Services(aid).ToArray())

            Ui.Pump(300)
            Dim drawnAt = Drawn(mgr, aid)
            Assert.True(drawnAt.HasValue)
            Assert.False(drawnAt.Value.Contains(Cell(mgr, b.TherapistA, New TimeSpan(14, 0, 0))), "still drawn to 14:30")
            Ui.Screenshot("/tmp/appt_edited.png")
        Finally
            CloseBook()
        End Try
    End Sub

    ' A save whose status step fails (checked out while the appointment has no sales order) leaves the
    ' form open; saving it again does not store the service added a second time.
    <Fact>
    Public Sub SavingAgainAfterAFailedCheckOutStoresTheAddedServiceOnce()
        Dim b = NewBook()
        Try
            Dim mgr = OpenBookOn(b.Day)
            Dim aid = Booked(mgr, b)
            Dim msgs As List(Of String)
            Using d As New Dialogs()
                d.On(Of POS.Frm_Appointments_Manager_Details)(
                    Sub(f)
                        f.CB_Services.SelectedValue = b.FacialName
                        f.B_AddService.PerformClick()
                        f.CB_Status.Text = "Checked Out"
                        f.CB_Payment.SelectedIndex = 0
                        f.B_Save.PerformClick()
                        f.B_Save.PerformClick()
                        f.Close()
                    End Sub)
                msgs = Gesture(d, Sub() DoubleClick(mgr.SchedulerControl1, Cell(mgr, b.TherapistA, New TimeSpan(13, 30, 0))))
            End Using
            Assert.Equal({"Operation Failed.", "Operation Failed."}, msgs.ToArray())
            Assert.Equal({b.Massage, b.Facial, b.Facial}, Services(aid).ToArray())
        Finally
            CloseBook()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteAppointmentWithTheDeleteKey()
        Dim b = NewBook()
        Try
            Dim mgr = OpenBookOn(b.Day)
            Dim aid = Booked(mgr, b)
            Dim sc = mgr.SchedulerControl1
            Dim shown = Ui.Run(Sub()
                                   Invoke(sc, "OnMouseDown", Mouse(Cell(mgr, b.TherapistA, New TimeSpan(13, 30, 0))))
                                   Invoke(sc, "OnMouseUp", Mouse(Cell(mgr, b.TherapistA, New TimeSpan(13, 30, 0))))
                                   Invoke(sc, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                               End Sub)
            Assert.Empty(shown)
            Assert.Equal("1", Db.Scalar("select delete_flag from Appointment where A_ID=@p0", aid).ToString.Trim)
            Ui.Pump(300)
            Assert.False(Drawn(mgr, aid).HasValue, "the deleted appointment is still drawn")
        Finally
            CloseBook()
        End Try
    End Sub

    <Fact>
    Public Sub PrintScheduleShowsThePreviewOfTheDay()
        Dim b = NewBook()
        Try
            Dim mgr = OpenBookOn(b.Day)
            Booked(mgr, b)
            Dim reservedPixels As Integer = -1
            Using d As New Dialogs()
                d.OnTitle("Print Preview", Sub(f)
                                               Assert.Contains(b.Day.ToString("dd MMM yyyy", Globalization.CultureInfo.InvariantCulture), f.Text)
                                               Dim page = CType(f.Controls.OfType(Of PictureBox)().Single().Image, Bitmap)
                                               ' the appointment is drawn in its status colour (Reserved: #FFFFE0)
                                               Dim reserved = ColorTranslator.FromHtml("#FFFFE0").ToArgb()
                                               reservedPixels = 0
                                               For x = 0 To page.Width - 1 Step 2
                                                   For y = 0 To page.Height - 1 Step 2
                                                       If page.GetPixel(x, y).ToArgb() = reserved Then reservedPixels += 1
                                                   Next
                                               Next
                                               Ui.Screenshot("/tmp/appt_preview.png")
                                               f.Close()
                                           End Sub)
                Gesture(d, Sub() mgr.Button1.PerformClick())
            End Using
            Assert.True(reservedPixels > 100, "the appointment is not on the page (" & reservedPixels & " pixels)")
        Finally
            CloseBook()
        End Try
    End Sub

    <Fact>
    Public Sub FlyoutShowsClientServicesAndRemarks()
        Dim b = NewBook()
        Try
            Dim mgr = OpenBookOn(b.Day)
            Booked(mgr, b)
            Dim sc = mgr.SchedulerControl1
            Invoke(sc, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, Cell(mgr, b.TherapistA, New TimeSpan(13, 30, 0)).X, Cell(mgr, b.TherapistA, New TimeSpan(13, 30, 0)).Y, 0))
            Ui.Pump(1500)
            Dim fly = Application.OpenForms.Cast(Of Form).SelectMany(Function(f) f.Controls.OfType(Of POS.Frm_Appointment_Flyout)()).FirstOrDefault()
            Assert.NotNull(fly)
            Assert.StartsWith(b.ClientName & "   Mobile: " & b.Mobile, fly.L_Client.Text)
            Assert.Equal(b.MassageName & vbCrLf & b.FacialName, fly.L_Services.Text.Replace(vbLf, vbCrLf).Replace(vbCr & vbCr, vbCr))
            Assert.Equal(b.RoomName, fly.L_Room.Text)
            Assert.Equal("regular", fly.L_Client_Remarks.Text)
            Assert.Equal("first visit", fly.L_App_Remarks.Text)
            Ui.Screenshot("/tmp/appt_flyout.png")
        Finally
            CloseBook()
        End Try
    End Sub

    ' A room takes as many overlapping appointments as its Reservations (room B: 1). A second booking of
    ' room B at the same time (with therapist B) is refused; nothing is saved.
    <Fact>
    Public Sub SaveIsRefusedWhenTheRoomIsFullOrNoServiceIsChosen()
        Dim b = NewBook()
        Try
            Dim mgr = OpenBookOn(b.Day)
            Booked(mgr, b, b.RoomB)
            Dim refusals As New List(Of String)
            Using d As New Dialogs()
                d.On(Of POS.Frm_LookUp_Appointment)(Sub(f)
                                                        f.T_Mobile.Text = b.Mobile
                                                        f.B_Search.PerformClick()
                                                    End Sub)
                d.On(Of POS.Frm_Appointments_Manager_Details)(
                    Sub(f)
                        f.CB_Room.SelectedValue = b.Room
                        f.B_Save.PerformClick()                        ' no service yet
                        refusals.AddRange(Ui.Messages) : Ui.Messages.Clear()
                        f.CB_Room.SelectedValue = b.RoomB
                        f.CB_Services.SelectedValue = b.FacialName
                        f.B_AddService.PerformClick()
                        f.B_Save.PerformClick()                        ' room B is taken at 13:00
                        refusals.AddRange(Ui.Messages) : Ui.Messages.Clear()
                        Assert.True(f.Visible)
                        f.Button1.PerformClick()                       ' Close
                    End Sub, AddressOf Loaded)
                Gesture(d, Sub() DoubleClick(mgr.SchedulerControl1, Cell(mgr, b.TherapistB, New TimeSpan(13, 0, 0))))
            End Using
            Assert.Equal({"Please select service", "No further reservation allowed. Please choose a different Room"}, refusals.ToArray())
            Assert.Equal(1, Appointments(b).Rows.Count)
        Finally
            CloseBook()
        End Try
    End Sub

    ' A therapist's day off, kept through Tools > Therapist Schedule, hatches the column, a double-click
    ' there opens no booking and an appointment dragged onto it stays put.
    <Fact>
    Public Sub TherapistsDayOffRefusesCreateAndDrop()
        Dim b = NewBook()
        Ui.OpenMain()
        Ui.Click(Forms.Frm_Main.TherapistScheduleToolStripMenuItem)
        Dim s = Forms.Frm_Appointments_Therapists_Schedule
        Ui.Run(Sub()
                   s.DTP_Date.Value = b.Day
                   s.CB_Therapist.SelectedValue = b.TherapistB
                   s.CB_Day_Off.Checked = True
                   s.B_Add.PerformClick()
                   s.Close()
               End Sub)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Appointment_Therapist_Schedule where Therapist_ID=@p0 and Day_Off=1 and Delete_Flag='0'", b.TherapistB)))
        Try
            Dim mgr = OpenBookOn(b.Day)
            Dim aid = Booked(mgr, b)
            Dim shown = Ui.Run(Sub() DoubleClick(mgr.SchedulerControl1, Cell(mgr, b.TherapistB, New TimeSpan(16, 0, 0))))
            Assert.Empty(shown)
            Assert.Empty(Application.OpenForms.OfType(Of POS.Frm_Appointments_Manager_Details)())

            shown = Ui.Run(Sub() Drag(mgr.SchedulerControl1, Cell(mgr, b.TherapistA, New TimeSpan(13, 0, 0)), Cell(mgr, b.TherapistB, New TimeSpan(15, 0, 0))))
            Assert.Equal({"Therapist not available. Please choose a different time slot"}, shown.ToArray())
            Dim a = Appointments(b).Rows(0)
            Assert.Equal(b.TherapistA, CDec(a("Therapist_Id")))
            Assert.Equal(b.Day.AddHours(13), CDate(a("App_Date")))
            Ui.Pump(300)
            Assert.True(Drawn(mgr, aid).Value.Contains(Cell(mgr, b.TherapistA, New TimeSpan(13, 0, 0))))
            Ui.Screenshot("/tmp/appt_dayoff.png")
        Finally
            CloseBook()
        End Try
    End Sub

    ' A client with a loyalty card code (picked in the look-up) counts one session on the cloud per visit,
    ' however many services the appointment gets.
    <Fact>
    Public Sub LoyaltyCardClientCountsOneSessionPerVisit()
        Dim b = NewBook()
        Dim code = "L" & b.Tag
        Exec("update Clients set Code=@p0 where ID=@p1", code, b.Client)
        Try
            Dim mgr = OpenBookOn(b.Day)
            Booked(mgr, b)
            Dim rows = CloudQuery("select Client,Count_Sessions,Tenant,Employee from Appointment_Loyalty_Details where Client_Code=@p0", code)
            Assert.Equal(1, rows.Rows.Count)
            Assert.Equal(b.ClientName, rows.Rows(0)("Client").ToString)
            Assert.Equal(1D, CDec(rows.Rows(0)("Count_Sessions")))
            Assert.Equal("ADMIN", rows.Rows(0)("Employee").ToString)
        Finally
            CloseBook()
        End Try
    End Sub

    ' D2 check-in: Check In opens the sales order (Frm_Operations_New's Load inserts Order_Main on its own
    ' connection while the details form's transaction is open) and the appointment is saved checked in.
    <Fact>
    Public Sub CheckInOpensTheSalesOrderAndSavesTheAppointmentCheckedIn()
        Dim b = NewBook()
        Try
            Dim mgr = OpenBookOn(b.Day)
            Dim aid = Booked(mgr, b)
            Using d As New Dialogs()
                d.On(Of POS.Frm_Appointments_Manager_Details)(Sub(f) f.B_CheckIN.PerformClick())
                Assert.Empty(Gesture(d, Sub() DoubleClick(mgr.SchedulerControl1, Cell(mgr, b.TherapistA, New TimeSpan(13, 30, 0)))))
            End Using
            Dim a = Db.Query("select StatusId,CheckIn_Date from Appointment where A_ID=@p0", aid).Rows(0)
            Assert.Equal(3, CInt(a("StatusId")))                             ' Checked In
            Assert.False(IsDBNull(a("CheckIn_Date")))
            ' the order form takes the appointment's services, submits the order and closes
            Dim o = Db.Query("select O_ID,Operation_Day,Shift_ID from Order_Main where A_ID=@p0", CStr(aid))
            Assert.Equal(1, o.Rows.Count)
            Dim lines = Db.Query("select description from Order_Details where O_ID=@p0 and Operation_Day=@p1 and Shift_ID=@p2 order by Item_ID", o.Rows(0).ItemArray)
            Assert.Equal({b.MassageName, b.FacialName}, lines.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString.Trim).ToArray())
            Ui.Pump(300)
            Assert.False(Drawn(mgr, aid).HasValue, "still drawn at 13:00; check-in moves it to now")
            Ui.Screenshot("/tmp/appt_checkin.png")
        Finally
            Exec("delete from Order_Buffer where Counter=@p0", Forms.Frm_Main.Counter & "")
            Ui.Run(Sub() Forms.Frm_Operations_New = Nothing)
            CloseBook()
        End Try
    End Sub

    ' The book's typed TableAdapters reach the database the configuration's connectionStrings name: pointed
    ' at another port (a relay to the stand-in), the book loads the day through it.
    <Fact>
    Public Sub BookLoadsFromTheConfiguredConnectionStrings()
        Dim b = NewBook()
        Dim relay As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Dim relayed = 0
        Dim target = New SqlConnectionStringBuilder(Db.ConnectionString).DataSource.Split(","c)
        relay.Start()
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              Do
                                                  Dim c = relay.AcceptTcpClient(), s As New Net.Sockets.TcpClient(target(0), CInt(target(1)))
                                                  Threading.Interlocked.Increment(relayed)
                                                  c.GetStream().CopyToAsync(s.GetStream()) : s.GetStream().CopyToAsync(c.GetStream())
                                              Loop
                                          Catch ' the relay is stopped
                                          End Try
                                      End Sub) With {.IsBackground = True}
        t.Start()
        Dim configured = System.Configuration.ConfigurationManager.ConnectionStrings.Cast(Of System.Configuration.ConnectionStringSettings).Where(Function(c) c.Name.StartsWith("POS.My.MySettings.")).ToList()
        Dim old = configured.Select(Function(c) c.ConnectionString).ToList()
        Try
            Dim aid = Booked(OpenBookOn(b.Day), b)
            For Each c In configured
                c.ConnectionString = New SqlConnectionStringBuilder(c.ConnectionString) With {.DataSource = "127.0.0.1," & CType(relay.LocalEndpoint, Net.IPEndPoint).Port}.ConnectionString
            Next
            Dim mgr = OpenBookOn(b.Day)
            Assert.True(relayed > 0, "the book did not connect to the configured port")
            Assert.True(Drawn(mgr, aid).HasValue, "the book on the configured port does not show the appointment")
            Ui.Screenshot("/tmp/appt_configured_port.png")
        Finally
            For i = 0 To configured.Count - 1
                configured(i).ConnectionString = old(i)
            Next
            CloseBook()
            relay.Stop()
            SqlConnection.ClearAllPools()
        End Try
    End Sub

End Class

' The appointment book (jobs D1, D2): Frm_Appointments_Manager opened from the home screen's APPOINTMENTS
' button shows the day by therapist; an appointment is created by double-clicking a free cell
' (Frm_Appointments_Manager_Details with Frm_LookUp_Appointment for the client and Frm_Service_Loader for
' the services), moved by dragging, edited, deleted, and the day's schedule is previewed for printing.
' The scheduler is driven as a user does: mouse and key events in its client coordinates.
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Drawing

Public Class AppointmentBookTests

#Region "Master data and database"

    Private Shared Sub Exec(sql As String, ParamArray values() As Object)
        Using con As New SqlConnection(Db.ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function NewId(table As String, column As String, value As String) As Decimal
        Return CDec(Db.Scalar("select max(ID) from " & table & " where " & column & "=@p0", value))
    End Function

    ''' <summary>Rooms, therapists, a client and services of one test (their setup screens belong to other parts).</summary>
    Private Class Book
        Public Tag As String
        Public Day As Date
        Public TherapistA, TherapistB As Decimal
        Public TherapistAName, TherapistBName As String
        Public Room As Decimal
        Public RoomName As String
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

        Public ReadOnly Property Pending As Integer
            Get
                Return steps.Count
            End Get
        End Property

        Private Sub Tick(sender As Object, e As EventArgs)
            For Each f In Application.OpenForms.Cast(Of Form).ToList()
                If Not f.Visible OrElse seen.Contains(f) Then Continue For
                Dim i = steps.FindIndex(Function(s) s.Key(f))
                If i < 0 Then Continue For
                Dim act = steps(i).Value
                steps.RemoveAt(i)
                seen.Add(f)
                Try
                    act(f)
                    Done.Add(f.GetType().Name)
                Catch ex As Exception
                    Errors.Add(f.GetType().Name & ": " & ex.ToString())
                End Try
                ' A dialog the step left open would hold the test: close it.
                If f.Visible AndAlso f.Modal Then
                    Errors.Add(f.GetType().Name & " was left open")
                    f.DialogResult = DialogResult.Cancel
                End If
            Next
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
        Exec("delete from da_fast_sales where type=@p0", CStr(category))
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
    Private Shared Function CreateByDoubleClick(mgr As POS.Frm_Appointments_Manager, b As Book) As List(Of String)
        Exec("insert into RT_HEADER (COL1,COL2,COL3,COL4,COL5,COL6,COL7,row) values (@p0,'','','','','','',99)", b.Tag)
        Using d As New Dialogs()
            d.On(Of POS.Frm_LookUp_Appointment)(Sub(f)
                                                    f.T_Mobile.Text = b.Mobile
                                                    f.B_Search.PerformClick()
                                                End Sub)
            d.On(Of POS.Frm_Appointments_Manager_Details)(
                Sub(f)
                    Assert.Equal(b.ClientName, f.T_Name.Text)
                    Assert.Equal(b.TherapistAName, f.TherapistBox.Text)
                    f.CB_Room.SelectedValue = b.Room
                    ' services: the loader (double-click on the Services label), then the list and Add Service
                    d.On(Of POS.Frm_Service_Loader)(Sub(l) PickFromLoader(l, b, b.MassageName))
                    Invoke(f.L_Services, "OnDoubleClick", EventArgs.Empty)
                    f.CB_Services.SelectedValue = b.FacialName
                    f.B_AddService.PerformClick()
                    f.T_App_Remarks.Text = "first visit"
                    f.B_Save.PerformClick()
                End Sub, Function(f) f.T_Name.Text <> "")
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

End Class

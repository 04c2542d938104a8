' Stand-in for DevExpress WinForms: DevExpress.XtraScheduler.SchedulerControl, drawn as a day view of the
' bound appointments with one column per resource (rooms or therapists) and a row per time cell. It raises
' the events the appointment book handles (edit form on double-click, create, conflicts, drag and drop to
' another time or resource, appointment and time cell customizing, flyout on hover, delete key through
' the storage) and prints the visible day through System.Drawing.Printing.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler.Drawing

Namespace DevExpress.XtraScheduler

    Public Class SchedulerControl
        Inherits Control
        Implements ISupportInitialize

        Private Const RulerWidth As Integer = 72
        Private m_storage As SchedulerStorage
        Private m_start As Date = Date.Today
        Private ReadOnly m_vscroll As New VScrollBar()
        Private m_topRow As Integer
        Private m_selection As TimeInterval
        Private m_selectedResource As Resource
        Private m_selectedApt As Appointment
        Private m_selAnchorRow As Integer = -1, m_selCol As Integer = -1, m_selecting As Boolean
        Private m_dragApt As Appointment, m_dragOrigin As Point, m_dragStartRow As Integer, m_dragging As Boolean
        Private m_dragTarget As TimeInterval, m_dragTargetCol As Integer = -1
        Private m_busy As Integer
        Private m_hoverApt As Appointment
        Private ReadOnly m_hoverTimer As New Timer() With {.Interval = 700}
        Private m_flyout As Form

        Public Event EditAppointmentFormShowing As EventHandler(Of AppointmentFormEventArgs)
        Public Event AllowAppointmentCreate As EventHandler(Of AppointmentOperationEventArgs)
        Public Event AllowAppointmentConflicts As EventHandler(Of AppointmentConflictEventArgs)
        Public Event AppointmentDrop As EventHandler(Of AppointmentDragEventArgs)
        Public Event AppointmentViewInfoCustomizing As EventHandler(Of AppointmentViewInfoCustomizingEventArgs)
        Public Event CustomDrawTimeCell As EventHandler(Of CustomDrawObjectEventArgs)
        Public Event AppointmentFlyoutShowing As EventHandler(Of AppointmentFlyoutShowingEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            TabStop = True
            BackColor = Color.White
            Views = New SchedulerViewRepository(Me)
            Services = New SchedulerServices(Me)
            m_vscroll.Dock = DockStyle.Right
            AddHandler m_vscroll.ValueChanged, AddressOf OnScroll
            Controls.Add(m_vscroll)
            AddHandler m_hoverTimer.Tick, AddressOf OnHoverTick
        End Sub

        ' ---- properties the forms use ----

        Public Property DataStorage As ISchedulerStorage
            Get
                Return m_storage
            End Get
            Set(value As ISchedulerStorage)
                If m_storage IsNot Nothing Then RemoveHandler m_storage.DataChanged, AddressOf OnStorageChanged
                m_storage = TryCast(value, SchedulerStorage)
                If m_storage IsNot Nothing Then AddHandler m_storage.DataChanged, AddressOf OnStorageChanged
                Invalidate()
            End Set
        End Property

        Friend ReadOnly Property Storage As SchedulerStorage
            Get
                Return m_storage
            End Get
        End Property

        ''' <summary>The day shown.</summary>
        Public Property Start As Date
            Get
                Return m_start
            End Get
            Set(value As Date)
                m_start = value
                m_selection = Nothing
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property Views As SchedulerViewRepository
        Public ReadOnly Property Services As SchedulerServices
        Public ReadOnly Property OptionsCustomization As New SchedulerOptionsCustomization()
        Public ReadOnly Property OptionsView As New SchedulerOptionsView()
        Public ReadOnly Property Appearance As New SchedulerAppearance()
        Public Property GroupType As SchedulerGroupType = SchedulerGroupType.None

        Public ReadOnly Property DayView As DayView
            Get
                Return Views.DayView
            End Get
        End Property

        Public ReadOnly Property ActiveView As SchedulerViewBase
            Get
                Return Views.DayView
            End Get
        End Property

        Public Property SelectedResource As Resource
            Get
                If m_selectedResource Is Nothing Then
                    m_selectedResource = GetColumns()(0)
                End If
                Return m_selectedResource
            End Get
            Set(value As Resource)
                m_selectedResource = value
                Invalidate()
            End Set
        End Property

        Friend ReadOnly Property SelectedIntervalCore As TimeInterval
            Get
                If m_selection Is Nothing Then
                    Dim t = RowStart(Math.Max(0, m_topRow))
                    m_selection = New TimeInterval(t, t + Slot)
                End If
                Return m_selection
            End Get
        End Property

        Friend ReadOnly Property IsBusy As Boolean
            Get
                Return m_busy > 0 OrElse m_dragging
            End Get
        End Property

        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>Re-reads the bound data and repaints.</summary>
        Public Sub RefreshData()
            If m_storage IsNot Nothing Then m_storage.RefreshData()
            Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Sub OnStorageChanged(sender As Object, e As EventArgs)
            Invalidate()
        End Sub

        Friend Sub OnTopRowTimeChanged()
            m_topRow = -1
            Invalidate()
        End Sub

        ' ---- geometry ----

        Private ReadOnly Property Slot As TimeSpan
            Get
                Dim s = DayView.TimeScale
                Return If(s.TotalMinutes < 1, TimeSpan.FromMinutes(30), s)
            End Get
        End Property

        Private ReadOnly Property DayStart As Date
            Get
                Return m_start.Date + DayView.VisibleTime.Start
            End Get
        End Property

        Private ReadOnly Property RowCount As Integer
            Get
                Dim span = DayView.VisibleTime.End - DayView.VisibleTime.Start
                Return Math.Max(1, CInt(Math.Ceiling(span.TotalMinutes / Slot.TotalMinutes)))
            End Get
        End Property

        Private Function RowStart(row As Integer) As Date
            Return DayStart + TimeSpan.FromTicks(Slot.Ticks * row)
        End Function

        Private ReadOnly Property RowHeight As Integer
            Get
                Return Math.Max(22, Font.Height + 8)
            End Get
        End Property

        Private Function HeaderFont() As Font
            Return If(Appearance.ResourceHeaderCaption.Font, Font)
        End Function

        Private Function GetColumns() As List(Of Resource)
            Dim cols As New List(Of Resource)()
            If m_storage IsNot Nothing AndAlso GroupType = SchedulerGroupType.Resource Then cols.AddRange(m_storage.Resources.Items)
            If cols.Count = 0 Then cols.Add(Resource.Empty)
            Return cols
        End Function

        ''' <summary>Height of the date header row above the resource headers.</summary>
        Private Function DateRowHeight() As Integer
            Return Math.Max(40, If(Appearance.HeaderCaption.Font, Font).Height + 12)
        End Function

        Private Function HeaderHeight(cols As List(Of Resource), g As Graphics) As Integer
            Dim h = DateRowHeight() + Math.Max(28, HeaderFont().Height + 12)
            If cols.Any(Function(r) r.Image IsNot Nothing) Then
                Dim ih = OptionsView.ResourceHeaders.ImageSize.Height
                h += If(ih > 0, ih, 40) + 4
            End If
            Return h
        End Function

        ''' <summary>Positions of columns, rows and appointments for one paint (screen or page).</summary>
        Friend Class DayLayout
            Public Columns As List(Of Resource)
            Public ColumnX As New List(Of Integer)
            Public ColumnWidth As Integer
            Public Bounds As Rectangle
            Public HeaderHeight As Integer
            Public GridTop As Integer
            Public FirstRow As Integer
            Public RowsShown As Integer
            Public RowHeight As Integer
            Public Appointments As New List(Of KeyValuePair(Of Appointment, Rectangle))
            Public ColumnOfAppointment As New Dictionary(Of Appointment, Integer)

            Public Function CellRect(col As Integer, row As Integer) As Rectangle
                Return New Rectangle(ColumnX(col), GridTop + (row - FirstRow) * RowHeight, ColumnWidth, RowHeight)
            End Function

            Public ReadOnly Property GridRect As Rectangle
                Get
                    Return New Rectangle(Bounds.X + RulerWidth, GridTop, Bounds.Width - RulerWidth, Bounds.Bottom - GridTop)
                End Get
            End Property
        End Class

        Private Function BuildLayout(g As Graphics, bounds As Rectangle, firstRow As Integer, rowHeight As Integer) As DayLayout
            Dim L As New DayLayout()
            L.Columns = GetColumns()
            L.Bounds = bounds
            L.HeaderHeight = HeaderHeight(L.Columns, g)
            L.GridTop = bounds.Y + L.HeaderHeight
            L.RowHeight = rowHeight
            L.FirstRow = firstRow
            L.RowsShown = Math.Max(1, CInt(Math.Ceiling((bounds.Bottom - L.GridTop) / CDbl(rowHeight))))
            Dim n = L.Columns.Count
            L.ColumnWidth = Math.Max(20, (bounds.Width - RulerWidth) \ n)
            For i = 0 To n - 1
                L.ColumnX.Add(bounds.X + RulerWidth + i * L.ColumnWidth)
            Next
            If m_storage Is Nothing Then Return L
            Dim dayFrom = m_start.Date + DayView.VisibleTime.Start
            Dim dayTo = m_start.Date + DayView.VisibleTime.End
            Dim minutesPerRow = Slot.TotalMinutes
            For c = 0 To n - 1
                Dim res = L.Columns(c)
                Dim apts = m_storage.Appointments.Items.Where(Function(a) a.Start < dayTo AndAlso a.End >= dayFrom AndAlso
                                                                  (res.RowHandle < 0 OrElse a.ResourceId Is Nothing OrElse DataBinder.SameKey(a.ResourceId, res.Id))).
                                                          OrderBy(Function(a) a.Start).ThenByDescending(Function(a) a.End).ToList()
                ' lanes: overlapping appointments share the column side by side
                Dim laneOf As New Dictionary(Of Appointment, Integer)
                Dim cluster As New List(Of Appointment)
                Dim laneEnds As New List(Of Date)
                Dim clusterEnd As Date = Date.MinValue
                Dim lanesInCluster As New Dictionary(Of Appointment, Integer)
                Dim flush = Sub()
                                For Each a In cluster
                                    lanesInCluster(a) = Math.Max(1, laneEnds.Count)
                                Next
                                cluster.Clear() : laneEnds.Clear()
                            End Sub
                For Each a In apts
                    Dim aEnd = If(a.End > a.Start, a.End, a.Start + Slot)
                    If cluster.Count > 0 AndAlso a.Start >= clusterEnd Then flush()
                    Dim lane = laneEnds.FindIndex(Function(t) t <= a.Start)
                    If lane < 0 Then
                        laneEnds.Add(aEnd) : lane = laneEnds.Count - 1
                    Else
                        laneEnds(lane) = aEnd
                    End If
                    laneOf(a) = lane
                    cluster.Add(a)
                    If cluster.Count = 1 OrElse aEnd > clusterEnd Then clusterEnd = aEnd
                Next
                flush()
                For Each a In apts
                    Dim s = If(a.Start < dayFrom, dayFrom, a.Start)
                    Dim en = If(a.End > dayTo, dayTo, a.End)
                    Dim y1 = L.GridTop + CInt(((s - dayFrom).TotalMinutes / minutesPerRow - L.FirstRow) * rowHeight)
                    Dim y2 = L.GridTop + CInt(((en - dayFrom).TotalMinutes / minutesPerRow - L.FirstRow) * rowHeight)
                    If y2 - y1 < rowHeight \ 2 Then y2 = y1 + rowHeight \ 2
                    Dim lanes = lanesInCluster(a)
                    Dim w = (L.ColumnWidth - 8) \ lanes
                    Dim r As New Rectangle(L.ColumnX(c) + 2 + laneOf(a) * w, y1 + 1, Math.Max(4, w - 2), y2 - y1 - 2)
                    L.Appointments.Add(New KeyValuePair(Of Appointment, Rectangle)(a, r))
                    L.ColumnOfAppointment(a) = c
                Next
            Next
            Return L
        End Function

        Private Function ScreenBounds() As Rectangle
            Dim w = ClientSize.Width - If(m_vscroll.Visible, m_vscroll.Width, 0)
            Return New Rectangle(0, 0, Math.Max(RulerWidth + 20, w), ClientSize.Height)
        End Function

        Private Function ScreenLayout(g As Graphics) As DayLayout
            Dim L = BuildLayout(g, ScreenBounds(), Math.Max(0, m_topRow), RowHeight)
            Dim rh = ScreenRowHeight(L)
            If rh <> L.RowHeight Then L = BuildLayout(g, L.Bounds, Math.Max(0, m_topRow), rh)
            Return L
        End Function

        ''' <summary>Rows keep their height and scroll; when the whole day fits they stretch to fill.</summary>
        Private Function ScreenRowHeight(L As DayLayout) As Integer
            Return Math.Max(RowHeight, (L.Bounds.Bottom - L.GridTop) \ RowCount)
        End Function

        Private Sub UpdateScroll(L As DayLayout)
            Dim total = RowCount
            Dim visibleRows = Math.Max(1, (L.Bounds.Bottom - L.GridTop) \ L.RowHeight)
            Dim maxTop = Math.Max(0, total - visibleRows)
            If m_topRow < 0 Then
                Dim fromTop = DayView.TopRowTime - DayView.VisibleTime.Start
                m_topRow = CInt(Math.Floor(fromTop.TotalMinutes / Slot.TotalMinutes))
            End If
            m_topRow = Math.Max(0, Math.Min(maxTop, m_topRow))
            L.FirstRow = m_topRow
            If m_vscroll.Maximum <> total - 1 Then m_vscroll.Maximum = Math.Max(0, total - 1)
            If m_vscroll.LargeChange <> visibleRows Then m_vscroll.LargeChange = visibleRows
            If m_vscroll.Value <> m_topRow Then m_vscroll.Value = Math.Min(m_topRow, m_vscroll.Maximum)
        End Sub

        Private Sub OnScroll(sender As Object, e As EventArgs)
            If m_vscroll.Value = m_topRow Then Return
            m_topRow = m_vscroll.Value
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Dim v = m_vscroll.Value - Math.Sign(e.Delta) * 2
            v = Math.Max(0, Math.Min(m_vscroll.Maximum - m_vscroll.LargeChange + 1, v))
            m_vscroll.Value = Math.Max(0, v)
        End Sub

        ' ---- painting ----

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim L = ScreenLayout(e.Graphics)
            UpdateScroll(L)
            L = BuildLayout(e.Graphics, L.Bounds, m_topRow, ScreenRowHeight(L))
            Render(e.Graphics, L, False)
        End Sub

        Private Sub Render(g As Graphics, L As DayLayout, printing As Boolean)
            g.FillRectangle(Brushes.White, L.Bounds)
            Dim slotMinutes = Slot.TotalMinutes
            Dim lastRow = Math.Min(RowCount - 1, L.FirstRow + L.RowsShown)
            Dim grid = L.GridRect
            Using linePen As New Pen(Color.FromArgb(210, 210, 210)), hourPen As New Pen(Color.FromArgb(160, 160, 160))
                ' time cells
                Dim oldClip = g.Clip
                g.SetClip(grid)
                For c = 0 To L.Columns.Count - 1
                    For r = L.FirstRow To lastRow
                        Dim rect = L.CellRect(c, r)
                        Dim cell As New SchedulerViewCellBase(rect, g, New TimeInterval(RowStart(r), RowStart(r + 1)), L.Columns(c))
                        Dim draw As Action = Sub() DrawCell(g, cell, linePen)
                        Dim args As New CustomDrawObjectEventArgs(cell, g, rect, draw)
                        RaiseEvent CustomDrawTimeCell(Me, args)
                        If Not args.Handled Then draw()
                    Next
                Next
                ' selection
                If Not printing AndAlso m_selectedApt Is Nothing AndAlso m_selection IsNot Nothing AndAlso m_selection.Start.Date = m_start.Date Then
                    Dim c = L.Columns.IndexOf(SelectedResource)
                    If c >= 0 Then
                        Dim r1 = CInt(Math.Floor((m_selection.Start - DayStart).TotalMinutes / slotMinutes))
                        Dim r2 = CInt(Math.Ceiling((m_selection.End - DayStart).TotalMinutes / slotMinutes)) - 1
                        Dim top = L.CellRect(c, r1), bottom = L.CellRect(c, Math.Max(r1, r2))
                        Using b As New SolidBrush(Color.FromArgb(90, SystemColors.Highlight))
                            g.FillRectangle(b, Rectangle.Union(top, bottom))
                        End Using
                    End If
                End If
                ' appointments
                For Each kv In L.Appointments
                    DrawAppointment(g, kv.Key, kv.Value, printing)
                Next
                ' current time
                Dim marker = If(DayView.TimeRulers.Count > 0, DayView.TimeRulers(0).TimeMarkerVisibility, TimeMarkerVisibility.TodayView)
                If Not printing AndAlso marker <> TimeMarkerVisibility.Never AndAlso m_start.Date = Date.Today AndAlso
                   Date.Now >= DayStart AndAlso Date.Now < RowStart(RowCount) Then
                    Dim y = L.GridTop + CInt(((Date.Now - DayStart).TotalMinutes / slotMinutes - L.FirstRow) * L.RowHeight)
                    g.DrawLine(Pens.Red, grid.Left, y, grid.Right, y)
                End If
                ' drag target
                If m_dragging AndAlso m_dragTarget IsNot Nothing AndAlso m_dragTargetCol >= 0 Then
                    Dim y1 = L.GridTop + CInt(((m_dragTarget.Start - DayStart).TotalMinutes / slotMinutes - L.FirstRow) * L.RowHeight)
                    Dim y2 = L.GridTop + CInt(((m_dragTarget.End - DayStart).TotalMinutes / slotMinutes - L.FirstRow) * L.RowHeight)
                    Using p As New Pen(Color.Black, 2) With {.DashStyle = DashStyle.Dash}
                        g.DrawRectangle(p, L.ColumnX(m_dragTargetCol) + 2, y1, L.ColumnWidth - 6, Math.Max(6, y2 - y1))
                    End Using
                End If
                g.Clip = oldClip
                ' ruler
                Dim ruler = If(DayView.TimeRulers.Count > 0, DayView.TimeRulers(0), New TimeRuler())
                Using rulerFont As New Font(Font.FontFamily, Font.Size, FontStyle.Regular)
                    g.SetClip(New Rectangle(L.Bounds.X, L.GridTop, RulerWidth, L.Bounds.Bottom - L.GridTop))
                    For r = L.FirstRow To lastRow
                        Dim t = RowStart(r)
                        Dim y = L.GridTop + (r - L.FirstRow) * L.RowHeight
                        If t.Minute = 0 OrElse ruler.ShowMinutes Then
                            Dim fmt = If(ruler.AlwaysShowTimeDesignator OrElse t.Minute = 0, "h:mm tt", "h:mm")
                            TextRenderer.DrawText(g, t.ToString(fmt, Globalization.CultureInfo.InvariantCulture), rulerFont,
                                                  New Rectangle(L.Bounds.X, y, RulerWidth - 6, L.RowHeight), Color.DimGray,
                                                  TextFormatFlags.Right Or TextFormatFlags.Top)
                        End If
                        g.DrawLine(If(t.Minute = 0, hourPen, linePen), L.Bounds.X + If(t.Minute = 0, 4, RulerWidth - 14), y, L.Bounds.X + RulerWidth, y)
                    Next
                    g.Clip = oldClip
                End Using
                ' headers
                Dim hf = HeaderFont()
                Dim headFore = If(Appearance.ResourceHeaderCaption.ForeColor.IsEmpty, Color.Black, Appearance.ResourceHeaderCaption.ForeColor)
                Dim headBack = If(Appearance.ResourceHeaderCaption.BackColor.IsEmpty, Color.FromArgb(235, 235, 235), Appearance.ResourceHeaderCaption.BackColor)
                Using hb As New SolidBrush(headBack)
                    g.FillRectangle(hb, L.Bounds.X, L.Bounds.Y, L.Bounds.Width, L.HeaderHeight)
                End Using
                Dim dateRow = DateRowHeight()
                TextRenderer.DrawText(g, m_start.ToString("dddd, MMMM d, yyyy", Globalization.CultureInfo.InvariantCulture),
                                      If(Appearance.HeaderCaption.Font, Font), New Rectangle(L.Bounds.X + RulerWidth, L.Bounds.Y, L.Bounds.Width - RulerWidth, dateRow), Color.Black,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.Bottom Or TextFormatFlags.SingleLine)
                g.DrawLine(hourPen, L.Bounds.X + RulerWidth, L.Bounds.Y + dateRow, L.Bounds.Right, L.Bounds.Y + dateRow)
                For c = 0 To L.Columns.Count - 1
                    Dim res = L.Columns(c)
                    Dim hr As New Rectangle(L.ColumnX(c), L.Bounds.Y + dateRow, L.ColumnWidth, L.HeaderHeight - dateRow)
                    Dim textRect = hr
                    If res.Image IsNot Nothing Then
                        Dim isz = OptionsView.ResourceHeaders.ImageSize
                        If isz.Width <= 0 OrElse isz.Height <= 0 Then isz = New Size(40, 40)
                        Dim scale = Math.Min(isz.Width / CDbl(res.Image.Width), isz.Height / CDbl(res.Image.Height))
                        Dim iw = CInt(res.Image.Width * scale), ih = CInt(res.Image.Height * scale)
                        g.DrawImage(res.Image, hr.X + (hr.Width - iw) \ 2, hr.Y + 2 + (isz.Height - ih) \ 2, iw, ih)
                        textRect = New Rectangle(hr.X, hr.Y + isz.Height + 4, hr.Width, hr.Height - isz.Height - 4)
                    End If
                    TextRenderer.DrawText(g, res.Caption, hf, textRect, headFore,
                                          TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                    g.DrawLine(hourPen, hr.Left, hr.Top, hr.Left, L.Bounds.Bottom)
                    If c = 0 Then g.DrawLine(hourPen, hr.Left, L.Bounds.Y, hr.Left, hr.Top)
                Next
                g.DrawLine(hourPen, L.Bounds.X, L.GridTop, L.Bounds.Right, L.GridTop)
                g.DrawLine(hourPen, L.Bounds.X + RulerWidth, L.Bounds.Y, L.Bounds.X + RulerWidth, L.Bounds.Bottom)
            End Using
        End Sub

        Private Sub DrawCell(g As Graphics, cell As SchedulerViewCellBase, linePen As Pen)
            Dim r = cell.Bounds
            g.FillRectangle(Brushes.White, r)
            g.DrawLine(linePen, r.Left, r.Bottom - 1, r.Right, r.Bottom - 1)
            g.DrawLine(linePen, r.Right - 1, r.Top, r.Right - 1, r.Bottom)
        End Sub

        Private Function CustomizeAppointment(apt As Appointment, bounds As Rectangle) As AppearanceObject
            Dim app = Appearance.Appointment.Clone()
            If app.Font Is Nothing Then app.Font = Font
            Dim vi As New AppointmentViewInfo(apt, app) With {.Bounds = bounds}
            RaiseEvent AppointmentViewInfoCustomizing(Me, New AppointmentViewInfoCustomizingEventArgs(vi))
            Return vi.Appearance
        End Function

        Private Sub DrawAppointment(g As Graphics, apt As Appointment, r As Rectangle, printing As Boolean)
            Dim app = CustomizeAppointment(apt, r)
            Dim back = If(app.BackColor.IsEmpty, Color.FromArgb(200, 220, 250), app.BackColor)
            Dim fore = app.ForeColor
            If fore.IsEmpty OrElse DayView.AppointmentDisplayOptions.AutoAdjustForeColor <> AdjustColorMode.Disabled AndAlso app.ForeColor.IsEmpty Then
                fore = If(back.GetBrightness() < 0.45F, Color.White, Color.Black)
            End If
            Using b As New SolidBrush(back)
                g.FillRectangle(b, r)
            End Using
            Dim selected = Not printing AndAlso apt Is m_selectedApt
            Using p As New Pen(If(selected, Color.Black, Color.FromArgb(90, 90, 90)), If(selected, 3, 1))
                g.DrawRectangle(p, r)
            End Using
            Dim text = apt.Subject
            text &= vbCrLf & apt.Start.ToString("h:mm tt", Globalization.CultureInfo.InvariantCulture) & " - " &
                    apt.End.ToString("h:mm tt", Globalization.CultureInfo.InvariantCulture)
            If Not String.IsNullOrEmpty(apt.Location) Then text &= vbCrLf & apt.Location
            If Not String.IsNullOrEmpty(apt.Description) Then text &= vbCrLf & apt.Description
            TextRenderer.DrawText(g, text, If(app.Font, Font), Rectangle.Inflate(r, -3, -2), fore,
                                  TextFormatFlags.WordBreak Or TextFormatFlags.Left Or TextFormatFlags.Top Or TextFormatFlags.EndEllipsis)
        End Sub

        ' ---- hit testing ----

        Private Function HitAppointment(L As DayLayout, pt As Point) As Appointment
            For i = L.Appointments.Count - 1 To 0 Step -1
                If L.Appointments(i).Value.Contains(pt) AndAlso L.GridRect.Contains(pt) Then Return L.Appointments(i).Key
            Next
            Return Nothing
        End Function

        Private Function HitCell(L As DayLayout, pt As Point, ByRef col As Integer, ByRef row As Integer) As Boolean
            If Not L.GridRect.Contains(pt) Then Return False
            col = (pt.X - L.ColumnX(0)) \ L.ColumnWidth
            row = L.FirstRow + (pt.Y - L.GridTop) \ L.RowHeight
            Return col >= 0 AndAlso col < L.Columns.Count AndAlso row >= 0 AndAlso row < RowCount
        End Function

        Private Function CurrentLayout() As DayLayout
            Using g = CreateGraphics()
                Return ScreenLayout(g)
            End Using
        End Function

        ' ---- mouse and keyboard ----

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            HideFlyout()
            If e.Button <> MouseButtons.Left Then Return
            Dim L = CurrentLayout()
            Dim col, row As Integer
            Dim apt = HitAppointment(L, e.Location)
            m_selecting = False : m_dragging = False : m_dragApt = Nothing
            If apt IsNot Nothing Then
                m_selectedApt = apt
                m_dragApt = apt
                m_dragOrigin = e.Location
                If HitCell(L, e.Location, col, row) Then m_dragStartRow = row
                m_selectedResource = L.Columns(L.ColumnOfAppointment(apt))
                m_selection = New TimeInterval(apt.Start, apt.End)
            ElseIf HitCell(L, e.Location, col, row) Then
                m_selectedApt = Nothing
                m_selectedResource = L.Columns(col)
                m_selCol = col : m_selAnchorRow = row : m_selecting = True
                m_selection = New TimeInterval(RowStart(row), RowStart(row + 1))
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim L = CurrentLayout()
            Dim col, row As Integer
            If e.Button = MouseButtons.Left AndAlso m_selecting Then
                If HitCell(L, e.Location, col, row) Then
                    Dim a = Math.Min(row, m_selAnchorRow), b = Math.Max(row, m_selAnchorRow)
                    m_selection = New TimeInterval(RowStart(a), RowStart(b + 1))
                    Invalidate()
                End If
                Return
            End If
            If e.Button = MouseButtons.Left AndAlso m_dragApt IsNot Nothing Then
                If Not m_dragging AndAlso (Math.Abs(e.X - m_dragOrigin.X) > SystemInformation.DragSize.Width OrElse
                                           Math.Abs(e.Y - m_dragOrigin.Y) > SystemInformation.DragSize.Height) Then
                    m_dragging = True
                    HideFlyout()
                End If
                If m_dragging Then
                    If HitCell(L, e.Location, col, row) Then
                        Dim newStart = m_dragApt.Start + TimeSpan.FromTicks(Slot.Ticks * (row - m_dragStartRow))
                        m_dragTarget = New TimeInterval(newStart, newStart + m_dragApt.Duration)
                        m_dragTargetCol = col
                    Else
                        m_dragTarget = Nothing : m_dragTargetCol = -1
                    End If
                    Invalidate()
                End If
                Return
            End If
            ' hover: flyout after a short rest on an appointment
            Dim hover = HitAppointment(L, e.Location)
            If hover IsNot m_hoverApt Then
                m_hoverApt = hover
                HideFlyout()
                m_hoverTimer.Stop()
                If hover IsNot Nothing Then m_hoverTimer.Start()
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            m_selecting = False
            If m_dragging Then
                Dim target = m_dragTarget, col = m_dragTargetCol, apt = m_dragApt
                m_dragging = False : m_dragTarget = Nothing : m_dragTargetCol = -1
                If target IsNot Nothing AndAlso apt IsNot Nothing Then DropAppointment(apt, target, GetColumns()(col))
                Invalidate()
            End If
            m_dragApt = Nothing
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            m_hoverTimer.Stop()
            m_hoverApt = Nothing
            HideFlyout()
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If e.Button <> MouseButtons.Left Then Return
            m_dragApt = Nothing : m_dragging = False : m_selecting = False
            Dim L = CurrentLayout()
            Dim apt = HitAppointment(L, e.Location)
            If apt IsNot Nothing Then
                ShowEditForm(apt)
                Return
            End If
            Dim col, row As Integer
            If HitCell(L, e.Location, col, row) Then CreateAppointment()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Delete AndAlso m_selectedApt IsNot Nothing Then
                DeleteAppointment(m_selectedApt)
                e.Handled = True
            ElseIf e.KeyCode = Keys.Enter AndAlso m_selectedApt IsNot Nothing Then
                ShowEditForm(m_selectedApt)
                e.Handled = True
            End If
        End Sub

        ' ---- operations ----

        ''' <summary>Raises EditAppointmentFormShowing for the appointment (the form shows itself).</summary>
        Private Sub ShowEditForm(apt As Appointment)
            HideFlyout()
            m_busy += 1
            Try
                RaiseEvent EditAppointmentFormShowing(Me, New AppointmentFormEventArgs(apt))
            Finally
                m_busy -= 1
            End Try
            Invalidate()
        End Sub

        ''' <summary>A new appointment in the selected cells of the selected resource, after AllowAppointmentCreate.</summary>
        Private Sub CreateAppointment()
            If OptionsCustomization.AllowAppointmentCreate = UsedAppointmentType.None Then Return
            Dim sel = SelectedIntervalCore
            Dim res = SelectedResource
            Dim apt As New Appointment() With {.Start = sel.Start, .End = sel.End, .ResourceId = If(res.RowHandle >= 0, res.Id, Nothing)}
            Dim oe As New AppointmentOperationEventArgs(apt)
            RaiseEvent AllowAppointmentCreate(Me, oe)
            If Not oe.Allow Then Return
            ShowEditForm(apt)
        End Sub

        Private Sub DeleteAppointment(apt As Appointment)
            If m_storage Is Nothing OrElse OptionsCustomization.AllowAppointmentDelete = UsedAppointmentType.None Then Return
            HideFlyout()
            m_busy += 1
            Try
                If m_storage.DeleteAppointment(apt) Then
                    m_selectedApt = Nothing
                    ' No flyout until the mouse moves again over what is left.
                    m_hoverApt = Nothing
                    m_hoverTimer.Stop()
                End If
            Finally
                m_busy -= 1
            End Try
            Invalidate()
        End Sub

        ''' <summary>
        ''' Conflicts of the changed copy with other appointments of its resource. Allowed mode lets them
        ''' through, Forbidden refuses them, Custom asks AllowAppointmentConflicts (cleared Conflicts = allowed).
        ''' </summary>
        Friend Function CheckConflicts(source As Appointment, copy As Appointment) As Boolean
            Dim mode = OptionsCustomization.AllowAppointmentConflicts
            If mode = AppointmentConflictsMode.Allowed OrElse m_storage Is Nothing Then Return True
            Dim interval As New TimeInterval(copy.Start, copy.End)
            Dim conflicts As New AppointmentBaseCollection()
            For Each a In m_storage.Appointments.Items
                If a Is source OrElse (source.SourceItem IsNot Nothing AndAlso a.SourceItem Is source.SourceItem) Then Continue For
                If DataBinder.SameKey(a.ResourceId, copy.ResourceId) AndAlso interval.IntersectsWithExcludingBounds(New TimeInterval(a.Start, a.End)) Then conflicts.Add(a)
            Next
            If conflicts.Count = 0 Then Return True
            If mode = AppointmentConflictsMode.Forbidden Then Return False
            RaiseEvent AllowAppointmentConflicts(Me, New AppointmentConflictEventArgs(source, copy, conflicts))
            Return conflicts.Count = 0
        End Function

        ''' <summary>Drop: conflicts check, then AppointmentDrop; when allowed the appointment and its row move.</summary>
        Private Sub DropAppointment(apt As Appointment, target As TimeInterval, res As Resource)
            Dim copy = apt.Copy()
            copy.Start = target.Start : copy.End = target.End
            If res.RowHandle >= 0 Then copy.ResourceId = res.Id
            If copy.SameData(apt) Then Return
            m_busy += 1
            Try
                If Not CheckConflicts(apt, copy) Then Return
                Dim e As New AppointmentDragEventArgs(apt, copy, target, res)
                RaiseEvent AppointmentDrop(Me, e)
                If Not e.Allow Then Return
                apt.Start = copy.Start : apt.End = copy.End : apt.ResourceId = copy.ResourceId
                If m_storage IsNot Nothing Then m_storage.Appointments.Update(apt)
                m_selection = target
                m_selectedResource = res
            Finally
                m_busy -= 1
                Invalidate()
            End Try
        End Sub

        ' ---- flyout ----

        Private Sub OnHoverTick(sender As Object, e As EventArgs)
            m_hoverTimer.Stop()
            If m_hoverApt Is Nothing OrElse m_dragging OrElse Not Visible Then Return
            ShowFlyout(m_hoverApt)
        End Sub

        Private Sub ShowFlyout(apt As Appointment)
            HideFlyout()
            Dim e As New AppointmentFlyoutShowingEventArgs(New AppointmentFlyoutData(apt))
            RaiseEvent AppointmentFlyoutShowing(Me, e)
            If e.Cancel Then Return
            Dim content = e.Control
            If content Is Nothing Then
                content = New Label() With {.AutoSize = True, .Padding = New Padding(6), .BackColor = SystemColors.Info,
                    .Text = apt.Subject & vbCrLf & apt.Start.ToString("g") & " - " & apt.End.ToString("t") &
                            If(String.IsNullOrEmpty(apt.Location), "", vbCrLf & apt.Location)}
            End If
            Dim f As New FlyoutForm()
            Dim sz = If(content.AutoSize, content.GetPreferredSize(Size.Empty), content.Size)
            If sz.Width <= 0 OrElse sz.Height <= 0 Then sz = content.PreferredSize
            content.Location = New Point(1, 1)
            content.Size = sz
            f.ClientSize = New Size(sz.Width + 2, sz.Height + 2)
            f.Controls.Add(content)
            Dim p = Cursor.Position + New Size(16, 16)
            Dim wa = Screen.FromPoint(p).WorkingArea
            If p.X + f.Width > wa.Right Then p.X = Math.Max(wa.Left, wa.Right - f.Width)
            If p.Y + f.Height > wa.Bottom Then p.Y = Math.Max(wa.Top, Cursor.Position.Y - f.Height - 4)
            f.Location = p
            m_flyout = f
            f.Show(FindForm())
        End Sub

        Private Sub HideFlyout()
            If m_flyout Is Nothing Then Return
            Dim f = m_flyout
            m_flyout = Nothing
            f.Close()
            f.Dispose()
        End Sub

        ''' <summary>A borderless popup that does not take the focus.</summary>
        Private Class FlyoutForm
            Inherits Form
            Public Sub New()
                FormBorderStyle = FormBorderStyle.None
                ShowInTaskbar = False
                StartPosition = FormStartPosition.Manual
                BackColor = Color.DimGray
                TopMost = True
            End Sub
            Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
                Get
                    Return True
                End Get
            End Property
        End Class

        ' ---- printing ----

        Private ReadOnly Property PrintTitle As String
            Get
                Return "Schedule " & m_start.ToString("dddd dd MMM yyyy", Globalization.CultureInfo.InvariantCulture)
            End Get
        End Property

        ''' <summary>The whole visible day (all rows) fitted into the page's margin bounds.</summary>
        Private Sub RenderPage(g As Graphics, b As Rectangle)
            Dim titleFont = If(Appearance.HeaderCaption.Font, Font)
            Dim titleH = titleFont.Height + 8
            g.DrawString(PrintTitle, titleFont, Brushes.Black, b.X, b.Y)
            Dim area As New Rectangle(b.X, b.Y + titleH, b.Width, b.Height - titleH)
            Dim L = BuildLayout(g, area, 0, RowHeight)
            Dim rh = Math.Max(6, (area.Bottom - L.GridTop) \ RowCount)
            L = BuildLayout(g, area, 0, rh)
            L.RowsShown = RowCount
            Render(g, L, True)
        End Sub

        Private Function CreatePrintDocument() As PrintDocument
            Dim doc As New PrintDocument() With {.DocumentName = PrintTitle}
            doc.DefaultPageSettings.Landscape = True
            AddHandler doc.PrintPage, Sub(s, e)
                                          RenderPage(e.Graphics, e.MarginBounds)
                                          e.HasMorePages = False
                                      End Sub
            Return doc
        End Function

        ''' <summary>Prints the visible day on the default printer.</summary>
        Public Sub Print()
            Using doc = CreatePrintDocument()
                doc.Print()
            End Using
        End Sub

        ''' <summary>
        ''' Shows the visible day as it will print (an A4 landscape page) in a preview window whose
        ''' Print button sends it to the printer chosen in the print dialog.
        ''' </summary>
        Public Sub ShowPrintPreview()
            Dim page As New Bitmap(1169, 827)
            Using g = Graphics.FromImage(page)
                g.Clear(Color.White)
                RenderPage(g, New Rectangle(60, 60, page.Width - 120, page.Height - 120))
            End Using
            Using f As New Form() With {.Text = "Print Preview - " & PrintTitle, .Width = 1000, .Height = 760,
                                        .StartPosition = FormStartPosition.CenterParent, .ShowInTaskbar = False},
                  pic As New PictureBox() With {.Image = page, .SizeMode = PictureBoxSizeMode.Zoom, .Dock = DockStyle.Fill, .BackColor = Color.Gray},
                  bar As New ToolStrip()
                Dim printButton = bar.Items.Add("Print...")
                Dim closeButton = bar.Items.Add("Close")
                AddHandler printButton.Click, Sub()
                                                  Try
                                                      Using doc = CreatePrintDocument(), dlg As New PrintDialog() With {.Document = doc, .UseEXDialog = True}
                                                          If dlg.ShowDialog(f) = DialogResult.OK Then doc.Print()
                                                      End Using
                                                  Catch ex As Exception
                                                      MessageBox.Show(f, ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                  End Try
                                              End Sub
                AddHandler closeButton.Click, Sub() f.Close()
                f.Controls.Add(pic)
                f.Controls.Add(bar)
                f.ShowDialog(FindForm())
            End Using
            page.Dispose()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                HideFlyout()
                m_hoverTimer.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

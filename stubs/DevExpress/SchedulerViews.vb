' Stand-in for DevExpress WinForms: DevExpress.XtraScheduler views, options, appearance and event data
' used by the appointment book (DayView and the other view objects, time rulers, customization and view
' options, scheduler services, and the EventArgs of the SchedulerControl events).
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraScheduler

    Public Class AppointmentDisplayOptions
        Public Sub New()
        End Sub
        Public Property AutoAdjustForeColor As AdjustColorMode = AdjustColorMode.Auto
    End Class

    ''' <summary>A view of the scheduler. The stand-in draws the day view; the others keep their settings.</summary>
    Public Class SchedulerViewBase
        Friend Owner As SchedulerControl
        Friend Sub New(owner As SchedulerControl)
            Me.Owner = owner
        End Sub
        Public Property AppointmentDisplayOptions As New AppointmentDisplayOptions()
        Public Property Enabled As Boolean = True
        ''' <summary>The days on screen.</summary>
        Public Function GetVisibleIntervals() As TimeIntervalCollection
            Dim c As New TimeIntervalCollection()
            Dim d = Owner.Start.Date
            c.Add(New TimeInterval(d, d.AddDays(1)))
            Return c
        End Function
        ''' <summary>The time cells the user selected.</summary>
        Public ReadOnly Property SelectedInterval As TimeInterval
            Get
                Return Owner.SelectedIntervalCore
            End Get
        End Property
    End Class

    Public Class TimeRuler
        Public Sub New()
        End Sub
        Public Property AlwaysShowTimeDesignator As Boolean
        Public Property ShowMinutes As Boolean
        Public Property TimeMarkerVisibility As TimeMarkerVisibility = TimeMarkerVisibility.TodayView
    End Class

    Public Class TimeRulerCollection
        Inherits Collection(Of TimeRuler)
    End Class

    Public Class DayView
        Inherits SchedulerViewBase
        Private m_topRowTime As TimeSpan
        Friend Sub New(owner As SchedulerControl)
            MyBase.New(owner)
        End Sub
        Public ReadOnly Property TimeRulers As New TimeRulerCollection()
        Public Property VisibleTime As New TimeOfDayInterval()
        Public Property VisibleTimeSnapMode As Boolean
        Public Property ShowAllAppointmentsAtTimeCells As Boolean
        ''' <summary>Length of one time cell.</summary>
        Friend Property TimeScale As TimeSpan = TimeSpan.FromMinutes(30)
        ''' <summary>Time of the first row on screen; setting it scrolls the view.</summary>
        Public Property TopRowTime As TimeSpan
            Get
                Return m_topRowTime
            End Get
            Set(value As TimeSpan)
                m_topRowTime = value
                Owner.OnTopRowTimeChanged()
            End Set
        End Property
    End Class

    Public Class WorkWeekView
        Inherits DayView
        Friend Sub New(owner As SchedulerControl)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class FullWeekView
        Inherits DayView
        Friend Sub New(owner As SchedulerControl)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class YearView
        Inherits SchedulerViewBase
        Friend Sub New(owner As SchedulerControl)
            MyBase.New(owner)
        End Sub
        Public Property UseOptimizedScrolling As Boolean = True
    End Class

    Public Class SchedulerViewRepository
        Friend Sub New(owner As SchedulerControl)
            DayView = New DayView(owner)
            WorkWeekView = New WorkWeekView(owner)
            FullWeekView = New FullWeekView(owner)
            YearView = New YearView(owner)
            AgendaView = New SchedulerViewBase(owner)
            GanttView = New SchedulerViewBase(owner)
            MonthView = New SchedulerViewBase(owner)
            TimelineView = New SchedulerViewBase(owner)
            WeekView = New SchedulerViewBase(owner)
        End Sub
        Public ReadOnly Property DayView As DayView
        Public ReadOnly Property WorkWeekView As WorkWeekView
        Public ReadOnly Property FullWeekView As FullWeekView
        Public ReadOnly Property YearView As YearView
        Public ReadOnly Property AgendaView As SchedulerViewBase
        Public ReadOnly Property GanttView As SchedulerViewBase
        Public ReadOnly Property MonthView As SchedulerViewBase
        Public ReadOnly Property TimelineView As SchedulerViewBase
        Public ReadOnly Property WeekView As SchedulerViewBase
    End Class

    Public Class SchedulerOptionsCustomization
        Public Property AllowAppointmentConflicts As AppointmentConflictsMode = AppointmentConflictsMode.Allowed
        Public Property AllowAppointmentCreate As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDelete As UsedAppointmentType = UsedAppointmentType.All
    End Class

    Public Class ResourceHeaderOptions
        Public Property ImageSize As Size
        Public Property ImageSizeMode As HeaderImageSizeMode
    End Class

    Public Class SchedulerOptionsView
        Public ReadOnly Property ResourceHeaders As New ResourceHeaderOptions()
    End Class

    Public Class SchedulerAppearance
        Public ReadOnly Property Appointment As New AppearanceObject()
        Public ReadOnly Property HeaderCaption As New AppearanceObject()
        Public ReadOnly Property ResourceHeaderCaption As New AppearanceObject()
    End Class

    Public Class SchedulerStateService
        Private ReadOnly m_owner As SchedulerControl
        Friend Sub New(owner As SchedulerControl)
            m_owner = owner
        End Sub
        ''' <summary>False while the control is in the middle of a drag or an event.</summary>
        Public ReadOnly Property IsDataRefreshAllowed As Boolean
            Get
                Return Not m_owner.IsBusy
            End Get
        End Property
    End Class

    Public Class SchedulerServices
        Friend Sub New(owner As SchedulerControl)
            SchedulerState = New SchedulerStateService(owner)
        End Sub
        Public ReadOnly Property SchedulerState As SchedulerStateService
    End Class

    ' ---- event data ----

    Public Class AppointmentEventArgs
        Inherits EventArgs
        Public Sub New(apt As Appointment)
            Appointment = apt
        End Sub
        Public ReadOnly Property Appointment As Appointment
    End Class

    Public Class AppointmentFormEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(apt As Appointment)
            MyBase.New(apt)
        End Sub
        Public Property DialogResult As DialogResult = DialogResult.None
        Public Property Handled As Boolean
        Public Property OpenRecurrenceForm As Boolean
    End Class

    Public Class AppointmentOperationEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(apt As Appointment)
            MyBase.New(apt)
        End Sub
        Public Property Allow As Boolean = True
    End Class

    ''' <summary>Conflicts of an appointment; the change goes ahead only when the handler leaves Conflicts empty.</summary>
    Public Class AppointmentConflictEventArgs
        Inherits AppointmentEventArgs
        Public Sub New(apt As Appointment, clone As Appointment, conflicts As AppointmentBaseCollection)
            MyBase.New(apt)
            AppointmentClone = clone
            Me.Conflicts = conflicts
            Interval = New TimeInterval(clone.Start, clone.End)
        End Sub
        Public ReadOnly Property AppointmentClone As Appointment
        Public ReadOnly Property Conflicts As AppointmentBaseCollection
        Public ReadOnly Property Interval As TimeInterval
    End Class

    Public Class AppointmentDragEventArgs
        Inherits EventArgs
        Public Sub New(source As Appointment, edited As Appointment, hitInterval As TimeInterval, hitResource As Resource)
            SourceAppointment = source
            EditedAppointment = edited
            Me.HitInterval = hitInterval
            Me.HitResource = hitResource
        End Sub
        Public ReadOnly Property SourceAppointment As Appointment
        Public ReadOnly Property EditedAppointment As Appointment
        Public ReadOnly Property HitInterval As TimeInterval
        Public ReadOnly Property HitResource As Resource
        Public Property Allow As Boolean = True
    End Class

    Public Class AppointmentViewInfoCustomizingEventArgs
        Inherits EventArgs
        Public Sub New(viewInfo As Drawing.AppointmentViewInfo)
            Me.ViewInfo = viewInfo
        End Sub
        Public ReadOnly Property ViewInfo As Drawing.AppointmentViewInfo
    End Class

    ''' <summary>Custom painting of one element; DrawDefault paints it the standard way.</summary>
    Public Class CustomDrawObjectEventArgs
        Inherits EventArgs
        Private ReadOnly m_drawDefault As Action
        Public Sub New(objectInfo As Object, graphics As Graphics, bounds As Rectangle, drawDefault As Action)
            Me.ObjectInfo = objectInfo
            Me.Graphics = graphics
            Me.Bounds = bounds
            m_drawDefault = drawDefault
        End Sub
        Public ReadOnly Property ObjectInfo As Object
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public Property Handled As Boolean
        Public Sub DrawDefault()
            If m_drawDefault IsNot Nothing Then m_drawDefault()
        End Sub
    End Class

    Public Class AppointmentFlyoutData
        Public Sub New(apt As Appointment)
            Appointment = apt
        End Sub
        Public ReadOnly Property Appointment As Appointment
    End Class

    ''' <summary>The popup shown while the mouse rests on an appointment; a handler may put its own Control in.</summary>
    Public Class AppointmentFlyoutShowingEventArgs
        Inherits CancelEventArgs
        Public Sub New(data As AppointmentFlyoutData)
            FlyoutData = data
        End Sub
        Public ReadOnly Property FlyoutData As AppointmentFlyoutData
        Public Property Control As Control
    End Class

    ''' <summary>Reachable as DevExpress.XtraScheduler.AppointmentViewInfo; the views create this type.</summary>
    Public Class AppointmentViewInfo
        Inherits Drawing.AppointmentViewInfo
        Friend Sub New(apt As Appointment, appearance As AppearanceObject)
            MyBase.New(apt, appearance)
        End Sub
    End Class

End Namespace

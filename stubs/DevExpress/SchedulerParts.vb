' Stand-in for DevExpress WinForms: DevExpress.XtraScheduler.Drawing (view infos of time cells and
' appointments, plus ColorTranslator/Image forwarders to System.Drawing because a project file that imports
' DevExpress.XtraScheduler writes Drawing.ColorTranslator / Drawing.Image), DevExpress.XtraScheduler.UI
' (AppointmentFormController, BoolInvertBinding, SchedulerBarController, SchedulerTimeEdit) and
' DevExpress.XtraScheduler.Localization (SchedulerLocalizer).
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler.Localization

Namespace DevExpress.XtraScheduler.Drawing

    ''' <summary>A selectable time span on screen: its bounds, interval and resource.</summary>
    Public Class SelectableIntervalViewInfo
        Friend Sub New(bounds As Rectangle, graphics As Graphics, interval As TimeInterval, resource As Resource)
            Me.Bounds = bounds
            Me.Graphics = graphics
            Me.Interval = interval
            Me.Resource = resource
        End Sub
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Interval As TimeInterval
        Public ReadOnly Property Resource As Resource
        Public Property Selected As Boolean
    End Class

    ''' <summary>One time cell of the day view.</summary>
    Public Class SchedulerViewCellBase
        Inherits SelectableIntervalViewInfo
        Friend Sub New(bounds As Rectangle, graphics As Graphics, interval As TimeInterval, resource As Resource)
            MyBase.New(bounds, graphics, interval, resource)
        End Sub
    End Class

    ''' <summary>How one appointment will be painted; AppointmentViewInfoCustomizing may change Appearance.</summary>
    Public Class AppointmentViewInfo
        Friend Sub New(apt As Appointment, appearance As AppearanceObject)
            Me.Appointment = apt
            Me.Appearance = appearance
        End Sub
        Public ReadOnly Property Appointment As Appointment
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property Bounds As System.Drawing.Rectangle
    End Class

    ''' <summary>Forwards to System.Drawing.ColorTranslator.</summary>
    Public NotInheritable Class ColorTranslator
        Private Sub New()
        End Sub
        Public Shared Function FromHtml(htmlColor As String) As Color
            Return System.Drawing.ColorTranslator.FromHtml(htmlColor)
        End Function
    End Class

    ''' <summary>Forwards to System.Drawing.Image.</summary>
    Public NotInheritable Class Image
        Private Sub New()
        End Sub
        Public Shared Function FromFile(filename As String) As System.Drawing.Image
            Return System.Drawing.Image.FromFile(filename)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraScheduler.Localization

    Public NotInheritable Class SchedulerLocalizer
        Private Sub New()
        End Sub
        Public Shared Function GetString(id As SchedulerStringId) As String
            Select Case id
                Case SchedulerStringId.Msg_InvalidStringValue : Return "The value entered is not valid."
                Case SchedulerStringId.Msg_ConflictNotResolved : Return "This appointment overlaps other appointments of the same resource. Change its time or resource."
                Case SchedulerStringId.Caption_Appointment : Return "Appointment"
                Case SchedulerStringId.Caption_Warning : Return "Warning"
            End Select
            Return id.ToString()
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraScheduler.UI

    ''' <summary>Edits a copy of an appointment for an appointment form and applies it back.</summary>
    Public Class AppointmentFormController
        Implements INotifyPropertyChanged

        Private ReadOnly m_control As SchedulerControl
        Private ReadOnly m_source As Appointment
        Private ReadOnly m_copy As Appointment
        Private ReadOnly m_isNew As Boolean
        Private m_readOnly As Boolean

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Public Sub New(control As SchedulerControl, apt As Appointment)
            m_control = control
            m_source = apt
            m_copy = apt.Copy()
            m_isNew = apt.SourceItem Is Nothing
        End Sub

        Protected Sub OnPropertyChanged(name As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(name))
        End Sub

        Public ReadOnly Property EditedAppointmentCopy As Appointment
            Get
                Return m_copy
            End Get
        End Property

        Public ReadOnly Property IsNewAppointment As Boolean
            Get
                Return m_isNew
            End Get
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return m_readOnly
            End Get
            Set(value As Boolean)
                If m_readOnly = value Then Return
                m_readOnly = value
                OnPropertyChanged("ReadOnly")
                OnPropertyChanged("IsDateTimeEditable")
            End Set
        End Property

        Public ReadOnly Property AppointmentType As AppointmentType
            Get
                Return m_copy.Type
            End Get
        End Property

        Public ReadOnly Property Caption As String
            Get
                Dim subject = If(String.IsNullOrEmpty(m_copy.Subject), "Untitled", m_copy.Subject)
                Return subject & " - " & SchedulerLocalizer.GetString(SchedulerStringId.Caption_Appointment)
            End Get
        End Property

        Public ReadOnly Property IsDateTimeEditable As Boolean
            Get
                Return Not m_readOnly
            End Get
        End Property

        Public ReadOnly Property IsTimeVisible As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>Start day of the edited appointment; setting it keeps the time of day and the duration.</summary>
        Public Property DisplayStartDate As Date
            Get
                Return m_copy.Start.Date
            End Get
            Set(value As Date)
                MoveStart(value.Date + m_copy.Start.TimeOfDay)
            End Set
        End Property

        ''' <summary>Start time of the edited appointment; setting it keeps the day and the duration.</summary>
        Public Property DisplayStartTime As Date
            Get
                Return m_copy.Start
            End Get
            Set(value As Date)
                MoveStart(m_copy.Start.Date + value.TimeOfDay)
            End Set
        End Property

        Private Sub MoveStart(newStart As Date)
            If newStart = m_copy.Start Then Return
            Dim d = m_copy.Duration
            m_copy.Start = newStart
            m_copy.End = newStart + d
            OnPropertyChanged("DisplayStartDate")
            OnPropertyChanged("DisplayStartTime")
        End Sub

        Public Function IsAppointmentChanged() As Boolean
            Return Not m_copy.SameData(m_source)
        End Function

        ''' <summary>True when the copy overlaps no other appointment of its resource, or the scheduler allows it.</summary>
        Public Function IsConflictResolved() As Boolean
            Return m_control.CheckConflicts(m_source, m_copy)
        End Function

        Public Function GetMessageBoxCaption(id As SchedulerStringId) As String
            Return SchedulerLocalizer.GetString(SchedulerStringId.Caption_Warning)
        End Function

        ''' <summary>Copies the edits to the appointment and its data source row (a new one gets a row).</summary>
        Public Sub ApplyChanges()
            m_source.CopyFrom(m_copy)
            If m_control.Storage Is Nothing Then Return
            If m_isNew Then
                m_control.Storage.Appointments.Add(m_source)
            Else
                m_control.Storage.Appointments.Update(m_source)
            End If
        End Sub
    End Class

    ''' <summary>A Binding that shows the inverse of a Boolean source property.</summary>
    Public Class BoolInvertBinding
        Inherits Binding
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            MyBase.New(propertyName, dataSource, dataMember)
        End Sub
        Protected Overrides Sub OnFormat(cevent As ConvertEventArgs)
            MyBase.OnFormat(cevent)
            If TypeOf cevent.Value Is Boolean Then cevent.Value = Not CBool(cevent.Value)
        End Sub
        Protected Overrides Sub OnParse(cevent As ConvertEventArgs)
            MyBase.OnParse(cevent)
            If TypeOf cevent.Value Is Boolean Then cevent.Value = Not CBool(cevent.Value)
        End Sub
    End Class

    ''' <summary>Links scheduler commands to a SchedulerControl (no bars are built by the stand-in).</summary>
    Public Class SchedulerBarController
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property Control As SchedulerControl
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The time editor of the appointment form.</summary>
    Public Class SchedulerTimeEdit
        Inherits DevExpress.XtraEditors.TimeEdit
    End Class

End Namespace

' Namespaces the project imports without using any of their members.
Namespace DevExpress
    ''' <summary>Marks a namespace the project imports; nothing in it is used.</summary>
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.Data
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.Office.Utils
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.Utils.Drawing
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.Utils.Extensions
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.Utils.Taskbar.Constants
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraGrid
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraGrid.Columns
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraGrid.Views.Grid
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraPrinting
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraPrinting.BarCode
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraPrinting.Native
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraReports
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraReports.UI
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraReports.Templates
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraRichEdit
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraScheduler.Native
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace
Namespace DevExpress.XtraScheduler.Reporting
    Public NotInheritable Class StandInNamespace
        Private Sub New()
        End Sub
    End Class
End Namespace

' Stand-in for DevExpress WinForms: DevExpress.XtraScheduler data side (SchedulerStorage with its
' appointment, resource and dependency storages bound to a DataSource through Mappings and
' CustomFieldMappings; Appointment, Resource, TimeInterval and the enums and event data the forms use).
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraScheduler

    Public Enum AdjustColorMode
        Auto = 0
        Disabled = 1
    End Enum

    Public Enum AppointmentConflictsMode
        Allowed = 0
        Forbidden = 1
        Custom = 2
    End Enum

    Public Enum UsedAppointmentType
        None = 0
        Recurring = 1
        NonRecurring = 2
        All = 3
        Custom = 4
    End Enum

    Public Enum AppointmentType
        Normal = 0
        Pattern = 1
        Occurrence = 2
        ChangedOccurrence = 3
        DeletedOccurrence = 4
    End Enum

    Public Enum SchedulerGroupType
        None = 0
        [Date] = 1
        Resource = 2
    End Enum

    Public Enum HeaderImageSizeMode
        Normal = 0
        CenterImage = 1
        StretchImage = 2
        ZoomImage = 3
    End Enum

    Public Enum TimeMarkerVisibility
        Never = 0
        Always = 1
        TodayView = 2
    End Enum

    Public Enum SchedulerStringId
        Msg_InvalidStringValue = 0
        Msg_ConflictNotResolved = 1
        Caption_Appointment = 2
        Caption_Warning = 3
    End Enum

    ''' <summary>A span of time from Start up to End.</summary>
    Public Class TimeInterval
        Public Sub New(start As Date, [end] As Date)
            Me.Start = start
            Me.End = If([end] < start, start, [end])
        End Sub
        Public Property Start As Date
        Public Property [End] As Date
        Public ReadOnly Property Duration As TimeSpan
            Get
                Return [End] - Start
            End Get
        End Property
        ''' <summary>True when the two overlap by more than a shared bound.</summary>
        Public Function IntersectsWithExcludingBounds(other As TimeInterval) As Boolean
            If other Is Nothing Then Return False
            Return Start < other.End AndAlso other.Start < [End]
        End Function
        Public Overrides Function ToString() As String
            Return Start.ToString() & " - " & [End].ToString()
        End Function
    End Class

    Public Class TimeIntervalCollection
        Inherits Collection(Of TimeInterval)
        Public ReadOnly Property Start As Date
            Get
                Return If(Count = 0, Date.MinValue, Me.Min(Function(i) i.Start))
            End Get
        End Property
        Public ReadOnly Property [End] As Date
            Get
                Return If(Count = 0, Date.MinValue, Me.Max(Function(i) i.End))
            End Get
        End Property
    End Class

    ''' <summary>A time-of-day range, e.g. the hours a day view shows.</summary>
    Public Class TimeOfDayInterval
        Public Sub New()
            Me.New(TimeSpan.Zero, TimeSpan.FromDays(1))
        End Sub
        Public Sub New(start As TimeSpan, [end] As TimeSpan)
            Me.Start = start
            Me.End = [end]
        End Sub
        Public Property Start As TimeSpan
        Public Property [End] As TimeSpan
    End Class

    ''' <summary>Values of the custom field mappings by field name.</summary>
    Public Class CustomFieldCollection
        Private ReadOnly m_values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Default Public Property Item(name As String) As Object
            Get
                Dim v As Object = Nothing
                m_values.TryGetValue(name, v)
                Return v
            End Get
            Set(value As Object)
                m_values(name) = value
            End Set
        End Property
        Friend Sub CopyFrom(other As CustomFieldCollection)
            m_values.Clear()
            For Each kv In other.m_values
                m_values(kv.Key) = kv.Value
            Next
        End Sub
    End Class

    Public Class Appointment
        Public Sub New()
        End Sub
        Public Property Start As Date
        Public Property [End] As Date
        Public Property Subject As String = ""
        Public Property Description As String = ""
        Public Property Location As String = ""
        Public Property ResourceId As Object
        Public Property Label As Object
        Public Property Status As Object
        Public Property Type As AppointmentType = AppointmentType.Normal
        Public ReadOnly Property CustomFields As New CustomFieldCollection()
        Public ReadOnly Property Duration As TimeSpan
            Get
                Return [End] - Start
            End Get
        End Property
        ''' <summary>The data source item (e.g. DataRowView) the appointment was read from; Nothing for a new one.</summary>
        Friend Property SourceItem As Object

        Friend Function Copy() As Appointment
            Dim c As New Appointment()
            c.CopyFrom(Me)
            c.SourceItem = SourceItem
            Return c
        End Function

        Friend Sub CopyFrom(other As Appointment)
            Start = other.Start : [End] = other.End
            Subject = other.Subject : Description = other.Description : Location = other.Location
            ResourceId = other.ResourceId : Label = other.Label : Status = other.Status : Type = other.Type
            CustomFields.CopyFrom(other.CustomFields)
        End Sub

        Friend Function SameData(other As Appointment) As Boolean
            Return Start = other.Start AndAlso [End] = other.End AndAlso Subject = other.Subject AndAlso
                Description = other.Description AndAlso Location = other.Location AndAlso
                DataBinder.SameKey(ResourceId, other.ResourceId)
        End Function
    End Class

    Public Class Resource
        Public Sub New()
        End Sub
        Public Property Id As Object
        Public Property Caption As String = ""
        Public Property Image As Image
        ''' <summary>Index of the resource's row in the data source; -1 for the "no resource" column.</summary>
        Public Property RowHandle As Integer = -1
        Public ReadOnly Property CustomFields As New CustomFieldCollection()
        Public Sub SetImage(image As Image)
            Me.Image = image
        End Sub
        Friend Shared ReadOnly Empty As New Resource() With {.Caption = "", .RowHandle = -1}
    End Class

    Public Class ResourceCollection
        Inherits Collection(Of Resource)
    End Class

    Public Class AppointmentCollection
        Inherits Collection(Of Appointment)
    End Class

    Public Class AppointmentBaseCollection
        Inherits Collection(Of Appointment)
    End Class

    ' ---- mappings ----

    Public Class AppointmentMappingInfo
        Public Property Start As String
        Public Property [End] As String
        Public Property Subject As String
        Public Property Description As String
        Public Property Location As String
        Public Property ResourceId As String
        Public Property Label As String
        Public Property Status As String
    End Class

    Public Class ResourceMappingInfo
        Public Property Id As String
        Public Property Caption As String
        Public Property ParentId As String
    End Class

    Public Class AppointmentDependencyMappingInfo
        Public Property DependentId As String
        Public Property ParentId As String
    End Class

    ''' <summary>A custom field: Name is the key in CustomFields, Member the data source column.</summary>
    Public MustInherit Class CustomFieldMapping
        Protected Sub New(name As String, member As String)
            Me.Name = name
            Me.Member = member
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Member As String
    End Class

    Public Class AppointmentCustomFieldMapping
        Inherits CustomFieldMapping
        Public Sub New(name As String, member As String)
            MyBase.New(name, member)
        End Sub
    End Class

    Public Class ResourceCustomFieldMapping
        Inherits CustomFieldMapping
        Public Sub New(name As String, member As String)
            MyBase.New(name, member)
        End Sub
    End Class

    Public Class CustomFieldMappingCollection
        Inherits Collection(Of CustomFieldMapping)
    End Class

    ''' <summary>Reads and writes data source items (DataRowView or any object) by member name.</summary>
    Friend NotInheritable Class DataBinder
        Private Sub New()
        End Sub

        Public Shared Function GetList(dataSource As Object) As IList
            If dataSource Is Nothing Then Return Nothing
            Return TryCast(ListBindingHelper.GetList(dataSource), IList)
        End Function

        Public Shared Function GetValue(item As Object, member As String) As Object
            If item Is Nothing OrElse String.IsNullOrEmpty(member) Then Return Nothing
            Dim v As Object = Nothing
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                If drv.Row.RowState = DataRowState.Deleted OrElse drv.Row.RowState = DataRowState.Detached Then Return Nothing
                If drv.Row.Table.Columns.Contains(member) Then v = drv.Row(member)
            Else
                Dim pd = TypeDescriptor.GetProperties(item).Find(member, True)
                If pd IsNot Nothing Then v = pd.GetValue(item)
            End If
            Return If(TypeOf v Is DBNull, Nothing, v)
        End Function

        ''' <summary>Writes a value when the member exists and the value differs.</summary>
        Public Shared Sub SetValue(item As Object, member As String, value As Object)
            If item Is Nothing OrElse String.IsNullOrEmpty(member) Then Return
            Dim current = GetValue(item, member)
            If SameKey(current, value) Then Return
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                If drv.Row.Table.Columns.Contains(member) Then drv.Row(member) = If(value, DBNull.Value)
            Else
                Dim pd = TypeDescriptor.GetProperties(item).Find(member, True)
                If pd IsNot Nothing AndAlso Not pd.IsReadOnly Then pd.SetValue(item, value)
            End If
        End Sub

        ''' <summary>Same value whatever the boxed type (1 and 1L and "1" match; Nothing and "" match).</summary>
        Public Shared Function SameKey(a As Object, b As Object) As Boolean
            Dim sa = If(a Is Nothing OrElse TypeOf a Is DBNull, "", Convert.ToString(a, Globalization.CultureInfo.InvariantCulture))
            Dim sb = If(b Is Nothing OrElse TypeOf b Is DBNull, "", Convert.ToString(b, Globalization.CultureInfo.InvariantCulture))
            Return sa = sb
        End Function

        Public Shared Function ToText(v As Object) As String
            Return If(v Is Nothing, "", Convert.ToString(v))
        End Function
    End Class

    ''' <summary>Common part of the storages: a DataSource watched for changes, loaded on demand.</summary>
    Public MustInherit Class PersistentObjectStorageBase
        Private m_dataSource As Object
        Private m_watched As IBindingList
        Private m_dirty As Boolean = True
        Private m_loading As Boolean
        Friend ReadOnly Owner As SchedulerStorage

        Friend Sub New(owner As SchedulerStorage)
            Me.Owner = owner
        End Sub

        Public Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(value As Object)
                m_dataSource = value
                If m_watched IsNot Nothing Then RemoveHandler m_watched.ListChanged, AddressOf OnListChanged
                m_watched = TryCast(value, IBindingList)
                If m_watched Is Nothing Then m_watched = TryCast(DataBinder.GetList(value), IBindingList)
                If m_watched IsNot Nothing Then AddHandler m_watched.ListChanged, AddressOf OnListChanged
                MarkDirty()
            End Set
        End Property

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If Not m_loading Then MarkDirty()
        End Sub

        Friend Sub MarkDirty()
            m_dirty = True
            Owner.OnDataChanged()
        End Sub

        Friend Sub EnsureLoaded()
            If Not m_dirty OrElse m_loading Then Return
            m_dirty = False
            m_loading = True
            Try
                Load(DataBinder.GetList(m_dataSource))
            Finally
                m_loading = False
            End Try
            AfterLoad()
        End Sub

        Protected MustOverride Sub Load(list As IList)
        Protected Overridable Sub AfterLoad()
        End Sub

        Friend Function SourceList() As IList
            Return DataBinder.GetList(m_dataSource)
        End Function

        ''' <summary>Runs a write to the data source without reloading in the middle of it.</summary>
        Friend Sub Write(action As Action)
            m_loading = True
            Try
                action()
            Finally
                m_loading = False
            End Try
            MarkDirty()
        End Sub
    End Class

    Public Class AppointmentStorage
        Inherits PersistentObjectStorageBase

        Private ReadOnly m_items As New AppointmentCollection()

        Friend Sub New(owner As SchedulerStorage)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Mappings As New AppointmentMappingInfo()
        Public ReadOnly Property CustomFieldMappings As New CustomFieldMappingCollection()

        Public ReadOnly Property Items As AppointmentCollection
            Get
                EnsureLoaded()
                Return m_items
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Protected Overrides Sub Load(list As IList)
            m_items.Clear()
            If list Is Nothing Then Return
            For Each item In list
                Dim s = DataBinder.GetValue(item, Mappings.Start)
                If s Is Nothing Then Continue For
                Dim a As New Appointment()
                a.SourceItem = item
                a.Start = Convert.ToDateTime(s)
                Dim en = DataBinder.GetValue(item, Mappings.End)
                a.End = If(en Is Nothing, a.Start, Convert.ToDateTime(en))
                If a.End < a.Start Then a.End = a.Start
                a.Subject = DataBinder.ToText(DataBinder.GetValue(item, Mappings.Subject))
                a.Description = DataBinder.ToText(DataBinder.GetValue(item, Mappings.Description))
                a.Location = DataBinder.ToText(DataBinder.GetValue(item, Mappings.Location))
                a.ResourceId = DataBinder.GetValue(item, Mappings.ResourceId)
                a.Label = DataBinder.GetValue(item, Mappings.Label)
                a.Status = DataBinder.GetValue(item, Mappings.Status)
                For Each m In CustomFieldMappings
                    a.CustomFields(m.Name) = DataBinder.GetValue(item, m.Member)
                Next
                m_items.Add(a)
            Next
        End Sub

        ''' <summary>Writes the appointment's values back to its data source item.</summary>
        Friend Sub Update(apt As Appointment)
            If apt.SourceItem Is Nothing Then Return
            Write(Sub() WriteItem(apt.SourceItem, apt))
        End Sub

        Private Sub WriteItem(item As Object, apt As Appointment)
            DataBinder.SetValue(item, Mappings.Start, apt.Start)
            DataBinder.SetValue(item, Mappings.End, apt.End)
            DataBinder.SetValue(item, Mappings.Subject, apt.Subject)
            DataBinder.SetValue(item, Mappings.Description, apt.Description)
            DataBinder.SetValue(item, Mappings.Location, apt.Location)
            DataBinder.SetValue(item, Mappings.ResourceId, apt.ResourceId)
            For Each m In CustomFieldMappings
                DataBinder.SetValue(item, m.Member, apt.CustomFields(m.Name))
            Next
        End Sub

        ''' <summary>Adds a new row for the appointment to the data source.</summary>
        Friend Sub Add(apt As Appointment)
            Dim bl = TryCast(SourceList(), IBindingList)
            If bl Is Nothing OrElse Not bl.AllowNew Then Return
            Write(Sub()
                      Dim item = bl.AddNew()
                      WriteItem(item, apt)
                      Dim eo = TryCast(item, IEditableObject)
                      If eo IsNot Nothing Then eo.EndEdit()
                      apt.SourceItem = item
                  End Sub)
        End Sub

        ''' <summary>Removes the appointment's row from the data source.</summary>
        Friend Sub Remove(apt As Appointment)
            Dim item = apt.SourceItem
            If item Is Nothing Then Return
            Write(Sub()
                      Dim drv = TryCast(item, DataRowView)
                      If drv IsNot Nothing Then
                          If drv.Row.RowState <> DataRowState.Deleted AndAlso drv.Row.RowState <> DataRowState.Detached Then drv.Row.Delete()
                      Else
                          Dim l = SourceList()
                          If l IsNot Nothing AndAlso Not l.IsReadOnly AndAlso Not l.IsFixedSize Then l.Remove(item)
                      End If
                  End Sub)
        End Sub
    End Class

    Public Class ResourceStorage
        Inherits PersistentObjectStorageBase

        Private ReadOnly m_items As New ResourceCollection()

        Friend Sub New(owner As SchedulerStorage)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Mappings As New ResourceMappingInfo()
        Public ReadOnly Property CustomFieldMappings As New CustomFieldMappingCollection()

        Public ReadOnly Property Items As ResourceCollection
            Get
                EnsureLoaded()
                Return m_items
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Protected Overrides Sub Load(list As IList)
            m_items.Clear()
            If list Is Nothing Then Return
            Dim i As Integer = 0
            For Each item In list
                Dim r As New Resource() With {.RowHandle = i}
                r.Id = DataBinder.GetValue(item, Mappings.Id)
                r.Caption = DataBinder.ToText(DataBinder.GetValue(item, Mappings.Caption))
                For Each m In CustomFieldMappings
                    r.CustomFields(m.Name) = DataBinder.GetValue(item, m.Member)
                Next
                m_items.Add(r)
                i += 1
            Next
        End Sub

        Protected Overrides Sub AfterLoad()
            Owner.OnResourceCollectionLoaded()
        End Sub
    End Class

    ''' <summary>Links between appointments; kept as bound, not drawn by the day view.</summary>
    Public Class AppointmentDependencyStorage
        Public Property DataSource As Object
        Public ReadOnly Property Mappings As New AppointmentDependencyMappingInfo()
    End Class

    Public Interface ISchedulerStorage
        ReadOnly Property Appointments As AppointmentStorage
        ReadOnly Property Resources As ResourceStorage
    End Interface

    Public Class PersistentObjectCancelEventArgs
        Inherits CancelEventArgs
        Public Sub New(obj As Object)
            Me.Object = obj
        End Sub
        Public ReadOnly Property [Object] As Object
    End Class

    ''' <summary>The scheduler's data: appointments and resources read from their bound data sources.</summary>
    Public Class SchedulerStorage
        Inherits Component
        Implements ISupportInitialize, ISchedulerStorage

        Private ReadOnly m_appointments As AppointmentStorage
        Private ReadOnly m_resources As ResourceStorage

        Public Event ResourceCollectionLoaded As EventHandler
        Public Event AppointmentDeleting As EventHandler(Of PersistentObjectCancelEventArgs)
        ''' <summary>Raised when bound data changed, so views repaint.</summary>
        Friend Event DataChanged As EventHandler

        Public Sub New()
            m_appointments = New AppointmentStorage(Me)
            m_resources = New ResourceStorage(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Appointments As AppointmentStorage Implements ISchedulerStorage.Appointments
            Get
                Return m_appointments
            End Get
        End Property

        Public ReadOnly Property Resources As ResourceStorage Implements ISchedulerStorage.Resources
            Get
                Return m_resources
            End Get
        End Property

        Public ReadOnly Property AppointmentDependencies As New AppointmentDependencyStorage()

        Friend Sub OnDataChanged()
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnResourceCollectionLoaded()
            RaiseEvent ResourceCollectionLoaded(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Asks AppointmentDeleting; when not cancelled, removes the appointment's row.</summary>
        Friend Function DeleteAppointment(apt As Appointment) As Boolean
            Dim e As New PersistentObjectCancelEventArgs(apt)
            RaiseEvent AppointmentDeleting(Me, e)
            If e.Cancel Then Return False
            m_appointments.Remove(apt)
            Return True
        End Function

        ''' <summary>Re-reads both data sources on next use.</summary>
        Friend Sub RefreshData()
            m_resources.MarkDirty()
            m_appointments.MarkDirty()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

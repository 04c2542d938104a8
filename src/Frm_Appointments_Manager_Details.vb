' Edits one scheduler appointment for a client: its room, therapist, status, type, payment,
' remarks and a grid of booked services, whose durations and prices set the end time and total
' charge. Start date and time are bound two ways to a DevExpress AppointmentFormController built
' in the constructor. MyBase.OnLoad raises Load first, so CustomAppointmentForm_Load creates con
' and fills the dataset tables before OnLoad calls LoadFormData. Saving writes the appointment and
' its details through table adapters, then runs one SQL transaction for check-in, cancellation or
' check-out, which can open the order form. The methods share the con, cmd, adp and sql fields and
' reassign them as they go.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Localization
Imports DevExpress.XtraScheduler.UI
Imports System.Text
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports System.Reflection

Partial Public Class Frm_Appointments_Manager_Details
    Implements IDXManagerPopupMenu

#Region "Fields"
    ''' <summary>
    ''' Opened in SaveUpdateAppointment on con for the status-change statements; the catch there
    ''' rolls it back when it has been set.
    ''' </summary>
    Private transaction As SqlTransaction = Nothing
    ''' <summary>
    ''' Holds "1" after the status transaction in SaveUpdateAppointment has failed, and "0"
    ''' otherwise. It is reset to "0" only when a new transaction begins. B_CheckIN_Click saves only
    ''' while it is "0", and the form closes after a save only when it is "0".
    ''' </summary>
    Dim Transaction_Failed As String = "0"
    ''' <summary>
    ''' Set once by the constructor and exposed through the read-only properties below.
    ''' </summary>
    Private m_openRecurrenceForm As Boolean, m_storage As ISchedulerStorage, m_control As SchedulerControl, m_recurringIcon As Icon, m_normalIcon As Icon
    ''' <summary>
    ''' Created by CreateController before InitializeComponent, because the bindings set up in
    ''' BindControllerToControls use it as their data source.
    ''' </summary>
    Private ReadOnly m_controller As AppointmentFormController
    Private m_menuManager As IDXMenuManager
    ''' <summary>
    ''' Public, so they can be set from outside the form. B_Save_Click refuses to save while C_ID is
    ''' empty. Magnetic_Card_Swipe must be "1" for the loyalty checks and inserts to run, and it
    ''' goes back to "0" after one loyalty row has been written. Original_Status keeps the status
    ''' text shown at load time.
    ''' </summary>
    Public C_ID As String, Mobile As String, Client_Discount As String, Original_Status As String, Client_Code As String, Magnetic_Card_Swipe As String
    ''' <summary>
    ''' m_AID is 0 for an appointment not yet stored and takes the new A_ID after an insert.
    ''' LoadFormData sets the status, type, payment and room IDs to -1 when the appointment carries
    ''' no positive value for them.
    ''' </summary>
    Dim m_TherapistId, m_AID, m_StatusId, m_TypeId, m_PaymentId, m_RoomId As Integer
    ''' <summary>
    ''' m_dataset is the caller's dataset; the designer's Me.DataSet1 is a separate instance.
    ''' delService_Ids gathers the stored detail IDs removed from the grid, comma-separated, and at
    ''' save only its emptiness decides whether removals are written.
    ''' </summary>
    Dim m_dataset As DataSet1, delService_Ids As String
    ''' <summary>
    ''' con uses the first appSettings entry, and several methods replace it with a new connection.
    ''' con2 points at the cloud connection string and exists only after
    ''' Load_Client_Loyalty_Eligibility has run its query branch. No_Internet becomes "1" when that
    ''' cloud call fails, and this stops later session logging.
    ''' </summary>
    Dim sql As String, con As SqlConnection, con2 As SqlConnection, cmd As SqlCommand, cmd2 As SqlCommand, adp As SqlDataAdapter, adp2 As SqlDataAdapter, Last_Session_Date As String, No_Internet As String
    ''' <summary>
    ''' Last loyalty session count read from the cloud table, raised by one when a session is
    ''' logged.
    ''' </summary>
    Dim Total_Sessions As Int16
    Public Client_Code_Flag As String
    ''' <summary>
    ''' Extra_Therapist becomes "1" once an "Extra Therapist" row is added. The service ID and the
    ''' therapist ID used when that row is inserted come from B_Extra_Therapist_Click and the
    ''' extra-therapist combo handlers.
    ''' </summary>
    Dim Extra_Therapist, Extra_Therapist_Service_ID, Therapist_Id As String
#End Region
    ''' <summary>
    ''' Implements the DevExpress popup-menu interface; Browsable(False) keeps it out of the
    ''' designer's property grid.
    ''' </summary>
    <Browsable(False)>
    Public Property MenuManager As IDXMenuManager Implements IDXManagerPopupMenu.MenuManager
        Get
            Return m_menuManager
        End Get
        Private Set(ByVal value As IDXMenuManager)
            m_menuManager = value
        End Set
    End Property
    Protected Friend ReadOnly Property Controller() As AppointmentFormController
        Get
            Return m_controller
        End Get
    End Property
    Protected Friend ReadOnly Property Control() As SchedulerControl
        Get
            Return m_control
        End Get
    End Property
    Protected Friend ReadOnly Property Storage() As ISchedulerStorage
        Get
            Return m_storage
        End Get
    End Property
    ''' <summary>
    ''' True when there is no controller, as with the parameterless constructor; otherwise the
    ''' controller decides.
    ''' </summary>
    Protected Friend ReadOnly Property IsNewAppointment() As Boolean
        Get
            Return If(m_controller IsNot Nothing, m_controller.IsNewAppointment, True)
        End Get
    End Property
    Protected Friend ReadOnly Property RecurringIcon() As Icon
        Get
            Return m_recurringIcon
        End Get
    End Property
    Protected Friend ReadOnly Property NormalIcon() As Icon
        Get
            Return m_normalIcon
        End Get
    End Property
    Protected Friend ReadOnly Property OpenRecurrenceForm() As Boolean
        Get
            Return m_openRecurrenceForm
        End Get
    End Property
    ''' <summary>
    ''' The getter returns False when there is no controller. The setter writes through to the
    ''' controller, and the form reacts through OnControllerPropertyChanged when the controller
    ''' reports a "ReadOnly" change.
    ''' </summary>
    <DXDescription("DevExpress.XtraScheduler.UI.AppointmentForm,ReadOnly"), DXCategory("Behavior")>
    Public Property [ReadOnly]() As Boolean
        Get
            Return Controller IsNot Nothing AndAlso Controller.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            If Controller.ReadOnly = value Then
                Return
            End If
            Controller.ReadOnly = value
        End Set
    End Property
    ''' <summary>
    ''' Used by the designer. It leaves the controller as Nothing, so OnLoad returns early and no
    ''' data is loaded.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Opens the normal form rather than the recurrence form.
    ''' </summary>
    Public Sub New(ByVal dataset As DataSet1, ByVal control As SchedulerControl, ByVal apt As Appointment)
        Me.New(dataset, control, apt, False)
    End Sub
    ''' <summary>
    ''' The order matters. The guards reject a missing control, storage or appointment. The
    ''' controller must exist before the bindings, and InitializeComponent must run before icons and
    ''' bindings touch the editors. The data itself is loaded later, from OnLoad.
    ''' </summary>
    Public Sub New(ByVal dataset As DataSet1, ByVal control As SchedulerControl, ByVal apt As Appointment, ByVal openRecurrenceForm As Boolean)
        Guard.ArgumentNotNull(control, "control")
        Guard.ArgumentNotNull(control.DataStorage, "control.DataStorage")
        Guard.ArgumentNotNull(apt, "apt")
        Me.m_openRecurrenceForm = openRecurrenceForm
        Me.m_controller = CreateController(control, apt)
        InitializeComponent()
        SetupPredefinedConstraints()
        LoadIcons()
        m_dataset = dataset
        m_control = control
        m_storage = control.DataStorage
        SubscribeControllerEvents(Controller)
        BindControllerToControls()
    End Sub
    ''' <summary>
    ''' Reads IDs from the appointment's custom fields. AID and CID replace the current values only
    ''' when positive, so IDs already set on the form survive. It then fills dates, therapist,
    ''' service grid, client details and the three combos, and sets button states from the current
    ''' status text.
    ''' </summary>
    Public Overridable Sub LoadFormData(ByVal appointment As Appointment)
        m_TherapistId = appointment.ResourceId
        m_AID = If(appointment.CustomFields("AID") > 0, appointment.CustomFields("AID"), m_AID)
        C_ID = If(appointment.CustomFields("CID") > 0, appointment.CustomFields("CID"), C_ID)
        m_StatusId = If(appointment.CustomFields("StatusId") > 0, appointment.CustomFields("StatusId"), -1)
        m_TypeId = If(appointment.CustomFields("TypeId") > 0, appointment.CustomFields("TypeId"), -1)
        m_PaymentId = If(appointment.CustomFields("PaymentTypeId") > 0, appointment.CustomFields("PaymentTypeId"), -1)
        m_RoomId = If(appointment.CustomFields("RoomID") > 0, appointment.CustomFields("RoomID"), -1)
        ' Runs before the grid is filled. For a new appointment it copies the start into the end
        ' editors, and adding services later moves the end forward from there.
        BindToDate(m_AID)
        BindTherapist(m_TherapistId)
        CreateDetailAppointmentSchema(m_AID)
        ' The client ID is converted to Double and compared with the C_ID string, which Visual
        ' Basic converts to a number for the comparison.
        Dim client = m_dataset.Clients.Where(Function(c) Convert.ToDouble(c.ID) = C_ID).FirstOrDefault()
        Dim App = m_dataset.Appointment.Where(Function(w) w.A_ID = m_AID).FirstOrDefault()
        T_Name.Text = If(client IsNot Nothing, client.Name, T_Name.Text)
        Mobile = If(client IsNot Nothing, client.Mobile, Mobile)
        ' The remarks are read from the client and appointment rows only for a stored appointment,
        ' so those rows are expected to exist when m_AID is above 0.
        T_Client_Remarks.Text = If(m_AID > 0, If(client.IsRemarksNull, String.Empty, client.Remarks), T_Client_Remarks.Text)
        T_App_Remarks.Text = If(m_AID > 0, If(App.IsRemarksNull, String.Empty, App.Remarks), T_App_Remarks.Text)
        ' CDec gives the value the same numeric type as the bound room IDs, because SelectedValue
        ' matching uses Equals, and a boxed Integer never equals a boxed Decimal.
        CB_Room.SelectedValue = CDec(m_RoomId)
        CB_Services.SelectedValue = -1
        ' The status map holds three groups: Group_By 1 for statuses, 2 for types and 3 for
        ' payment types. Each combo is bound to a list of rows, so its Items are
        ' Appointment_Status_MapRow objects, which B_Save_Click casts directly.
        CB_Status.DataSource = (Me.DataSet1.Appointment_Status_Map.Where(Function(vv) vv.Group_By = 1).ToList)
        CB_Status.DisplayMember = "Status"
        CB_Status.ValueMember = "StatusID"
        ' With no stored status the "Reserved" row is chosen, and with no stored type the "Normal"
        ' row; those rows must exist in the map.
        CB_Status.SelectedValue = If(m_StatusId <= -1, (Me.DataSet1.Appointment_Status_Map.Where(Function(vv) vv.Status = "Reserved")).FirstOrDefault().StatusID, m_StatusId)
        TypeCombo.DataSource = (Me.DataSet1.Appointment_Status_Map.Where(Function(vv) vv.Group_By = 2).ToList())
        TypeCombo.DisplayMember = "Status"
        TypeCombo.ValueMember = "StatusID"
        TypeCombo.SelectedValue = If(m_TypeId <= -1, (Me.DataSet1.Appointment_Status_Map.Where(Function(vv) vv.Status = "Normal")).FirstOrDefault().StatusID, m_TypeId)
        CB_Payment.DataSource = (Me.DataSet1.Appointment_Status_Map.Where(Function(vv) vv.Group_By = 3).ToList())
        CB_Payment.DisplayMember = "Status"
        CB_Payment.ValueMember = "StatusID"
        CB_Payment.SelectedValue = m_PaymentId
        B_Save.Text = If(m_AID > 0, "UPDATE", "SAVE")
        ' Kept so SaveUpdateAppointment runs the check-in or check-out steps only when the status
        ' has actually moved to that value during this edit.
        Original_Status = CB_Status.Text
        ' Reserved and Confirmed appointments can only be checked in. Checked In appointments can
        ' only be checked out and their services are frozen. Checked Out freezes everything but
        ' Save, and Cancelled also disables Save.
        If CB_Status.Text = "Reserved" Or CB_Status.Text = "Confirmed" Then
            B_CheckIN.Enabled = True
            B_CheckOut.Enabled = False
        ElseIf CB_Status.Text = "Checked In" Then
            B_CheckIN.Enabled = False
            B_CheckOut.Enabled = True
            B_AddService.Enabled = False
            DG.Enabled = False

        ElseIf CB_Status.Text = "Checked Out" Then
            B_CheckIN.Enabled = False
            B_CheckOut.Enabled = False
            B_AddService.Enabled = False
            DG.Enabled = False
        ElseIf CB_Status.Text = "Cancelled" Then
            B_CheckIN.Enabled = False
            B_CheckOut.Enabled = False
            B_AddService.Enabled = False
            DG.Enabled = False
            B_Save.Enabled = False
        End If
        ' A new appointment opens the client lookup at once, so a client is chosen before anything
        ' else.
        If m_AID = 0 Then
            B_Search_Click(Nothing, Nothing)

        End If

    End Sub
    ''' <summary>
    ''' Returns True so OnOkButton goes on to the conflict check.
    ''' </summary>
    Public Overridable Function SaveFormData(ByVal appointment As Appointment) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Returns False, so in OnOkButton only the controller's own change tracking or a new
    ''' appointment leads to ApplyChanges.
    ''' </summary>
    Public Overridable Function IsAppointmentChanged(ByVal appointment As Appointment) As Boolean
        Return False
    End Function
    Protected Friend Overridable Sub SetupPredefinedConstraints()
    End Sub
    ''' <summary>
    ''' OnPropertyChanged updates push every edit of the start date and time into the controller at
    ''' once. Save is enabled exactly when the controller is not read-only.
    ''' </summary>
    Protected Overridable Sub BindControllerToControls()
        BindControllerToIcon()
        BindProperties(edtStartDate, "EditValue", "DisplayStartDate")
        BindProperties(edtStartDate, "Enabled", "IsDateTimeEditable")
        BindProperties(edtStartTime, "EditValue", "DisplayStartTime")
        BindProperties(edtStartTime, "Visible", "IsTimeVisible")
        BindProperties(edtStartTime, "Enabled", "IsTimeVisible")
        BindToBoolPropertyAndInvert(B_Save, "Enabled", "ReadOnly")
    End Sub
    Protected Overridable Sub BindControllerToIcon()
        ' The form icon follows the controller's AppointmentType through the Format converter
        ' below.
        Dim b As Binding = New Binding("Icon", Controller, "AppointmentType")
        AddHandler b.Format, AddressOf AppointmentTypeToIconConverter
        Me.DataBindings.Add(b)
    End Sub
    Protected Overridable Sub ObjectToStringConverter(ByVal o As Object, ByVal e As ConvertEventArgs)
        e.Value = e.Value.ToString()
    End Sub
    ''' <summary>
    ''' Pattern, the recurring series master, gets the recurring icon; every other type gets the
    ''' normal one.
    ''' </summary>
    Protected Overridable Sub AppointmentTypeToIconConverter(ByVal o As Object, ByVal e As ConvertEventArgs)
        Dim aptType As AppointmentType = DirectCast(e.Value, AppointmentType)
        If aptType = AppointmentType.Pattern Then
            e.Value = RecurringIcon
        Else
            e.Value = NormalIcon
        End If
    End Sub
    Protected Overridable Sub BindProperties(ByVal target As Control, ByVal targetProperty As String, ByVal sourceProperty As String)
        ' Defaults to OnPropertyChanged, so the controller sees each change without waiting for
        ' validation.
        BindProperties(target, targetProperty, sourceProperty, DataSourceUpdateMode.OnPropertyChanged)
    End Sub
    Protected Overridable Sub BindProperties(ByVal target As Control, ByVal targetProperty As String, ByVal sourceProperty As String, ByVal updateMode As DataSourceUpdateMode)
        target.DataBindings.Add(targetProperty, Controller, sourceProperty, True, updateMode)
    End Sub
    ''' <summary>
    ''' Lets the caller format the displayed value, for example with ObjectToStringConverter.
    ''' </summary>
    Protected Overridable Sub BindProperties(ByVal target As Control, ByVal targetProperty As String, ByVal sourceProperty As String, ByVal objectToStringConverter As ConvertEventHandler)
        Dim binding As Binding = New Binding(targetProperty, Controller, sourceProperty, True)
        AddHandler binding.Format, objectToStringConverter
        target.DataBindings.Add(binding)
    End Sub
    Protected Overridable Sub BindToBoolPropertyAndInvert(ByVal target As Control, ByVal targetProperty As String, ByVal sourceProperty As String)
        target.DataBindings.Add(New BoolInvertBinding(targetProperty, Controller, sourceProperty))
    End Sub
    ''' <summary>
    ''' MyBase.OnLoad raises the Load event, so CustomAppointmentForm_Load has already created con
    ''' and filled the tables that LoadFormData and the queries below read. Without a controller
    ''' nothing is loaded.
    ''' </summary>
    Protected Overloads Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        If Controller Is Nothing Then
            Return
        End If
        Me.DataBindings.Add("Text", Controller, "Caption")
        SubscribeControlsEvents()
        LoadFormData(Controller.EditedAppointmentCopy)
        Call Load_Last_Services()
        Call SetToDate()
        ' The loyalty check runs after LoadFormData, so C_ID and the rest of the client data have
        ' been set by then.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Feature") = "True" Then
            Load_Client_Loyalty_Eligibility()
        End If
        ' m_AID is an Integer, so this test is true exactly when the appointment is stored.
        If CStr(m_AID) <> "" And CStr(m_AID) <> "0" Then
            sql = " select  App_Time_Range,Modified_By,Last_Modified,Entry_Date from Appointment A
                            where A_ID=@A_ID and delete_flag='0' "

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = CStr(m_AID)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable

            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()

            ' DG_TEMP serves as a scratch grid for reading query results. Columns 1 and 2 are
            ' Modified_By and Last_Modified, in the SELECT order.
            DG_TEMP.DataSource = dt

            ' With no matching row the cell access throws, and the audit labels stay hidden.
            Try
                L_Modified_By.Text = "Modified By:" & DG_TEMP.Item(1, 0).Value.ToString()
                L_Last_Modified.Text = "Last Modified:" & DG_TEMP.Item(2, 0).Value.ToString()
                L_Modified_By.Visible = True
                L_Last_Modified.Visible = True
            Catch
            End Try
        Else
            ' A new appointment with only one room available gets that room preselected.
            If CB_Room.Items.Count = 1 Then
                CB_Room.SelectedIndex = 0
            End If
        End If

    End Sub
    Protected Overridable Function CreateController(ByVal control As SchedulerControl, ByVal apt As Appointment) As AppointmentFormController
        Return New AppointmentFormController(control, apt)
    End Function
    ''' <summary>
    ''' Does nothing without a controller, which matches the parameterless constructor.
    ''' </summary>
    Private Sub SubscribeControllerEvents(ByVal formController As AppointmentFormController)
        If formController Is Nothing Then
            Return
        End If
        AddHandler formController.PropertyChanged, AddressOf OnControllerPropertyChanged
    End Sub
    Private Sub OnControllerPropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs)
        If e.PropertyName = "ReadOnly" Then
            UpdateReadonly()
        End If
    End Sub
    ''' <summary>
    ''' Applies the controller's read-only state to every DevExpress editor at any depth of nesting.
    ''' Plain WinForms controls are left alone, apart from B_Save.
    ''' </summary>
    Protected Overridable Sub UpdateReadonly()
        If Controller Is Nothing Then
            Return
        End If
        Dim allControls As IList(Of Control) = GetAllControls(Me)
        For Each ctrl In allControls
            Dim editor As BaseEdit = TryCast(ctrl, BaseEdit)
            If editor Is Nothing Then
                Continue For
            End If
            editor.ReadOnly = Controller.ReadOnly
        Next ctrl
        B_Save.Enabled = Not Controller.ReadOnly
    End Sub
    ''' <summary>
    ''' Depth-first: each control is added before its descendants, and the result includes every
    ''' nested control.
    ''' </summary>
    Private Function GetAllControls(ByVal rootControl As Control) As List(Of Control)
        Dim result As New List(Of Control)()
        For Each ctrl As Control In rootControl.Controls
            Dim innerControls As IList(Of Control)
            result.Add(ctrl)
            innerControls = GetAllControls(ctrl)
            result.AddRange(innerControls)
        Next ctrl
        Return result
    End Function
    Protected Friend Overridable Sub LoadIcons()
        ' Both icons come from embedded resources of the DevExpress scheduler assembly, not from
        ' this application.
        Dim currentAssembly As Assembly = GetType(SchedulerControl).Assembly
        m_recurringIcon = ResourceImageHelperCore.CreateIconFromResources("DevExpress.XtraScheduler.Images.RecurringAppointment.ico", currentAssembly)
        m_normalIcon = ResourceImageHelperCore.CreateIconFromResources("DevExpress.XtraScheduler.Images.Appointment.ico", currentAssembly)
    End Sub
    ''' <summary>
    ''' Must stay paired with UnsubscribeControlsEvents, handler for handler, so removal detaches
    ''' exactly what was attached.
    ''' </summary>
    Protected Friend Overridable Sub SubscribeControlsEvents()
        AddHandler edtStartDate.Validating, AddressOf OnEdtStartDateValidating
        AddHandler edtStartDate.InvalidValue, AddressOf OnEdtStartDateInvalidValue
        AddHandler edtStartTime.Validating, AddressOf OnEdtStartTimeValidating
        AddHandler edtStartTime.InvalidValue, AddressOf OnEdtStartTimeInvalidValue

    End Sub
    Protected Friend Overridable Sub UnsubscribeControlsEvents()
        RemoveHandler edtStartDate.Validating, AddressOf OnEdtStartDateValidating
        RemoveHandler edtStartDate.InvalidValue, AddressOf OnEdtStartDateInvalidValue
        RemoveHandler edtStartTime.Validating, AddressOf OnEdtStartTimeValidating
        RemoveHandler edtStartTime.InvalidValue, AddressOf OnEdtStartTimeInvalidValue

    End Sub
    Private Sub OnBtnOkClick(ByVal sender As Object, ByVal e As EventArgs)
        OnOkButton()

    End Sub
    ''' <summary>
    ''' Shows the scheduler's localized invalid-value text when the time editor cannot parse its
    ''' input.
    ''' </summary>
    Protected Friend Overridable Sub OnEdtStartTimeInvalidValue(ByVal sender As Object, ByVal e As InvalidValueExceptionEventArgs)
        e.ErrorText = SchedulerLocalizer.GetString(SchedulerStringId.Msg_InvalidStringValue)
    End Sub
    Protected Friend Overridable Sub OnEdtStartTimeValidating(ByVal sender As Object, ByVal e As CancelEventArgs)
    End Sub
    Protected Friend Overridable Sub OnEdtStartDateInvalidValue(ByVal sender As Object, ByVal e As InvalidValueExceptionEventArgs)
        e.ErrorText = SchedulerLocalizer.GetString(SchedulerStringId.Msg_InvalidStringValue)
    End Sub
    Protected Friend Overridable Sub OnEdtStartDateValidating(ByVal sender As Object, ByVal e As CancelEventArgs)
    End Sub
    ''' <summary>
    ''' Cancels focus change when the interval is invalid. IsValidInterval returns True here, so
    ''' this never cancels.
    ''' </summary>
    Protected Friend Overridable Sub OnEdtEndDateValidating(ByVal sender As Object, ByVal e As CancelEventArgs)
        e.Cancel = Not (IsValidInterval())
        If (Not e.Cancel) Then
        End If
    End Sub
    Protected Friend Overridable Sub OnEdtEndDateInvalidValue(ByVal sender As Object, ByVal e As InvalidValueExceptionEventArgs)
    End Sub
    Protected Friend Overridable Sub OnEdtEndTimeValidating(ByVal sender As Object, ByVal e As CancelEventArgs)
        e.Cancel = Not (IsValidInterval())
        If (Not e.Cancel) Then
        End If
    End Sub
    Protected Friend Overridable Sub OnEdtEndTimeInvalidValue(ByVal sender As Object, ByVal e As InvalidValueExceptionEventArgs)
    End Sub
    ''' <summary>
    ''' Always valid, so the end-date and end-time validators never block.
    ''' </summary>
    Protected Friend Overridable Function IsValidInterval() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Steps in order: every date editor must validate, the save hook must accept, conflicts must
    ''' be resolved, and changes are applied only when something changed or the appointment is new.
    ''' The dialog then closes with OK.
    ''' </summary>
    Protected Friend Overridable Sub OnOkButton()


        If Not ValidateDateAndTime() Then
            Return
        End If
        If Not SaveFormData(Controller.EditedAppointmentCopy) Then
            Return
        End If
        If Not Controller.IsConflictResolved() Then
            ShowMessageBox(SchedulerLocalizer.GetString(SchedulerStringId.Msg_ConflictNotResolved), Controller.GetMessageBoxCaption(SchedulerStringId.Msg_ConflictNotResolved), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        If Controller.IsAppointmentChanged() OrElse Controller.IsNewAppointment OrElse IsAppointmentChanged(Controller.EditedAppointmentCopy) Then
            Controller.ApplyChanges()
        End If
        DialogResult = DialogResult.OK

    End Sub
    ''' <summary>
    ''' All four editors are validated before any error text is checked, so each one shows its own
    ''' error. The result is True only when none has error text.
    ''' </summary>
    Private Function ValidateDateAndTime() As Boolean
        ToDate.DoValidate()
        ToDateTime.DoValidate()
        edtStartDate.DoValidate()
        edtStartTime.DoValidate()
        Return (String.IsNullOrEmpty(ToDateTime.ErrorText)) AndAlso (String.IsNullOrEmpty(ToDate.ErrorText)) AndAlso (String.IsNullOrEmpty(edtStartDate.ErrorText)) AndAlso (String.IsNullOrEmpty(edtStartTime.ErrorText))
    End Function
    Protected Friend Overridable Function ShowMessageBox(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        Return XtraMessageBox.Show(Me, text, caption, buttons, icon)
    End Function
    ''' <summary>
    ''' Runs inside MyBase.OnLoad, before LoadFormData. Tables read through m_dataset (details,
    ''' appointments, therapists, clients) are filled into the caller's dataset, and the lookup
    ''' tables into the designer's DataSet1.
    ''' </summary>
    Private Sub CustomAppointmentForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Me.Appointment_DetailsTableAdapter.Fill(m_dataset.Appointment_Details)
        Me.AppointmentTableAdapter.Fill(m_dataset.Appointment)
        Me.Appointment_Status_MapTableAdapter.Fill(Me.DataSet1.Appointment_Status_Map)
        Me.Setup_Description2TableAdapter.Fill(Me.DataSet1.Setup_Description2)
        Me.Setup_TherapistsTableAdapter.Fill(m_dataset.Setup_Therapists)
        Me.Setup_RoomsTableAdapter.Fill(Me.DataSet1.Setup_Rooms)
        Me.ClientTableAdapter.Fill(m_dataset.Clients)
        Me.Setup_DescriptionTableAdapter.Fill(Me.DataSet1.Setup_Description)
        ' The "1" setting locks the service combo, leaving services to be added another way, such
        ' as the service loader opened from L_Services.
        If Frm_Main.Disable_Appointment_Service_List = "1" Then
            CB_Services.Enabled = False
        Else
            CB_Services.Enabled = True
        End If
        ' Fills the extra-therapist combo with names of therapists that are not deleted. With no
        ' rows, dt.Rows(0) throws, the empty catch ends the loop, and the combo stays empty.
        If Frm_Main.Extra_Therapist = "1" Then
            CB_Extra_Therapist.Visible = True
            B_Extra_Therapist.Visible = True
            sql = "Select Therapist from Setup_Therapists where delete_flag='0'"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            Try
                Dim z As Int16 = 0
                Do
                    CB_Extra_Therapist.Items.Add(dt.Rows(z).Item("Therapist"))
                    z = z + 1
                Loop Until z = dt.Rows.Count
            Catch
            End Try
        Else
            CB_Extra_Therapist.Visible = False
            B_Extra_Therapist.Visible = False
        End If
        ' Reset on each load, so an extra-therapist row counts only when added in this session.
        Extra_Therapist = "0"

    End Sub
    ''' <summary>
    ''' Shows the name of the appointment's resource. An ID with no therapist row leaves the box
    ''' unchanged.
    ''' </summary>
    Private Sub BindTherapist(ResourceId As Integer)
        Dim Therapist_name = m_dataset.Setup_Therapists.Where(Function(x) x.ID = ResourceId).FirstOrDefault()
        If Therapist_name IsNot Nothing Then
            TherapistBox.Text = Therapist_name.Therapist
        End If
    End Sub
    ''' <summary>
    ''' Columns: ID holds the stored detail ID and stays empty for rows not yet saved; SID holds the
    ''' service ID; the Delete button column is at index 5. Stored rows load only for a saved
    ''' appointment and only into an empty grid, so a second call adds nothing.
    ''' </summary>
    Private Sub CreateDetailAppointmentSchema(AID As Integer)
        If DG.Columns.Count = 0 Then
            DG.Columns.Add("ID", "ID")
            DG.Columns.Add("SID", "SID")
            DG.Columns.Add("Description", "Description")
            DG.Columns.Add("Price", "Price")
            DG.Columns.Add("Duration", "Duration")

            Dim DeleteButtonCol As DataGridViewButtonColumn = New DataGridViewButtonColumn()
            DeleteButtonCol.HeaderText = "Action"
            DeleteButtonCol.Name = "Delete"
            DeleteButtonCol.Text = "Delete"
            DeleteButtonCol.UseColumnTextForButtonValue = True
            DeleteButtonCol.FlatStyle = FlatStyle.System
            DG.Columns.Add(DeleteButtonCol)
            DG.Columns("ID").Visible = False
            DG.Columns("SID").Visible = False
        End If
        If AID > 0 AndAlso DG.RowCount = 0 Then
            Dim appDetails = m_dataset.Appointment_Details.Where(Function(x) x.A_ID = AID).ToList()
            If appDetails.Count > 0 Then
                ' Rows with Delete_Flag "1" are dropped. For example, details 12 (flag "0") and 13
                ' (flag "1") show only 12.
                Dim updatedAddPointDetails = appDetails.Where(Function(x) x.Delete_Flag.Trim = "1").ToList()
                appDetails = appDetails.Where(Function(x) updatedAddPointDetails.Exists(Function(y) y.ID = x.ID) = False).ToList()
            End If
            For Each appDetail In appDetails
                ' Each detail's service must exist in Setup_Description, since its description,
                ' price and duration fill the row.
                Dim s = Me.DataSet1.Setup_Description.Where(Function(s1) s1.ID = appDetail.Service_ID).FirstOrDefault()

                DG.Rows.Add(appDetail.ID, appDetail.Service_ID, s.Description, s.Price, s.Duration)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Only clicks on the Delete button column, index 5, are handled; header clicks have RowIndex
    ''' -1.
    ''' </summary>
    Private Sub DetailAppointment_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Make sure the clicked row/column is valid.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = 5 Then

            Dim grid As DataGridView = (CType(sender, DataGridView))
            Dim Duration = grid.Rows(e.RowIndex).Cells("Duration").Value

            Dim ID As String = grid.Rows(e.RowIndex).Cells("ID").Value
            ' Only saved rows have an ID to record. Removing a row that was never saved just drops
            ' it from the grid.
            If Not String.IsNullOrEmpty(ID) Then

                If Not String.IsNullOrEmpty(delService_Ids) Then
                    delService_Ids = delService_Ids & "," & ID
                Else
                    delService_Ids = ID
                End If
            End If
            grid.Rows.RemoveAt(e.RowIndex)
            ' Pulls the end time back by the removed duration. For example, an end of 10:30 after
            ' removing a 30-minute service becomes 10:00.
            CalculateToDate(Duration, False)
            SetToDate()
        End If
    End Sub
    ''' <summary>
    ''' A stored appointment takes its start from App_Date and its end from Entry_Date, which the
    ''' check-in step writes as the end time. A new one starts with the end equal to the start, and
    ''' services then extend it.
    ''' </summary>
    Private Sub BindToDate(AID As Integer)
        If AID > 0 Then
            Dim App = m_dataset.Appointment.Where(Function(x) x.A_ID = AID).FirstOrDefault()
            edtStartDate.DateTime = New DateTime(App.App_Date.Year, App.App_Date.Month, App.App_Date.Day)
            edtStartTime.Time = New DateTime(App.App_Date.Year, App.App_Date.Month, App.App_Date.Day, App.App_Date.Hour, App.App_Date.Minute, 0)
            ToDate.DateTime = New DateTime(App.Entry_Date.Year, App.Entry_Date.Month, App.Entry_Date.Day)
            ToDateTime.Time = New DateTime(App.Entry_Date.Year, App.Entry_Date.Month, App.Entry_Date.Day, App.Entry_Date.Hour, App.Entry_Date.Minute, 0)
        Else
            ToDate.DateTime = edtStartDate.DateTime
            ToDateTime.Time = edtStartTime.Time
        End If
    End Sub
    ''' <summary>
    ''' Moves only the end-time editor, forward or back by serviceDuration minutes. The end date is
    ''' set by SetToDate. For example, 10:00 with "45" and incre True gives 10:45.
    ''' </summary>
    Private Sub CalculateToDate(serviceDuration As String, incre As Boolean)
        Dim baseTime As DateTime = ToDateTime.Time
        Dim timeToAdd As TimeSpan = New TimeSpan()
        Dim Duration = If(incre = True, serviceDuration, -CDbl(serviceDuration))
        ' TimeSpan(hours, minutes, seconds), so Duration is read as minutes.
        timeToAdd = New TimeSpan(0, Duration, 0)
        ToDateTime.Time = baseTime.Add(timeToAdd)
    End Sub
    ''' <summary>
    ''' Recomputes the end date and the total charge from all grid rows. The date comes from start
    ''' plus total minutes, so a service running past midnight moves the end date. For example, a
    ''' 23:30 start with 60 minutes gives the next day. Only the date part is written.
    ''' </summary>
    Private Sub SetToDate()
        Dim total As Integer = 0
        Dim StartTime As TimeSpan = New TimeSpan(edtStartTime.Time.Hour, edtStartTime.Time.Minute, 0)
        Dim startdate As DateTime = edtStartDate.DateTime.Add(StartTime)
        Dim TotalPrice As Double = 0
        For Each Dg_Row As DataGridViewRow In DG.Rows
            total = total + Convert.ToInt32(Dg_Row.Cells("Duration").Value)
            TotalPrice = TotalPrice + Convert.ToDouble(Dg_Row.Cells("Price").Value)
        Next
        Dim TotalDate As DateTime = startdate.AddMinutes(total)
        ToDate.DateTime = New DateTime(TotalDate.Year, TotalDate.Month, TotalDate.Day)
        L_Total_Charge.Text = "Total Charge: " & TotalPrice
    End Sub
    ''' <summary>
    ''' Rebuilds the end time from the new start plus every row's duration. For example, a 09:00
    ''' start with 30 and 45 minutes gives 10:15.
    ''' </summary>
    Private Sub edtStartTime_EditValueChanged(sender As Object, e As EventArgs) Handles edtStartTime.EditValueChanged
        ToDateTime.Time = edtStartTime.Time
        For Each item In DG.Rows
            CalculateToDate(item.Cells("Duration").Value, True)
        Next
        SetToDate()
    End Sub
    ''' <summary>
    ''' Copies only the date part to the end date. The end time keeps whatever the start-time
    ''' handler last gave it.
    ''' </summary>
    Private Sub edtStartDate_EditValueChanged(sender As Object, e As EventArgs) Handles edtStartDate.EditValueChanged
        Dim selectedDay As Integer = (CType(edtStartDate.DateTime, Date)).Date.Day
        Dim selectedMonth As Integer = (CType(edtStartDate.DateTime, Date)).Date.Month
        Dim selectedYear As Integer = (CType(edtStartDate.DateTime, Date)).Date.Year

        Dim SelectedDate As New DateTime(selectedYear, selectedMonth, selectedDay)


        Me.ToDate.DateTime = SelectedDate

    End Sub
    ''' <summary>
    ''' Counts appointments returned for the chosen room and the current start and end times, and
    ''' compares that count with the room's Reservations capacity. For example, with capacity 2 and
    ''' 2 returned, the room is cleared and False is returned. Callers must ensure a room is
    ''' selected, because SelectedIndex is used as an index.
    ''' </summary>
    Private Function CheckRoomReservation() As Boolean
        Dim flag As Boolean = False

        Dim dr As DataSet1.Setup_RoomsRow = CType(CType(CB_Room.Items(CB_Room.SelectedIndex), DataRowView).Row, DataSet1.Setup_RoomsRow)

        Dim fromdate As String = edtStartDate.DateTime.Date.ToString
        Dim fromtime As String = edtStartTime.Time.TimeOfDay.ToString
        Dim totime As String = ToDateTime.Time.TimeOfDay.ToString.Count
        Dim Cu As Integer = AppointmentTableAdapter.GetAppByRoomID_New(dr.ID, m_AID,
                                              edtStartDate.DateTime.Date.ToString, edtStartTime.Time.TimeOfDay.ToString, ToDateTime.Time.TimeOfDay.ToString).Count
        If dr IsNot Nothing AndAlso Convert.ToInt32(dr.Reservations) <= Cu Then
            ' Don't let use select a room that is occupied.
            CB_Room.SelectedIndex = -1
        Else
            flag = True
        End If
        Return flag
    End Function
    ''' <summary>
    ''' New rows get an empty ID, which marks them for insertion at save. The end time moves forward
    ''' by the service duration and the totals are recomputed.
    ''' </summary>
    Public Sub AddService_Click(sender As Object, e As EventArgs) Handles B_AddService.Click
        If CB_Services.SelectedIndex > -1 Then
            Dim dr As DataSet1.Setup_DescriptionRow = CType(CType(CB_Services.Items(CB_Services.SelectedIndex), DataRowView).Row, DataSet1.Setup_DescriptionRow)
            If dr IsNot Nothing Then
                CalculateToDate(dr.Duration, True)
                If DG.Rows.Count > 0 Then
                    DG.Rows.Add(String.Empty, dr.ID, dr.Description, dr.Price, dr.Duration)
                Else
                    If DG.Columns.Count = 0 Then
                        CreateDetailAppointmentSchema(m_AID)
                    End If
                    DG.Rows.Add(String.Empty, dr.ID, dr.Description, dr.Price, dr.Duration)
                End If
                SetToDate()
            End If
            ' A client with no session history is treated as last seen yesterday with 0 sessions,
            ' so the date test below passes on the first visit.
            If Last_Session_Date = "" Then
                Total_Sessions = "0"
                Last_Session_Date = Today.AddDays(-1)
            End If
            ' Logs one cloud session per card swipe, at most once a day. The last session date
            ' must be before today and the cloud must have been reachable at load. Resetting
            ' Magnetic_Card_Swipe afterwards stops further services in this form from logging
            ' again.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Feature") = "True" And Magnetic_Card_Swipe = "1" And Last_Session_Date < Today And No_Internet <> "1" Then
                Total_Sessions += 1

                sql = " Insert into  Appointment_Loyalty_Details (Tenant,Employee,Client,Client_Code,Entry_Date,Count_Sessions)
                        values (@Tenant,@Employee,@Client,@Client_Code,@Entry_Date,@Count_Sessions)
                                        "
                cmd2 = New SqlCommand(sql, con2)
                cmd2.Parameters.Add("@Tenant", SqlDbType.NVarChar).Value = System.Configuration.ConfigurationManager.AppSettings.Get("Tenant")
                cmd2.Parameters.Add("@Employee", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
                cmd2.Parameters.Add("@Client", SqlDbType.NVarChar).Value = T_Name.Text
                cmd2.Parameters.Add("@Client_Code", SqlDbType.NVarChar).Value = Client_Code
                cmd2.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = CStr(Now())
                cmd2.Parameters.Add("@Count_Sessions", SqlDbType.NVarChar).Value = CStr(Total_Sessions)
                con2.Open()
                cmd2.ExecuteNonQuery()
                con2.Close()
                Magnetic_Card_Swipe = "0"
            End If
        End If
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order. The room must be selected before CheckRoomReservation,
    ''' because that method indexes Items with SelectedIndex. A cancellation needs a reason, and
    ''' check-out needs a payment type. The chosen IDs are then read from the bound rows before
    ''' saving.
    ''' </summary>
    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        If String.IsNullOrEmpty(C_ID) Then
            ShowMessageBox("Please select client", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
            Return
        End If
        If CB_Room.SelectedIndex = -1 Then
            ShowMessageBox("Please select room", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
            Return
        End If
        If Not CheckRoomReservation() Then
            ShowMessageBox("No further reservation allowed. Please choose a different Room", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
            Return
        End If
        If DG.RowCount = 0 Then
            ShowMessageBox("Please select service", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
            Return
        End If
        If CB_Status.SelectedIndex = -1 Then
            ShowMessageBox("Please select status", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
            Return
        End If
        If CB_Status.Text = "Cancelled" And CB_Cancellation_Reason.SelectedIndex = -1 Then
            ShowMessageBox("Please select Cancellation Reason", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
            Return
        End If
        If TypeCombo.SelectedIndex = -1 Then
            ShowMessageBox("Please select type", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
            Return
        End If
        If CB_Payment.SelectedIndex = -1 And CB_Status.Text = "Checked Out" Then
            ShowMessageBox("Please select Payment Type", "Alert", MessageBoxButtons.OK, MessageBoxIcon.None)
            Return
        End If

        m_RoomId = Convert.ToInt32(CType(CType(CB_Room.Items(CB_Room.SelectedIndex), DataRowView).Row, DataSet1.Setup_RoomsRow).ID)
        m_StatusId = CType(CB_Status.Items(CB_Status.SelectedIndex), DataSet1.Appointment_Status_MapRow).StatusID
        m_TypeId = CType(TypeCombo.Items(TypeCombo.SelectedIndex), DataSet1.Appointment_Status_MapRow).StatusID
        If CB_Payment.SelectedIndex > -1 Then
            m_PaymentId = CType(CB_Payment.Items(CB_Payment.SelectedIndex), DataSet1.Appointment_Status_MapRow).StatusID
        End If
        SaveUpdateAppointment()
    End Sub
    ''' <summary>
    ''' Setting Text selects the status item with that text. After a failed transaction the flag
    ''' stays "1", so this button then only changes the status and saving needs B_Save or
    ''' B_CheckOut.
    ''' </summary>
    Private Sub B_CheckIN_Click(sender As Object, e As EventArgs) Handles B_CheckIN.Click
        CB_Status.Text = "Checked In"
        If Transaction_Failed = "0" Then
            B_Save_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Answering No leaves the status and data untouched.
    ''' </summary>
    Private Sub B_CheckOut_Click(sender As Object, e As EventArgs) Handles B_CheckOut.Click
        Dim response = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Proceed with CheckOut ?", 276, "Confirm CheckOut !")
        If response = MsgBoxResult.No Then
            Exit Sub
        End If
        CB_Status.Text = "Checked Out"
        B_Save_Click(Nothing, Nothing)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The lookup dialog runs modally. Whatever its outcome, Clients is then reloaded with rows
    ''' that are not deleted (a NULL Delete_Flag counts as "0"), and this replaces con with a fresh
    ''' connection.
    ''' </summary>
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        Dim FrmSearch As New Frm_LookUp_Appointment(Me, m_dataset)
        Try
            FrmSearch.ShowDialog()
        Finally
            ''''''
            '   Refresh Dataset_clients by filling
            ''''''
            con = New SqlConnection
            con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
            Dim localAdapter As SqlDataAdapter = New SqlDataAdapter()
            localAdapter.SelectCommand = New SqlCommand("Select * from Clients where IsNull(Delete_Flag,'0')='0'", con)
            localAdapter.TableMappings.Add("Table", "Clients")
            con.Open()
            m_dataset.Clients.Clear()
            localAdapter.Fill(m_dataset.Clients)
            con.Close()
            m_dataset.AcceptChanges()

            FrmSearch.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The cancellation reason is shown only for "Cancelled", and B_Save_Click requires it only
    ''' then.
    ''' </summary>
    Private Sub CB_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Status.SelectedIndexChanged
        Try
            If CB_Status.Text = "Cancelled" Then
                CB_Cancellation_Reason.Visible = True
                L_Cancellation_Reason.Visible = True
            Else
                CB_Cancellation_Reason.Visible = False
                L_Cancellation_Reason.Visible = False
            End If
        Catch
        End Try
    End Sub
    Private Sub L_Services_Click(sender As Object, e As EventArgs) Handles L_Services.Click

    End Sub
    ''' <summary>
    ''' Builds the start and end with seconds cut to zero, then updates or inserts the appointment.
    ''' It writes detail removals and new detail rows, refreshes the tables, and gives new grid rows
    ''' their stored IDs. A transaction then applies the status-specific changes, and the form
    ''' closes only if that transaction commits.
    ''' </summary>
    Private Sub SaveUpdateAppointment()
        Dim sdt As DateTime = New DateTime(edtStartDate.DateTime.Year, edtStartDate.DateTime.Month, edtStartDate.DateTime.Day, edtStartTime.Time.Hour, edtStartTime.Time.Minute, 0)
        Dim edt As DateTime = New DateTime(ToDate.DateTime.Year, ToDate.DateTime.Month, ToDate.DateTime.Day, ToDateTime.Time.Hour, ToDateTime.Time.Minute, 0)

        Dim room = CType(CType(CB_Room.Items(CB_Room.SelectedIndex), DataRowView).Row, DataSet1.Setup_RoomsRow).Room
        If m_AID > 0 Then
            Dim a = m_dataset.Appointment.Where(Function(x) x.A_ID = m_AID).FirstOrDefault()
            AppointmentTableAdapter.UpdateAppointmentByID(a.ID, m_AID, sdt, edt, C_ID, T_Name.Text, m_RoomId, room, T_App_Remarks.Text, m_TherapistId, m_StatusId, m_TypeId, m_PaymentId)
        Else
            ' The next A_ID is the highest existing A_ID plus one, or 1 for an empty table. For
            ' example, 57 gives 58. m_AID takes the new value so the details below attach to it.
            Dim lastAId As Integer = GetLastAppId()
            Dim NextAId = If(lastAId = 0, 1, lastAId + 1)
            AppointmentTableAdapter.Insert(NextAId, edt, Nothing, Nothing, Nothing,
                               Nothing, sdt, C_ID, Nothing, T_Name.Text, m_RoomId, room,
                               T_App_Remarks.Text, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "0", Nothing, Nothing, Nothing, CStr(Now()), Frm_Login.T_USER.Text, m_TherapistId, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, m_StatusId, m_TypeId, m_PaymentId)

            Me.DataSet1.AcceptChanges()
            m_AID = NextAId
        End If
        ' After a removal, DeleteAppointmentDetailByID flags every stored detail whose ID is not
        ' in the list, so the list given is the stored IDs still in the grid after a 0 (no detail
        ' has ID 0), such as "0,12,15".
        If Not String.IsNullOrEmpty(delService_Ids) Then
            Appointment_DetailsTableAdapter.DeleteAppointmentDetailByID(m_AID, "0" & String.Concat(From r As DataGridViewRow In DG.Rows Where CStr(r.Cells("ID").Value) <> "" Select "," & CStr(r.Cells("ID").Value)))
            Me.DataSet1.AcceptChanges()
        End If
        ' Only rows without a stored ID are inserted. The extra-therapist row is saved with its
        ' own service and therapist IDs; other rows use the grid's service ID and the
        ' appointment's therapist. The start time is used as the detail date.
        For Each item As DataGridViewRow In DG.Rows

            If String.IsNullOrEmpty(item.Cells("ID").Value) Then
                If item.Cells("Description").Value.ToString = "Extra Therapist" Then
                    Appointment_DetailsTableAdapter.Insert(sdt, m_AID, CInt(Extra_Therapist_Service_ID),
                                                       C_ID, "0", Nothing, Nothing, CInt(Therapist_Id), m_RoomId)
                Else
                    Appointment_DetailsTableAdapter.Insert(sdt, m_AID, item.Cells("SID").Value,
                                                       C_ID, "0", Nothing, Nothing, m_TherapistId, m_RoomId)
                End If
            End If
        Next
        ' Both the designer dataset and the caller's dataset are refilled, so the ID lookup below
        ' sees the rows just inserted.
        m_dataset.AcceptChanges()
        AppointmentTableAdapter.Fill(Me.DataSet1.Appointment)
        Appointment_DetailsTableAdapter.Fill(Me.DataSet1.Appointment_Details)
        AppointmentTableAdapter.Fill(m_dataset.Appointment)
        Appointment_DetailsTableAdapter.Fill(m_dataset.Appointment_Details)
        ' Rows just inserted take their stored IDs so a later save does not insert them again.
        For Each item As DataGridViewRow In DG.Rows
            If String.IsNullOrEmpty(item.Cells("ID").Value) Then
                Dim row As DataGridViewRow = item
                ' Picks the newest stored detail for this appointment and service that no grid row
                ' already shows. For example, two new rows for service 5 saved as 40 and 41: the
                ' first row gets 41, and the second then gets 40 because 41 is now taken.
                Dim saved = m_dataset.Appointment_Details.Where(Function(x) x.A_ID = m_AID AndAlso CStr(x.Service_ID) = CStr(row.Cells("SID").Value) AndAlso Not DG.Rows.Cast(Of DataGridViewRow)().Any(Function(r) CStr(r.Cells("ID").Value) = CStr(x.ID))).OrderByDescending(Function(x) x.ID).FirstOrDefault()
                If saved IsNot Nothing Then
                    row.Cells("ID").Value = CStr(saved.ID)
                End If
            End If
        Next

        Try

            ' Open throws on an already open connection, so con is closed first.
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            transaction = con.BeginTransaction

            Transaction_Failed = "0"

            ' Runs only when the appointment moves into Checked In during this edit. Re-saving an
            ' appointment loaded as Checked In skips it.
            If CB_Status.Text = "Checked In" And CB_Status.Text <> Original_Status Then
                Dim ServiceDuration As TimeSpan = edt - sdt

                '            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                '            '   openning new order from  from appointment form (appointment automation)
                '            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment Sales Automation") <> "False" Then
                    Frm_Operations_New.Room = CB_Room.Text
                    Frm_Operations_New.Room_ID = m_RoomId
                    Frm_Operations_New.A_ID = m_AID
                    Frm_Operations_New.C_ID = C_ID
                    Frm_Operations_New.App_Date = sdt
                    Frm_Operations_New.T_Client_Name.Text = T_Name.Text
                    Frm_Operations_New.Client_Discount = Client_Discount
                    Frm_Operations_New.Receiver_Appt = "One"
                    Frm_Operations_New.receiver = "New Order"
                    Frm_Operations_New.Duration = ServiceDuration.TotalMinutes
                    ' The order form adds the appointment's services, submits the order and closes inside
                    ' its Load; under Mono that makes Show throw ObjectDisposedException afterwards.
                    Try
                        Frm_Operations_New.Show()
                    Catch ex As ObjectDisposedException
                    End Try
                End If
                ' Unless blocks are fixed, start and end move by the time between the scheduled
                ' start and now, and the length is kept. For example, 10:00–11:00 checked in at
                ' 10:20 becomes 10:20–11:20. An early check-in moves the block earlier.
                If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment Block Fixed") = "True" Then
                Else
                    Dim sdtd As DateTime
                    Dim edtd As DateTime
                    Dim timelapse = Now - sdt
                    sdtd = sdt.Add(timelapse)
                    edtd = edt.Add(timelapse)
                    sdt = sdtd
                    edt = edtd
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                Dim CheckinR As String = T_App_Remarks.Text
                ' The tentative checkout is now plus the booked duration. Substring(11) drops the
                ' first 11 characters of the culture-formatted date and time, which leaves the
                ' time when the date takes 10 characters plus a space.
                Dim TC As DateTime = Now.AddMinutes(ServiceDuration.TotalMinutes)

                If CheckinR = "" Then
                    CheckinR = "Tentative Checkout: " & CStr(TC).Substring(11)
                Else
                    CheckinR = CheckinR & vbCrLf & "Tentative Checkout: " & CStr(TC).Substring(11)
                End If
                ' The extra therapist is appended only when the remarks do not already mention the
                ' name, so repeated check-ins do not duplicate it.
                If CB_Extra_Therapist.Text <> "" Then
                    If Not CheckinR.Contains(CB_Extra_Therapist.Text) Then
                        CheckinR = CheckinR & vbCrLf & "Extra Therapist:" & CB_Extra_Therapist.Text
                    End If
                End If
                ' Sets check-in and App_Date to now and Entry_Date to the end, which BindToDate
                ' later reads back as the end time. All values are sent as strings within the
                ' transaction.
                sql = "Update Appointment set CheckIn_Date=@CheckIn_Date, App_Date=@App_Date, Entry_Date=@Entry_Date ,
                    Remarks = @Remarks 
            where A_id =@A_ID "
                cmd = New SqlCommand(sql, con)
                cmd.Transaction = transaction
                cmd.Parameters.Add("@CheckIn_Date", SqlDbType.NVarChar).Value = CStr(Now)
                cmd.Parameters.Add("@App_Date", SqlDbType.NVarChar).Value = CStr(Now())
                cmd.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = CStr(edt)
                cmd.Parameters.Add("@Remarks", SqlDbType.NVarChar).Value = CheckinR
                cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = CStr(m_AID)
                cmd.ExecuteNonQuery()
            End If
            '
            If CB_Status.Text = "Cancelled" Then
                ' Marks the appointment cancelled with the chosen reason, as part of the same
                ' transaction.
                sql = "Update Appointment set  Cancel_Flag='1', Cancel_Reason=@Cancel_Reason where A_id =@A_ID "
                cmd = New SqlCommand(sql, con)
                cmd.Transaction = transaction
                cmd.Parameters.Add("@Cancel_Reason", SqlDbType.NVarChar).Value = CB_Cancellation_Reason.Text
                cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = CStr(m_AID)
                cmd.ExecuteNonQuery()
            End If
            '
            If CB_Status.Text = "Checked Out" And CB_Status.Text <> Original_Status Then
                If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment Sales Automation") <> "False" Then

                    sql = "Select O_Status,Payment_Flag from Order_Main where A_ID=@A_ID "
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = CStr(m_AID)
                    adp = New SqlDataAdapter(cmd)
                    Dim dt As New DataTable
                    cmd.Transaction = transaction
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt)

                    DG_TEMP.DataSource = dt
                    If DG_TEMP.Item(0, 0).Value.ToString.Trim <> "1" Or DG_TEMP.Item(1, 0).Value.ToString.Trim <> "1" Then

                        '                    ''''''''''''''''''''''''''''''''''
                        '                    ' Open Exist Order_Main
                        '                    ''''''''''''''''''''''''''''''''''
                        If DG_TEMP.Item(0, 0).Value.ToString.Trim <> "1" Then

                            ' Column positions used below: 1 order number, 2 date, 3 client name,
                            ' 4 client ID, 5 discount, 6 balance, 8 A_ID, 9 Col_ID.
                            sql = " Select '1',O_ID as [Order#],OM.O_Date as [Date], C.Name,C.ID,C.Fidelity_Discount,C.Account_Balance,C.Room,om.A_ID,om.Col_ID from Order_Main om, Clients C where A_ID=@A_ID  and om.C_ID =C.ID "
                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = CStr(m_AID)
                            adp = New SqlDataAdapter(cmd)
                            Dim dt2 As New DataTable
                            cmd.Transaction = transaction
                            adp.SelectCommand.ExecuteNonQuery()
                            adp.Fill(dt2)

                            DG_TEMP.DataSource = dt2
                            Frm_Operations_New.O_ID = DG_TEMP.Item(1, 0).Value.ToString
                            Frm_Operations_New.Entry_date = DG_TEMP.Item(2, 0).Value.ToString
                            Frm_Operations_New.T_Client_Name.Text = DG_TEMP.Item(3, 0).Value.ToString
                            Frm_Operations_New.C_ID = DG_TEMP.Item(4, 0).Value.ToString
                            Frm_Operations_New.Client_Discount = DG_TEMP.Item(5, 0).Value.ToString
                            Frm_Operations_New.Balance_Before = DG_TEMP.Item(6, 0).Value.ToString
                            Frm_Operations_New.A_ID = DG_TEMP.Item(8, 0).Value.ToString
                            Frm_Operations_New.Col_ID = DG_TEMP.Item(9, 0).Value.ToString
                            Frm_Operations_New.receiver = "Open Existing"
                            Frm_Operations_New.Cash = "1"

                            ' Maps the payment combo to the order form. Visa gives VISA. Cash with
                            ' the main currency label gives "Cash USD", with the secondary label
                            ' "Cash LBP", and any other cash "Cash USD". Discount sets only the
                            ' discount; every other choice goes on account.
                            If CB_Payment.Text = "Visa" Then
                                Frm_Operations_New.Payment_Method = "VISA"
                            ElseIf CB_Payment.Text.StartsWith("Cash") Then
                                Frm_Operations_New.Payment_Method = "CASH"
                                If CB_Payment.Text = "Cash " & System.Configuration.ConfigurationManager.AppSettings.Get("Main Currency Label") Then
                                    Frm_Operations_New.Payment_Currency = "Cash USD"
                                ElseIf CB_Payment.Text = "Cash " & System.Configuration.ConfigurationManager.AppSettings.Get("Secondary Currency Label") Then
                                    Frm_Operations_New.Payment_Currency = "Cash LBP"
                                Else
                                    Frm_Operations_New.Payment_Currency = ("Cash USD")
                                End If
                            ElseIf CB_Payment.Text = "Discount" Then
                                Frm_Operations_New.Discount = "Yes"
                            Else
                                Frm_Operations_New.Payment_Method = "On Account"
                            End If


                            Frm_Operations_New.Show()
                        End If
                    End If
                    ' The checkout date is written only when sales automation is on, and in the
                    ' same transaction.
                    sql = "Update Appointment set CheckOut_Date=@CheckOut_Date where A_id =@A_ID "
                    cmd = New SqlCommand(sql, con)
                    cmd.Transaction = transaction
                    cmd.Parameters.Add("@CheckOut_Date", SqlDbType.NVarChar).Value = CStr(Now())
                    cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = CStr(m_AID)
                    cmd.ExecuteNonQuery()
                End If
            End If
            transaction.Commit()
        Catch ex As Exception
            If transaction IsNot Nothing Then
                transaction.Rollback()
            End If

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            Transaction_Failed = "1"

            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")

        Finally
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        End Try

        ' After a commit, the caller's Appointment table is reloaded, the dialog result is Abort,
        ' a cancellation SMS is sent if enabled, and the form closes.
        If Transaction_Failed = "0" Then
            '''''''''''''
            '   Refresh Dataset_App by filling
            '''''''''''''
            Dim localAdapter As SqlDataAdapter = New SqlDataAdapter()
            localAdapter.SelectCommand = New SqlCommand("Select * from Appointment where IsNull(Delete_Flag,'0')='0'", con)
            localAdapter.TableMappings.Add("Table", "Appointment")
            con.Open()
            m_dataset.Appointment.Clear()
            localAdapter.Fill(m_dataset.Appointment)
            con.Close()
            m_dataset.AcceptChanges()

            DialogResult = DialogResult.Abort

            If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment Cancellation Send SMS") = "True" And CB_Status.Text = "Cancelled" Then
                Call Send_Cancellation_SMS()
            Else
                ' Clears the reason text when no SMS is sent.
                CB_Cancellation_Reason.Text = ""
            End If
            Me.Close()
        End If

    End Sub
    Private Sub SetupDescriptionBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles SetupDescriptionBindingSource.CurrentChanged

    End Sub
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub
    Private Sub CB_Room_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Room.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Finds the ID of the chosen extra therapist. With no match the cell access throws,
    ''' Therapist_Id keeps its previous value, and con is closed.
    ''' </summary>
    Private Sub CB_Extra_Therapist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Extra_Therapist.SelectedIndexChanged
        Try
            sql = " select ID  FROM Setup_Therapists where delete_flag ='0' and Therapist =@Therapist  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@Therapist", SqlDbType.NVarChar).Value = CB_Extra_Therapist.Text
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_TEMP.DataSource = dt
            Therapist_Id = DG_TEMP.Item(0, 0).Value.ToString()
        Catch
            Try
                con.Close()
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Needs an "Extra Therapist" entry in Setup_Description and at least one service already in
    ''' the grid. The row is added with price 0 and duration 0, so totals and end time do not
    ''' change.
    ''' </summary>
    Private Sub B_Extra_Therapist_Click(sender As Object, e As EventArgs) Handles B_Extra_Therapist.Click
        sql = "Select Id from Setup_Description where Description ='Extra Therapist' and Delete_Flag='0'"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        If dt.Rows.Count = 0 Then
            Cls_Other_Functions.LocalizedMsgBox("Extra Therapist Needs to be created as a service first!")
            Exit Sub
        End If

        Extra_Therapist_Service_ID = dt.Rows(0).ItemArray(0)
        If DG.Rows.Count > 0 Then
            DG.Rows.Add(String.Empty, CInt(Extra_Therapist_Service_ID), "Extra Therapist", 0, 0)
            Extra_Therapist = "1"
        Else
            Cls_Other_Functions.LocalizedMsgBox("You need to add the service first!")
        End If
    End Sub
    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
    End Sub
    ''' <summary>
    ''' Reads the client's latest cloud loyalty row, the highest ID for Client_Code. Reaching the
    ''' configured counter with a last session before today shows the free-service controls. For
    ''' example, a counter of 5, 5 sessions and a last session yesterday shows them. Otherwise the
    ''' current count is shown, and no row means 0. Any error shows a connection message and sets
    ''' No_Internet.
    ''' </summary>
    Public Sub Load_Client_Loyalty_Eligibility()
        Try
            If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Feature") = "True" And Magnetic_Card_Swipe = "1" Then
                con2 = New SqlConnection
                con2.ConnectionString = Frm_Main.Connection_String_Cloud
                Try
                    con2.Close()
                Catch
                End Try
                sql = " Select Top 1 Count_Sessions,Entry_Date from Appointment_Loyalty_Details 
            Where Client_Code= @Client_Code  order by ID desc "

                cmd2 = New SqlCommand(sql, con2)
                ' A Nothing Client_Code is sent as an empty string so the parameter always has a
                ' value.
                cmd2.Parameters.Add("@Client_Code", SqlDbType.NVarChar).Value = If(Client_Code, String.Empty)
                adp2 = New SqlDataAdapter(cmd2)
                Dim dt As New DataTable

                con2.Open()
                adp2.SelectCommand.ExecuteNonQuery()
                adp2.Fill(dt)
                con2.Close()
                If dt.Rows.Count > 0 Then
                    Total_Sessions = dt.Rows(0).ItemArray(0)
                    Last_Session_Date = dt.Rows(0).ItemArray(1).ToString
                    If Total_Sessions >= CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Counter")) And Last_Session_Date < Today Then
                        B_Add_Free_Service.Visible = True
                        L_Free_Session.Visible = True
                        CB_FREE_SERVICE.Visible = True
                        Dim Free_Service As String = System.Configuration.ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Free_Service_ID")
                        con = New SqlConnection
                        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
                        ' con is recreated first, and Setup_Description2 is refilled for the
                        ' free-service choices.
                        Setup_Description2TableAdapter.Fill(Me.DataSet1.Setup_Description2)
                    Else
                        B_Add_Free_Service.Visible = False
                        L_Free_Session.Text = "Total Session Count: " & Total_Sessions
                        L_Free_Session.Visible = True
                    End If
                Else
                    Total_Sessions = 0
                    B_Add_Free_Service.Visible = False
                    L_Free_Session.Text = "Total Session Count: 0"
                    L_Free_Session.Visible = True
                End If
            End If
        Catch
            If con2 IsNot Nothing Then
                con2.Close()
            End If
            Cls_Other_Functions.LocalizedMsgBox(
               "You are facing internet issue; the cloud connection was not successful")
            No_Internet = "1"
        End Try
    End Sub
    ''' <summary>
    ''' Adds the chosen free service like a normal one. It then writes a cloud loyalty row with
    ''' count "0", which restarts the client's count. The button is disabled so one free service is
    ''' given per form.
    ''' </summary>
    Private Sub B_Add_Free_Service_Click(sender As Object, e As EventArgs) Handles B_Add_Free_Service.Click
        If CB_FREE_SERVICE.SelectedIndex > -1 Then
            Dim dr As DataSet1.Setup_Description2Row = CType(CType(CB_FREE_SERVICE.Items(CB_FREE_SERVICE.SelectedIndex), DataRowView).Row, DataSet1.Setup_Description2Row)
            If dr IsNot Nothing Then
                CalculateToDate(dr.Duration, True)
                If DG.Rows.Count > 0 Then
                    DG.Rows.Add(String.Empty, dr.ID, dr.Description, dr.Price, dr.Duration)
                Else
                    If DG.Columns.Count = 0 Then
                        CreateDetailAppointmentSchema(m_AID)
                    End If
                    DG.Rows.Add(String.Empty, dr.ID, dr.Description, dr.Price, dr.Duration)
                End If
                SetToDate()
            End If

            sql = " Insert into  Appointment_Loyalty_Details (Tenant,Employee,Client,Client_Code,Entry_Date,Count_Sessions)
                        values (@Tenant,@Employee,@Client,@Client_Code,@Entry_Date,@Count_Sessions)
                                        "
            cmd2 = New SqlCommand(sql, con2)
            cmd2.Parameters.Add("@Tenant", SqlDbType.NVarChar).Value = System.Configuration.ConfigurationManager.AppSettings.Get("Tenant")
            cmd2.Parameters.Add("@Employee", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
            cmd2.Parameters.Add("@Client", SqlDbType.NVarChar).Value = T_Name.Text
            cmd2.Parameters.Add("@Client_Code", SqlDbType.NVarChar).Value = Client_Code
            cmd2.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = CStr(Now())
            cmd2.Parameters.Add("@Count_Sessions", SqlDbType.NVarChar).Value = "0"
            con2.Open()
            cmd2.ExecuteNonQuery()
            con2.Close()
            Magnetic_Card_Swipe = "0"
            B_Add_Free_Service.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Joins every Mobile from email_library with commas. The first row is always taken, and the
    ''' loop then adds rows from index 1 until i reaches RowCount - 1. For example, RowCount 3 adds
    ''' rows 0 and 1. The bulk ID is the highest stored one plus one, or 1 when the table is empty.
    ''' Errors anywhere are swallowed.
    ''' </summary>
    Public Sub Send_Cancellation_SMS()
        Try
            sql = "Select Mobile from email_library"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_TEMP.DataSource = dt


            Dim i As Integer = 1

            Dim Numbers As String = DG_TEMP.Item(0, 0).Value.ToString()
            Try
                If Not Numbers = "" Then
                    Do
                        Numbers = Numbers & "," & DG_TEMP.Item(0, i).Value.ToString()
                        i = i + 1
                    Loop Until i = DG_TEMP.RowCount - 1
                End If
            Catch
            End Try

            If Not Numbers = "" Then
                Dim Branch_Name As String = Frm_Main.T_Operation_Day.Text
                Dim MSG As String = "Appt Date: " & edtStartDate.Text & " " & edtStartTime.Text & vbCrLf & "Client:" & T_Name.Text & "- Mobile:" & Mobile & vbCrLf & "Cancellation Reason:" & CB_Cancellation_Reason.Text
                sql = " select max(Bulk_ID) from Bulk_SMS_Details "
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim dt2 As New DataTable

                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt2)
                con.Close()
                DG_TEMP.DataSource = dt2
                Dim Bulk_ID As String = DG_TEMP.Item(0, 0).Value.ToString()

                ' MAX over an empty table gives DBNull, which reads as an empty string here.
                If Bulk_ID = "" Then
                    Bulk_ID = "1"
                Else
                    Bulk_ID = CInt(Bulk_ID) + 1
                End If

                Dim Sender_ID As String = System.Configuration.ConfigurationManager.AppSettings.Get("Sender_ID")

                Dim response As String = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Numbers, MSG, Sender_ID)
            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shows the client's ten most recent service rows, ordered by detail ID, not by date, with
    ''' service, therapist and room names. Nothing runs when C_ID is empty or Nothing, since a
    ''' Nothing string equals "" in Visual Basic. It replaces con with a fresh connection.
    ''' </summary>
    Public Sub Load_Last_Services()
        If C_ID = "" Then
            Exit Sub
        End If
        ''''''''''''
        '   Load DG_Last_Services with most recently 10 services for the client
        ''''''''''''
        con = New SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        sql = " select top 10 ad.App_Date as [Date],sd.Description as [Service],ST.Therapist,SR.Room 
        FROM Appointment_Details Ad, Setup_Description SD , Setup_Therapists ST, Setup_Rooms SR 
            where  sd.id=ad.Service_id and AD.C_ID=@C_ID and St.ID=AD.Therapist_ID and Sr.ID=Ad.Room_ID
            and ad.delete_flag='0' order by ad.id desc "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = C_ID
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        DG_Last_Services.DataSource = dt


    End Sub
    ''' <summary>
    ''' Reads the highest A_ID with no delete filter, so deleted appointments also count. It returns
    ''' 0 when the table is empty and replaces con with a fresh connection.
    ''' </summary>
    Private Function GetLastAppId() As Integer
        con = New SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Dim sql As String = "Select top 1 A_ID from Appointment order by 1 desc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        If dt.Rows.Count > 0 Then
            Return dt.Rows(0).Item(0)
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Opens the service loader modally, with this form passed as its target.
    ''' </summary>
    Private Sub L_Services_DoubleClick(sender As Object, e As EventArgs) Handles L_Services.DoubleClick
        Frm_Service_Loader.Receiver = "New"
        Frm_Service_Loader.m_managerDetails = Me
        Frm_Service_Loader.ShowDialog()
    End Sub
    ''' <summary>
    ''' Refreshes the main form's appointment counters on every close, whether or not anything was
    ''' saved.
    ''' </summary>
    Private Sub Frm_Appointments_Manager_Details_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Call Frm_Main.Load_Appointment_Counters()
    End Sub
    ''' <summary>
    ''' Runs the same lookup as the selection handler on every text change, including typing.
    ''' Therapist_Id changes only when the text matches a therapist name exactly.
    ''' </summary>
    Private Sub CB_Extra_Therapist_TextChanged(sender As Object, e As EventArgs) Handles CB_Extra_Therapist.TextChanged
        Try
            sql = " select ID  FROM Setup_Therapists where delete_flag ='0' and Therapist =@Therapist  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@Therapist", SqlDbType.NVarChar).Value = CB_Extra_Therapist.Text
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_TEMP.DataSource = dt
            Therapist_Id = DG_TEMP.Item(0, 0).Value.ToString()
        Catch
            Try
                con.Close()
            Catch
            End Try
        End Try
    End Sub
End Class

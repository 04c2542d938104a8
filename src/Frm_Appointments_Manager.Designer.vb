<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Appointments_Manager
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler3 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Appointments_Manager))
        Me.SchedulerControl1 = New DevExpress.XtraScheduler.SchedulerControl()
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.AppointmentDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New POS.DataSet1()
        Me.AppointmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SetupTherapists1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SchedulerBarController1 = New DevExpress.XtraScheduler.UI.SchedulerBarController(Me.components)
        Me.DTP = New System.Windows.Forms.DateTimePicker()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.B_Appt_Reminder_SMS = New System.Windows.Forms.Button()
        Me.DG_TEMP = New System.Windows.Forms.DataGridView()
        Me.B_Refresh = New System.Windows.Forms.Button()
        Me.CachedCR_Bulk_SMS_Report1 = New POS.CachedCR_Bulk_SMS_Report()
        Me.Appointment_DetailsTableAdapter1 = New POS.DataSet1TableAdapters.Appointment_DetailsTableAdapter()
        Me.Appointment_Status_MapTableAdapter1 = New POS.DataSet1TableAdapters.Appointment_Status_MapTableAdapter()
        Me.AppointmentTableAdapter1 = New POS.DataSet1TableAdapters.AppointmentTableAdapter()
        Me.ClientTableAdapter1 = New POS.DataSet1TableAdapters.ClientsTableAdapter()
        Me.Setup_RoomsTableAdapter1 = New POS.DataSet1TableAdapters.Setup_RoomsTableAdapter()
        Me.Appointment_Therapist_ScheduleTableAdapter1 = New POS.DataSet1TableAdapters.Appointment_Therapist_ScheduleTableAdapter()
        Me.Setup_Therapists1TableAdapter1 = New POS.DataSet1TableAdapters.Setup_Therapists1TableAdapter()
        Me.Setup_DescriptionTableAdapter1 = New POS.DataSet1TableAdapters.Setup_DescriptionTableAdapter()
        Me.Appointment_DetailsTableAdapter2 = New POS.DataSet1TableAdapters.Appointment_DetailsTableAdapter()
        Me.DataSet2 = New POS.DataSet1()
        CType(Me.SchedulerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppointmentDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppointmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetupTherapists1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SchedulerControl1
        '
        Me.SchedulerControl1.Appearance.Appointment.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.SchedulerControl1.Appearance.Appointment.Options.UseBackColor = True
        Me.SchedulerControl1.Appearance.Appointment.Options.UseBorderColor = True
        Me.SchedulerControl1.Appearance.Appointment.Options.UseFont = True
        Me.SchedulerControl1.Appearance.Appointment.Options.UseForeColor = True
        Me.SchedulerControl1.Appearance.HeaderCaption.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SchedulerControl1.Appearance.HeaderCaption.Options.UseFont = True
        Me.SchedulerControl1.Appearance.ResourceHeaderCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SchedulerControl1.Appearance.ResourceHeaderCaption.Options.UseFont = True
        Me.SchedulerControl1.DataStorage = Me.SchedulerStorage1
        Me.SchedulerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SchedulerControl1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SchedulerControl1.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.Resource
        Me.SchedulerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SchedulerControl1.Margin = New System.Windows.Forms.Padding(4, 37, 4, 4)
        Me.SchedulerControl1.Name = "SchedulerControl1"
        Me.SchedulerControl1.OptionsCustomization.AllowAppointmentConflicts = DevExpress.XtraScheduler.AppointmentConflictsMode.Custom
        Me.SchedulerControl1.OptionsCustomization.AllowAppointmentCreate = CType(5, DevExpress.XtraScheduler.UsedAppointmentType)
        Me.SchedulerControl1.OptionsCustomization.AllowAppointmentDelete = CType(5, DevExpress.XtraScheduler.UsedAppointmentType)
        Me.SchedulerControl1.Size = New System.Drawing.Size(1568, 703)
        Me.SchedulerControl1.Start = New Date(2019, 8, 6, 0, 0, 0, 0)
        Me.SchedulerControl1.TabIndex = 0
        Me.SchedulerControl1.Text = "SchedulerControl1"
        Me.SchedulerControl1.Views.AgendaView.AppointmentDisplayOptions.AutoAdjustForeColor = DevExpress.XtraScheduler.AdjustColorMode.[Disabled]
        Me.SchedulerControl1.Views.AgendaView.Enabled = False
        Me.SchedulerControl1.Views.DayView.AppointmentDisplayOptions.AutoAdjustForeColor = DevExpress.XtraScheduler.AdjustColorMode.[Disabled]
        Me.SchedulerControl1.Views.DayView.ShowAllAppointmentsAtTimeCells = True
        TimeRuler1.AlwaysShowTimeDesignator = True
        TimeRuler1.ShowMinutes = True
        TimeRuler1.TimeMarkerVisibility = CType(2, DevExpress.XtraScheduler.TimeMarkerVisibility)
        Me.SchedulerControl1.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.SchedulerControl1.Views.DayView.VisibleTimeSnapMode = True
        Me.SchedulerControl1.Views.FullWeekView.AppointmentDisplayOptions.AutoAdjustForeColor = DevExpress.XtraScheduler.AdjustColorMode.[Disabled]
        Me.SchedulerControl1.Views.FullWeekView.Enabled = True
        Me.SchedulerControl1.Views.FullWeekView.TimeRulers.Add(TimeRuler2)
        Me.SchedulerControl1.Views.GanttView.AppointmentDisplayOptions.AutoAdjustForeColor = DevExpress.XtraScheduler.AdjustColorMode.[Disabled]
        Me.SchedulerControl1.Views.GanttView.Enabled = False
        Me.SchedulerControl1.Views.MonthView.AppointmentDisplayOptions.AutoAdjustForeColor = DevExpress.XtraScheduler.AdjustColorMode.[Disabled]
        Me.SchedulerControl1.Views.TimelineView.AppointmentDisplayOptions.AutoAdjustForeColor = DevExpress.XtraScheduler.AdjustColorMode.[Disabled]
        Me.SchedulerControl1.Views.WeekView.AppointmentDisplayOptions.AutoAdjustForeColor = DevExpress.XtraScheduler.AdjustColorMode.[Disabled]
        Me.SchedulerControl1.Views.WorkWeekView.AppointmentDisplayOptions.AutoAdjustForeColor = DevExpress.XtraScheduler.AdjustColorMode.[Disabled]
        Me.SchedulerControl1.Views.WorkWeekView.Enabled = False
        Me.SchedulerControl1.Views.WorkWeekView.TimeRulers.Add(TimeRuler3)
        Me.SchedulerControl1.Views.YearView.UseOptimizedScrolling = False
        '
        'SchedulerStorage1
        '
        Me.SchedulerStorage1.AppointmentDependencies.DataSource = Me.AppointmentDetailsBindingSource
        Me.SchedulerStorage1.AppointmentDependencies.Mappings.DependentId = "ID"
        Me.SchedulerStorage1.AppointmentDependencies.Mappings.ParentId = "Therapist_Id"
        Me.SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("AID", "A_ID"))
        Me.SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("ID", "ID"))
        Me.SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("CID", "C_ID"))
        Me.SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("StatusId", "StatusId"))
        Me.SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("TypeId", "TypeId"))
        Me.SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("PaymentTypeId", "PaymentTypeId"))
        Me.SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("RoomID", "Room_ID"))
        Me.SchedulerStorage1.Appointments.DataSource = Me.AppointmentBindingSource
        Me.SchedulerStorage1.Appointments.Mappings.Description = "Remarks"
        Me.SchedulerStorage1.Appointments.Mappings.[End] = "Entry_Date"
        Me.SchedulerStorage1.Appointments.Mappings.Label = Nothing
        Me.SchedulerStorage1.Appointments.Mappings.Location = "Room"
        Me.SchedulerStorage1.Appointments.Mappings.ResourceId = "Therapist_Id"
        Me.SchedulerStorage1.Appointments.Mappings.Start = "App_Date"
        Me.SchedulerStorage1.Appointments.Mappings.Status = Nothing
        Me.SchedulerStorage1.Appointments.Mappings.Subject = "Name"
        Me.SchedulerStorage1.Resources.CustomFieldMappings.Add(New DevExpress.XtraScheduler.ResourceCustomFieldMapping("ImageLocation", "Image_Location"))
        Me.SchedulerStorage1.Resources.DataSource = Me.SetupTherapists1BindingSource
        Me.SchedulerStorage1.Resources.Mappings.Caption = "Therapist"
        Me.SchedulerStorage1.Resources.Mappings.Id = "ID"
        Me.SchedulerStorage1.Resources.Mappings.ParentId = "Delete_Flag"
        '
        'AppointmentDetailsBindingSource
        '
        Me.AppointmentDetailsBindingSource.DataMember = "Appointment_Details"
        Me.AppointmentDetailsBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AppointmentBindingSource
        '
        Me.AppointmentBindingSource.DataMember = "Appointment"
        Me.AppointmentBindingSource.DataSource = Me.DataSet1
        '
        'SetupTherapists1BindingSource
        '
        Me.SetupTherapists1BindingSource.DataMember = "Setup_Therapists1"
        Me.SetupTherapists1BindingSource.DataSource = Me.DataSet1
        '
        'SchedulerBarController1
        '
        Me.SchedulerBarController1.Control = Me.SchedulerControl1
        '
        'DTP
        '
        Me.DTP.Location = New System.Drawing.Point(262, 10)
        Me.DTP.Margin = New System.Windows.Forms.Padding(4)
        Me.DTP.Name = "DTP"
        Me.DTP.Size = New System.Drawing.Size(265, 22)
        Me.DTP.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(692, 10)
        Me.Button1.ForeColor = Color.White
        Me.Button1.BackColor = Color.Gray
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 28)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Print Schedule"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1321, 10)
        Me.Button2.ForeColor = Color.White
        Me.Button2.BackColor = Color.Gray
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(192, 28)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Old Appointment"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'B_Appt_Reminder_SMS
        '
        Me.B_Appt_Reminder_SMS.Location = New System.Drawing.Point(865, 10)
        Me.B_Appt_Reminder_SMS.FlatStyle = FlatStyle.Flat
        Me.B_Appt_Reminder_SMS.ForeColor = Color.White
        Me.B_Appt_Reminder_SMS.BackColor = Color.Gray
        Me.B_Appt_Reminder_SMS.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Appt_Reminder_SMS.Name = "B_Appt_Reminder_SMS"
        Me.B_Appt_Reminder_SMS.Size = New System.Drawing.Size(128, 28)
        Me.B_Appt_Reminder_SMS.TabIndex = 4
        Me.B_Appt_Reminder_SMS.Text = "Reminder SMS"
        Me.B_Appt_Reminder_SMS.UseVisualStyleBackColor = True
        '
        'DG_TEMP
        '
        Me.DG_TEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_TEMP.Location = New System.Drawing.Point(1101, 15)
        Me.DG_TEMP.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_TEMP.Name = "DG_TEMP"
        Me.DG_TEMP.RowHeadersWidth = 51
        Me.DG_TEMP.Size = New System.Drawing.Size(81, 25)
        Me.DG_TEMP.TabIndex = 314
        Me.DG_TEMP.Visible = False
        '
        'B_Refresh
        '
        Me.B_Refresh.Location = New System.Drawing.Point(1054, 10)
        Me.B_Refresh.FlatStyle = FlatStyle.Flat
        Me.B_Refresh.ForeColor = Color.White
        Me.B_Refresh.BackColor = Color.Gray
        Me.B_Refresh.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Refresh.Name = "B_Refresh"
        Me.B_Refresh.Size = New System.Drawing.Size(128, 28)
        Me.B_Refresh.TabIndex = 315
        Me.B_Refresh.Text = "Refresh"
        Me.B_Refresh.UseVisualStyleBackColor = True
        '
        'Appointment_DetailsTableAdapter1
        '
        Me.Appointment_DetailsTableAdapter1.ClearBeforeFill = True
        '
        'Appointment_Status_MapTableAdapter1
        '
        Me.Appointment_Status_MapTableAdapter1.ClearBeforeFill = True
        '
        'AppointmentTableAdapter1
        '
        Me.AppointmentTableAdapter1.ClearBeforeFill = True
        '
        'ClientTableAdapter1
        '
        Me.ClientTableAdapter1.ClearBeforeFill = True
        '
        'Setup_RoomsTableAdapter1
        '
        Me.Setup_RoomsTableAdapter1.ClearBeforeFill = True
        '
        'Appointment_Therapist_ScheduleTableAdapter1
        '
        Me.Appointment_Therapist_ScheduleTableAdapter1.ClearBeforeFill = True
        '
        'Setup_Therapists1TableAdapter1
        '
        Me.Setup_Therapists1TableAdapter1.ClearBeforeFill = True
        '
        'Setup_DescriptionTableAdapter1
        '
        Me.Setup_DescriptionTableAdapter1.ClearBeforeFill = True
        '
        'Appointment_DetailsTableAdapter2
        '
        Me.Appointment_DetailsTableAdapter2.ClearBeforeFill = True
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "DataSet2"
        Me.DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Frm_Appointments_Manager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1568, 703)
        Me.Controls.Add(Me.B_Refresh)
        Me.Controls.Add(Me.DG_TEMP)
        Me.Controls.Add(Me.B_Appt_Reminder_SMS)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DTP)
        Me.Controls.Add(Me.SchedulerControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Appointments_Manager"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Appointment Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.SchedulerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppointmentDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppointmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetupTherapists1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SchedulerControl1 As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents DataSet1 As POS.DataSet1
    Friend WithEvents SchedulerBarController1 As DevExpress.XtraScheduler.UI.SchedulerBarController
    Friend WithEvents AppointmentDetailsBindingSource As Windows.Forms.BindingSource
    Friend WithEvents AppointmentBindingSource As Windows.Forms.BindingSource
    Friend WithEvents Appointment_DetailsTableAdapter1 As DataSet1TableAdapters.Appointment_DetailsTableAdapter
    Friend WithEvents Appointment_Status_MapTableAdapter1 As DataSet1TableAdapters.Appointment_Status_MapTableAdapter
    Friend WithEvents AppointmentTableAdapter1 As DataSet1TableAdapters.AppointmentTableAdapter
    Friend WithEvents ClientTableAdapter1 As DataSet1TableAdapters.ClientsTableAdapter
    Friend WithEvents Setup_RoomsTableAdapter1 As DataSet1TableAdapters.Setup_RoomsTableAdapter
    Friend WithEvents Appointment_Therapist_ScheduleTableAdapter1 As DataSet1TableAdapters.Appointment_Therapist_ScheduleTableAdapter
    Friend WithEvents Setup_Therapists1TableAdapter1 As DataSet1TableAdapters.Setup_Therapists1TableAdapter
    Friend WithEvents SetupTherapists1BindingSource As Windows.Forms.BindingSource
    Friend WithEvents DTP As Windows.Forms.DateTimePicker
    Friend WithEvents BackgroundWorker1 As ComponentModel.BackgroundWorker
    Friend WithEvents Button1 As Windows.Forms.Button
    Friend WithEvents CachedCR_Bulk_SMS_Report1 As CachedCR_Bulk_SMS_Report
    Friend WithEvents Button2 As Windows.Forms.Button
    Friend WithEvents Setup_DescriptionTableAdapter1 As DataSet1TableAdapters.Setup_DescriptionTableAdapter
    Friend WithEvents Appointment_DetailsTableAdapter2 As DataSet1TableAdapters.Appointment_DetailsTableAdapter
    Friend WithEvents B_Appt_Reminder_SMS As Windows.Forms.Button
    Friend WithEvents DG_TEMP As Windows.Forms.DataGridView
    Friend WithEvents B_Refresh As Windows.Forms.Button
    Friend WithEvents DataSet2 As DataSet1
End Class

Imports DevExpress.Data
Imports DevExpress.Utils

Partial Class Frm_Appointments_Manager_Details
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Appointments_Manager_Details))
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblSubject = New DevExpress.XtraEditors.LabelControl()
        Me.lblLocation = New DevExpress.XtraEditors.LabelControl()
        Me.lblStartTime = New DevExpress.XtraEditors.LabelControl()
        Me.lblEndTime = New DevExpress.XtraEditors.LabelControl()
        Me.edtStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.edtStartTime = New DevExpress.XtraScheduler.UI.SchedulerTimeEdit()
        Me.CB_Room = New System.Windows.Forms.ComboBox()
        Me.SetupRoomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New POS.DataSet1()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TherapistBox = New System.Windows.Forms.TextBox()
        Me.CB_Services = New System.Windows.Forms.ComboBox()
        Me.SetupDescriptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SetupDescriptionBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_App_Remarks = New System.Windows.Forms.RichTextBox()
        Me.T_Client_Remarks = New System.Windows.Forms.RichTextBox()
        Me.CB_Payment = New System.Windows.Forms.ComboBox()
        Me.TypeCombo = New System.Windows.Forms.ComboBox()
        Me.CB_Status = New System.Windows.Forms.ComboBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.ToDate = New DevExpress.XtraEditors.DateEdit()
        Me.ToDateTime = New DevExpress.XtraEditors.TimeEdit()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ClientTableAdapter = New POS.DataSet1TableAdapters.ClientsTableAdapter()
        Me.B_AddService = New System.Windows.Forms.Button()
        Me.B_Search = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.B_Save = New System.Windows.Forms.Button()
        Me.B_CheckIN = New System.Windows.Forms.Button()
        Me.B_CheckOut = New System.Windows.Forms.Button()
        Me.DG_TEMP = New System.Windows.Forms.DataGridView()
        Me.L_Cancellation_Reason = New System.Windows.Forms.Label()
        Me.CB_Cancellation_Reason = New System.Windows.Forms.ComboBox()
        Me.L_Services = New System.Windows.Forms.Label()
        Me.DG_Last_Services = New System.Windows.Forms.DataGridView()
        Me.L_Last_Service = New System.Windows.Forms.Label()
        Me.L_Free_Session = New System.Windows.Forms.Label()
        Me.B_Add_Free_Service = New System.Windows.Forms.Button()
        Me.L_Last_Modified = New System.Windows.Forms.Label()
        Me.L_Modified_By = New System.Windows.Forms.Label()
        Me.Setup_RoomsTableAdapter = New POS.DataSet1TableAdapters.Setup_RoomsTableAdapter()
        Me.Setup_DescriptionTableAdapter = New POS.DataSet1TableAdapters.Setup_DescriptionTableAdapter()
        Me.AppointmentStatusMapBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Appointment_Status_MapTableAdapter = New POS.DataSet1TableAdapters.Appointment_Status_MapTableAdapter()
        Me.Setup_TherapistsTableAdapter = New POS.DataSet1TableAdapters.Setup_TherapistsTableAdapter()
        Me.AppointmentTableAdapter = New POS.DataSet1TableAdapters.AppointmentTableAdapter()
        Me.Appointment_DetailsTableAdapter = New POS.DataSet1TableAdapters.Appointment_DetailsTableAdapter()
        Me.Setup_Description2TableAdapter = New POS.DataSet1TableAdapters.Setup_Description2TableAdapter()
        Me.CB_FREE_SERVICE = New System.Windows.Forms.ComboBox()
        Me.Setup_RoomsTableAdapter1 = New POS.DataSet1TableAdapters.Setup_RoomsTableAdapter()
        Me.L_Total_Charge = New System.Windows.Forms.Label()
        Me.B_Extra_Therapist = New System.Windows.Forms.Button()
        Me.CB_Extra_Therapist = New System.Windows.Forms.ComboBox()
        CType(Me.edtStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtStartTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetupRoomsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetupDescriptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetupDescriptionBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToDateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Last_Services, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppointmentStatusMapBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSubject
        '
        resources.ApplyResources(Me.lblSubject, "lblSubject")
        Me.lblSubject.Appearance.Font = CType(resources.GetObject("lblSubject.Appearance.Font"), System.Drawing.Font)
        Me.lblSubject.Appearance.Options.UseFont = True
        Me.lblSubject.Name = "lblSubject"
        '
        'lblLocation
        '
        resources.ApplyResources(Me.lblLocation, "lblLocation")
        Me.lblLocation.Name = "lblLocation"
        '
        'lblStartTime
        '
        resources.ApplyResources(Me.lblStartTime, "lblStartTime")
        Me.lblStartTime.Appearance.Font = CType(resources.GetObject("lblStartTime.Appearance.Font"), System.Drawing.Font)
        Me.lblStartTime.Appearance.Options.UseFont = True
        Me.lblStartTime.Name = "lblStartTime"
        '
        'lblEndTime
        '
        resources.ApplyResources(Me.lblEndTime, "lblEndTime")
        Me.lblEndTime.Appearance.Font = CType(resources.GetObject("lblEndTime.Appearance.Font"), System.Drawing.Font)
        Me.lblEndTime.Appearance.Options.UseFont = True
        Me.lblEndTime.Name = "lblEndTime"
        '
        'edtStartDate
        '
        resources.ApplyResources(Me.edtStartDate, "edtStartDate")
        Me.edtStartDate.Name = "edtStartDate"
        Me.edtStartDate.Properties.AccessibleName = resources.GetString("edtStartDate.Properties.AccessibleName")
        Me.edtStartDate.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.edtStartDate.Properties.Appearance.Font = CType(resources.GetObject("edtStartDate.Properties.Appearance.Font"), System.Drawing.Font)
        Me.edtStartDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.edtStartDate.Properties.Appearance.Options.UseBackColor = True
        Me.edtStartDate.Properties.Appearance.Options.UseFont = True
        Me.edtStartDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("edtStartDate.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.edtStartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtStartDate.Properties.MaxValue = New Date(4000, 1, 1, 0, 0, 0, 0)
        '
        'edtStartTime
        '
        resources.ApplyResources(Me.edtStartTime, "edtStartTime")
        Me.edtStartTime.Name = "edtStartTime"
        Me.edtStartTime.Properties.AccessibleName = resources.GetString("edtStartTime.Properties.AccessibleName")
        Me.edtStartTime.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.edtStartTime.Properties.Appearance.Font = CType(resources.GetObject("edtStartTime.Properties.Appearance.Font"), System.Drawing.Font)
        Me.edtStartTime.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.edtStartTime.Properties.Appearance.Options.UseBackColor = True
        Me.edtStartTime.Properties.Appearance.Options.UseFont = True
        Me.edtStartTime.Properties.Appearance.Options.UseForeColor = True
        Me.edtStartTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'CB_Room
        '
        Me.CB_Room.BackColor = System.Drawing.Color.White
        Me.CB_Room.DataSource = Me.SetupRoomsBindingSource
        Me.CB_Room.DisplayMember = "Room"
        resources.ApplyResources(Me.CB_Room, "CB_Room")
        Me.CB_Room.FormattingEnabled = True
        Me.CB_Room.Name = "CB_Room"
        Me.CB_Room.ValueMember = "ID"
        '
        'SetupRoomsBindingSource
        '
        Me.SetupRoomsBindingSource.DataMember = "Setup_Rooms"
        Me.SetupRoomsBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "CydeVikDataSet"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TherapistBox
        '
        Me.TherapistBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TherapistBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.TherapistBox, "TherapistBox")
        Me.TherapistBox.Name = "TherapistBox"
        Me.TherapistBox.ReadOnly = True
        '
        'CB_Services
        '
        Me.CB_Services.BackColor = System.Drawing.Color.White
        Me.CB_Services.DataSource = Me.SetupDescriptionBindingSource
        Me.CB_Services.DisplayMember = "Description"
        resources.ApplyResources(Me.CB_Services, "CB_Services")
        Me.CB_Services.FormattingEnabled = True
        Me.CB_Services.Name = "CB_Services"
        Me.CB_Services.ValueMember = "Description"
        '
        'SetupDescriptionBindingSource
        '
        Me.SetupDescriptionBindingSource.DataMember = "Setup_Description"
        Me.SetupDescriptionBindingSource.DataSource = Me.DataSet1
        '
        'SetupDescriptionBindingSource2
        '
        Me.SetupDescriptionBindingSource2.DataMember = "Setup_Description2"
        Me.SetupDescriptionBindingSource2.DataSource = Me.DataSet1
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'T_App_Remarks
        '
        Me.T_App_Remarks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_App_Remarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.T_App_Remarks, "T_App_Remarks")
        Me.T_App_Remarks.Name = "T_App_Remarks"
        '
        'T_Client_Remarks
        '
        Me.T_Client_Remarks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Client_Remarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.T_Client_Remarks, "T_Client_Remarks")
        Me.T_Client_Remarks.Name = "T_Client_Remarks"
        Me.T_Client_Remarks.ReadOnly = True
        '
        'CB_Payment
        '
        Me.CB_Payment.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.CB_Payment, "CB_Payment")
        Me.CB_Payment.FormattingEnabled = True
        Me.CB_Payment.Name = "CB_Payment"
        '
        'TypeCombo
        '
        Me.TypeCombo.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.TypeCombo, "TypeCombo")
        Me.TypeCombo.FormattingEnabled = True
        Me.TypeCombo.Name = "TypeCombo"
        '
        'CB_Status
        '
        Me.CB_Status.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.CB_Status, "CB_Status")
        Me.CB_Status.FormattingEnabled = True
        Me.CB_Status.Name = "CB_Status"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.BackgroundColor = System.Drawing.Color.White
        Me.DG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        '
        'ToDate
        '
        resources.ApplyResources(Me.ToDate, "ToDate")
        Me.ToDate.Name = "ToDate"
        Me.ToDate.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToDate.Properties.Appearance.Font = CType(resources.GetObject("ToDate.Properties.Appearance.Font"), System.Drawing.Font)
        Me.ToDate.Properties.Appearance.Options.UseBackColor = True
        Me.ToDate.Properties.Appearance.Options.UseFont = True
        Me.ToDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ToDate.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ToDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ToDate.Properties.CalendarTimeProperties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ToDate.Properties.ReadOnly = True
        Me.ToDate.Properties.TodayDate = New Date(2019, 8, 9, 15, 50, 23, 0)
        '
        'ToDateTime
        '
        resources.ApplyResources(Me.ToDateTime, "ToDateTime")
        Me.ToDateTime.Name = "ToDateTime"
        Me.ToDateTime.Properties.Appearance.Font = CType(resources.GetObject("ToDateTime.Properties.Appearance.Font"), System.Drawing.Font)
        Me.ToDateTime.Properties.Appearance.Options.UseFont = True
        Me.ToDateTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ToDateTime.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ToDateTime.Properties.ReadOnly = True
        '
        'T_Name
        '
        Me.T_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.T_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.T_Name, "T_Name")
        Me.T_Name.Name = "T_Name"
        Me.T_Name.ReadOnly = True
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'B_AddService
        '
        Me.B_AddService.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.B_AddService, "B_AddService")
        Me.B_AddService.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_AddService.FlatAppearance.BorderSize = 0
        Me.B_AddService.ForeColor = System.Drawing.Color.White
        Me.B_AddService.Name = "B_AddService"
        Me.B_AddService.UseVisualStyleBackColor = False
        '
        'B_Search
        '
        Me.B_Search.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.B_Search, "B_Search")
        Me.B_Search.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Search.FlatAppearance.BorderSize = 0
        Me.B_Search.ForeColor = System.Drawing.Color.White
        Me.B_Search.Name = "B_Search"
        Me.B_Search.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'B_Save
        '
        Me.B_Save.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.B_Save, "B_Save")
        Me.B_Save.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Save.FlatAppearance.BorderSize = 0
        Me.B_Save.ForeColor = System.Drawing.Color.White
        Me.B_Save.Name = "B_Save"
        Me.B_Save.UseVisualStyleBackColor = False
        '
        'B_CheckIN
        '
        Me.B_CheckIN.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.B_CheckIN, "B_CheckIN")
        Me.B_CheckIN.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_CheckIN.FlatAppearance.BorderSize = 0
        Me.B_CheckIN.ForeColor = System.Drawing.Color.White
        Me.B_CheckIN.Name = "B_CheckIN"
        Me.B_CheckIN.UseVisualStyleBackColor = False
        '
        'B_CheckOut
        '
        Me.B_CheckOut.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.B_CheckOut, "B_CheckOut")
        Me.B_CheckOut.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_CheckOut.FlatAppearance.BorderSize = 0
        Me.B_CheckOut.ForeColor = System.Drawing.Color.White
        Me.B_CheckOut.Name = "B_CheckOut"
        Me.B_CheckOut.UseVisualStyleBackColor = False
        '
        'DG_TEMP
        '
        Me.DG_TEMP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.DG_TEMP, "DG_TEMP")
        Me.DG_TEMP.Name = "DG_TEMP"
        '
        'L_Cancellation_Reason
        '
        resources.ApplyResources(Me.L_Cancellation_Reason, "L_Cancellation_Reason")
        Me.L_Cancellation_Reason.Name = "L_Cancellation_Reason"
        '
        'CB_Cancellation_Reason
        '
        Me.CB_Cancellation_Reason.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.CB_Cancellation_Reason, "CB_Cancellation_Reason")
        Me.CB_Cancellation_Reason.FormattingEnabled = True
        Me.CB_Cancellation_Reason.Items.AddRange(New Object() {resources.GetString("CB_Cancellation_Reason.Items"), resources.GetString("CB_Cancellation_Reason.Items1"), resources.GetString("CB_Cancellation_Reason.Items2"), resources.GetString("CB_Cancellation_Reason.Items3"), resources.GetString("CB_Cancellation_Reason.Items4"), resources.GetString("CB_Cancellation_Reason.Items5"), resources.GetString("CB_Cancellation_Reason.Items6")})
        Me.CB_Cancellation_Reason.Name = "CB_Cancellation_Reason"
        '
        'L_Services
        '
        resources.ApplyResources(Me.L_Services, "L_Services")
        Me.L_Services.ForeColor = System.Drawing.Color.Gray
        Me.L_Services.Name = "L_Services"
        '
        'DG_Last_Services
        '
        Me.DG_Last_Services.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG_Last_Services.BackgroundColor = System.Drawing.Color.White
        Me.DG_Last_Services.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Last_Services.DefaultCellStyle = DataGridViewCellStyle46
        resources.ApplyResources(Me.DG_Last_Services, "DG_Last_Services")
        Me.DG_Last_Services.Name = "DG_Last_Services"
        Me.DG_Last_Services.RowHeadersVisible = False
        Me.DG_Last_Services.RowTemplate.Height = 40
        Me.DG_Last_Services.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'L_Last_Service
        '
        resources.ApplyResources(Me.L_Last_Service, "L_Last_Service")
        Me.L_Last_Service.ForeColor = System.Drawing.Color.Black
        Me.L_Last_Service.Name = "L_Last_Service"
        '
        'L_Free_Session
        '
        resources.ApplyResources(Me.L_Free_Session, "L_Free_Session")
        Me.L_Free_Session.ForeColor = System.Drawing.Color.Gray
        Me.L_Free_Session.Name = "L_Free_Session"
        '
        'B_Add_Free_Service
        '
        Me.B_Add_Free_Service.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.B_Add_Free_Service, "B_Add_Free_Service")
        Me.B_Add_Free_Service.FlatAppearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.B_Add_Free_Service.FlatAppearance.BorderSize = 0
        Me.B_Add_Free_Service.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.B_Add_Free_Service.ForeColor = System.Drawing.Color.White
        Me.B_Add_Free_Service.Name = "B_Add_Free_Service"
        Me.B_Add_Free_Service.UseVisualStyleBackColor = False
        '
        'L_Last_Modified
        '
        resources.ApplyResources(Me.L_Last_Modified, "L_Last_Modified")
        Me.L_Last_Modified.ForeColor = System.Drawing.Color.Black
        Me.L_Last_Modified.Name = "L_Last_Modified"
        '
        'L_Modified_By
        '
        resources.ApplyResources(Me.L_Modified_By, "L_Modified_By")
        Me.L_Modified_By.ForeColor = System.Drawing.Color.Black
        Me.L_Modified_By.Name = "L_Modified_By"
        '
        'Setup_RoomsTableAdapter
        '
        Me.Setup_RoomsTableAdapter.ClearBeforeFill = True
        '
        'Setup_DescriptionTableAdapter
        '
        Me.Setup_DescriptionTableAdapter.ClearBeforeFill = True
        '
        'AppointmentStatusMapBindingSource
        '
        Me.AppointmentStatusMapBindingSource.DataMember = "Appointment_Status_Map"
        Me.AppointmentStatusMapBindingSource.DataSource = Me.DataSet1
        '
        'Appointment_Status_MapTableAdapter
        '
        Me.Appointment_Status_MapTableAdapter.ClearBeforeFill = True
        '
        'Setup_TherapistsTableAdapter
        '
        Me.Setup_TherapistsTableAdapter.ClearBeforeFill = True
        '
        'AppointmentTableAdapter
        '
        Me.AppointmentTableAdapter.ClearBeforeFill = True
        '
        'Appointment_DetailsTableAdapter
        '
        Me.Appointment_DetailsTableAdapter.ClearBeforeFill = True
        '
        'Setup_Description2TableAdapter
        '
        Me.Setup_Description2TableAdapter.ClearBeforeFill = True
        '
        'CB_FREE_SERVICE
        '
        Me.CB_FREE_SERVICE.BackColor = System.Drawing.Color.White
        Me.CB_FREE_SERVICE.DataSource = Me.SetupDescriptionBindingSource2
        Me.CB_FREE_SERVICE.DisplayMember = "Description"
        resources.ApplyResources(Me.CB_FREE_SERVICE, "CB_FREE_SERVICE")
        Me.CB_FREE_SERVICE.FormattingEnabled = True
        Me.CB_FREE_SERVICE.Name = "CB_FREE_SERVICE"
        Me.CB_FREE_SERVICE.ValueMember = "Description"
        '
        'Setup_RoomsTableAdapter1
        '
        Me.Setup_RoomsTableAdapter1.ClearBeforeFill = True
        '
        'L_Total_Charge
        '
        resources.ApplyResources(Me.L_Total_Charge, "L_Total_Charge")
        Me.L_Total_Charge.ForeColor = System.Drawing.Color.Black
        Me.L_Total_Charge.Name = "L_Total_Charge"
        '
        'B_Extra_Therapist
        '
        Me.B_Extra_Therapist.BackColor = System.Drawing.Color.Gray
        resources.ApplyResources(Me.B_Extra_Therapist, "B_Extra_Therapist")
        Me.B_Extra_Therapist.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.B_Extra_Therapist.FlatAppearance.BorderSize = 0
        Me.B_Extra_Therapist.ForeColor = System.Drawing.Color.White
        Me.B_Extra_Therapist.Name = "B_Extra_Therapist"
        Me.B_Extra_Therapist.UseVisualStyleBackColor = False
        '
        'CB_Extra_Therapist
        '
        Me.CB_Extra_Therapist.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.CB_Extra_Therapist, "CB_Extra_Therapist")
        Me.CB_Extra_Therapist.ForeColor = System.Drawing.Color.Black
        Me.CB_Extra_Therapist.FormattingEnabled = True
        Me.CB_Extra_Therapist.Name = "CB_Extra_Therapist"
        '
        'Frm_Appointments_Manager_Details
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CB_Extra_Therapist)
        Me.Controls.Add(Me.B_Extra_Therapist)
        Me.Controls.Add(Me.L_Total_Charge)
        Me.Controls.Add(Me.CB_FREE_SERVICE)
        Me.Controls.Add(Me.L_Last_Modified)
        Me.Controls.Add(Me.L_Modified_By)
        Me.Controls.Add(Me.L_Free_Session)
        Me.Controls.Add(Me.B_Add_Free_Service)
        Me.Controls.Add(Me.DG_Last_Services)
        Me.Controls.Add(Me.L_Last_Service)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.L_Services)
        Me.Controls.Add(Me.L_Cancellation_Reason)
        Me.Controls.Add(Me.CB_Cancellation_Reason)
        Me.Controls.Add(Me.DG_TEMP)
        Me.Controls.Add(Me.B_CheckOut)
        Me.Controls.Add(Me.B_CheckIN)
        Me.Controls.Add(Me.B_Save)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.B_Search)
        Me.Controls.Add(Me.B_AddService)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.T_Name)
        Me.Controls.Add(Me.ToDateTime)
        Me.Controls.Add(Me.ToDate)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.CB_Payment)
        Me.Controls.Add(Me.TypeCombo)
        Me.Controls.Add(Me.CB_Status)
        Me.Controls.Add(Me.T_Client_Remarks)
        Me.Controls.Add(Me.T_App_Remarks)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CB_Services)
        Me.Controls.Add(Me.TherapistBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB_Room)
        Me.Controls.Add(Me.edtStartTime)
        Me.Controls.Add(Me.edtStartDate)
        Me.Controls.Add(Me.lblStartTime)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblSubject)
        Me.Controls.Add(Me.lblEndTime)
        Me.IconOptions.Icon = CType(resources.GetObject("Frm_Appointments_Manager_Details.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "Frm_Appointments_Manager_Details"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.edtStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtStartTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetupRoomsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetupDescriptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetupDescriptionBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToDateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_TEMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Last_Services, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppointmentStatusMapBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSubject As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLocation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStartTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEndTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents edtStartTime As DevExpress.XtraScheduler.UI.SchedulerTimeEdit
    Friend WithEvents CB_Room As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DataSet1 As DataSet1
    Friend WithEvents SetupRoomsBindingSource As BindingSource
    Friend WithEvents Setup_RoomsTableAdapter As DataSet1TableAdapters.Setup_RoomsTableAdapter
    Friend WithEvents Label2 As Label
    Friend WithEvents TherapistBox As TextBox
    Friend WithEvents CB_Services As ComboBox
    Friend WithEvents SetupDescriptionBindingSource As BindingSource
    Friend WithEvents Setup_DescriptionTableAdapter As DataSet1TableAdapters.Setup_DescriptionTableAdapter
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents T_App_Remarks As RichTextBox
    Friend WithEvents T_Client_Remarks As RichTextBox
    Friend WithEvents Appointment_Status_MapTableAdapter As DataSet1TableAdapters.Appointment_Status_MapTableAdapter
    Friend WithEvents AppointmentStatusMapBindingSource As BindingSource
    Friend WithEvents CB_Payment As ComboBox
    Friend WithEvents TypeCombo As ComboBox
    Friend WithEvents CB_Status As ComboBox
    Friend WithEvents DG As DataGridView
    Friend WithEvents Setup_TherapistsTableAdapter As DataSet1TableAdapters.Setup_TherapistsTableAdapter
    Friend WithEvents ToDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ToDateTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents T_Name As TextBox
    Friend WithEvents AppointmentTableAdapter As DataSet1TableAdapters.AppointmentTableAdapter
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Appointment_DetailsTableAdapter As DataSet1TableAdapters.Appointment_DetailsTableAdapter
    Friend WithEvents ClientTableAdapter As DataSet1TableAdapters.ClientsTableAdapter
    Friend WithEvents SetupDescriptionBindingSource2 As BindingSource
    Friend WithEvents B_AddService As Button
    Friend WithEvents B_Search As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents B_Save As Button
    Friend WithEvents B_CheckIN As Button
    Friend WithEvents B_CheckOut As Button
    Friend WithEvents DG_TEMP As DataGridView
    Friend WithEvents L_Cancellation_Reason As Label
    Friend WithEvents CB_Cancellation_Reason As ComboBox
    Friend WithEvents L_Services As Label
    Friend WithEvents DG_Last_Services As DataGridView
    Friend WithEvents L_Last_Service As Label
    Friend WithEvents L_Free_Session As Label
    Friend WithEvents B_Add_Free_Service As Button
    Friend WithEvents L_Last_Modified As Label
    Friend WithEvents L_Modified_By As Label
    Friend WithEvents Setup_Description2TableAdapter As DataSet1TableAdapters.Setup_Description2TableAdapter
    Friend WithEvents CB_FREE_SERVICE As ComboBox
    Friend WithEvents Setup_RoomsTableAdapter1 As DataSet1TableAdapters.Setup_RoomsTableAdapter
    Friend WithEvents L_Total_Charge As Label
    Friend WithEvents B_Extra_Therapist As Button
    Friend WithEvents CB_Extra_Therapist As ComboBox
End Class

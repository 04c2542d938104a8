Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableAppointment_Details As Appointment_DetailsDataTable
    
    Private tableAppointment_Status_Map As Appointment_Status_MapDataTable
    
    Private tableClient As ClientDataTable
    
    Private tableSetup_Therapists As Setup_TherapistsDataTable
    
    Private tableSetup_Rooms As Setup_RoomsDataTable
    
    Private tableSetup_Description As Setup_DescriptionDataTable
    
    Private tableClients As ClientsDataTable
    
    Private tableAppointment_Therapist_Schedule As Appointment_Therapist_ScheduleDataTable
    
    Private tableAppointment As AppointmentDataTable
    
    Private tableSetup_Therapists1 As Setup_Therapists1DataTable
    
    Private tableSales_DT_New1 As Sales_DT_New1DataTable
    
    Private tableSales_DT2 As Sales_DT2DataTable
    
    Private tableRT_Cancellation_Reasons As RT_Cancellation_ReasonsDataTable
    
    Private tableSetup_Description2 As Setup_Description2DataTable
    
    Private tableSales_DT1 As Sales_DT1DataTable
    
    Private tableDashboard As DashboardDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Appointment_Details() As Appointment_DetailsDataTable
        Get
            Return Me.tableAppointment_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Appointment_Status_Map() As Appointment_Status_MapDataTable
        Get
            Return Me.tableAppointment_Status_Map
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Client() As ClientDataTable
        Get
            Return Me.tableClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Setup_Therapists() As Setup_TherapistsDataTable
        Get
            Return Me.tableSetup_Therapists
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Setup_Rooms() As Setup_RoomsDataTable
        Get
            Return Me.tableSetup_Rooms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Setup_Description() As Setup_DescriptionDataTable
        Get
            Return Me.tableSetup_Description
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clients() As ClientsDataTable
        Get
            Return Me.tableClients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Appointment_Therapist_Schedule() As Appointment_Therapist_ScheduleDataTable
        Get
            Return Me.tableAppointment_Therapist_Schedule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Appointment() As AppointmentDataTable
        Get
            Return Me.tableAppointment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Setup_Therapists1() As Setup_Therapists1DataTable
        Get
            Return Me.tableSetup_Therapists1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_DT_New1() As Sales_DT_New1DataTable
        Get
            Return Me.tableSales_DT_New1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_DT2() As Sales_DT2DataTable
        Get
            Return Me.tableSales_DT2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RT_Cancellation_Reasons() As RT_Cancellation_ReasonsDataTable
        Get
            Return Me.tableRT_Cancellation_Reasons
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Setup_Description2() As Setup_Description2DataTable
        Get
            Return Me.tableSetup_Description2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_DT1() As Sales_DT1DataTable
        Get
            Return Me.tableSales_DT1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dashboard() As DashboardDataTable
        Get
            Return Me.tableDashboard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Z_Adjustment")) Is Nothing) Then
                MyBase.Tables.Add(New Z_AdjustmentDataTable(ds.Tables("Z_Adjustment")))
            End If
            If (Not (ds.Tables("Z_Clients")) Is Nothing) Then
                MyBase.Tables.Add(New Z_ClientsDataTable(ds.Tables("Z_Clients")))
            End If
            If (Not (ds.Tables("Z_Bulk_SMS")) Is Nothing) Then
                MyBase.Tables.Add(New Z_Bulk_SMSDataTable(ds.Tables("Z_Bulk_SMS")))
            End If
            If (Not (ds.Tables("Order_Buffer")) Is Nothing) Then
                MyBase.Tables.Add(New Order_BufferDataTable(ds.Tables("Order_Buffer")))
            End If
            If (Not (ds.Tables("Order_Buffer_P1_C1")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Buffer_P1_C1DataTable(ds.Tables("Order_Buffer_P1_C1")))
            End If
            If (Not (ds.Tables("Order_Buffer_P1_C2")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Buffer_P1_C2DataTable(ds.Tables("Order_Buffer_P1_C2")))
            End If
            If (Not (ds.Tables("Order_Buffer_P2_C1")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Buffer_P2_C1DataTable(ds.Tables("Order_Buffer_P2_C1")))
            End If
            If (Not (ds.Tables("Order_Buffer_P2_C2")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Buffer_P2_C2DataTable(ds.Tables("Order_Buffer_P2_C2")))
            End If
            If (Not (ds.Tables("Z_Expenses")) Is Nothing) Then
                MyBase.Tables.Add(New Z_ExpensesDataTable(ds.Tables("Z_Expenses")))
            End If
            If (Not (ds.Tables("Z_Receipt")) Is Nothing) Then
                MyBase.Tables.Add(New Z_ReceiptDataTable(ds.Tables("Z_Receipt")))
            End If
            If (Not (ds.Tables("Z_Receipt_Details")) Is Nothing) Then
                MyBase.Tables.Add(New Z_Receipt_DetailsDataTable(ds.Tables("Z_Receipt_Details")))
            End If
            If (Not (ds.Tables("Z_Receivables")) Is Nothing) Then
                MyBase.Tables.Add(New Z_ReceivablesDataTable(ds.Tables("Z_Receivables")))
            End If
            If (Not (ds.Tables("Z_Sales_Report")) Is Nothing) Then
                MyBase.Tables.Add(New Z_Sales_ReportDataTable(ds.Tables("Z_Sales_Report")))
            End If
            If (Not (ds.Tables("Z_Stats")) Is Nothing) Then
                MyBase.Tables.Add(New Z_StatsDataTable(ds.Tables("Z_Stats")))
            End If
            If (Not (ds.Tables("Z_Stock")) Is Nothing) Then
                MyBase.Tables.Add(New Z_StockDataTable(ds.Tables("Z_Stock")))
            End If
            If (Not (ds.Tables("Z_Suppliers")) Is Nothing) Then
                MyBase.Tables.Add(New Z_SuppliersDataTable(ds.Tables("Z_Suppliers")))
            End If
            If (Not (ds.Tables("Display")) Is Nothing) Then
                MyBase.Tables.Add(New DisplayDataTable(ds.Tables("Display")))
            End If
            If (Not (ds.Tables("Invoice_DT")) Is Nothing) Then
                MyBase.Tables.Add(New Invoice_DTDataTable(ds.Tables("Invoice_DT")))
            End If
            If (Not (ds.Tables("Statement_DT")) Is Nothing) Then
                MyBase.Tables.Add(New Statement_DTDataTable(ds.Tables("Statement_DT")))
            End If
            If (Not (ds.Tables("Invoice_Return_DT")) Is Nothing) Then
                MyBase.Tables.Add(New Invoice_Return_DTDataTable(ds.Tables("Invoice_Return_DT")))
            End If
            If (Not (ds.Tables("Z_Stats_Sales")) Is Nothing) Then
                MyBase.Tables.Add(New Z_Stats_SalesDataTable(ds.Tables("Z_Stats_Sales")))
            End If
            If (Not (ds.Tables("Z_Stats_Top_Clients")) Is Nothing) Then
                MyBase.Tables.Add(New Z_Stats_Top_ClientsDataTable(ds.Tables("Z_Stats_Top_Clients")))
            End If
            If (Not (ds.Tables("Z_Stats_Appointment")) Is Nothing) Then
                MyBase.Tables.Add(New Z_Stats_AppointmentDataTable(ds.Tables("Z_Stats_Appointment")))
            End If
            If (Not (ds.Tables("Stats_Summary")) Is Nothing) Then
                MyBase.Tables.Add(New Stats_SummaryDataTable(ds.Tables("Stats_Summary")))
            End If
            If (Not (ds.Tables("Z_MO")) Is Nothing) Then
                MyBase.Tables.Add(New Z_MODataTable(ds.Tables("Z_MO")))
            End If
            If (Not (ds.Tables("Client_Consultations")) Is Nothing) Then
                MyBase.Tables.Add(New Client_ConsultationsDataTable(ds.Tables("Client_Consultations")))
            End If
            If (Not (ds.Tables("Z_Images")) Is Nothing) Then
                MyBase.Tables.Add(New Z_ImagesDataTable(ds.Tables("Z_Images")))
            End If
            If (Not (ds.Tables("Client_Consultations1")) Is Nothing) Then
                MyBase.Tables.Add(New Client_Consultations1DataTable(ds.Tables("Client_Consultations1")))
            End If
            If (Not (ds.Tables("Sales_DT")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_DTDataTable(ds.Tables("Sales_DT")))
            End If
            If (Not (ds.Tables("Sales_Summary")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_SummaryDataTable(ds.Tables("Sales_Summary")))
            End If
            If (Not (ds.Tables("Sales_DT_New")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_DT_NewDataTable(ds.Tables("Sales_DT_New")))
            End If
            If (Not (ds.Tables("Appointment_Details")) Is Nothing) Then
                MyBase.Tables.Add(New Appointment_DetailsDataTable(ds.Tables("Appointment_Details")))
            End If
            If (Not (ds.Tables("Appointment_Status_Map")) Is Nothing) Then
                MyBase.Tables.Add(New Appointment_Status_MapDataTable(ds.Tables("Appointment_Status_Map")))
            End If
            If (Not (ds.Tables("Client")) Is Nothing) Then
                MyBase.Tables.Add(New ClientDataTable(ds.Tables("Client")))
            End If
            If (Not (ds.Tables("Setup_Therapists")) Is Nothing) Then
                MyBase.Tables.Add(New Setup_TherapistsDataTable(ds.Tables("Setup_Therapists")))
            End If
            If (Not (ds.Tables("Setup_Rooms")) Is Nothing) Then
                MyBase.Tables.Add(New Setup_RoomsDataTable(ds.Tables("Setup_Rooms")))
            End If
            If (Not (ds.Tables("Setup_Description")) Is Nothing) Then
                MyBase.Tables.Add(New Setup_DescriptionDataTable(ds.Tables("Setup_Description")))
            End If
            If (Not (ds.Tables("Clients")) Is Nothing) Then
                MyBase.Tables.Add(New ClientsDataTable(ds.Tables("Clients")))
            End If
            If (Not (ds.Tables("Appointment_Therapist_Schedule")) Is Nothing) Then
                MyBase.Tables.Add(New Appointment_Therapist_ScheduleDataTable(ds.Tables("Appointment_Therapist_Schedule")))
            End If
            If (Not (ds.Tables("Appointment")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentDataTable(ds.Tables("Appointment")))
            End If
            If (Not (ds.Tables("Setup_Therapists1")) Is Nothing) Then
                MyBase.Tables.Add(New Setup_Therapists1DataTable(ds.Tables("Setup_Therapists1")))
            End If
            If (Not (ds.Tables("Sales_DT_New1")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_DT_New1DataTable(ds.Tables("Sales_DT_New1")))
            End If
            If (Not (ds.Tables("Sales_DT2")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_DT2DataTable(ds.Tables("Sales_DT2")))
            End If
            If (Not (ds.Tables("RT_Cancellation_Reasons")) Is Nothing) Then
                MyBase.Tables.Add(New RT_Cancellation_ReasonsDataTable(ds.Tables("RT_Cancellation_Reasons")))
            End If
            If (Not (ds.Tables("Setup_Description2")) Is Nothing) Then
                MyBase.Tables.Add(New Setup_Description2DataTable(ds.Tables("Setup_Description2")))
            End If
            If (Not (ds.Tables("Sales_DT1")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_DT1DataTable(ds.Tables("Sales_DT1")))
            End If
            If (Not (ds.Tables("Dashboard")) Is Nothing) Then
                MyBase.Tables.Add(New DashboardDataTable(ds.Tables("Dashboard")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class

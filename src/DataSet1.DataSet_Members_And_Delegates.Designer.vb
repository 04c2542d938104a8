' Completes the typed DataSet DataSet1 (Visual Studio's TypedDataSetGenerator output; its DataSet1.xsd is
' missing): the DataSet's own members (tables, constructors, InitClass/InitVars, schema) and the row-event delegates.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableZ_Adjustment As Z_AdjustmentDataTable
    
    Private tableZ_Clients As Z_ClientsDataTable
    
    Private tableZ_Bulk_SMS As Z_Bulk_SMSDataTable
    
    Private tableOrder_Buffer As Order_BufferDataTable
    
    Private tableOrder_Buffer_P1_C1 As Order_Buffer_P1_C1DataTable
    
    Private tableOrder_Buffer_P1_C2 As Order_Buffer_P1_C2DataTable
    
    Private tableOrder_Buffer_P2_C1 As Order_Buffer_P2_C1DataTable
    
    Private tableOrder_Buffer_P2_C2 As Order_Buffer_P2_C2DataTable
    
    Private tableZ_Expenses As Z_ExpensesDataTable
    
    Private tableZ_Receipt As Z_ReceiptDataTable
    
    Private tableZ_Receipt_Details As Z_Receipt_DetailsDataTable
    
    Private tableZ_Receivables As Z_ReceivablesDataTable
    
    Private tableZ_Sales_Report As Z_Sales_ReportDataTable
    
    Private tableZ_Stats As Z_StatsDataTable
    
    Private tableZ_Stock As Z_StockDataTable
    
    Private tableZ_Suppliers As Z_SuppliersDataTable
    
    Private tableDisplay As DisplayDataTable
    
    Private tableInvoice_DT As Invoice_DTDataTable
    
    Private tableStatement_DT As Statement_DTDataTable
    
    Private tableInvoice_Return_DT As Invoice_Return_DTDataTable
    
    Private tableZ_Stats_Sales As Z_Stats_SalesDataTable
    
    Private tableZ_Stats_Top_Clients As Z_Stats_Top_ClientsDataTable
    
    Private tableZ_Stats_Appointment As Z_Stats_AppointmentDataTable
    
    Private tableStats_Summary As Stats_SummaryDataTable
    
    Private tableZ_MO As Z_MODataTable
    
    Private tableClient_Consultations As Client_ConsultationsDataTable
    
    Private tableZ_Images As Z_ImagesDataTable
    
    Private tableClient_Consultations1 As Client_Consultations1DataTable
    
    Private tableSales_DT As Sales_DTDataTable
    
    Private tableSales_Summary As Sales_SummaryDataTable
    
    Private tableSales_DT_New As Sales_DT_NewDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Adjustment() As Z_AdjustmentDataTable
        Get
            Return Me.tableZ_Adjustment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Clients() As Z_ClientsDataTable
        Get
            Return Me.tableZ_Clients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Bulk_SMS() As Z_Bulk_SMSDataTable
        Get
            Return Me.tableZ_Bulk_SMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Buffer() As Order_BufferDataTable
        Get
            Return Me.tableOrder_Buffer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Buffer_P1_C1() As Order_Buffer_P1_C1DataTable
        Get
            Return Me.tableOrder_Buffer_P1_C1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Buffer_P1_C2() As Order_Buffer_P1_C2DataTable
        Get
            Return Me.tableOrder_Buffer_P1_C2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Buffer_P2_C1() As Order_Buffer_P2_C1DataTable
        Get
            Return Me.tableOrder_Buffer_P2_C1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Buffer_P2_C2() As Order_Buffer_P2_C2DataTable
        Get
            Return Me.tableOrder_Buffer_P2_C2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Expenses() As Z_ExpensesDataTable
        Get
            Return Me.tableZ_Expenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Receipt() As Z_ReceiptDataTable
        Get
            Return Me.tableZ_Receipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Receipt_Details() As Z_Receipt_DetailsDataTable
        Get
            Return Me.tableZ_Receipt_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Receivables() As Z_ReceivablesDataTable
        Get
            Return Me.tableZ_Receivables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Sales_Report() As Z_Sales_ReportDataTable
        Get
            Return Me.tableZ_Sales_Report
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Stats() As Z_StatsDataTable
        Get
            Return Me.tableZ_Stats
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Stock() As Z_StockDataTable
        Get
            Return Me.tableZ_Stock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Suppliers() As Z_SuppliersDataTable
        Get
            Return Me.tableZ_Suppliers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Display() As DisplayDataTable
        Get
            Return Me.tableDisplay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invoice_DT() As Invoice_DTDataTable
        Get
            Return Me.tableInvoice_DT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Statement_DT() As Statement_DTDataTable
        Get
            Return Me.tableStatement_DT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invoice_Return_DT() As Invoice_Return_DTDataTable
        Get
            Return Me.tableInvoice_Return_DT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Stats_Sales() As Z_Stats_SalesDataTable
        Get
            Return Me.tableZ_Stats_Sales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Stats_Top_Clients() As Z_Stats_Top_ClientsDataTable
        Get
            Return Me.tableZ_Stats_Top_Clients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Stats_Appointment() As Z_Stats_AppointmentDataTable
        Get
            Return Me.tableZ_Stats_Appointment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stats_Summary() As Stats_SummaryDataTable
        Get
            Return Me.tableStats_Summary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_MO() As Z_MODataTable
        Get
            Return Me.tableZ_MO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Client_Consultations() As Client_ConsultationsDataTable
        Get
            Return Me.tableClient_Consultations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Z_Images() As Z_ImagesDataTable
        Get
            Return Me.tableZ_Images
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Client_Consultations1() As Client_Consultations1DataTable
        Get
            Return Me.tableClient_Consultations1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_DT() As Sales_DTDataTable
        Get
            Return Me.tableSales_DT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_Summary() As Sales_SummaryDataTable
        Get
            Return Me.tableSales_Summary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sales_DT_New() As Sales_DT_NewDataTable
        Get
            Return Me.tableSales_DT_New
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableZ_Adjustment = CType(MyBase.Tables("Z_Adjustment"),Z_AdjustmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Adjustment) Is Nothing) Then
                Me.tableZ_Adjustment.InitVars
            End If
        End If
        Me.tableZ_Clients = CType(MyBase.Tables("Z_Clients"),Z_ClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Clients) Is Nothing) Then
                Me.tableZ_Clients.InitVars
            End If
        End If
        Me.tableZ_Bulk_SMS = CType(MyBase.Tables("Z_Bulk_SMS"),Z_Bulk_SMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Bulk_SMS) Is Nothing) Then
                Me.tableZ_Bulk_SMS.InitVars
            End If
        End If
        Me.tableOrder_Buffer = CType(MyBase.Tables("Order_Buffer"),Order_BufferDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Buffer) Is Nothing) Then
                Me.tableOrder_Buffer.InitVars
            End If
        End If
        Me.tableOrder_Buffer_P1_C1 = CType(MyBase.Tables("Order_Buffer_P1_C1"),Order_Buffer_P1_C1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Buffer_P1_C1) Is Nothing) Then
                Me.tableOrder_Buffer_P1_C1.InitVars
            End If
        End If
        Me.tableOrder_Buffer_P1_C2 = CType(MyBase.Tables("Order_Buffer_P1_C2"),Order_Buffer_P1_C2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Buffer_P1_C2) Is Nothing) Then
                Me.tableOrder_Buffer_P1_C2.InitVars
            End If
        End If
        Me.tableOrder_Buffer_P2_C1 = CType(MyBase.Tables("Order_Buffer_P2_C1"),Order_Buffer_P2_C1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Buffer_P2_C1) Is Nothing) Then
                Me.tableOrder_Buffer_P2_C1.InitVars
            End If
        End If
        Me.tableOrder_Buffer_P2_C2 = CType(MyBase.Tables("Order_Buffer_P2_C2"),Order_Buffer_P2_C2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Buffer_P2_C2) Is Nothing) Then
                Me.tableOrder_Buffer_P2_C2.InitVars
            End If
        End If
        Me.tableZ_Expenses = CType(MyBase.Tables("Z_Expenses"),Z_ExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Expenses) Is Nothing) Then
                Me.tableZ_Expenses.InitVars
            End If
        End If
        Me.tableZ_Receipt = CType(MyBase.Tables("Z_Receipt"),Z_ReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Receipt) Is Nothing) Then
                Me.tableZ_Receipt.InitVars
            End If
        End If
        Me.tableZ_Receipt_Details = CType(MyBase.Tables("Z_Receipt_Details"),Z_Receipt_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Receipt_Details) Is Nothing) Then
                Me.tableZ_Receipt_Details.InitVars
            End If
        End If
        Me.tableZ_Receivables = CType(MyBase.Tables("Z_Receivables"),Z_ReceivablesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Receivables) Is Nothing) Then
                Me.tableZ_Receivables.InitVars
            End If
        End If
        Me.tableZ_Sales_Report = CType(MyBase.Tables("Z_Sales_Report"),Z_Sales_ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Sales_Report) Is Nothing) Then
                Me.tableZ_Sales_Report.InitVars
            End If
        End If
        Me.tableZ_Stats = CType(MyBase.Tables("Z_Stats"),Z_StatsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Stats) Is Nothing) Then
                Me.tableZ_Stats.InitVars
            End If
        End If
        Me.tableZ_Stock = CType(MyBase.Tables("Z_Stock"),Z_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Stock) Is Nothing) Then
                Me.tableZ_Stock.InitVars
            End If
        End If
        Me.tableZ_Suppliers = CType(MyBase.Tables("Z_Suppliers"),Z_SuppliersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Suppliers) Is Nothing) Then
                Me.tableZ_Suppliers.InitVars
            End If
        End If
        Me.tableDisplay = CType(MyBase.Tables("Display"),DisplayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDisplay) Is Nothing) Then
                Me.tableDisplay.InitVars
            End If
        End If
        Me.tableInvoice_DT = CType(MyBase.Tables("Invoice_DT"),Invoice_DTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice_DT) Is Nothing) Then
                Me.tableInvoice_DT.InitVars
            End If
        End If
        Me.tableStatement_DT = CType(MyBase.Tables("Statement_DT"),Statement_DTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatement_DT) Is Nothing) Then
                Me.tableStatement_DT.InitVars
            End If
        End If
        Me.tableInvoice_Return_DT = CType(MyBase.Tables("Invoice_Return_DT"),Invoice_Return_DTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice_Return_DT) Is Nothing) Then
                Me.tableInvoice_Return_DT.InitVars
            End If
        End If
        Me.tableZ_Stats_Sales = CType(MyBase.Tables("Z_Stats_Sales"),Z_Stats_SalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Stats_Sales) Is Nothing) Then
                Me.tableZ_Stats_Sales.InitVars
            End If
        End If
        Me.tableZ_Stats_Top_Clients = CType(MyBase.Tables("Z_Stats_Top_Clients"),Z_Stats_Top_ClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Stats_Top_Clients) Is Nothing) Then
                Me.tableZ_Stats_Top_Clients.InitVars
            End If
        End If
        Me.tableZ_Stats_Appointment = CType(MyBase.Tables("Z_Stats_Appointment"),Z_Stats_AppointmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Stats_Appointment) Is Nothing) Then
                Me.tableZ_Stats_Appointment.InitVars
            End If
        End If
        Me.tableStats_Summary = CType(MyBase.Tables("Stats_Summary"),Stats_SummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStats_Summary) Is Nothing) Then
                Me.tableStats_Summary.InitVars
            End If
        End If
        Me.tableZ_MO = CType(MyBase.Tables("Z_MO"),Z_MODataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_MO) Is Nothing) Then
                Me.tableZ_MO.InitVars
            End If
        End If
        Me.tableClient_Consultations = CType(MyBase.Tables("Client_Consultations"),Client_ConsultationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClient_Consultations) Is Nothing) Then
                Me.tableClient_Consultations.InitVars
            End If
        End If
        Me.tableZ_Images = CType(MyBase.Tables("Z_Images"),Z_ImagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZ_Images) Is Nothing) Then
                Me.tableZ_Images.InitVars
            End If
        End If
        Me.tableClient_Consultations1 = CType(MyBase.Tables("Client_Consultations1"),Client_Consultations1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableClient_Consultations1) Is Nothing) Then
                Me.tableClient_Consultations1.InitVars
            End If
        End If
        Me.tableSales_DT = CType(MyBase.Tables("Sales_DT"),Sales_DTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_DT) Is Nothing) Then
                Me.tableSales_DT.InitVars
            End If
        End If
        Me.tableSales_Summary = CType(MyBase.Tables("Sales_Summary"),Sales_SummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_Summary) Is Nothing) Then
                Me.tableSales_Summary.InitVars
            End If
        End If
        Me.tableSales_DT_New = CType(MyBase.Tables("Sales_DT_New"),Sales_DT_NewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_DT_New) Is Nothing) Then
                Me.tableSales_DT_New.InitVars
            End If
        End If
        Me.tableAppointment_Details = CType(MyBase.Tables("Appointment_Details"),Appointment_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointment_Details) Is Nothing) Then
                Me.tableAppointment_Details.InitVars
            End If
        End If
        Me.tableAppointment_Status_Map = CType(MyBase.Tables("Appointment_Status_Map"),Appointment_Status_MapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointment_Status_Map) Is Nothing) Then
                Me.tableAppointment_Status_Map.InitVars
            End If
        End If
        Me.tableClient = CType(MyBase.Tables("Client"),ClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClient) Is Nothing) Then
                Me.tableClient.InitVars
            End If
        End If
        Me.tableSetup_Therapists = CType(MyBase.Tables("Setup_Therapists"),Setup_TherapistsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSetup_Therapists) Is Nothing) Then
                Me.tableSetup_Therapists.InitVars
            End If
        End If
        Me.tableSetup_Rooms = CType(MyBase.Tables("Setup_Rooms"),Setup_RoomsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSetup_Rooms) Is Nothing) Then
                Me.tableSetup_Rooms.InitVars
            End If
        End If
        Me.tableSetup_Description = CType(MyBase.Tables("Setup_Description"),Setup_DescriptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSetup_Description) Is Nothing) Then
                Me.tableSetup_Description.InitVars
            End If
        End If
        Me.tableClients = CType(MyBase.Tables("Clients"),ClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClients) Is Nothing) Then
                Me.tableClients.InitVars
            End If
        End If
        Me.tableAppointment_Therapist_Schedule = CType(MyBase.Tables("Appointment_Therapist_Schedule"),Appointment_Therapist_ScheduleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointment_Therapist_Schedule) Is Nothing) Then
                Me.tableAppointment_Therapist_Schedule.InitVars
            End If
        End If
        Me.tableAppointment = CType(MyBase.Tables("Appointment"),AppointmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointment) Is Nothing) Then
                Me.tableAppointment.InitVars
            End If
        End If
        Me.tableSetup_Therapists1 = CType(MyBase.Tables("Setup_Therapists1"),Setup_Therapists1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSetup_Therapists1) Is Nothing) Then
                Me.tableSetup_Therapists1.InitVars
            End If
        End If
        Me.tableSales_DT_New1 = CType(MyBase.Tables("Sales_DT_New1"),Sales_DT_New1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_DT_New1) Is Nothing) Then
                Me.tableSales_DT_New1.InitVars
            End If
        End If
        Me.tableSales_DT2 = CType(MyBase.Tables("Sales_DT2"),Sales_DT2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_DT2) Is Nothing) Then
                Me.tableSales_DT2.InitVars
            End If
        End If
        Me.tableRT_Cancellation_Reasons = CType(MyBase.Tables("RT_Cancellation_Reasons"),RT_Cancellation_ReasonsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRT_Cancellation_Reasons) Is Nothing) Then
                Me.tableRT_Cancellation_Reasons.InitVars
            End If
        End If
        Me.tableSetup_Description2 = CType(MyBase.Tables("Setup_Description2"),Setup_Description2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSetup_Description2) Is Nothing) Then
                Me.tableSetup_Description2.InitVars
            End If
        End If
        Me.tableSales_DT1 = CType(MyBase.Tables("Sales_DT1"),Sales_DT1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_DT1) Is Nothing) Then
                Me.tableSales_DT1.InitVars
            End If
        End If
        Me.tableDashboard = CType(MyBase.Tables("Dashboard"),DashboardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDashboard) Is Nothing) Then
                Me.tableDashboard.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableZ_Adjustment = New Z_AdjustmentDataTable()
        MyBase.Tables.Add(Me.tableZ_Adjustment)
        Me.tableZ_Clients = New Z_ClientsDataTable()
        MyBase.Tables.Add(Me.tableZ_Clients)
        Me.tableZ_Bulk_SMS = New Z_Bulk_SMSDataTable()
        MyBase.Tables.Add(Me.tableZ_Bulk_SMS)
        Me.tableOrder_Buffer = New Order_BufferDataTable()
        MyBase.Tables.Add(Me.tableOrder_Buffer)
        Me.tableOrder_Buffer_P1_C1 = New Order_Buffer_P1_C1DataTable()
        MyBase.Tables.Add(Me.tableOrder_Buffer_P1_C1)
        Me.tableOrder_Buffer_P1_C2 = New Order_Buffer_P1_C2DataTable()
        MyBase.Tables.Add(Me.tableOrder_Buffer_P1_C2)
        Me.tableOrder_Buffer_P2_C1 = New Order_Buffer_P2_C1DataTable()
        MyBase.Tables.Add(Me.tableOrder_Buffer_P2_C1)
        Me.tableOrder_Buffer_P2_C2 = New Order_Buffer_P2_C2DataTable()
        MyBase.Tables.Add(Me.tableOrder_Buffer_P2_C2)
        Me.tableZ_Expenses = New Z_ExpensesDataTable()
        MyBase.Tables.Add(Me.tableZ_Expenses)
        Me.tableZ_Receipt = New Z_ReceiptDataTable()
        MyBase.Tables.Add(Me.tableZ_Receipt)
        Me.tableZ_Receipt_Details = New Z_Receipt_DetailsDataTable()
        MyBase.Tables.Add(Me.tableZ_Receipt_Details)
        Me.tableZ_Receivables = New Z_ReceivablesDataTable()
        MyBase.Tables.Add(Me.tableZ_Receivables)
        Me.tableZ_Sales_Report = New Z_Sales_ReportDataTable()
        MyBase.Tables.Add(Me.tableZ_Sales_Report)
        Me.tableZ_Stats = New Z_StatsDataTable()
        MyBase.Tables.Add(Me.tableZ_Stats)
        Me.tableZ_Stock = New Z_StockDataTable()
        MyBase.Tables.Add(Me.tableZ_Stock)
        Me.tableZ_Suppliers = New Z_SuppliersDataTable()
        MyBase.Tables.Add(Me.tableZ_Suppliers)
        Me.tableDisplay = New DisplayDataTable()
        MyBase.Tables.Add(Me.tableDisplay)
        Me.tableInvoice_DT = New Invoice_DTDataTable()
        MyBase.Tables.Add(Me.tableInvoice_DT)
        Me.tableStatement_DT = New Statement_DTDataTable()
        MyBase.Tables.Add(Me.tableStatement_DT)
        Me.tableInvoice_Return_DT = New Invoice_Return_DTDataTable()
        MyBase.Tables.Add(Me.tableInvoice_Return_DT)
        Me.tableZ_Stats_Sales = New Z_Stats_SalesDataTable()
        MyBase.Tables.Add(Me.tableZ_Stats_Sales)
        Me.tableZ_Stats_Top_Clients = New Z_Stats_Top_ClientsDataTable()
        MyBase.Tables.Add(Me.tableZ_Stats_Top_Clients)
        Me.tableZ_Stats_Appointment = New Z_Stats_AppointmentDataTable()
        MyBase.Tables.Add(Me.tableZ_Stats_Appointment)
        Me.tableStats_Summary = New Stats_SummaryDataTable()
        MyBase.Tables.Add(Me.tableStats_Summary)
        Me.tableZ_MO = New Z_MODataTable()
        MyBase.Tables.Add(Me.tableZ_MO)
        Me.tableClient_Consultations = New Client_ConsultationsDataTable()
        MyBase.Tables.Add(Me.tableClient_Consultations)
        Me.tableZ_Images = New Z_ImagesDataTable()
        MyBase.Tables.Add(Me.tableZ_Images)
        Me.tableClient_Consultations1 = New Client_Consultations1DataTable()
        MyBase.Tables.Add(Me.tableClient_Consultations1)
        Me.tableSales_DT = New Sales_DTDataTable()
        MyBase.Tables.Add(Me.tableSales_DT)
        Me.tableSales_Summary = New Sales_SummaryDataTable()
        MyBase.Tables.Add(Me.tableSales_Summary)
        Me.tableSales_DT_New = New Sales_DT_NewDataTable()
        MyBase.Tables.Add(Me.tableSales_DT_New)
        Me.tableAppointment_Details = New Appointment_DetailsDataTable()
        MyBase.Tables.Add(Me.tableAppointment_Details)
        Me.tableAppointment_Status_Map = New Appointment_Status_MapDataTable()
        MyBase.Tables.Add(Me.tableAppointment_Status_Map)
        Me.tableClient = New ClientDataTable()
        MyBase.Tables.Add(Me.tableClient)
        Me.tableSetup_Therapists = New Setup_TherapistsDataTable()
        MyBase.Tables.Add(Me.tableSetup_Therapists)
        Me.tableSetup_Rooms = New Setup_RoomsDataTable()
        MyBase.Tables.Add(Me.tableSetup_Rooms)
        Me.tableSetup_Description = New Setup_DescriptionDataTable()
        MyBase.Tables.Add(Me.tableSetup_Description)
        Me.tableClients = New ClientsDataTable()
        MyBase.Tables.Add(Me.tableClients)
        Me.tableAppointment_Therapist_Schedule = New Appointment_Therapist_ScheduleDataTable()
        MyBase.Tables.Add(Me.tableAppointment_Therapist_Schedule)
        Me.tableAppointment = New AppointmentDataTable()
        MyBase.Tables.Add(Me.tableAppointment)
        Me.tableSetup_Therapists1 = New Setup_Therapists1DataTable()
        MyBase.Tables.Add(Me.tableSetup_Therapists1)
        Me.tableSales_DT_New1 = New Sales_DT_New1DataTable()
        MyBase.Tables.Add(Me.tableSales_DT_New1)
        Me.tableSales_DT2 = New Sales_DT2DataTable()
        MyBase.Tables.Add(Me.tableSales_DT2)
        Me.tableRT_Cancellation_Reasons = New RT_Cancellation_ReasonsDataTable()
        MyBase.Tables.Add(Me.tableRT_Cancellation_Reasons)
        Me.tableSetup_Description2 = New Setup_Description2DataTable()
        MyBase.Tables.Add(Me.tableSetup_Description2)
        Me.tableSales_DT1 = New Sales_DT1DataTable()
        MyBase.Tables.Add(Me.tableSales_DT1)
        Me.tableDashboard = New DashboardDataTable()
        MyBase.Tables.Add(Me.tableDashboard)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Adjustment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Clients() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Bulk_SMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeOrder_Buffer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeOrder_Buffer_P1_C1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeOrder_Buffer_P1_C2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeOrder_Buffer_P2_C1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeOrder_Buffer_P2_C2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Expenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Receipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Receipt_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Receivables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Sales_Report() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Stats() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Stock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Suppliers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDisplay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeInvoice_DT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeStatement_DT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeInvoice_Return_DT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Stats_Sales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Stats_Top_Clients() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Stats_Appointment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeStats_Summary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_MO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeClient_Consultations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeZ_Images() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeClient_Consultations1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSales_DT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSales_Summary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSales_DT_New() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAppointment_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAppointment_Status_Map() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSetup_Therapists() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSetup_Rooms() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSetup_Description() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeClients() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAppointment_Therapist_Schedule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAppointment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSetup_Therapists1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSales_DT_New1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSales_DT2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRT_Cancellation_Reasons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSetup_Description2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSales_DT1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDashboard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_AdjustmentRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_AdjustmentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_ClientsRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_ClientsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_Bulk_SMSRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_Bulk_SMSRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Order_BufferRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_BufferRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Order_Buffer_P1_C1RowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Buffer_P1_C1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Order_Buffer_P1_C2RowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Buffer_P1_C2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Order_Buffer_P2_C1RowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Buffer_P2_C1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Order_Buffer_P2_C2RowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Buffer_P2_C2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_ExpensesRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_ExpensesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_ReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_ReceiptRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_Receipt_DetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_Receipt_DetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_ReceivablesRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_ReceivablesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_Sales_ReportRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_Sales_ReportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_StatsRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_StatsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_StockRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_StockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_SuppliersRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_SuppliersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DisplayRowChangeEventHandler(ByVal sender As Object, ByVal e As DisplayRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Invoice_DTRowChangeEventHandler(ByVal sender As Object, ByVal e As Invoice_DTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Statement_DTRowChangeEventHandler(ByVal sender As Object, ByVal e As Statement_DTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Invoice_Return_DTRowChangeEventHandler(ByVal sender As Object, ByVal e As Invoice_Return_DTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_Stats_SalesRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_Stats_SalesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_Stats_Top_ClientsRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_Stats_Top_ClientsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_Stats_AppointmentRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_Stats_AppointmentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Stats_SummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As Stats_SummaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_MORowChangeEventHandler(ByVal sender As Object, ByVal e As Z_MORowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Client_ConsultationsRowChangeEventHandler(ByVal sender As Object, ByVal e As Client_ConsultationsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Z_ImagesRowChangeEventHandler(ByVal sender As Object, ByVal e As Z_ImagesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Client_Consultations1RowChangeEventHandler(ByVal sender As Object, ByVal e As Client_Consultations1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Sales_DTRowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_DTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Sales_SummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_SummaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Sales_DT_NewRowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_DT_NewRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Appointment_DetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Appointment_DetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Appointment_Status_MapRowChangeEventHandler(ByVal sender As Object, ByVal e As Appointment_Status_MapRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub ClientRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Setup_TherapistsRowChangeEventHandler(ByVal sender As Object, ByVal e As Setup_TherapistsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Setup_RoomsRowChangeEventHandler(ByVal sender As Object, ByVal e As Setup_RoomsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Setup_DescriptionRowChangeEventHandler(ByVal sender As Object, ByVal e As Setup_DescriptionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub ClientsRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Appointment_Therapist_ScheduleRowChangeEventHandler(ByVal sender As Object, ByVal e As Appointment_Therapist_ScheduleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub AppointmentRowChangeEventHandler(ByVal sender As Object, ByVal e As AppointmentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Setup_Therapists1RowChangeEventHandler(ByVal sender As Object, ByVal e As Setup_Therapists1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Sales_DT_New1RowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_DT_New1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Sales_DT2RowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_DT2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub RT_Cancellation_ReasonsRowChangeEventHandler(ByVal sender As Object, ByVal e As RT_Cancellation_ReasonsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Setup_Description2RowChangeEventHandler(ByVal sender As Object, ByVal e As Setup_Description2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Sales_DT1RowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_DT1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DashboardRowChangeEventHandler(ByVal sender As Object, ByVal e As DashboardRowChangeEvent)
    
End Class

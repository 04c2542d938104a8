Namespace DataSet1TableAdapters
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
Public Class Z_StatsTableAdapter
    Inherits Global.System.ComponentModel.Component

    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    Private _connection As Global.System.Data.SqlClient.SqlConnection

    Private _transaction As Global.System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.ClearBeforeFill = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(value As Global.System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(value As Global.System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "Z_Stats"
        tableMapping.ColumnMappings.Add("Date_From", "Date_From")
        tableMapping.ColumnMappings.Add("Date_To", "Date_To")
        tableMapping.ColumnMappings.Add("Sales", "Sales")
        tableMapping.ColumnMappings.Add("Discount", "Discount")
        tableMapping.ColumnMappings.Add("Sales_Returns", "Sales_Returns")
        tableMapping.ColumnMappings.Add("Sales_After_Returns", "Sales_After_Returns")
        tableMapping.ColumnMappings.Add("Total_Cost", "Total_Cost")
        tableMapping.ColumnMappings.Add("Revenue", "Revenue")
        tableMapping.ColumnMappings.Add("Revenue_Perc", "Revenue_Perc")
        tableMapping.ColumnMappings.Add("RV_Cash_LBP", "RV_Cash_LBP")
        tableMapping.ColumnMappings.Add("RV_Cash_USD", "RV_Cash_USD")
        tableMapping.ColumnMappings.Add("RV_Credit_Card_LBP", "RV_Credit_Card_LBP")
        tableMapping.ColumnMappings.Add("RV_Credit_Card_USD", "RV_Credit_Card_USD")
        tableMapping.ColumnMappings.Add("RV_Cheques_LBP", "RV_Cheques_LBP")
        tableMapping.ColumnMappings.Add("RV_Cheques_USD", "RV_Cheques_USD")
        tableMapping.ColumnMappings.Add("PV_Cash_LBP", "PV_Cash_LBP")
        tableMapping.ColumnMappings.Add("PV_Cash_USD", "PV_Cash_USD")
        tableMapping.ColumnMappings.Add("PV_Cheques_LBP", "PV_Cheques_LBP")
        tableMapping.ColumnMappings.Add("PV_Cheques_USD", "PV_Cheques_USD")
        tableMapping.ColumnMappings.Add("Expenses_USD", "Expenses_USD")
        tableMapping.ColumnMappings.Add("Expenses_LBP", "Expenses_LBP")
        tableMapping.ColumnMappings.Add("Purchases_USD", "Purchases_USD")
        tableMapping.ColumnMappings.Add("Purchases_LBP", "Purchases_LBP")
        tableMapping.ColumnMappings.Add("Transfers", "Transfers")
        tableMapping.ColumnMappings.Add("Adjust_Client_CR", "Adjust_Client_CR")
        tableMapping.ColumnMappings.Add("Adjust_Client_DR", "Adjust_Client_DR")
        tableMapping.ColumnMappings.Add("Adjust_Supplier_CR", "Adjust_Supplier_CR")
        tableMapping.ColumnMappings.Add("Adjust_Supplier_DR", "Adjust_Supplier_DR")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [Z_Stats] ([Date_From], [Date_To], [Sales], [Discount], [Sales_Retur" &
    "ns], [Sales_After_Returns], [Total_Cost], [Revenue], [Revenue_Perc], [RV_Cash_LB" &
    "P], [RV_Cash_USD], [RV_Credit_Card_LBP], [RV_Credit_Card_USD], [RV_Cheques_LBP]," &
    " [RV_Cheques_USD], [PV_Cash_LBP], [PV_Cash_USD], [PV_Cheques_LBP], [PV_Cheques_U" &
    "SD], [Expenses_USD], [Expenses_LBP], [Purchases_USD], [Purchases_LBP], [Transfer" &
    "s], [Adjust_Client_CR], [Adjust_Client_DR], [Adjust_Supplier_CR], [Adjust_Suppli" &
    "er_DR]) VALUES (@Date_From, @Date_To, @Sales, @Discount, @Sales_Returns, @Sales_" &
    "After_Returns, @Total_Cost, @Revenue, @Revenue_Perc, @RV_Cash_LBP, @RV_Cash_USD," &
    " @RV_Credit_Card_LBP, @RV_Credit_Card_USD, @RV_Cheques_LBP, @RV_Cheques_USD, @PV" &
    "_Cash_LBP, @PV_Cash_USD, @PV_Cheques_LBP, @PV_Cheques_USD, @Expenses_USD, @Expen" &
    "ses_LBP, @Purchases_USD, @Purchases_LBP, @Transfers, @Adjust_Client_CR, @Adjust_" &
    "Client_DR, @Adjust_Supplier_CR, @Adjust_Supplier_DR)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date_From", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date_From", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date_To", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Date_To", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sales", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sales", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Discount", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Discount", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sales_Returns", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sales_Returns", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sales_After_Returns", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sales_After_Returns", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Cost", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Cost", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Revenue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Revenue", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Revenue_Perc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Revenue_Perc", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RV_Cash_LBP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RV_Cash_LBP", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RV_Cash_USD", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RV_Cash_USD", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RV_Credit_Card_LBP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RV_Credit_Card_LBP", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RV_Credit_Card_USD", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RV_Credit_Card_USD", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RV_Cheques_LBP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RV_Cheques_LBP", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RV_Cheques_USD", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RV_Cheques_USD", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PV_Cash_LBP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PV_Cash_LBP", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PV_Cash_USD", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PV_Cash_USD", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PV_Cheques_LBP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PV_Cheques_LBP", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PV_Cheques_USD", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PV_Cheques_USD", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Expenses_USD", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Expenses_USD", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Expenses_LBP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Expenses_LBP", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Purchases_USD", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Purchases_USD", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Purchases_LBP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Purchases_LBP", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Transfers", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transfers", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Adjust_Client_CR", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Adjust_Client_CR", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Adjust_Client_DR", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Adjust_Client_DR", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Adjust_Supplier_CR", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Adjust_Supplier_CR", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Adjust_Supplier_DR", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Adjust_Supplier_DR", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.ZalveLin_EliteConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT        Date_From, Date_To, Sales, Discount, Sales_Returns, Sales_After_R" &
    "eturns, Total_Cost, Revenue, Revenue_Perc, RV_Cash_LBP, RV_Cash_USD, RV_Credit_Ca" &
    "rd_LBP, RV_Credit_Card_USD, RV_Cheques_LBP, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         RV_Cheques_USD, PV_Cash_LBP, PV_" &
    "Cash_USD, PV_Cheques_LBP, PV_Cheques_USD, Expenses_USD, Expenses_LBP, Purchases_" &
    "USD, Purchases_LBP, Transfers, Adjust_Client_CR, Adjust_Client_DR, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     " &
    "    Adjust_Supplier_CR, Adjust_Supplier_DR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Z_Stats"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.Z_StatsDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Overridable Function GetData() As DataSet1.Z_StatsDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As DataSet1.Z_StatsDataTable = New DataSet1.Z_StatsDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataTable As DataSet1.Z_StatsDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataSet As DataSet1) As Integer
        Return Me.Adapter.Update(dataSet, "Z_Stats")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Overloads Overridable Function Insert(ByVal Date_From As Global.System.Nullable(Of Date), ByVal Date_To As Global.System.Nullable(Of Date), ByVal Sales As String, ByVal Discount As String, ByVal Sales_Returns As String, ByVal Sales_After_Returns As String, ByVal Total_Cost As String, ByVal Revenue As String, ByVal Revenue_Perc As String, ByVal RV_Cash_LBP As String, ByVal RV_Cash_USD As String, ByVal RV_Credit_Card_LBP As String, ByVal RV_Credit_Card_USD As String, ByVal RV_Cheques_LBP As String, ByVal RV_Cheques_USD As String, ByVal PV_Cash_LBP As String, ByVal PV_Cash_USD As String, ByVal PV_Cheques_LBP As String, ByVal PV_Cheques_USD As String, ByVal Expenses_USD As String, ByVal Expenses_LBP As String, ByVal Purchases_USD As String, ByVal Purchases_LBP As String, ByVal Transfers As String, ByVal Adjust_Client_CR As String, ByVal Adjust_Client_DR As String, ByVal Adjust_Supplier_CR As String, ByVal Adjust_Supplier_DR As String) As Integer
        If (Date_From.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Date_From.Value, Date)
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Date_To.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Date_To.Value, Date)
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Sales Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Sales, String)
        End If
        If (Discount Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Discount, String)
        End If
        If (Sales_Returns Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Sales_Returns, String)
        End If
        If (Sales_After_Returns Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Sales_After_Returns, String)
        End If
        If (Total_Cost Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Total_Cost, String)
        End If
        If (Revenue Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Revenue, String)
        End If
        If (Revenue_Perc Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Revenue_Perc, String)
        End If
        If (RV_Cash_LBP Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(RV_Cash_LBP, String)
        End If
        If (RV_Cash_USD Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(RV_Cash_USD, String)
        End If
        If (RV_Credit_Card_LBP Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(RV_Credit_Card_LBP, String)
        End If
        If (RV_Credit_Card_USD Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(RV_Credit_Card_USD, String)
        End If
        If (RV_Cheques_LBP Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(RV_Cheques_LBP, String)
        End If
        If (RV_Cheques_USD Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(RV_Cheques_USD, String)
        End If
        If (PV_Cash_LBP Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(PV_Cash_LBP, String)
        End If
        If (PV_Cash_USD Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(PV_Cash_USD, String)
        End If
        If (PV_Cheques_LBP Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(PV_Cheques_LBP, String)
        End If
        If (PV_Cheques_USD Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(PV_Cheques_USD, String)
        End If
        If (Expenses_USD Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Expenses_USD, String)
        End If
        If (Expenses_LBP Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Expenses_LBP, String)
        End If
        If (Purchases_USD Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Purchases_USD, String)
        End If
        If (Purchases_LBP Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Purchases_LBP, String)
        End If
        If (Transfers Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Transfers, String)
        End If
        If (Adjust_Client_CR Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Adjust_Client_CR, String)
        End If
        If (Adjust_Client_DR Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Adjust_Client_DR, String)
        End If
        If (Adjust_Supplier_CR Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Adjust_Supplier_CR, String)
        End If
        If (Adjust_Supplier_DR Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Adjust_Supplier_DR, String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close()
            End If
        End Try
    End Function
End Class
End Namespace

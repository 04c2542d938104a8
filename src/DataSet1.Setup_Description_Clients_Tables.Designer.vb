Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Setup_DescriptionDataTable
        Inherits Global.System.Data.TypedTableBase(Of Setup_DescriptionRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnDelete_Flag As Global.System.Data.DataColumn
        
        Private columnDelete_User As Global.System.Data.DataColumn
        
        Private columnDelete_date As Global.System.Data.DataColumn
        
        Private columndiscount_flag As Global.System.Data.DataColumn
        
        Private columnFore_Color As Global.System.Data.DataColumn
        
        Private columnBack_Color As Global.System.Data.DataColumn
        
        Private columnPredefined_Package As Global.System.Data.DataColumn
        
        Private columnNumber_Of_Sessions As Global.System.Data.DataColumn
        
        Private columnDouble_Service As Global.System.Data.DataColumn
        
        Private columnBundle As Global.System.Data.DataColumn
        
        Private columnCost_Price As Global.System.Data.DataColumn
        
        Private columnLink_Account As Global.System.Data.DataColumn
        
        Private columnA_ID As Global.System.Data.DataColumn
        
        Private columnAccount_Action As Global.System.Data.DataColumn
        
        Private columnLink_Stock As Global.System.Data.DataColumn
        
        Private columnBarcode As Global.System.Data.DataColumn
        
        Private columnInvoice_Display_Flag As Global.System.Data.DataColumn
        
        Private columnAction_Amount As Global.System.Data.DataColumn
        
        Private columnImage_Flag As Global.System.Data.DataColumn
        
        Private columnImage_Location As Global.System.Data.DataColumn
        
        Private columnScaled_Item As Global.System.Data.DataColumn
        
        Private columnVAT_Percentage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Image_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage_Location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Scaled_ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScaled_Item
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VAT_PercentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT_Percentage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Setup_DescriptionRow
            Get
                Return CType(Me.Rows(index),Setup_DescriptionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Setup_DescriptionRowChanging As Setup_DescriptionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Setup_DescriptionRowChanged As Setup_DescriptionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Setup_DescriptionRowDeleting As Setup_DescriptionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Setup_DescriptionRowDeleted As Setup_DescriptionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddSetup_DescriptionRow(ByVal row As Setup_DescriptionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSetup_DescriptionRow( _
                    ByVal Description As String,  _
                    ByVal Duration As String,  _
                    ByVal Price As Decimal,  _
                    ByVal Category As String,  _
                    ByVal Delete_Flag As String,  _
                    ByVal Delete_User As String,  _
                    ByVal Delete_date As Date,  _
                    ByVal discount_flag As String,  _
                    ByVal Fore_Color As String,  _
                    ByVal Back_Color As String,  _
                    ByVal Predefined_Package As String,  _
                    ByVal Number_Of_Sessions As Decimal,  _
                    ByVal Double_Service As String,  _
                    ByVal Bundle As String,  _
                    ByVal Cost_Price As Decimal,  _
                    ByVal Link_Account As String,  _
                    ByVal A_ID As Decimal,  _
                    ByVal Account_Action As String,  _
                    ByVal Link_Stock As String,  _
                    ByVal Barcode As String,  _
                    ByVal Invoice_Display_Flag As String,  _
                    ByVal Action_Amount As Decimal,  _
                    ByVal Image_Flag As String,  _
                    ByVal Image_Location As String,  _
                    ByVal Scaled_Item As String,  _
                    ByVal VAT_Percentage As Decimal) As Setup_DescriptionRow
            Dim rowSetup_DescriptionRow As Setup_DescriptionRow = CType(Me.NewRow,Setup_DescriptionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Description, Duration, Price, Category, Delete_Flag, Delete_User, Delete_date, discount_flag, Fore_Color, Back_Color, Predefined_Package, Number_Of_Sessions, Double_Service, Bundle, Cost_Price, Link_Account, A_ID, Account_Action, Link_Stock, Barcode, Invoice_Display_Flag, Action_Amount, Image_Flag, Image_Location, Scaled_Item, VAT_Percentage}
            rowSetup_DescriptionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSetup_DescriptionRow)
            Return rowSetup_DescriptionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Setup_DescriptionDataTable = CType(MyBase.Clone,Setup_DescriptionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Setup_DescriptionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnDelete_Flag = MyBase.Columns("Delete_Flag")
            Me.columnDelete_User = MyBase.Columns("Delete_User")
            Me.columnDelete_date = MyBase.Columns("Delete_date")
            Me.columndiscount_flag = MyBase.Columns("discount_flag")
            Me.columnFore_Color = MyBase.Columns("Fore_Color")
            Me.columnBack_Color = MyBase.Columns("Back_Color")
            Me.columnPredefined_Package = MyBase.Columns("Predefined_Package")
            Me.columnNumber_Of_Sessions = MyBase.Columns("Number_Of_Sessions")
            Me.columnDouble_Service = MyBase.Columns("Double_Service")
            Me.columnBundle = MyBase.Columns("Bundle")
            Me.columnCost_Price = MyBase.Columns("Cost_Price")
            Me.columnLink_Account = MyBase.Columns("Link_Account")
            Me.columnA_ID = MyBase.Columns("A_ID")
            Me.columnAccount_Action = MyBase.Columns("Account_Action")
            Me.columnLink_Stock = MyBase.Columns("Link_Stock")
            Me.columnBarcode = MyBase.Columns("Barcode")
            Me.columnInvoice_Display_Flag = MyBase.Columns("Invoice_Display_Flag")
            Me.columnAction_Amount = MyBase.Columns("Action_Amount")
            Me.columnImage_Flag = MyBase.Columns("Image_Flag")
            Me.columnImage_Location = MyBase.Columns("Image_Location")
            Me.columnScaled_Item = MyBase.Columns("Scaled_Item")
            Me.columnVAT_Percentage = MyBase.Columns("VAT_Percentage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnDelete_Flag = New Global.System.Data.DataColumn("Delete_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelete_Flag)
            Me.columnDelete_User = New Global.System.Data.DataColumn("Delete_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelete_User)
            Me.columnDelete_date = New Global.System.Data.DataColumn("Delete_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelete_date)
            Me.columndiscount_flag = New Global.System.Data.DataColumn("discount_flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount_flag)
            Me.columnFore_Color = New Global.System.Data.DataColumn("Fore_Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFore_Color)
            Me.columnBack_Color = New Global.System.Data.DataColumn("Back_Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBack_Color)
            Me.columnPredefined_Package = New Global.System.Data.DataColumn("Predefined_Package", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredefined_Package)
            Me.columnNumber_Of_Sessions = New Global.System.Data.DataColumn("Number_Of_Sessions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_Of_Sessions)
            Me.columnDouble_Service = New Global.System.Data.DataColumn("Double_Service", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDouble_Service)
            Me.columnBundle = New Global.System.Data.DataColumn("Bundle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBundle)
            Me.columnCost_Price = New Global.System.Data.DataColumn("Cost_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost_Price)
            Me.columnLink_Account = New Global.System.Data.DataColumn("Link_Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLink_Account)
            Me.columnA_ID = New Global.System.Data.DataColumn("A_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ID)
            Me.columnAccount_Action = New Global.System.Data.DataColumn("Account_Action", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount_Action)
            Me.columnLink_Stock = New Global.System.Data.DataColumn("Link_Stock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLink_Stock)
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.columnInvoice_Display_Flag = New Global.System.Data.DataColumn("Invoice_Display_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_Display_Flag)
            Me.columnAction_Amount = New Global.System.Data.DataColumn("Action_Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAction_Amount)
            Me.columnImage_Flag = New Global.System.Data.DataColumn("Image_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage_Flag)
            Me.columnImage_Location = New Global.System.Data.DataColumn("Image_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage_Location)
            Me.columnScaled_Item = New Global.System.Data.DataColumn("Scaled_Item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScaled_Item)
            Me.columnVAT_Percentage = New Global.System.Data.DataColumn("VAT_Percentage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT_Percentage)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnDescription.MaxLength = 250
            Me.columnDuration.MaxLength = 50
            Me.columnCategory.MaxLength = 50
            Me.columnDelete_Flag.MaxLength = 10
            Me.columnDelete_User.MaxLength = 50
            Me.columndiscount_flag.MaxLength = 10
            Me.columnFore_Color.MaxLength = 50
            Me.columnBack_Color.MaxLength = 50
            Me.columnPredefined_Package.MaxLength = 10
            Me.columnDouble_Service.MaxLength = 10
            Me.columnBundle.MaxLength = 10
            Me.columnLink_Account.MaxLength = 10
            Me.columnAccount_Action.MaxLength = 50
            Me.columnLink_Stock.MaxLength = 10
            Me.columnBarcode.MaxLength = 50
            Me.columnInvoice_Display_Flag.MaxLength = 10
            Me.columnImage_Flag.MaxLength = 10
            Me.columnImage_Location.MaxLength = 500
            Me.columnScaled_Item.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSetup_DescriptionRow() As Setup_DescriptionRow
            Return CType(Me.NewRow,Setup_DescriptionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Setup_DescriptionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Setup_DescriptionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Setup_DescriptionRowChanged(Me, New Setup_DescriptionRowChangeEvent(CType(e.Row,Setup_DescriptionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Setup_DescriptionRowChanging(Me, New Setup_DescriptionRowChangeEvent(CType(e.Row,Setup_DescriptionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Setup_DescriptionRowDeleted(Me, New Setup_DescriptionRowChangeEvent(CType(e.Row,Setup_DescriptionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Setup_DescriptionRowDeleting(Me, New Setup_DescriptionRowChangeEvent(CType(e.Row,Setup_DescriptionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSetup_DescriptionRow(ByVal row As Setup_DescriptionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Setup_DescriptionDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ClientsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnAccount_Balance As Global.System.Data.DataColumn
        
        Private columnAccount_Balance_Room As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnMobile2 As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnActive_Date As Global.System.Data.DataColumn
        
        Private columnDelete_Flag As Global.System.Data.DataColumn
        
        Private columnDelete_User As Global.System.Data.DataColumn
        
        Private columnDelete_Date As Global.System.Data.DataColumn
        
        Private columnDOB As Global.System.Data.DataColumn
        
        Private columnFidelity_Discount As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnGroups As Global.System.Data.DataColumn
        
        Private columnClub_Member As Global.System.Data.DataColumn
        
        Private columnRoom As Global.System.Data.DataColumn
        
        Private columnnationality As Global.System.Data.DataColumn
        
        Private columnMOF As Global.System.Data.DataColumn
        
        Private columnbday_flag As Global.System.Data.DataColumn
        
        Private columnbday_date As Global.System.Data.DataColumn
        
        Private columntenant As Global.System.Data.DataColumn
        
        Private columnThumbimp As Global.System.Data.DataColumn
        
        Private columnSessions As Global.System.Data.DataColumn
        
        Private columnLast_Transaction_Date As Global.System.Data.DataColumn
        
        Private columnArabic_Name As Global.System.Data.DataColumn
        
        Private columnProvince_ID As Global.System.Data.DataColumn
        
        Private columnBuilding_Id As Global.System.Data.DataColumn
        
        Private columnFloor As Global.System.Data.DataColumn
        
        Private columnBox As Global.System.Data.DataColumn
        
        Private columnClient_Number As Global.System.Data.DataColumn
        
        Private columnCollector_ID As Global.System.Data.DataColumn
        
        Private columnRemarks1 As Global.System.Data.DataColumn
        
        Private columnRemarks2 As Global.System.Data.DataColumn
        
        Private columnRemarks3 As Global.System.Data.DataColumn
        
        Private columnOn_Hold As Global.System.Data.DataColumn
        
        Private columnSkip_Print As Global.System.Data.DataColumn
        
        Private columnGenerator_Option_Flag As Global.System.Data.DataColumn
        
        Private columnGenerator_ID As Global.System.Data.DataColumn
        
        Private columnGenerator_Price As Global.System.Data.DataColumn
        
        Private columnMotor_ID As Global.System.Data.DataColumn
        
        Private columnFixed_Price As Global.System.Data.DataColumn
        
        Private columnCounter_Flag As Global.System.Data.DataColumn
        
        Private columnCounter_Balance As Global.System.Data.DataColumn
        
        Private columnInternet_Option_Flag As Global.System.Data.DataColumn
        
        Private columnInternet_ID As Global.System.Data.DataColumn
        
        Private columnSatellite_Option_Flag As Global.System.Data.DataColumn
        
        Private columnSatellite_ID As Global.System.Data.DataColumn
        
        Private columnOther1_Option_Flag As Global.System.Data.DataColumn
        
        Private columnOther1_ID As Global.System.Data.DataColumn
        
        Private columnOther2_Option_Flag As Global.System.Data.DataColumn
        
        Private columnOther2_ID As Global.System.Data.DataColumn
        
        Private columnReset_Date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Clients"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class

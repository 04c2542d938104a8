Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Counter_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounter_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Counter_BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounter_Balance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Internet_Option_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternet_Option_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Internet_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternet_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Satellite_Option_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatellite_Option_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Satellite_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatellite_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Other1_Option_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther1_Option_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Other1_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther1_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Other2_Option_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther2_Option_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Other2_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther2_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Reset_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReset_Date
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientRow
            Get
                Return CType(Me.Rows(index),ClientRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ClientRowChanging As ClientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ClientRowChanged As ClientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ClientRowDeleting As ClientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ClientRowDeleted As ClientRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddClientRow(ByVal row As ClientRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddClientRow( _
                    ByVal Name As String,  _
                    ByVal Account_Balance As Decimal,  _
                    ByVal Account_Balance_Room As Decimal,  _
                    ByVal Mobile As String,  _
                    ByVal Mobile2 As String,  _
                    ByVal Email As String,  _
                    ByVal Address As String,  _
                    ByVal Remarks As String,  _
                    ByVal Active_Date As Date,  _
                    ByVal Delete_Flag As String,  _
                    ByVal Delete_User As String,  _
                    ByVal Delete_Date As Date,  _
                    ByVal DOB As Date,  _
                    ByVal Fidelity_Discount As String,  _
                    ByVal Code As String,  _
                    ByVal Groups As String,  _
                    ByVal Club_Member As String,  _
                    ByVal Room As String,  _
                    ByVal nationality As String,  _
                    ByVal MOF As String,  _
                    ByVal bday_flag As String,  _
                    ByVal bday_date As Date,  _
                    ByVal tenant As String,  _
                    ByVal Thumbimp() As Byte,  _
                    ByVal Sessions As Decimal,  _
                    ByVal Last_Transaction_Date As Date,  _
                    ByVal Arabic_Name As String,  _
                    ByVal Province_ID As Decimal,  _
                    ByVal Building_Id As Decimal,  _
                    ByVal Floor As String,  _
                    ByVal Box As String,  _
                    ByVal Client_Number As String,  _
                    ByVal Collector_ID As Decimal,  _
                    ByVal Remarks1 As String,  _
                    ByVal Remarks2 As String,  _
                    ByVal Remarks3 As String,  _
                    ByVal On_Hold As String,  _
                    ByVal Skip_Print As String,  _
                    ByVal Generator_Option_Flag As String,  _
                    ByVal Generator_ID As Decimal,  _
                    ByVal Generator_Price As Decimal,  _
                    ByVal Motor_ID As Decimal,  _
                    ByVal Fixed_Price As String,  _
                    ByVal Counter_Flag As String,  _
                    ByVal Counter_Balance As Decimal,  _
                    ByVal Internet_Option_Flag As String,  _
                    ByVal Internet_ID As Decimal,  _
                    ByVal Satellite_Option_Flag As String,  _
                    ByVal Satellite_ID As Decimal,  _
                    ByVal Other1_Option_Flag As String,  _
                    ByVal Other1_ID As Decimal,  _
                    ByVal Other2_Option_Flag As String,  _
                    ByVal Other2_ID As Decimal,  _
                    ByVal Reset_Date As Date) As ClientRow
            Dim rowClientRow As ClientRow = CType(Me.NewRow,ClientRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, Account_Balance, Account_Balance_Room, Mobile, Mobile2, Email, Address, Remarks, Active_Date, Delete_Flag, Delete_User, Delete_Date, DOB, Fidelity_Discount, Code, Groups, Club_Member, Room, nationality, MOF, bday_flag, bday_date, tenant, Thumbimp, Sessions, Last_Transaction_Date, Arabic_Name, Province_ID, Building_Id, Floor, Box, Client_Number, Collector_ID, Remarks1, Remarks2, Remarks3, On_Hold, Skip_Print, Generator_Option_Flag, Generator_ID, Generator_Price, Motor_ID, Fixed_Price, Counter_Flag, Counter_Balance, Internet_Option_Flag, Internet_ID, Satellite_Option_Flag, Satellite_ID, Other1_Option_Flag, Other1_ID, Other2_Option_Flag, Other2_ID, Reset_Date}
            rowClientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientRow)
            Return rowClientRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientDataTable = CType(MyBase.Clone,ClientDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAccount_Balance = MyBase.Columns("Account_Balance")
            Me.columnAccount_Balance_Room = MyBase.Columns("Account_Balance_Room")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnMobile2 = MyBase.Columns("Mobile2")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnActive_Date = MyBase.Columns("Active_Date")
            Me.columnDelete_Flag = MyBase.Columns("Delete_Flag")
            Me.columnDelete_User = MyBase.Columns("Delete_User")
            Me.columnDelete_Date = MyBase.Columns("Delete_Date")
            Me.columnDOB = MyBase.Columns("DOB")
            Me.columnFidelity_Discount = MyBase.Columns("Fidelity_Discount")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnGroups = MyBase.Columns("Groups")
            Me.columnClub_Member = MyBase.Columns("Club_Member")
            Me.columnRoom = MyBase.Columns("Room")
            Me.columnnationality = MyBase.Columns("nationality")
            Me.columnMOF = MyBase.Columns("MOF")
            Me.columnbday_flag = MyBase.Columns("bday_flag")
            Me.columnbday_date = MyBase.Columns("bday_date")
            Me.columntenant = MyBase.Columns("tenant")
            Me.columnThumbimp = MyBase.Columns("Thumbimp")
            Me.columnSessions = MyBase.Columns("Sessions")
            Me.columnLast_Transaction_Date = MyBase.Columns("Last_Transaction_Date")
            Me.columnArabic_Name = MyBase.Columns("Arabic_Name")
            Me.columnProvince_ID = MyBase.Columns("Province_ID")
            Me.columnBuilding_Id = MyBase.Columns("Building_Id")
            Me.columnFloor = MyBase.Columns("Floor")
            Me.columnBox = MyBase.Columns("Box")
            Me.columnClient_Number = MyBase.Columns("Client_Number")
            Me.columnCollector_ID = MyBase.Columns("Collector_ID")
            Me.columnRemarks1 = MyBase.Columns("Remarks1")
            Me.columnRemarks2 = MyBase.Columns("Remarks2")
            Me.columnRemarks3 = MyBase.Columns("Remarks3")
            Me.columnOn_Hold = MyBase.Columns("On_Hold")
            Me.columnSkip_Print = MyBase.Columns("Skip_Print")
            Me.columnGenerator_Option_Flag = MyBase.Columns("Generator_Option_Flag")
            Me.columnGenerator_ID = MyBase.Columns("Generator_ID")
            Me.columnGenerator_Price = MyBase.Columns("Generator_Price")
            Me.columnMotor_ID = MyBase.Columns("Motor_ID")
            Me.columnFixed_Price = MyBase.Columns("Fixed_Price")
            Me.columnCounter_Flag = MyBase.Columns("Counter_Flag")
            Me.columnCounter_Balance = MyBase.Columns("Counter_Balance")
            Me.columnInternet_Option_Flag = MyBase.Columns("Internet_Option_Flag")
            Me.columnInternet_ID = MyBase.Columns("Internet_ID")
            Me.columnSatellite_Option_Flag = MyBase.Columns("Satellite_Option_Flag")
            Me.columnSatellite_ID = MyBase.Columns("Satellite_ID")
            Me.columnOther1_Option_Flag = MyBase.Columns("Other1_Option_Flag")
            Me.columnOther1_ID = MyBase.Columns("Other1_ID")
            Me.columnOther2_Option_Flag = MyBase.Columns("Other2_Option_Flag")
            Me.columnOther2_ID = MyBase.Columns("Other2_ID")
            Me.columnReset_Date = MyBase.Columns("Reset_Date")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAccount_Balance = New Global.System.Data.DataColumn("Account_Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount_Balance)
            Me.columnAccount_Balance_Room = New Global.System.Data.DataColumn("Account_Balance_Room", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount_Balance_Room)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnMobile2 = New Global.System.Data.DataColumn("Mobile2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile2)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnActive_Date = New Global.System.Data.DataColumn("Active_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive_Date)
            Me.columnDelete_Flag = New Global.System.Data.DataColumn("Delete_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelete_Flag)
            Me.columnDelete_User = New Global.System.Data.DataColumn("Delete_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelete_User)
            Me.columnDelete_Date = New Global.System.Data.DataColumn("Delete_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelete_Date)
            Me.columnDOB = New Global.System.Data.DataColumn("DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOB)
            Me.columnFidelity_Discount = New Global.System.Data.DataColumn("Fidelity_Discount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFidelity_Discount)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnGroups = New Global.System.Data.DataColumn("Groups", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroups)
            Me.columnClub_Member = New Global.System.Data.DataColumn("Club_Member", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClub_Member)
            Me.columnRoom = New Global.System.Data.DataColumn("Room", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoom)
            Me.columnnationality = New Global.System.Data.DataColumn("nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnationality)
            Me.columnMOF = New Global.System.Data.DataColumn("MOF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOF)
            Me.columnbday_flag = New Global.System.Data.DataColumn("bday_flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbday_flag)
            Me.columnbday_date = New Global.System.Data.DataColumn("bday_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbday_date)
            Me.columntenant = New Global.System.Data.DataColumn("tenant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntenant)
            Me.columnThumbimp = New Global.System.Data.DataColumn("Thumbimp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThumbimp)
            Me.columnSessions = New Global.System.Data.DataColumn("Sessions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSessions)
            Me.columnLast_Transaction_Date = New Global.System.Data.DataColumn("Last_Transaction_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Transaction_Date)
            Me.columnArabic_Name = New Global.System.Data.DataColumn("Arabic_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArabic_Name)
            Me.columnProvince_ID = New Global.System.Data.DataColumn("Province_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvince_ID)
            Me.columnBuilding_Id = New Global.System.Data.DataColumn("Building_Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuilding_Id)
            Me.columnFloor = New Global.System.Data.DataColumn("Floor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloor)
            Me.columnBox = New Global.System.Data.DataColumn("Box", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBox)
            Me.columnClient_Number = New Global.System.Data.DataColumn("Client_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient_Number)
            Me.columnCollector_ID = New Global.System.Data.DataColumn("Collector_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollector_ID)
            Me.columnRemarks1 = New Global.System.Data.DataColumn("Remarks1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks1)
            Me.columnRemarks2 = New Global.System.Data.DataColumn("Remarks2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks2)
            Me.columnRemarks3 = New Global.System.Data.DataColumn("Remarks3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks3)
            Me.columnOn_Hold = New Global.System.Data.DataColumn("On_Hold", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOn_Hold)
            Me.columnSkip_Print = New Global.System.Data.DataColumn("Skip_Print", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkip_Print)
            Me.columnGenerator_Option_Flag = New Global.System.Data.DataColumn("Generator_Option_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenerator_Option_Flag)
            Me.columnGenerator_ID = New Global.System.Data.DataColumn("Generator_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenerator_ID)
            Me.columnGenerator_Price = New Global.System.Data.DataColumn("Generator_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenerator_Price)
            Me.columnMotor_ID = New Global.System.Data.DataColumn("Motor_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotor_ID)
            Me.columnFixed_Price = New Global.System.Data.DataColumn("Fixed_Price", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixed_Price)
            Me.columnCounter_Flag = New Global.System.Data.DataColumn("Counter_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter_Flag)
            Me.columnCounter_Balance = New Global.System.Data.DataColumn("Counter_Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter_Balance)
            Me.columnInternet_Option_Flag = New Global.System.Data.DataColumn("Internet_Option_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet_Option_Flag)
            Me.columnInternet_ID = New Global.System.Data.DataColumn("Internet_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet_ID)
            Me.columnSatellite_Option_Flag = New Global.System.Data.DataColumn("Satellite_Option_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatellite_Option_Flag)
            Me.columnSatellite_ID = New Global.System.Data.DataColumn("Satellite_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatellite_ID)
            Me.columnOther1_Option_Flag = New Global.System.Data.DataColumn("Other1_Option_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther1_Option_Flag)
            Me.columnOther1_ID = New Global.System.Data.DataColumn("Other1_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther1_ID)
            Me.columnOther2_Option_Flag = New Global.System.Data.DataColumn("Other2_Option_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther2_Option_Flag)
            Me.columnOther2_ID = New Global.System.Data.DataColumn("Other2_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther2_ID)
            Me.columnReset_Date = New Global.System.Data.DataColumn("Reset_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReset_Date)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnName.MaxLength = 50
            Me.columnMobile.MaxLength = 50
            Me.columnMobile2.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnAddress.MaxLength = 200
            Me.columnRemarks.MaxLength = 250
            Me.columnDelete_Flag.MaxLength = 10
            Me.columnDelete_User.MaxLength = 50
            Me.columnFidelity_Discount.MaxLength = 50
            Me.columnCode.MaxLength = 500
            Me.columnGroups.MaxLength = 50
            Me.columnClub_Member.MaxLength = 8
            Me.columnRoom.MaxLength = 50
            Me.columnnationality.MaxLength = 50
            Me.columnMOF.MaxLength = 255
            Me.columnbday_flag.MaxLength = 10
            Me.columntenant.MaxLength = 50
            Me.columnArabic_Name.MaxLength = 50
            Me.columnFloor.MaxLength = 50
            Me.columnBox.MaxLength = 50
            Me.columnClient_Number.MaxLength = 50
            Me.columnRemarks1.MaxLength = 50
            Me.columnRemarks2.MaxLength = 50
            Me.columnRemarks3.MaxLength = 50
            Me.columnOn_Hold.MaxLength = 10
            Me.columnSkip_Print.MaxLength = 10
            Me.columnGenerator_Option_Flag.MaxLength = 10
            Me.columnFixed_Price.MaxLength = 10
            Me.columnCounter_Flag.MaxLength = 10
            Me.columnInternet_Option_Flag.MaxLength = 10
            Me.columnSatellite_Option_Flag.MaxLength = 10
            Me.columnOther1_Option_Flag.MaxLength = 10
            Me.columnOther2_Option_Flag.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewClientRow() As ClientRow
            Return CType(Me.NewRow,ClientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClientRowChangedEvent) Is Nothing) Then
                RaiseEvent ClientRowChanged(Me, New ClientRowChangeEvent(CType(e.Row,ClientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClientRowChangingEvent) Is Nothing) Then
                RaiseEvent ClientRowChanging(Me, New ClientRowChangeEvent(CType(e.Row,ClientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClientRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClientRowDeleted(Me, New ClientRowChangeEvent(CType(e.Row,ClientRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

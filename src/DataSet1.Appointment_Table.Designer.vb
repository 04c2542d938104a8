Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AppointmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of AppointmentRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Therapist_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTherapist_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cancel_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancel_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cancel_ReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancel_Reason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property lockerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocker
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VisaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Therapist_Id2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTherapist_Id2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Col_Id2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCol_Id2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C_ID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StatusIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaymentTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _Therapist_ID2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnTherapist_ID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _Col_ID2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCol_ID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C_ID21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ID21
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AppointmentRow
            Get
                Return CType(Me.Rows(index),AppointmentRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AppointmentRowChanging As AppointmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AppointmentRowChanged As AppointmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AppointmentRowDeleting As AppointmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AppointmentRowDeleted As AppointmentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAppointmentRow(ByVal row As AppointmentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAppointmentRow( _
                    ByVal A_ID As Decimal,  _
                    ByVal Entry_Date As Date,  _
                    ByVal CheckIn_Date As Date,  _
                    ByVal CheckOut_Date As Date,  _
                    ByVal App_Time_Range As Decimal,  _
                    ByVal Time_Range As String,  _
                    ByVal App_Date As Date,  _
                    ByVal C_ID As Decimal,  _
                    ByVal Col_ID As String,  _
                    ByVal Name As String,  _
                    ByVal Room_ID As Decimal,  _
                    ByVal Room As String,  _
                    ByVal Remarks As String,  _
                    ByVal General3 As String,  _
                    ByVal General2 As String,  _
                    ByVal General1 As String,  _
                    ByVal Requested_Therapist As String,  _
                    ByVal Complimentary As String,  _
                    ByVal Checked_Out As String,  _
                    ByVal Checked_In As String,  _
                    ByVal Confirmed As String,  _
                    ByVal Units As Decimal,  _
                    ByVal Delete_Flag As String,  _
                    ByVal Delete_User As String,  _
                    ByVal Delete_Date As Date,  _
                    ByVal Delete_Note As String,  _
                    ByVal last_modified As Date,  _
                    ByVal Modified_By As String,  _
                    ByVal Therapist_Id As Decimal,  _
                    ByVal Cancel_Flag As String,  _
                    ByVal Cancel_Reason As String,  _
                    ByVal locker As String,  _
                    ByVal Cash As String,  _
                    ByVal Visa As String,  _
                    ByVal Discount As String,  _
                    ByVal Therapist_Id2 As Decimal,  _
                    ByVal Col_Id2 As Decimal,  _
                    ByVal C_ID2 As Decimal,  _
                    ByVal StatusId As Integer,  _
                    ByVal TypeId As Integer,  _
                    ByVal PaymentTypeId As Integer,  _
                    ByVal _Therapist_ID2 As String,  _
                    ByVal _Col_ID2 As String,  _
                    ByVal C_ID21 As String) As AppointmentRow
            Dim rowAppointmentRow As AppointmentRow = CType(Me.NewRow,AppointmentRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, A_ID, Entry_Date, CheckIn_Date, CheckOut_Date, App_Time_Range, Time_Range, App_Date, C_ID, Col_ID, Name, Room_ID, Room, Remarks, General3, General2, General1, Requested_Therapist, Complimentary, Checked_Out, Checked_In, Confirmed, Units, Delete_Flag, Delete_User, Delete_Date, Delete_Note, last_modified, Modified_By, Therapist_Id, Cancel_Flag, Cancel_Reason, locker, Cash, Visa, Discount, Therapist_Id2, Col_Id2, C_ID2, StatusId, TypeId, PaymentTypeId, _Therapist_ID2, _Col_ID2, C_ID21}
            rowAppointmentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAppointmentRow)
            Return rowAppointmentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AppointmentDataTable = CType(MyBase.Clone,AppointmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AppointmentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnA_ID = MyBase.Columns("A_ID")
            Me.columnEntry_Date = MyBase.Columns("Entry_Date")
            Me.columnCheckIn_Date = MyBase.Columns("CheckIn_Date")
            Me.columnCheckOut_Date = MyBase.Columns("CheckOut_Date")
            Me.columnApp_Time_Range = MyBase.Columns("App_Time_Range")
            Me.columnTime_Range = MyBase.Columns("Time_Range")
            Me.columnApp_Date = MyBase.Columns("App_Date")
            Me.columnC_ID = MyBase.Columns("C_ID")
            Me.columnCol_ID = MyBase.Columns("Col_ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnRoom_ID = MyBase.Columns("Room_ID")
            Me.columnRoom = MyBase.Columns("Room")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnGeneral3 = MyBase.Columns("General3")
            Me.columnGeneral2 = MyBase.Columns("General2")
            Me.columnGeneral1 = MyBase.Columns("General1")
            Me.columnRequested_Therapist = MyBase.Columns("Requested_Therapist")
            Me.columnComplimentary = MyBase.Columns("Complimentary")
            Me.columnChecked_Out = MyBase.Columns("Checked_Out")
            Me.columnChecked_In = MyBase.Columns("Checked_In")
            Me.columnConfirmed = MyBase.Columns("Confirmed")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnDelete_Flag = MyBase.Columns("Delete_Flag")
            Me.columnDelete_User = MyBase.Columns("Delete_User")
            Me.columnDelete_Date = MyBase.Columns("Delete_Date")
            Me.columnDelete_Note = MyBase.Columns("Delete_Note")
            Me.columnlast_modified = MyBase.Columns("last_modified")
            Me.columnModified_By = MyBase.Columns("Modified_By")
            Me.columnTherapist_Id = MyBase.Columns("Therapist_Id")
            Me.columnCancel_Flag = MyBase.Columns("Cancel_Flag")
            Me.columnCancel_Reason = MyBase.Columns("Cancel_Reason")
            Me.columnlocker = MyBase.Columns("locker")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnVisa = MyBase.Columns("Visa")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnTherapist_Id2 = MyBase.Columns("Therapist_Id2")
            Me.columnCol_Id2 = MyBase.Columns("Col_Id2")
            Me.columnC_ID2 = MyBase.Columns("C_ID2")
            Me.columnStatusId = MyBase.Columns("StatusId")
            Me.columnTypeId = MyBase.Columns("TypeId")
            Me.columnPaymentTypeId = MyBase.Columns("PaymentTypeId")
            Me._columnTherapist_ID2 = MyBase.Columns("Therapist_ID2")
            Me._columnCol_ID2 = MyBase.Columns("Col_ID2")
            Me.columnC_ID21 = MyBase.Columns("C_ID21")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnA_ID = New Global.System.Data.DataColumn("A_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ID)
            Me.columnEntry_Date = New Global.System.Data.DataColumn("Entry_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntry_Date)
            Me.columnCheckIn_Date = New Global.System.Data.DataColumn("CheckIn_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckIn_Date)
            Me.columnCheckOut_Date = New Global.System.Data.DataColumn("CheckOut_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckOut_Date)
            Me.columnApp_Time_Range = New Global.System.Data.DataColumn("App_Time_Range", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Time_Range)
            Me.columnTime_Range = New Global.System.Data.DataColumn("Time_Range", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime_Range)
            Me.columnApp_Date = New Global.System.Data.DataColumn("App_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApp_Date)
            Me.columnC_ID = New Global.System.Data.DataColumn("C_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ID)
            Me.columnCol_ID = New Global.System.Data.DataColumn("Col_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol_ID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnRoom_ID = New Global.System.Data.DataColumn("Room_ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoom_ID)
            Me.columnRoom = New Global.System.Data.DataColumn("Room", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoom)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnGeneral3 = New Global.System.Data.DataColumn("General3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral3)
            Me.columnGeneral2 = New Global.System.Data.DataColumn("General2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral2)
            Me.columnGeneral1 = New Global.System.Data.DataColumn("General1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral1)
            Me.columnRequested_Therapist = New Global.System.Data.DataColumn("Requested_Therapist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequested_Therapist)
            Me.columnComplimentary = New Global.System.Data.DataColumn("Complimentary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplimentary)
            Me.columnChecked_Out = New Global.System.Data.DataColumn("Checked_Out", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChecked_Out)
            Me.columnChecked_In = New Global.System.Data.DataColumn("Checked_In", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChecked_In)
            Me.columnConfirmed = New Global.System.Data.DataColumn("Confirmed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfirmed)
            Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnDelete_Flag = New Global.System.Data.DataColumn("Delete_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelete_Flag)
            Me.columnDelete_User = New Global.System.Data.DataColumn("Delete_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelete_User)
            Me.columnDelete_Date = New Global.System.Data.DataColumn("Delete_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelete_Date)
            Me.columnDelete_Note = New Global.System.Data.DataColumn("Delete_Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelete_Note)
            Me.columnlast_modified = New Global.System.Data.DataColumn("last_modified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_modified)
            Me.columnModified_By = New Global.System.Data.DataColumn("Modified_By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModified_By)
            Me.columnTherapist_Id = New Global.System.Data.DataColumn("Therapist_Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTherapist_Id)
            Me.columnCancel_Flag = New Global.System.Data.DataColumn("Cancel_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancel_Flag)
            Me.columnCancel_Reason = New Global.System.Data.DataColumn("Cancel_Reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancel_Reason)
            Me.columnlocker = New Global.System.Data.DataColumn("locker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocker)
            Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnVisa = New Global.System.Data.DataColumn("Visa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisa)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnTherapist_Id2 = New Global.System.Data.DataColumn("Therapist_Id2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTherapist_Id2)
            Me.columnCol_Id2 = New Global.System.Data.DataColumn("Col_Id2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol_Id2)
            Me.columnC_ID2 = New Global.System.Data.DataColumn("C_ID2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ID2)
            Me.columnStatusId = New Global.System.Data.DataColumn("StatusId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusId)
            Me.columnTypeId = New Global.System.Data.DataColumn("TypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeId)
            Me.columnPaymentTypeId = New Global.System.Data.DataColumn("PaymentTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentTypeId)
            Me._columnTherapist_ID2 = New Global.System.Data.DataColumn("Therapist_ID2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTherapist_ID2.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Therapist_ID2")
            Me._columnTherapist_ID2.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Therapist_ID2Column")
            Me._columnTherapist_ID2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTherapist_ID2")
            Me._columnTherapist_ID2.ExtendedProperties.Add("Generator_UserColumnName", "Therapist_ID2")
            MyBase.Columns.Add(Me._columnTherapist_ID2)
            Me._columnCol_ID2 = New Global.System.Data.DataColumn("Col_ID2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCol_ID2.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Col_ID2")
            Me._columnCol_ID2.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Col_ID2Column")
            Me._columnCol_ID2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCol_ID2")
            Me._columnCol_ID2.ExtendedProperties.Add("Generator_UserColumnName", "Col_ID2")
            MyBase.Columns.Add(Me._columnCol_ID2)
            Me.columnC_ID21 = New Global.System.Data.DataColumn("C_ID21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ID21)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnTime_Range.MaxLength = 50
            Me.columnCol_ID.MaxLength = 50
            Me.columnName.MaxLength = 50
            Me.columnRoom.MaxLength = 50
            Me.columnRemarks.MaxLength = 250
            Me.columnGeneral3.MaxLength = 50
            Me.columnGeneral2.MaxLength = 50
            Me.columnGeneral1.MaxLength = 50
            Me.columnRequested_Therapist.MaxLength = 50
            Me.columnComplimentary.MaxLength = 50
            Me.columnChecked_Out.MaxLength = 50
            Me.columnChecked_In.MaxLength = 50
            Me.columnConfirmed.MaxLength = 50
            Me.columnDelete_Flag.MaxLength = 10
            Me.columnDelete_User.MaxLength = 50
            Me.columnDelete_Note.MaxLength = 250
            Me.columnModified_By.MaxLength = 50
            Me.columnCancel_Flag.MaxLength = 10
            Me.columnCancel_Reason.MaxLength = 50
            Me.columnlocker.MaxLength = 255
            Me.columnCash.MaxLength = 10
            Me.columnVisa.MaxLength = 10
            Me.columnDiscount.MaxLength = 10
            Me._columnTherapist_ID2.MaxLength = 10
            Me._columnCol_ID2.MaxLength = 10
            Me.columnC_ID21.Caption = "C_ID2"
            Me.columnC_ID21.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAppointmentRow() As AppointmentRow
            Return CType(Me.NewRow,AppointmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AppointmentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AppointmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AppointmentRowChangedEvent) Is Nothing) Then
                RaiseEvent AppointmentRowChanged(Me, New AppointmentRowChangeEvent(CType(e.Row,AppointmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AppointmentRowChangingEvent) Is Nothing) Then
                RaiseEvent AppointmentRowChanging(Me, New AppointmentRowChangeEvent(CType(e.Row,AppointmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AppointmentRowDeletedEvent) Is Nothing) Then
                RaiseEvent AppointmentRowDeleted(Me, New AppointmentRowChangeEvent(CType(e.Row,AppointmentRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

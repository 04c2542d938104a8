Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Takes in a repair: a Product row (Type 'Repair', status and Delivery_Status 'Pending') for the
''' client picked through LookUp "Client Repair" (Client_Id), with a Product_Details row for the
''' repairer picked through LookUp "Supplier Repair" (S_ID). Frm_Main's CHECK ORDER STATUS panel
''' finds it by "R" + ID or by Ref_Number and records the delivery.
''' </summary>
Public Class Frm_Operations_Repair_Order
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim transaction As SqlTransaction
    Public Client_Id As String
    Public S_ID As String

    Private Sub Frm_Operations_Repair_Order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        DTP_Entry_Date.Value = Today
        Load_Grid()
    End Sub

    ''' <summary>
    ''' The client's repair orders.
    ''' </summary>
    Sub Load_Grid()
        If con Is Nothing Then Exit Sub
        DG.DataSource = Read_Table("select ID as [Order#],Ref_Number,Entry_Date,product as [Product],Description,Qty,Estimated_Selling_Price,DownPayment,status,Delivery_Status from Product where Type='Repair' and delete_flag='0' and Client_ID=@Client_ID order by ID desc",
            "@Client_ID", If(Client_Id, "0"))
    End Sub

    Private Sub T_Client_Name_TextChanged(sender As Object, e As EventArgs) Handles T_Client_Name.TextChanged
        If Me.Visible Then Load_Grid()
    End Sub

    Private Sub B_Client_Click(sender As Object, e As EventArgs) Handles B_Client.Click
        Frm_LookUp.T_Receiver.Text = "Client Repair"
        Frm_LookUp.Show()
    End Sub

    Private Sub B_Supplier_Click(sender As Object, e As EventArgs) Handles B_Supplier.Click
        Frm_LookUp.T_Receiver.Text = "Supplier Repair"
        Frm_LookUp.Show()
    End Sub

    Private Sub Amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Estimated_Price.KeyPress, T_DownPayment.KeyPress, T_Qty.KeyPress
        Dim Box As TextBox = CType(sender, TextBox)
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        ElseIf e.KeyChar = "." Then
            e.Handled = Box.Text.IndexOf(".") > -1
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Text_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description.KeyPress, T_Product.KeyPress, T_Ref_Number.KeyPress
        e.Handled = (Asc(e.KeyChar) = 39)
    End Sub

    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        If Client_Id = "" Or Client_Id Is Nothing Then
            LocalizedMsgBox("Client is mandatory")
            Exit Sub
        End If
        If T_Product.Text.Trim = "" And T_Description.Text.Trim = "" Then
            LocalizedMsgBox("Description is mandatory")
            Exit Sub
        End If
        If Val_Of(T_Qty.Text) <= 0 Then T_Qty.Text = "1"
        Dim Now_Text As String = CStr(Now())
        Dim User As String = Frm_Login.T_USER.Text.ToUpper
        Dim New_ID As String
        Try
            con.Open()
            transaction = con.BeginTransaction()
            Run_Sql("insert into Product (Operation_Day,Operation_Day_Order_ID,Shift_ID,Entry_Date,Client_ID,C_ID,Ref_Number,Qty,Description,product,status,Type,Total_Selling_Price,Estimated_Selling_Price,DownPayment,Paid_Amount,Payment_Flag,Delivery_Status,Counter,Employee,Warehouse,Last_Modified,Last_Modified_By,modified_By,delete_flag) values (@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@Entry_Date,@Client_ID,@Client_ID,@Ref_Number,@Qty,@Description,@Product,'Pending','Repair',@Price,@Price,@DownPayment,@DownPayment,'0','Pending',@Counter,@Employee,@Warehouse,@Now,@User,@User,'0')",
                "@Operation_Day", Frm_Main.T_Operation_Day.Text, "@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text, "@Shift_ID", Frm_Main.T_Shift_ID.Text,
                "@Entry_Date", DTP_Entry_Date.Value.ToString("dd MMM yyyy"), "@Client_ID", Client_Id, "@Ref_Number", T_Ref_Number.Text.Trim, "@Qty", Val_Of(T_Qty.Text),
                "@Description", T_Description.Text, "@Product", T_Product.Text, "@Price", Val_Of(T_Estimated_Price.Text), "@DownPayment", Val_Of(T_DownPayment.Text),
                "@Counter", If(Frm_Main.Counter, ""), "@Employee", User, "@Warehouse", If(ConfigurationManager.AppSettings.Get("Default Warehouse"), ""),
                "@Now", Now_Text, "@User", User)
            Dim dt As DataTable = Read_Table("select max(ID) from Product where Client_ID=@Client_ID and Type='Repair'", "@Client_ID", Client_Id)
            New_ID = CStr(CLng(Val_Of(dt.Rows(0)(0))))
            If S_ID <> "" And S_ID IsNot Nothing Then
                Run_Sql("insert into Product_Details (P_ID,S_ID,Type,Type_Service,Start_Date,Status,Description,product,Estimated_Selling_Price,Deposit,Delete_Flag) values (@P_ID,@S_ID,'Repair','Repair',@Start_Date,'Pending',@Description,@Product,@Price,@DownPayment,'0')",
                    "@P_ID", New_ID, "@S_ID", S_ID, "@Start_Date", Now_Text, "@Description", T_Description.Text, "@Product", T_Product.Text,
                    "@Price", CStr(Val_Of(T_Estimated_Price.Text)), "@DownPayment", Val_Of(T_DownPayment.Text))
            End If
            transaction.Commit()
        Catch ex As Exception
            Try
                If transaction IsNot Nothing Then transaction.Rollback()
            Catch
            End Try
            transaction = Nothing
            If con.State = ConnectionState.Open Then con.Close()
            LocalizedMsgBox("Operation Failed. " & ex.Message)
            Exit Sub
        End Try
        transaction = Nothing
        If con.State = ConnectionState.Open Then con.Close()
        LocalizedMsgBox("Repair Order #R" & New_ID & " successfully saved")
        T_Ref_Number.Clear()
        T_Product.Clear()
        T_Description.Clear()
        T_Qty.Text = "1"
        T_Estimated_Price.Text = "0"
        T_DownPayment.Text = "0"
        Load_Grid()
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

#Region "Database helpers"
    Private Function Make_Command(Text As String, Pairs() As Object) As SqlCommand
        Dim c As New SqlCommand(Text, con)
        If transaction IsNot Nothing Then c.Transaction = transaction
        For i As Integer = 0 To Pairs.Length - 2 Step 2
            c.Parameters.AddWithValue(CStr(Pairs(i)), If(Pairs(i + 1), CObj(DBNull.Value)))
        Next
        Return c
    End Function

    Private Function Read_Table(Text As String, ParamArray Pairs() As Object) As DataTable
        Dim dt As New DataTable
        Dim Opened As Boolean = (con.State = ConnectionState.Closed)
        If Opened Then con.Open()
        Try
            adp = New SqlDataAdapter(Make_Command(Text, Pairs))
            adp.Fill(dt)
        Finally
            If Opened Then con.Close()
        End Try
        Return dt
    End Function

    Private Sub Run_Sql(Text As String, ParamArray Pairs() As Object)
        Dim Opened As Boolean = (con.State = ConnectionState.Closed)
        If Opened Then con.Open()
        Try
            cmd = Make_Command(Text, Pairs)
            cmd.ExecuteNonQuery()
        Finally
            If Opened Then con.Close()
        End Try
    End Sub

    Private Shared Function Text_Of(Value As Object, Fallback As String) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return Fallback
        Return Value.ToString
    End Function

    Private Shared Function Val_Of(Value As Object) As Double
        If Value Is Nothing OrElse IsDBNull(Value) Then Return 0
        Dim s As String = Value.ToString.Trim
        If s = "" Or Not IsNumeric(s) Then Return 0
        Return CDbl(s)
    End Function
#End Region
End Class

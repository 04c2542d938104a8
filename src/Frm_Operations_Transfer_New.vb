Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Stock transfer to another branch/account. receiver "New Order" opens a new transfer
''' (Transfer_Main with O_Status '0' in the current day and shift); "Open Existing" reopens the one
''' picked in Frm_LookUp_Transfers (O_ID, Entry_date). Items scanned by barcode become
''' Transfer_Details lines (joined to the header by O_Date, as Frm_Reports_Transferred_Items reads
''' them), leave Stock and get a Stock_Trace line; Save closes the transfer (O_Status '1') with its
''' total. The branch account is picked through LookUp "Transfer Supplier" (S_ID).
''' </summary>
Public Class Frm_Operations_Transfer_New
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim transaction As SqlTransaction
    Public receiver As String
    Public O_ID As String
    Public Entry_date As String
    Public S_ID As String
    Dim Saved As Boolean

    Private Sub Frm_Operations_Transfer_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Saved = False
        CB_Warehouse.Items.Clear()
        For Each r As DataRow In Read_Table(" select Warehouse FROM Setup_warehouses Order by Warehouse asc ").Rows
            CB_Warehouse.Items.Add(Text_Of(r(0), ""))
        Next
        CB_Warehouse.Text = If(ConfigurationManager.AppSettings.Get("Default Warehouse"), "")

        If receiver = "Open Existing" Then
            T_O_ID.Text = O_ID
            T_Entry_Date.Text = Entry_date
            Dim dt As DataTable = Read_Table("select S_ID from Transfer_Main where O_ID=@O_ID and O_Date=@O_Date", "@O_ID", O_ID, "@O_Date", Entry_date)
            If dt.Rows.Count > 0 AndAlso Text_Of(dt.Rows(0)(0), "") <> "" Then
                S_ID = Text_Of(dt.Rows(0)(0), "")
                Dim ds As DataTable = Read_Table("select Name from Suppliers where ID=@ID", "@ID", S_ID)
                If ds.Rows.Count > 0 Then T_Supplier_Name.Text = Text_Of(ds.Rows(0)(0), "")
            End If
        Else
            ' A new transfer: next number, stamped now, open (O_Status '0') with a zero total.
            Dim dt As DataTable = Read_Table("select max(O_ID) from Transfer_Main")
            Dim Last As String = Text_Of(dt.Rows(0)(0), "")
            O_ID = If(Last = "", "1", CStr(CLng(Val_Of(Last)) + 1))
            Entry_date = Now.ToString("dd MMM yyyy hh:mm:ss tt")
            Run_Sql("insert into Transfer_Main (O_ID,O_Date,O_Status,Operation_Day,Operation_Day_Order_Id,Shift_ID,total,Modified_By) values (@O_ID,@O_Date,'0',@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'0',@Modified_By)",
                "@O_ID", O_ID, "@O_Date", Entry_date, "@Operation_Day", Frm_Main.T_Operation_Day.Text, "@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text,
                "@Shift_ID", Frm_Main.T_Shift_ID.Text, "@Modified_By", Frm_Login.T_USER.Text.ToUpper)
            T_O_ID.Text = O_ID
            T_Entry_Date.Text = Entry_date
        End If
        Load_Grid()
    End Sub

    Sub Load_Grid()
        DG.DataSource = Read_Table("select ID,Barcode,Description,Qty,Price,cost_price,Warehouse from Transfer_Details where O_ID=@O_ID and O_Date=@O_Date and delete_flag='0' order by ID asc",
            "@O_ID", T_O_ID.Text, "@O_Date", T_Entry_Date.Text)
    End Sub

    Private Sub B_Supplier_Click(sender As Object, e As EventArgs) Handles B_Supplier.Click
        Frm_LookUp.T_Receiver.Text = "Transfer Supplier"
        Frm_LookUp.Show()
    End Sub

    Private Sub T_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Barcode.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            B_Add_Click(Nothing, Nothing)
        ElseIf Asc(e.KeyChar) = 39 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Adds the scanned item: it must be a live stock row in the chosen warehouse with enough
    ''' quantity.
    ''' </summary>
    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        If T_Barcode.Text.Trim = "" Then
            LocalizedMsgBox("Barcode is mandatory")
            Exit Sub
        End If
        If Not IsNumeric(T_Qty.Text) OrElse CDbl(T_Qty.Text) <= 0 Then
            LocalizedMsgBox("Qty is mandatory")
            Exit Sub
        End If
        If CB_Warehouse.Text = "" Then
            LocalizedMsgBox("Warehouse is mandatory")
            Exit Sub
        End If
        Dim Qty As Double = CDbl(T_Qty.Text)
        Dim st As DataTable = Read_Table("select ID,Description,Qty,Selling_Price_USd,Cost_Price_USD from Stock where Barcode=@Barcode and Warehouse=@Warehouse and delete_flag='0'",
            "@Barcode", T_Barcode.Text.Trim, "@Warehouse", CB_Warehouse.Text)
        If st.Rows.Count = 0 Then
            LocalizedMsgBox("Item not found")
            Exit Sub
        End If
        Dim r As DataRow = st.Rows(0)
        If Val_Of(r(2)) < Qty Then
            LocalizedMsgBox("Not enough quantity in stock")
            Exit Sub
        End If
        Dim Now_Text As String = CStr(Now())
        Try
            con.Open()
            transaction = con.BeginTransaction()
            Run_Sql("insert into Transfer_Details (O_ID,O_Date,Item_ID,Barcode,Description,Price,Qty,cost_price,Warehouse,delete_flag) values (@O_ID,@O_Date,@Item_ID,@Barcode,@Description,@Price,@Qty,@Cost_Price,@Warehouse,'0')",
                "@O_ID", T_O_ID.Text, "@O_Date", T_Entry_Date.Text, "@Item_ID", r(0), "@Barcode", T_Barcode.Text.Trim, "@Description", Text_Of(r(1), ""),
                "@Price", Val_Of(r(3)), "@Qty", Qty, "@Cost_Price", Val_Of(r(4)), "@Warehouse", CB_Warehouse.Text)
            Run_Sql("Update Stock set Qty=Qty-@Qty,Last_Modified=@Now,Last_Modified_by=@User where ID=@ID", "@Qty", Qty, "@Now", Now_Text, "@User", Frm_Login.T_USER.Text.ToUpper, "@ID", r(0))
            Run_Sql("Insert into Stock_Trace(Warehouse,Barcode,Description,QTY,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source) VALUES (@Warehouse,@Barcode,@Description,@Qty,@Entry_Date,@Entry_Date,@Last_Modified_by,'0','Stock Deduct (Branch Transfer)')",
                "@Warehouse", CB_Warehouse.Text, "@Barcode", T_Barcode.Text.Trim, "@Description", Text_Of(r(1), ""), "@Qty", -Qty, "@Entry_Date", Now_Text, "@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
            Update_Total()
            transaction.Commit()
        Catch ex As Exception
            Rollback(ex)
            Exit Sub
        End Try
        End_Transaction()
        T_Barcode.Clear()
        T_Qty.Text = "1"
        Load_Grid()
    End Sub

    ''' <summary>
    ''' Takes the selected line off the transfer and puts its quantity back into stock.
    ''' </summary>
    Private Sub B_Remove_Click(sender As Object, e As EventArgs) Handles B_Remove.Click
        If DG.SelectedRows.Count = 0 Then Exit Sub
        Dim Row As DataGridViewRow = DG.SelectedRows(0)
        Dim Ans = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
        If Ans <> MsgBoxResult.Yes Then Exit Sub
        Dim Now_Text As String = CStr(Now())
        Dim Line_ID As Object = Row.Cells("ID").Value
        Dim Qty As Double = Val_Of(Row.Cells("Qty").Value)
        Dim Barcode As String = Text_Of(Row.Cells("Barcode").Value, "")
        Dim Warehouse As String = Text_Of(Row.Cells("Warehouse").Value, "")
        Try
            con.Open()
            transaction = con.BeginTransaction()
            Run_Sql("update Transfer_Details set delete_flag='1' where ID=@ID", "@ID", Line_ID)
            Run_Sql("Update Stock set Qty=Qty+@Qty,Last_Modified=@Now,Last_Modified_by=@User where Barcode=@Barcode and Warehouse=@Warehouse and delete_flag='0'",
                "@Qty", Qty, "@Now", Now_Text, "@User", Frm_Login.T_USER.Text.ToUpper, "@Barcode", Barcode, "@Warehouse", Warehouse)
            Run_Sql("Insert into Stock_Trace(Warehouse,Barcode,Description,QTY,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source) VALUES (@Warehouse,@Barcode,@Description,@Qty,@Entry_Date,@Entry_Date,@Last_Modified_by,'0','Stock Add (Branch Transfer Delete)')",
                "@Warehouse", Warehouse, "@Barcode", Barcode, "@Description", Text_Of(Row.Cells("Description").Value, ""), "@Qty", Qty, "@Entry_Date", Now_Text, "@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
            Update_Total()
            transaction.Commit()
        Catch ex As Exception
            Rollback(ex)
            Exit Sub
        End Try
        End_Transaction()
        Load_Grid()
    End Sub

    Sub Update_Total()
        Run_Sql("update Transfer_Main set total=(select isnull(sum(Qty*cost_price),0) from Transfer_Details where O_ID=@O_ID and O_Date=@O_Date and delete_flag='0') where O_ID=@O_ID and O_Date=@O_Date",
            "@O_ID", T_O_ID.Text, "@O_Date", T_Entry_Date.Text)
    End Sub

    ''' <summary>
    ''' Closes the transfer (O_Status '1') for the chosen branch account.
    ''' </summary>
    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        If DG.Rows.Count = 0 Then
            LocalizedMsgBox("You Can't Close and empty Order")
            Exit Sub
        End If
        If S_ID = "" Or S_ID Is Nothing Then
            LocalizedMsgBox("Account is mandatory")
            Exit Sub
        End If
        Run_Sql("update Transfer_Main set O_Status='1',S_ID=@S_ID,Modified_By=@Modified_By where O_ID=@O_ID and O_Date=@O_Date",
            "@S_ID", S_ID, "@Modified_By", Frm_Login.T_USER.Text.ToUpper, "@O_ID", T_O_ID.Text, "@O_Date", T_Entry_Date.Text)
        Saved = True
        LocalizedMsgBox("Transfer successfully saved")
        Me.Close()
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Sub Rollback(ex As Exception)
        Try
            If transaction IsNot Nothing Then transaction.Rollback()
        Catch
        End Try
        End_Transaction()
        LocalizedMsgBox("Operation Failed. " & ex.Message)
    End Sub

    Sub End_Transaction()
        transaction = Nothing
        If con.State = ConnectionState.Open Then con.Close()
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

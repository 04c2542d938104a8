Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Receives a purchase order into stock. Load_Grid lists the order's live lines
''' (Purchase_Order_Details); a click on a line opens Frm_Operations_Move_PO_To_Stock_Item_Update to
''' edit or delete it. Move To Stock adds each line to Stock (the live row with the same barcode and
''' warehouse grows, otherwise a new row is made), writes a Stock_Trace line per item, charges the
''' supplier's account with the cost of the lines received unless it is a consignment order, and sets
''' the order's Move_Flag to '1' so Frm_Lookup_PO no longer offers it. Same rules as Frm_Operations_PO_New.
''' </summary>
Public Class Frm_Operations_Move_PO_To_Stock
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim transaction As SqlTransaction
    Public S_ID As String
    Dim Consignment_Flag As String

    Private Sub Frm_Operations_Move_PO_To_Stock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        CB_Warehouse.Items.Clear()
        For Each r As DataRow In Read_Table(" select Warehouse FROM Setup_warehouses Order by Warehouse asc ").Rows
            CB_Warehouse.Items.Add(Text_Of(r(0), ""))
        Next
        Dim dt As DataTable = Read_Table("select po.Entry_Date,po.Total_Cost_Price,po.Warehouse,po.Consignment_Flag,po.Move_Flag,S.Name from Purchase_Order po left join Suppliers S on S.ID=po.S_ID where po.PO_ID=@PO_ID and po.delete_flag='0'",
            "@PO_ID", T_PO_ID.Text)
        If dt.Rows.Count > 0 Then
            T_Entry_Date.Text = Text_Of(dt.Rows(0)(0), "")
            CB_Warehouse.Text = Text_Of(dt.Rows(0)(2), "")
            Consignment_Flag = Text_Of(dt.Rows(0)(3), "0").Trim
            T_Supplier_Name.Text = Text_Of(dt.Rows(0)(5), "")
            If Text_Of(dt.Rows(0)(4), "").Trim = "1" Then
                L_Status.Text = "Already moved to stock"
                B_Move_To_Stock.Enabled = False
            End If
        Else
            L_Status.Text = "Purchase order not found"
            B_Move_To_Stock.Enabled = False
        End If
        If CB_Warehouse.Text = "" Then
            CB_Warehouse.Text = If(ConfigurationManager.AppSettings.Get("Default Warehouse"), "")
        End If
        Load_Grid()
    End Sub

    ''' <summary>
    ''' Lists the order's live lines; ID (column 0) is the line the update dialog edits. The total is
    ''' the cost of these lines, so it follows each change the dialog makes; it is summed as the
    ''' purchase order screen sums it (LBP and EUR costs at the buy rates, rounded to 2 places).
    ''' </summary>
    Public Sub Load_Grid()
        If con Is Nothing Then Exit Sub
        Dim dt As DataTable = Read_Table("select ID,Barcode,Description,Category,Brand,QTY,UOM,Cost_Price_Usd,Cost_Price_LBP,Cost_Price_EUR,Selling_Price_USd,Selling_Price_LBP,Selling_Price_EUR,General1,General2,General3,General4,Choice,Choice2,Weight,Barcode_Num,Image_File_Name,Image_File_Directory,Expiry_Flag,Expiry_Date from Purchase_Order_Details where PO_ID=@PO_ID and delete_flag='0' order by ID asc",
            "@PO_ID", T_PO_ID.Text)
        DG.DataSource = dt
        Dim Total As Double = 0
        Dim Multiply As Boolean = ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply"
        For Each r As DataRow In dt.Rows
            If Multiply Then
                Total += (Val_Of(r("Cost_Price_LBP")) + Val_Of(r("Cost_Price_Usd")) * Frm_Main.LBP_RATE_Buy + Val_Of(r("Cost_Price_EUR")) * Frm_Main.EURO_RATE_BUY) * Val_Of(r("QTY"))
            Else
                Total += (Val_Of(r("Cost_Price_Usd")) + Val_Of(r("Cost_Price_LBP")) / Frm_Main.LBP_RATE_Buy + Val_Of(r("Cost_Price_EUR")) * Frm_Main.EURO_RATE_BUY) * Val_Of(r("QTY"))
            End If
        Next
        T_Total_Cost.Text = CStr(Math.Round(Total, 2))
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        If e.RowIndex < 0 Or e.RowIndex >= DG.Rows.Count Then Exit Sub
        Dim Item_Update As New Frm_Operations_Move_PO_To_Stock_Item_Update
        Item_Update.ID = DG.Item(0, e.RowIndex).Value.ToString
        Item_Update.S_ID = S_ID
        Item_Update.Show()
    End Sub

    Private Sub B_Move_To_Stock_Click(sender As Object, e As EventArgs) Handles B_Move_To_Stock.Click
        If CB_Warehouse.Text = "" Then
            LocalizedMsgBox("Warehouse is mandatory")
            Exit Sub
        End If
        Dim dt As DataTable = TryCast(DG.DataSource, DataTable)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            LocalizedMsgBox("The Purchase Order has no items")
            Exit Sub
        End If
        Dim Ans = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Move PO #" & T_PO_ID.Text & " to Stock ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm !")
        If Ans <> MsgBoxResult.Yes Then Exit Sub
        Dim Entry_Date As String = CStr(Now())
        Dim User As String = Frm_Login.T_USER.Text.ToUpper
        Try
            con.Open()
            transaction = con.BeginTransaction()
            Dim fl As DataTable = Read_Table("select Move_Flag from Purchase_Order where PO_ID=@PO_ID", "@PO_ID", T_PO_ID.Text)
            If fl.Rows.Count > 0 AndAlso Text_Of(fl.Rows(0)(0), "").Trim = "1" Then
                Throw New Exception("Already moved to stock")
            End If
            For Each r As DataRow In dt.Rows
                Dim Barcode As String = Text_Of(r("Barcode"), "")
                Dim Qty As Double = Val_Of(r("QTY"))
                Dim st As DataTable = Read_Table("select ID from Stock where Barcode=@Barcode and Warehouse=@Warehouse and delete_flag='0'",
                    "@Barcode", Barcode, "@Warehouse", CB_Warehouse.Text)
                If Barcode <> "" And st.Rows.Count > 0 Then
                    Run_Sql("Update Stock set QTY=QTY+@QTY,Cost_Price_USD=@Cost_Price_USD,Cost_Price_LBP=@Cost_Price_LBP,Cost_Price_EUR=@Cost_Price_EUR,Selling_Price_USd=@Selling_Price_USD,Selling_Price_LBP=@Selling_Price_LBP,Selling_Price_EUR=@Selling_Price_EUR,Last_Modified=@Last_Modified,Last_Modified_by=@Last_Modified_By where ID=@ID",
                        "@QTY", Qty, "@Cost_Price_USD", Val_Of(r("Cost_Price_Usd")), "@Cost_Price_LBP", Val_Of(r("Cost_Price_LBP")), "@Cost_Price_EUR", Val_Of(r("Cost_Price_EUR")),
                        "@Selling_Price_USD", Val_Of(r("Selling_Price_USd")), "@Selling_Price_LBP", Val_Of(r("Selling_Price_LBP")), "@Selling_Price_EUR", Val_Of(r("Selling_Price_EUR")),
                        "@Last_Modified", Entry_Date, "@Last_Modified_By", User, "@ID", st.Rows(0)(0))
                Else
                    Run_Sql("Insert into Stock (S_ID,Barcode,Barcode_Num,Description,Category,Brand,General1,General2,General3,General4,Choice,Choice2,Weight,UOM,Cost_Price_USD,Cost_Price_LBP,Cost_Price_EUR,Selling_Price_USd,Selling_Price_LBP,Selling_Price_EUR,QTY,QTY_Original,Delete_Flag,Entry_Date,Last_Modified,Last_Modified_by,PO_ID,POD_ID,Warehouse,Image_File_Name,Image_File_Directory,Expiry_Flag,Expiry_Date) values (@S_ID,@Barcode,@Barcode_Num,@Description,@Category,@Brand,@General1,@General2,@General3,@General4,@Choice,@Choice2,@Weight,@UOM,@Cost_Price_USD,@Cost_Price_LBP,@Cost_Price_EUR,@Selling_Price_USD,@Selling_Price_LBP,@Selling_Price_EUR,@QTY,@QTY,'0',@Entry_Date,@Entry_Date,@Last_Modified_By,@PO_ID,@POD_ID,@Warehouse,@Image_File_Name,@Image_File_Directory,@Expiry_Flag,@Expiry_Date)",
                        "@S_ID", If(S_ID, "0"), "@Barcode", Barcode, "@Barcode_Num", Text_Of(r("Barcode_Num"), ""), "@Description", Text_Of(r("Description"), ""),
                        "@Category", Text_Of(r("Category"), ""), "@Brand", Text_Of(r("Brand"), ""), "@General1", Text_Of(r("General1"), ""), "@General2", Text_Of(r("General2"), ""),
                        "@General3", Text_Of(r("General3"), ""), "@General4", Text_Of(r("General4"), ""), "@Choice", Text_Of(r("Choice"), ""), "@Choice2", Text_Of(r("Choice2"), ""),
                        "@Weight", Text_Of(r("Weight"), ""), "@UOM", Text_Of(r("UOM"), ""), "@Cost_Price_USD", Val_Of(r("Cost_Price_Usd")), "@Cost_Price_LBP", Val_Of(r("Cost_Price_LBP")),
                        "@Cost_Price_EUR", Val_Of(r("Cost_Price_EUR")), "@Selling_Price_USD", Val_Of(r("Selling_Price_USd")), "@Selling_Price_LBP", Val_Of(r("Selling_Price_LBP")),
                        "@Selling_Price_EUR", Val_Of(r("Selling_Price_EUR")), "@QTY", Qty, "@Entry_Date", Entry_Date, "@Last_Modified_By", User, "@PO_ID", T_PO_ID.Text,
                        "@POD_ID", r("ID"), "@Warehouse", CB_Warehouse.Text, "@Image_File_Name", Text_Of(r("Image_File_Name"), ""),
                        "@Image_File_Directory", Text_Of(r("Image_File_Directory"), ""), "@Expiry_Flag", Text_Of(r("Expiry_Flag"), "0"), "@Expiry_Date", r("Expiry_Date"))
                End If
                Run_Sql("Insert into Stock_Trace(S_ID,Warehouse,Barcode,Description,Category,Brand,General1,General2,General3,General4,Choice,Choice2,UOM,QTY,Cost_Price_Usd,Cost_Price_LBP,Cost_Price_Eur,Selling_Price_USd,Selling_Price_LBP,Selling_Price_Eur,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source) values (@S_ID,@Warehouse,@Barcode,@Description,@Category,@Brand,@General1,@General2,@General3,@General4,@Choice,@Choice2,@UOM,@QTY,@Cost_Price_USD,@Cost_Price_LBP,@Cost_Price_EUR,@Selling_Price_USD,@Selling_Price_LBP,@Selling_Price_EUR,@Entry_Date,@Entry_Date,@Last_Modified_By,'0','PO MOVE TO STOCK')",
                    "@S_ID", If(S_ID, "0"), "@Warehouse", CB_Warehouse.Text, "@Barcode", Barcode, "@Description", Text_Of(r("Description"), ""),
                    "@Category", Text_Of(r("Category"), ""), "@Brand", Text_Of(r("Brand"), ""), "@General1", Text_Of(r("General1"), ""), "@General2", Text_Of(r("General2"), ""),
                    "@General3", Text_Of(r("General3"), ""), "@General4", Text_Of(r("General4"), ""), "@Choice", Text_Of(r("Choice"), ""), "@Choice2", Text_Of(r("Choice2"), ""),
                    "@UOM", Text_Of(r("UOM"), ""), "@QTY", Qty, "@Cost_Price_USD", Val_Of(r("Cost_Price_Usd")), "@Cost_Price_LBP", Val_Of(r("Cost_Price_LBP")),
                    "@Cost_Price_EUR", Val_Of(r("Cost_Price_EUR")), "@Selling_Price_USD", Val_Of(r("Selling_Price_USd")), "@Selling_Price_LBP", Val_Of(r("Selling_Price_LBP")),
                    "@Selling_Price_EUR", Val_Of(r("Selling_Price_EUR")), "@Entry_Date", Entry_Date, "@Last_Modified_By", User)
            Next

            ' The supplier is charged the cost of the lines received (a credit on his statement), as a
            ' new stock order does; consignment goods are not charged.
            Dim Cost As Double = Val_Of(T_Total_Cost.Text)
            If Consignment_Flag <> "1" And Cost <> 0 And S_ID <> "" And S_ID <> "0" Then
                Dim sb As DataTable = Read_Table("Select Account_Balance from suppliers where ID=@S_ID", "@S_ID", S_ID)
                If sb.Rows.Count > 0 Then
                    Dim Before As Double = Val_Of(sb.Rows(0)(0))
                    Run_Sql(" Update Suppliers Set Account_Balance=@Account_Balance where ID=@S_ID", "@Account_Balance", Before + Cost, "@S_ID", S_ID)
                    Run_Sql(" Insert Into Supplier_Statement (Warehouse,Entry_date,Debit,Credit,balance_before,Balance_After,Reference,S_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'PO',@S_ID,@R_ID,'2')",
                        "@Warehouse", CB_Warehouse.Text, "@Entry_Date", Entry_Date, "@Credit", Cost, "@Balance_Before", Before, "@Balance_After", Before + Cost,
                        "@S_ID", S_ID, "@R_ID", T_PO_ID.Text)
                End If
            End If
            Run_Sql("Update Purchase_Order set Move_Flag='1',Warehouse=@Warehouse,Modified_By=@Modified_By where PO_ID=@PO_ID",
                "@Warehouse", CB_Warehouse.Text, "@Modified_By", User, "@PO_ID", T_PO_ID.Text)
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
        LocalizedMsgBox("Purchase Order successfully moved to stock")
        Me.Close()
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

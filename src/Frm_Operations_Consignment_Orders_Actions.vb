' Lists a consignee's open consignment lines from SQL Server and lets the user sell or return
' them, either one picked row or every listed row. B_Load_Click builds the list, filtered by date
' range and optionally by barcode or description. DG_CellContentClick stores the picked row's
' values in form fields, and the single-row return and sell handlers read those fields. Selling
' drives the separate Frm_Operations_New form: it loads the target client into that form, then
' pushes each item's barcode into it. Every handler opens and closes one shared connection around
' each statement and reloads the grid afterwards.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Operations_Consignment_Orders_Actions
    Dim sql As String
    ''' <summary>
    ''' Created in the Load handler and reused by every handler, so no handler can run before the
    ''' form has loaded.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public Receiver As String
    ''' <summary>
    ''' C_ID is the consignee whose lines are listed and TC_ID is the client a sale is billed to;
    ''' each handler that needs one of them rejects an empty value.
    ''' </summary>
    Public C_ID As String
    Public TC_ID As String
    ''' <summary>
    ''' These fields hold the row last picked in the grid or the row being processed in a loop; the
    ''' single-row return and sell handlers read them, so DG_CellContentClick must have run first.
    ''' </summary>
    Dim Barcode As String
    Dim Description As String
    Dim Qty As String
    Dim Item_Discount As String
    Dim Final_Price As String
    Dim ID As String
    Dim Stock_ID As String
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' A sale needs a client to bill, so the bulk sell stops before asking for confirmation if
        ' none is chosen.
        If TC_ID = "" Then
            MsgBox("Target Client is mandatory")
            Exit Sub
        End If
        ' The grid's last row is always skipped, so a count of 1 means there are no data rows to
        ' act on.
        If DG.RowCount = 1 Then
            Exit Sub
        End If
        If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Sell all selected items ?", vbYesNo + vbDefaultButton2 + vbCritical, "Confirm !") = vbYes Then
            ' Frm_Operations_New.C_ID is state shared with the sales form: empty means no order is
            ' open, and a match means items can be added to the open order for the same client.
            If Frm_Operations_New.C_ID = "" Or Frm_Operations_New.C_ID = TC_ID Then
                ' RowCount - 2 stops before the trailing grid row; columns are read by position
                ' into ID, Stock_ID, Barcode, Description and Qty.
                For i = 0 To DG.RowCount - 2
                    ID = DG.Item(1, i).Value.ToString
                    Stock_ID = DG.Item(2, i).Value.ToString
                    Barcode = DG.Item(3, i).Value.ToString
                    Description = DG.Item(4, i).Value.ToString
                    Qty = DG.Item(7, i).Value.ToString
                    ' Only the first pass with no open order loads the client, because it sets
                    ' Frm_Operations_New.C_ID and later passes then skip this block.
                    If Frm_Operations_New.C_ID = "" Then
                        sql = " select id ,Name,Account_Balance, Mobile, Email,Address, Fidelity_Discount from clients where ID=@TC_ID"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@TC_ID", TC_ID)
                        adp = New SqlDataAdapter(cmd)
                        Dim dTable As New DataTable()
                        con.Open()
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(dTable)
                        con.Close()
                        DG_TEMP.DataSource = dTable
                        Frm_Operations_New.receiver = "New Order"
                        Frm_Operations_New.Order_Return_Flag = "1"
                        ' The first row of the client lookup is copied into the sales form before
                        ' the form is shown, so the item searches below attach to that client.
                        Frm_Operations_New.C_ID = DG_TEMP.Item(0, 0).Value.ToString
                        Frm_Operations_New.T_Client_Name.Text = DG_TEMP.Item(1, 0).Value.ToString
                        Frm_Operations_New.Balance_Before = DG_TEMP.Item(2, 0).Value.ToString
                        Frm_Operations_New.Mobile = DG_TEMP.Item(3, 0).Value.ToString
                        Frm_Operations_New.Email = DG_TEMP.Item(4, 0).Value.ToString
                        Frm_Operations_New.Address = DG_TEMP.Item(5, 0).Value.ToString
                        Frm_Operations_New.Client_Discount = DG_TEMP.Item(6, 0).Value.ToString
                        Frm_Operations_New.T_Barcode.Focus()
                        Frm_Operations_New.Show()
                    End If
                    ' Stock for the row's item is raised by the row's quantity before its barcode
                    ' is pushed into the sales form.
                    sql = "Update Stock set Qty= QTY +@Qty where ID =@Stock_ID "
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Qty", CDbl(Qty))
                    cmd.Parameters.AddWithValue("@Stock_ID", Stock_ID)
                    con.Open()
                    ' Finally closes the connection even if the update throws; the exception still
                    ' ends the loop, and rows already handled stay committed.
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        con.Close()
                    End Try
                    ' Setting the barcode and calling the sales form's search handler drives that
                    ' form as if the user had entered the item there.
                    Frm_Operations_New.T_Barcode.Text = Barcode
                    Frm_Operations_New.B_Search_Click(Nothing, Nothing)
                    ' Delete_Date stores the current time as text; with status Sold the row falls
                    ' outside the list's Pending/Partially Sold filter.
                    sql = " Update Consignment_Order_Details set Status='Sold',Delete_Date=@Delete_Date,Modified_By=@Modified_By where ID= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                    cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                    cmd.Parameters.AddWithValue("@ID", DG.Item(1, i).Value.ToString)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Next
                ' The reload drops the rows that were just sold from the grid.
                B_Load_Click(Nothing, Nothing)
            Else
                MsgBox("Another Sales Order is already open for a different client. you need to close it first before proceeding")
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DG.RowCount = 1 Then
            Exit Sub
        End If
        ' Each row gets three separate statements (status, stock, trace) with no transaction, so
        ' an exception part-way leaves the earlier statements applied.
        If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Return all items to stock ?", vbYesNo + vbDefaultButton2 + vbCritical, "Confirm Return !") = vbYes Then
            For i = 0 To DG.RowCount - 2
                ID = DG.Item(1, i).Value.ToString
                Barcode = DG.Item(3, i).Value.ToString
                Description = DG.Item(4, i).Value.ToString
                Qty = DG.Item(7, i).Value.ToString
                sql = " Update Consignment_Order_Details set Status='Returned',Delete_Date=@Delete_Date,Delete_User =@Delete_User,Modified_By=@Modified_By where ID= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, i).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' Stock is matched by barcode here, while the single-row return matches by stock
                ' ID.
                sql = "Update Stock set Qty= QTY +@Qty where Barcode=@Barcode"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Qty", CDbl(Qty))
                cmd.Parameters.AddWithValue("@Barcode", Barcode)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                sql = "Insert into Stock_Trace (Last_Modified,Last_Modified_by,Barcode, Description, Qty, Entry_Date, Source,Client) values (  @Last_Modified,@Last_Modified_by,@Barcode,@Description,@Qty,@Entry_Date,'Consignment Return Stock',@Client )"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
                cmd.Parameters.AddWithValue("@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@Barcode", Barcode)
                cmd.Parameters.AddWithValue("@Description", Description)
                ' The trace quantity is built as text with a leading minus, so a Qty of "3" is
                ' stored as "-3".
                cmd.Parameters.AddWithValue("@Qty", "-" & Qty)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@Client", T_Client_Name.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Next
        End If
        ' The panel is hidden and the grid reloaded whether the user answered Yes or No.
        Panel1.Visible = False
        B_Load_Click(Nothing, Nothing)
    End Sub

    Private Sub B_Load_Client_Click(sender As Object, e As EventArgs) Handles BP_Load_Client.Click
        ' Opens the lookup form with the receiver label "Consignment Actions"; C_ID is public, so
        ' it can be assigned from outside this form.
        Frm_LookUp.T_Receiver.Text = "Consignment Actions"
        Frm_LookUp.Show()
    End Sub

    Private Sub Frm_Operations_Consignment_Orders_Actions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        ' The connection string is the first entry in the application settings, read by position
        ' rather than by key.
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles BP_Button5.Click
        Frm_LookUp.T_Receiver.Text = "Consignment Target Client"
        Frm_LookUp.Show()
    End Sub
    Private Sub T_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description_Filter.KeyPress
        ' Character code 39 (apostrophe) is swallowed, so it can never reach the description
        ' filter.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub B_Load_Click(sender As Object, e As EventArgs) Handles B_Load.Click
        ' Listing needs a consignee, because every query variant filters on O.C_ID.
        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client selection is mandatory")
            Exit Sub
        End If
        ' The barcode filter takes precedence: the description filter applies only when the
        ' barcode box is empty, and with both empty the date range alone limits rows.
        If T_Barcode_Filter.Text <> "" Then
            ' Joins details to their order by O_Date and to Stock by Item_ID, and keeps only
            ' undeleted STOCK-type lines in Pending or Partially Sold status for this consignee
            ' within the dates.
            sql = " select Od.ID,S.ID,S.Barcode,od.Description as [ITEM],od.PRICE ,od.QTY ,od.QTY_R as [Qty Remaining],od.TOTAL_PRICE as [TOTAL PRICE],od.Item_Discount,od.Final_Price,od.Category,od.ID,od.TYPE,od.Item_ID,od.Cost_Price*od.QTY_R,S.Barcode FROM Consignment_Order_Details od,Consignment_Order_Main O, Stock S where S.ID = Od.Item_ID and od.Type='STOCK' and O.O_Date=od.O_Date  and od.delete_flag='0' and od.status IN ('Pending','Partially Sold') and O.C_ID=@C_ID and O.O_Date between @Date_From and @Date_To  and S.barcode = @Barcode_Filter "
        ElseIf T_Description_Filter.Text <> "" Then
            sql = " select Od.ID,S.ID,S.Barcode,od.Description as [ITEM],od.PRICE  ,od.QTY ,od.QTY_R as [Qty Remaining],od.TOTAL_PRICE as [TOTAL PRICE],od.Item_Discount,od.Final_Price,od.Category,od.ID,od.TYPE,od.Item_ID,od.Cost_Price*od.QTY_R,S.Barcode FROM Consignment_Order_Details od,Consignment_Order_Main O, Stock S where S.ID = Od.Item_ID and od.Type='STOCK' and O.O_Date=od.O_Date  and od.delete_flag='0' and od.status IN ('Pending','Partially Sold') and O.C_ID=@C_ID and O.O_Date between @Date_From and @Date_To  and S.Description Like  @Description_Filter "
        Else
            sql = " select Od.ID,S.ID,S.Barcode,od.Description as [ITEM],od.PRICE  ,od.QTY ,od.QTY_R as [Qty Remaining],od.TOTAL_PRICE as [TOTAL PRICE],od.Item_Discount,od.Final_Price,od.Category,od.ID,od.TYPE,od.Item_ID,od.Cost_Price*od.QTY_R,S.Barcode FROM Consignment_Order_Details od,Consignment_Order_Main O, Stock S where S.ID = Od.Item_ID and od.Type='STOCK' and O.O_Date=od.O_Date  and od.delete_flag='0' and od.status IN ('Pending','Partially Sold') and O.C_ID=@C_ID and O.O_Date between @Date_From and @Date_To  "
        End If
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        ' Appending midnight and 11:59:59 PM to the picker text makes the range cover whole days,
        ' so picking the same day in both pickers lists that full day.
        cmd.Parameters.AddWithValue("@Date_From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Text & " 11:59:59 PM")
        ' Both filter parameters are always added; the query variants that do not mention one of
        ' them leave it unused.
        cmd.Parameters.AddWithValue("@Barcode_Filter", T_Barcode_Filter.Text)
        ' Wrapping the text in % makes LIKE match anywhere in the description, so "cup" becomes
        ' "%cup%".
        cmd.Parameters.AddWithValue("@Description_Filter", "%" & T_Description_Filter.Text & "%")
        adp = New SqlDataAdapter(cmd)
        Dim dTable As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dTable)
        con.Close()
        DG.DataSource = dTable
        ' Clears the grid's default first-row selection after binding.
        DG.Rows(0).Selected = False
        ' Columns 1 and 2 are hidden but still hold the values the handlers read by position.
        DG.Columns(1).Visible = False
        DG.Columns(2).Visible = False
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Ignores clicks on the trailing grid row; SelectedRows(0) assumes that some row is
        ' selected.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            Exit Sub
        End If
        ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
        Stock_ID = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
        Barcode = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
        Description = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
        ' Discount and final price are captured here along with the identifiers, barcode,
        ' description and quantity.
        Item_Discount = DG.Item(9, DG.SelectedRows(0).Index).Value.ToString
        Final_Price = DG.Item(10, DG.SelectedRows(0).Index).Value.ToString
        Qty = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString
        ' Pre-fills the quantity to sell with the row's full quantity, which is also the upper
        ' limit checked when selling.
        T_Item_Qty.Text = Qty
        Panel1.Visible = True
    End Sub
    Private Sub B_Return_To_Stock_Click(sender As Object, e As EventArgs) Handles B_Return_To_Stock.Click
        If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Return to stock the Selected Entry ?", vbYesNo + vbDefaultButton2 + vbCritical, "Confirm Return !") = vbYes Then
            ' The detail ID is read again from the current selection, while stock ID, quantity,
            ' barcode and description come from the last DG_CellContentClick.
            sql = " Update Consignment_Order_Details set Status='Returned',Delete_Date=@Delete_Date,Delete_User =@Delete_User,Modified_By=@Modified_By where ID= @ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' Stock goes back up by the full captured quantity, because a return always covers the
            ' whole row.
            sql = "Update Stock set Qty= QTY +@Qty where ID =@Stock_ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Qty", CDbl(Qty))
            cmd.Parameters.AddWithValue("@Stock_ID", Stock_ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            sql = "Insert into Stock_trace (Last_Modified,Last_Modified_By,Barcode, Description, Qty, Entry_Date, Source,Client) values (  @Last_Modified,@Last_Modified_By,@Barcode,@Description,@Qty,@Entry_Date,'Consignment Return Stock',@Client )"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
            cmd.Parameters.AddWithValue("@Last_Modified_By", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@Barcode", Barcode)
            cmd.Parameters.AddWithValue("@Description", Description)
            ' Logged as negative text, so a quantity of "2" becomes "-2" with the source
            ' 'Consignment Return Stock'.
            cmd.Parameters.AddWithValue("@Qty", "-" & Qty)
            cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Client", T_Client_Name.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End If
        Panel1.Visible = False
        B_Load_Click(Nothing, Nothing)
    End Sub
    Private Sub T_Item_Qty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Item_Qty.KeyPress
        ' Allows digits, backspace (8) and the period (46); a second period is refused, so at most
        ' one decimal point can be typed.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Item_Qty.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Sell the Selected Entry ?", vbYesNo + vbDefaultButton2 + vbCritical, "Confirm !") = vbYes Then
            ' Checks run in order: quantity present, target client chosen, then quantity not above
            ' what the consignee holds.
            If T_Item_Qty.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Qty is mandatory")
            ElseIf TC_ID = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Target Client is mandatory")
            ElseIf CDbl(T_Item_Qty.Text) > CDbl(Qty) Then
                Cls_Other_Functions.LocalizedMsgBox("Qty to sell is > Qty with Consignee is mandatory")
            Else
                ' Same open-order rule as the bulk sell: proceed only if no sales order is open or
                ' the open one belongs to the target client.
                If Frm_Operations_New.C_ID = "" Or Frm_Operations_New.C_ID = TC_ID Then
                    If Frm_Operations_New.C_ID = "" Then
                        sql = " select id ,Name,Account_Balance, Mobile, Email,Address, Fidelity_Discount from clients where ID=@TC_ID"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@TC_ID", TC_ID)
                        adp = New SqlDataAdapter(cmd)
                        Dim dTable As New DataTable()
                        con.Open()
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(dTable)
                        con.Close()
                        DG_TEMP.DataSource = dTable
                        Frm_Operations_New.receiver = "New Order"
                        Frm_Operations_New.Order_Return_Flag = "1"
                        Frm_Operations_New.C_ID = DG_TEMP.Item(0, 0).Value.ToString
                        Frm_Operations_New.T_Client_Name.Text = DG_TEMP.Item(1, 0).Value.ToString
                        Frm_Operations_New.Balance_Before = DG_TEMP.Item(2, 0).Value.ToString
                        Frm_Operations_New.Mobile = DG_TEMP.Item(3, 0).Value.ToString
                        Frm_Operations_New.Email = DG_TEMP.Item(4, 0).Value.ToString
                        Frm_Operations_New.Address = DG_TEMP.Item(5, 0).Value.ToString
                        Frm_Operations_New.Client_Discount = DG_TEMP.Item(6, 0).Value.ToString
                        Frm_Operations_New.T_Barcode.Focus()
                        Frm_Operations_New.Show()
                    End If
                    sql = "Update Stock set Qty= QTY +@Qty where ID =@Stock_ID "
                    cmd = New SqlCommand(sql, con)
                    ' Uses the entered quantity, not the row's full quantity, so a partial sale
                    ' moves only the part being sold.
                    cmd.Parameters.AddWithValue("@Qty", CDbl(T_Item_Qty.Text))
                    cmd.Parameters.AddWithValue("@Stock_ID", Stock_ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    sql = "Insert into Stock_trace (Last_Modified,Last_Modified_by,Barcode, Description, Qty, Entry_Date, Source,Client) values (   @Last_Modified,@Last_Modified_by,@Barcode,@Description,@Qty,@Entry_Date,'Consignment Sell From Stock',@Client )"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
                    cmd.Parameters.AddWithValue("@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
                    cmd.Parameters.AddWithValue("@Barcode", Barcode)
                    cmd.Parameters.AddWithValue("@Description", Description)
                    ' Logged as negative text with the source 'Consignment Sell From Stock', so
                    ' entering 2 stores "-2".
                    cmd.Parameters.AddWithValue("@Qty", "-" & T_Item_Qty.Text)
                    cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                    cmd.Parameters.AddWithValue("@Client", T_Client_Name.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    ' The barcode and quantity are set before the sales form's search runs, so the
                    ' item is added with the entered quantity.
                    Frm_Operations_New.T_Barcode.Text = Barcode
                    Frm_Operations_New.T_Item_Qty.Text = T_Item_Qty.Text
                    Frm_Operations_New.B_Search_Click(Nothing, Nothing)
                    ' Selling everything marks the line Sold; anything less marks it Partially
                    ' Sold. For example, with 5 held, selling 5 gives Sold and selling 2 gives
                    ' Partially Sold.
                    If CDbl(Qty) = CDbl(T_Item_Qty.Text) Then
                        ' Qty_R is reduced by the amount sold, so selling 2 of 5 leaves 3
                        ' remaining, and the line stays listed for later sales.
                        sql = " Update Consignment_Order_Details set Qty_R= QTY_R -@Qty,Status='Sold',Delete_Date=@Delete_Date,Modified_By=@Modified_By where ID= @ID"
                    Else
                        sql = " Update Consignment_Order_Details set Qty_R= QTY_R -@Qty,Status='Partially Sold',Delete_Date=@Delete_Date,Modified_By=@Modified_By where ID= @ID"
                    End If
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Qty", CDbl(T_Item_Qty.Text))
                    cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                    cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                    cmd.Parameters.AddWithValue("@ID", ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    Panel1.Visible = False
                    ' Hides the panel and reloads the grid only on a completed sale; on any
                    ' validation message the panel stays open for correction.
                    B_Load_Click(Nothing, Nothing)
                Else
                    Cls_Other_Functions.LocalizedMsgBox("Another Sales Order is already open for a different client. you need to close it first before proceeding")
                End If
            End If
        End If
    End Sub

End Class

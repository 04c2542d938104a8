' Finds a stock sale made at another branch in the cloud database and books a refund for it in the
' local database, crediting the chosen client. Load opens both connections, the search fills the
' grid from the cloud, and clicking a row copies the sale into the return panel and the public
' fields. The price and discount boxes recalculate each other, and two flag fields set on key
' presses decide which one leads. Either confirm button checks the client and price, then calls
' Return_Submit, which writes the return, the statement line and the balance change in one local
' transaction.
Imports System.ComponentModel
Imports System.Data.SqlClient
Public Class Frm_Operations_Cloud_Return_From_Other_Branch
   
    ''' <summary>
    ''' sql, cmd and adp are shared by every query in the form and are overwritten by each one, so
    ''' their values never outlast the method that set them.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' con is the local database, where the return is written; Con2 is the cloud database, which is
    ''' only searched.
    ''' </summary>
    Dim con As SqlConnection
    Dim Con2 As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public Shop_Name As String
    ''' <summary>
    ''' Check_Trigger and Check_Stop_Discount start as Nothing, which equals neither "0" nor "1", so
    ''' neither box recalculates the other until a key has been pressed in one of them.
    ''' </summary>
    Public Check_Trigger As String
    Public Check_Stop_Discount As String
    Public receiver As String
    Public Tenant As String
    ''' <summary>
    ''' This form only clears Client_ID, so the submit check passes only after it has been assigned
    ''' from outside the form.
    ''' </summary>
    Public Client_ID As String
    ''' <summary>
    ''' I_ID through Stock_Type carry the clicked sale line into Return_Submit.
    ''' </summary>
    Public I_ID As String
    Public Cost_Price As String
    Public Weight_Gold As String
    Public Stock_Type As String
    Public Description As String
    Public Return_Number As String
    Public Balance_Before As String
    Public Balance_After As String
    Private Sub Frm_Operations_Cloud_Return_From_Other_Branch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection()
        ' The first appSettings entry is read by position as the local connection string, so
        ' reordering the config entries changes the database used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Con2 = New SqlConnection()
        Con2.ConnectionString = Frm_Main.Connection_String_Cloud
        Tenant = System.Configuration.ConfigurationManager.AppSettings.Get("Tenant")
        Shop_Name = System.Configuration.ConfigurationManager.AppSettings.Get("Name")
        DTP_From.Text = Today.AddDays(-15)
        P_Return.Visible = False
       
    End Sub
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        Try


            ' Requiring at least one filter keeps the search from listing every undeleted stock
            ' sale in all branches.
            If T_Barcode.Text = "" And T_Invoice_Number.Text = "" And T_Client.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Invoice#, Client, or Barcode are mandatory") : Exit Sub
            End If

            ' Each filled box narrows the search. The client is matched by name or mobile among
            ' that branch's clients.
            sql = " select o.Tenant as [Branch],o.ID,o.Description as [ITEM],PRICE ,o.Qty,TOTAL_PRICE as [TOTAL PRICE],Item_Discount,Final_Price,o.Category,TYPE,Item_ID,s.color,s.size,s.Barcode,'0' as [Package],'0' as [Number Of Sessions],o.O_ID FROM Order_Details o , Stock s where s.id=o.Item_ID and s.Tenant=o.Tenant and o.Type='STOCK' and o.delete_flag='0' "
            If T_Barcode.Text <> "" Then sql &= " and s.Barcode=@Barcode "
            If T_Invoice_Number.Text <> "" Then sql &= " and o.O_ID=@Invoice_Number "
            If T_Client.Text <> "" Then sql &= " and o.C_ID in (select c.ID from Clients c where c.Tenant=o.Tenant and (c.Name like '%' + @Client + '%' or c.Mobile like '%' + @Client + '%')) "

            ' All three parameters are added whatever the filters; SQL Server ignores parameters
            ' that the built text does not reference.
            cmd = New SqlCommand(sql, Con2)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            cmd.Parameters.AddWithValue("@Invoice_Number", T_Invoice_Number.Text)
            cmd.Parameters.AddWithValue("@Client", T_Client.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable()
            Con2.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            Con2.Close()

            DG.DataSource = dt
            ' Clears the automatic selection so no sale looks picked until the user clicks one.
            DG.Rows(0).Selected = False
        Catch
            ' Any failure, including a bad query, shows the connection message, and Con2 is closed
            ' with its own errors swallowed.
            Cls_Other_Functions.LocalizedMsgBox("Check Your Connection") : Try : Con2.Close() : Catch : End Try
        End Try
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicking the grid's last row is ignored and does not open the return panel.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            Exit Sub
        End If
        ' Indices count the search query's columns from one (Branch 1, ITEM 3, Final_Price 8, TYPE
        ' 10, Barcode 14, O_ID 17), so they assume one grid column ahead of the bound data.
        T_Branch.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
        ' The invoice the return is booked against is the sale's order number (O_ID, the last column).
        I_ID = DG.Item(17, DG.SelectedRows(0).Index).Value.ToString
        T_Barcode_Sold.Text = DG.Item(14, DG.SelectedRows(0).Index).Value.ToString
        ' The sold price is the sale's Final_Price, the amount after the branch's own line
        ' discount.
        T_Sold_Price.Text = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
        ' The branch's sale line carries no gold weight or cost, so none is stored with the return.
        Weight_Gold = "0"
        Cost_Price = "0"
        Description = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
        ' New price equal to sold price with a 0 discount means a full refund unless the user
        ' edits either box.
        T_New_Price.Text = T_Sold_Price.Text
        T_Item_Discount.Text = "0"
        Stock_Type = DG.Item(10, DG.SelectedRows(0).Index).Value.ToString
        P_Return.Visible = True
    End Sub

    Private Sub P_Discount_Paint(sender As Object, e As PaintEventArgs) Handles P_Return.Paint

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Turns the typed price into a discount percent: sold 200 and new 150 give (200 - 150) / (0.01
    ''' * 200) = 25. This runs only when the last key in the price box was a digit or backspace.
    ''' </summary>
    Private Sub T_New_Price_TextChanged(sender As Object, e As EventArgs) Handles T_New_Price.TextChanged
        Try
            If Check_Trigger = "1" Then
                T_Item_Discount.Text = Math.Round((CDbl(T_Sold_Price.Text) - CDbl(T_New_Price.Text)) / (0.01 * CDbl(T_Sold_Price.Text)), 2)
                ' A sold price of 0 with a positive new price divides by zero and yields
                ' -Infinity, which is shown as 0 instead.
                If T_Item_Discount.Text = "-Infinity" Then
                    T_Item_Discount.Text = "0"
                End If
            End If

        Catch
            ' An empty or unparsable box lands here, so clearing the price box sets the discount
            ' to 0.
            T_Item_Discount.Text = "0"
        End Try
    End Sub
    Private Sub T_Item_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Item_Discount.KeyPress
        If Not ((e.KeyChar = ChrW(Keys.Back))) Then
            If Char.IsNumber(e.KeyChar) Then

                ' The digit is tested as if typed at the end: "10" then "5" gives 105 and is
                ' refused, while "10" then "0" gives 100 and is accepted. Decimals can't be typed
                ' because only digits pass.
                If CDbl(T_Item_Discount.Text & e.KeyChar.ToString) <= 100 Then
                    e.Handled = False
                    ' Marks the discount box as leading, so its TextChanged rewrites the price.
                    Check_Stop_Discount = "0"
                Else
                    e.Handled = True
                End If

            Else
                e.Handled = True
            End If


        End If

    End Sub
    Private Sub T_New_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_New_Price.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            ' Marks the price box as leading, so the discount its own TextChanged writes does not
            ' recalculate the price.
            Check_Stop_Discount = "1"
            ' A decimal point suppresses the discount recalculation for that keystroke.
            If Asc(e.KeyChar) = 46 Then Check_Trigger = "0" Else Check_Trigger = "1"
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Turns the discount back into a price: sold 200 at 25 gives 200 - 200 * 0.01 * 25 = 150. If
    ''' the box is emptied, CDbl fails and the price resets to the sold price.
    ''' </summary>
    Private Sub T_Item_Discount_TextChanged(sender As Object, e As EventArgs) Handles T_Item_Discount.TextChanged
        Try
            If Check_Stop_Discount = "0" Then
                T_New_Price.Text = CDbl(T_Sold_Price.Text) - ((CDbl(T_Sold_Price.Text)) * 0.01 * CDbl(T_Item_Discount.Text))
            End If

        Catch
            T_New_Price.Text = T_Sold_Price.Text
        End Try

    End Sub
    ''' <summary>
    ''' Hides the panel and clears its values; the grid and the public sale fields keep the last
    ''' picked row.
    ''' </summary>
    Private Sub B_Cancel_Click(sender As Object, e As EventArgs) Handles B_Cancel.Click
        Try
            P_Return.Visible = False
            T_Sold_Price.Clear()
            T_Client_Name.Text = "" : Client_ID = ""
            T_New_Price.Clear()
            T_Item_Discount.Clear()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The user confirms before the client and price are checked, so a missing value is reported
    ''' only after Yes.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim msg, style, title, help, ctxt, response, mynum
        ' Define message.
        msg = "Are you sure you want to Submit the return ?"
        style = vbYesNo + vbCritical + vbDefaultButton2        ' Define buttons.
        title = "Confirm  !"
        ' Display message.
        response = Cls_Other_Functions.LocalizedMsgBox(CStr(msg), CInt(style), CStr(title))
        If response = vbYes Then

            If Client_ID = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Client Selection is Mandatory") : Exit Sub
            End If
            If T_New_Price.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Price is Mandatory") : Exit Sub
            End If
            ' If Return_Submit throws, the success message and Close are skipped and the exception
            ' leaves this handler.
            Return_Submit()
            Cls_Other_Functions.LocalizedMsgBox("Return Successfully Completed")
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Writes the return to the local database in one transaction: a header and a detail row with
    ''' placeholder number 0, then the real number, then the client statement line and balance.
    ''' Every step after the first runs inside tx.
    ''' </summary>
    Sub Return_Submit()
        ' Captured once, so the header and detail rows share one timestamp string, which the later
        ' updates use to find the placeholder rows.
        Dim Entry_Date As String = Date.Now
        Dim tx As SqlTransaction = Nothing
        Try

        ' TABLOCKX holds an exclusive lock on Order_Return until commit, so no other session can
        ' add or read returns between the max read below and the renumbering update.
        sql = " Insert Into Order_Return WITH (TABLOCKX) ( Return_number,Invoice_number,Entry_Date,Employee,Branch) values ('0',@Invoice_Number,N'" & Entry_Date & "' ,@Employee,@Branch)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Invoice_Number", I_ID)
        cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text)
        cmd.Parameters.AddWithValue("@Branch", T_Branch.Text)
        con.Open()
        ' The header command was built before the transaction existed, so the transaction is
        ' attached to it here.
        tx = con.BeginTransaction()
        cmd.Transaction = tx
        cmd.ExecuteNonQuery()

        ' The detail line is one unit with no stock ID: price and total are the sold price, final
        ' price is the refund, and cost is Cost_Price, always 0 from a grid click.
        sql = " Insert Into Order_Return_Details ( Weight_Gold,Delete_Flag,Return_Number,Invoice_number,Entry_Date,Description,Price,Qty,Total_Price,Item_Discount,Final_Price,Total_Cost,Stock_ID,Employee,od_id) values (@Weight_Gold,'0','0',@Invoice_Number,N'" & Entry_Date & "',@Description,@Price, N'1',@Total_Price,@Item_Discount,@Final_Price,@Total_Cost,N'0', @Employee,'0')"
        cmd = New SqlCommand(sql, con, tx)
        cmd.Parameters.AddWithValue("@Weight_Gold", Weight_Gold)
        cmd.Parameters.AddWithValue("@Invoice_Number", I_ID)
        cmd.Parameters.AddWithValue("@Description", "Branch " & T_Branch.Text & "-" & Description)
        cmd.Parameters.AddWithValue("@Price", T_Sold_Price.Text)
        cmd.Parameters.AddWithValue("@Total_Price", T_Sold_Price.Text)
        cmd.Parameters.AddWithValue("@Item_Discount", T_Item_Discount.Text)
        cmd.Parameters.AddWithValue("@Final_Price", T_New_Price.Text)
        cmd.Parameters.AddWithValue("@Total_Cost", Cost_Price)
        cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text)
        cmd.ExecuteNonQuery()

        '***New Method***
        sql = " select max(Return_number)  from Order_Return "
        ' The next number is the highest existing one plus one, e.g. 57 becomes 58; the
        ' placeholder 0 never wins once other returns exist.
        cmd = New SqlCommand(sql, con, tx)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        DG_TEMP.DataSource = dt
        Return_Number = DG_TEMP.Item(0, 0).Value.ToString
        ' An empty result becomes "1" and then 2 after the increment below.
        If Return_Number = "" Then
            Return_Number = "1"
        End If
        Return_Number = CInt(Return_Number) + 1

        ' The placeholder header is identified by this call's timestamp string together with
        ' number 0.
        sql = "Update Order_Return set Return_number=@Return_Number,Modified_By=@Modified_By,Total=@Total,C_ID=@C_ID where Entry_Date='" & Entry_Date & "' and Return_number='0'"
        cmd = New SqlCommand(sql, con, tx)
        cmd.Parameters.AddWithValue("@Return_Number", Return_Number)
        cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        cmd.Parameters.AddWithValue("@Total", T_New_Price.Text)
        cmd.Parameters.AddWithValue("@C_ID", Client_ID)
        cmd.ExecuteNonQuery()

        ' The barcode of the sold item is stored as the detail's reference number.
        sql = "Update Order_Return_Details set  Stock_Type=@Stock_Type, ref_Number=@Ref_Number, Return_number=@Return_Number where Entry_Date='" & Entry_Date & "' and Return_number='0'"
        cmd = New SqlCommand(sql, con, tx)
        cmd.Parameters.AddWithValue("@Stock_Type", Stock_Type)
        cmd.Parameters.AddWithValue("@Ref_Number", T_Barcode_Sold.Text)
        cmd.Parameters.AddWithValue("@Return_Number", Return_Number)
        cmd.ExecuteNonQuery()

        sql = "Select account_balance from clients where id=@C_ID"
        cmd = New SqlCommand(sql, con, tx)
        cmd.Parameters.AddWithValue("@C_ID", Client_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt3 As New DataTable()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt3)
        DG_TEMP.DataSource = dt3
        Balance_Before = DG_TEMP.Item(0, 0).Value.ToString
        ' The refund lowers the client's balance: 500 before with a 150 refund gives 350 after.
        Balance_After = CDbl(Balance_Before) - CDbl(T_New_Price.Text)
        ' The statement line and the client update take a fresh Date.Now, not Entry_Date.
        sql = " Insert Into Client_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (N'" & Date.Now & "','0',@Credit,@Balance_Before,@Balance_After,@Reference ,@C_ID,@R_ID,'5')"
        cmd = New SqlCommand(sql, con, tx)
        cmd.Parameters.AddWithValue("@Credit", T_New_Price.Text)
        cmd.Parameters.AddWithValue("@Balance_Before", Balance_Before)
        cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
        cmd.Parameters.AddWithValue("@Reference", "INV RETURN BRANCH " & T_Branch.Text)
        cmd.Parameters.AddWithValue("@C_ID", Client_ID)
        cmd.Parameters.AddWithValue("@R_ID", Return_Number)
        cmd.ExecuteNonQuery()
        ' Subtracts the same amount recorded as Balance_After, keeping the statement and the
        ' client row consistent.
        sql = " Update Clients Set Last_Transaction ='" & Date.Now & "' ,  Account_Balance = Account_Balance - @Amount where ID=@C_ID"
        cmd = New SqlCommand(sql, con, tx)
        cmd.Parameters.AddWithValue("@Amount", CDbl(T_New_Price.Text))
        cmd.Parameters.AddWithValue("@C_ID", Client_ID)
        cmd.ExecuteNonQuery()
        tx.Commit()
        con.Close()
        Catch
            ' Rolls back any partial writes, then rethrows so the caller skips its success path.
            If tx IsNot Nothing Then
                Try : tx.Rollback() : Catch : End Try
            End If
            con.Close()
            Throw
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BP_Button1.Click
        ' The receiver text tells the lookup form which caller it is serving.
        Frm_LookUp.T_Receiver.Text = "Order Return Other Branch"
        Frm_LookUp.Show()
    End Sub

    ''' <summary>
    ''' Performs the same confirm, check and submit sequence as Button2.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim msg, style, title, help, ctxt, response, mynum
        ' Define message.
        msg = "Are you sure you want to Submit the return ?"
        style = vbYesNo + vbCritical + vbDefaultButton2        ' Define buttons.
        title = "Confirm  !"
        ' Display message.
        response = Cls_Other_Functions.LocalizedMsgBox(CStr(msg), CInt(style), CStr(title))
        If response = vbYes Then

            If Client_ID = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Client Selection is Mandatory") : Exit Sub
            End If
            If T_New_Price.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Price is Mandatory") : Exit Sub
            End If
            Return_Submit()
            Cls_Other_Functions.LocalizedMsgBox("Return Successfully Completed")
            Me.Close()
        End If
    End Sub
End Class

' Fills the dashboard's sales, returns, expense, voucher and adjustment text boxes with totals
' that SQL Server sums over the day range in DTP_From and DTP_TO. When CB_Warehouse has a value,
' most queries are narrowed to that warehouse. Every query takes the same path: build text in the
' shared sql field, wrap it in the shared cmd and adp, open con, fill a new DataTable, close con,
' bind it to DG_Temp and copy row 0 cells into text boxes. DG_Temp is rebound by each query, so
' its cells must be read before the next query runs. Load_Sales calls Load_Returns itself, which
' needs T_Total_Tax to still hold a plain number.
Imports System.Data.SqlClient
Partial Public Class Frm_Dashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds two separate totals. The first is expenses other than product purchases. The second,
    ''' shown in the _PP boxes, is purchase-order cost plus product-purchase expenses.
    ''' </summary>
    Sub Load_Expesnes()
        ' value_date is compared with the bare picker dates, without the start-of-day and
        ' end-of-day times appended by most other queries in this file.
        sql = " select sum(Amount_USd), Sum(Amount_LBP) " &
        " from Expenses   where    UPPER(expense_type) <> 'PRODUCT PURCHASE' 
            and value_date between '" & DTP_From.Text & "' and '" & DTP_TO.Text & "' and delete_flag ='0'"
        ' An empty combo adds no clause, so the totals cover every warehouse.
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If

        cmd = New SqlClient.SqlCommand(sql, con)
        ' The parameter is added even when the clause above was not appended; in that case the
        ' query text simply never references it.
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        ' Item takes the column first, then the row. SUM over no matching rows returns NULL, whose
        ' cell text is "". Unlike the _PP boxes, these two are not replaced with "0".
        T_Expense_USD.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Expense_LBP.Text = DG_Temp.Item(1, 0).Value.ToString
        T_Expense_USD.Text = Format(T_Expense_USD.Text, "Standard")
        T_Expense_LBP.Text = Format(T_Expense_LBP.Text, "Standard")
        Try
            ' This purchase-order sum has no warehouse clause, so it covers all warehouses even
            ' when CB_Warehouse is set.
            sql = " select sum(Total_Cost_Price) from Purchase_Order   
        where   Entry_Date between '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM'
                and delete_flag ='0' "
            cmd = New SqlClient.SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            DG_Temp.DataSource = dt1
            ' The boxes are cleared only after the query has filled dt1. If the query throws
            ' earlier, they keep their previous text.
            T_Total_Expesnes_USD_PP.Text = ""
            T_Total_Expesnes_LBP_PP.Text = ""
            ' A value of "Divide" puts the purchase-order total in the USD box. Any other value,
            ' including a missing key (Get returns Nothing, which is not equal to "Divide"), puts
            ' it in the LBP box.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                T_Total_Expesnes_USD_PP.Text = DG_Temp.Item(0, 0).Value.ToString
            Else
                T_Total_Expesnes_LBP_PP.Text = DG_Temp.Item(0, 0).Value.ToString
            End If
        Catch ex As Exception
            ' Any failure in the block above is swallowed, and any error raised by closing the
            ' connection is ignored too.
            Try
                con.Close()
            Catch ex1 As Exception

            End Try

        End Try

        ' Blanks become "0" so the CDbl additions further down have a number to parse.
        If T_Total_Expesnes_LBP_PP.Text = "" Then
            T_Total_Expesnes_LBP_PP.Text = "0"
        End If
        If T_Total_Expesnes_USD_PP.Text = "" Then
            T_Total_Expesnes_USD_PP.Text = "0"
        End If

        Try
            sql = " select sum(Amount_USd), Sum(Amount_LBP) " &
            " from Expenses   where  
            value_date between '" & DTP_From.Text & "' and '" & DTP_TO.Text & "' and delete_flag ='0' 
            and UPPER(expense_type) = 'PRODUCT PURCHASE'"
            If CB_Warehouse.Text <> "" Then
                sql += " and Warehouse=@Warehouse "
            End If

            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            DG_Temp.DataSource = dt1
            Dim USD As String = DG_Temp.Item(0, 0).Value.ToString
            Dim LBP As String = DG_Temp.Item(1, 0).Value.ToString
            ' An empty string here means SUM returned NULL because no product-purchase expense
            ' matched.
            If LBP = "" Then
                LBP = "0"
            End If
            If USD = "" Then
                USD = "0"
            End If
            ' Example: with "Divide", purchase orders of 500 and product-purchase expenses of USD
            ' 100 and LBP 0 give USD 600 and LBP 0. The next two lines format these as 600.00 and
            ' 0.00.
            T_Total_Expesnes_USD_PP.Text = CDbl(USD) + CDbl(T_Total_Expesnes_USD_PP.Text)
            T_Total_Expesnes_LBP_PP.Text = CDbl(LBP) + CDbl(T_Total_Expesnes_LBP_PP.Text)
            T_Total_Expesnes_USD_PP.Text = Format(T_Total_Expesnes_USD_PP.Text, "Standard")
            T_Total_Expesnes_LBP_PP.Text = Format(T_Total_Expesnes_LBP_PP.Text, "Standard")
        Catch ex As Exception
            Try
                con.Close()
            Catch ex1 As Exception

            End Try

        End Try

    End Sub
    ''' <summary>
    ''' Sums returned-line prices after the return header's discount percent. Example: final_price
    ''' 100 with discount 10 gives 100 - 100*10*0.01 = 90. The returns VAT is then taken off
    ''' T_Total_Tax.
    ''' </summary>
    Sub Load_Returns()
        sql = "select sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2)) ,Sum(sd.VAT_Amount) as [VAT]  
        from Order_return_details sd,Order_return SC where sc.return_number=sd.return_number and
            sd.delete_Flag='0' and sd.entry_date between '" & DTP_From.Text & " 00:00:00 AM'" &
           " and '" & DTP_TO.Text & " 11:59:59 PM'"
        ' The warehouse is taken from the return header, not the detail line.
        If CB_Warehouse.Text <> "" Then
            sql += " and SC.Warehouse=@Warehouse "
        End If
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dts As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dts)
        con.Close()
        DG_Temp.DataSource = dts
        ' A NULL sum becomes "0" so Load_Sales can subtract it with CDbl.
        T_Total_Returns.Text = DG_Temp.Item(0, 0).Value.ToString
        If T_Total_Returns.Text = "" Then
            T_Total_Returns.Text = "0"
        End If
        ' Tax is reduced only when some returned line had VAT. T_Total_Tax must already contain
        ' the unformatted sales VAT from Load_Sales, because CDbl parses it.
        If DG_Temp.Item("VAT", 0).Value.ToString <> "" Then
            T_Total_Tax.Text = Math.Round(CDbl(T_Total_Tax.Text) - CDbl(DG_Temp.Item("VAT", 0).Value.ToString), 2)
        End If
    End Sub
    ''' <summary>
    ''' Computes gross sales, discounts and VAT from order lines, adds voucher amounts to gross
    ''' sales, then calls Load_Returns. Net sales are gross minus returns, and every box is
    ''' formatted only at the very end.
    ''' </summary>
    Sub Load_Sales()
        ' The discount column adds the header percent discount to each line's own markdown.
        ' Example: total_price 120, final_price 100 and discount 10 give 10 + 20 = 30. Lines are
        ' joined on both O_ID and O_Date, and an order must have a matching Clients row to be
        ' counted.
        sql = "select sum(round((od.final_price -(od.final_price *o.discount *0.01)),2)) ,
sum(round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2)) as [DISCOUNTED AMOUNT] ,Sum(od.VAT_AMOUNT)
from Order_Main O, Order_Details OD,Clients C where  C.ID=O.C_ID and  OD.O_Date=O.O_Date and od.delete_flag='0' 
and o.delete_Flag='0'  and od.O_ID=o.O_ID and  Od.O_Date between '" & DTP_From.Text & " 00:00:00 AM'" &
           " and '" & DTP_TO.Text & " 11:59:59 PM'"
        If CB_Warehouse.Text <> "" Then
            sql += " and o.Warehouse=@Warehouse "
        End If

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        Try
            con.Open()
            ' ExecuteNonQuery runs the select once; the values shown come from the Fill that
            ' follows.
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            ' Finally closes con even when Fill throws.
            con.Close()
        End Try
        DG_Temp.DataSource = dt
        T_Sales_Gross_Sales.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Sales_Discounts.Text = DG_Temp.Item(1, 0).Value.ToString
        T_Total_Tax.Text = DG_Temp.Item(2, 0).Value.ToString
        If T_Sales_Discounts.Text = "" Then
            T_Sales_Discounts.Text = "0"
        End If
        If T_Sales_Gross_Sales.Text = "" Then
            T_Sales_Gross_Sales.Text = "0"
        End If
        ' Defaulting to "0" matters because Load_Returns later parses this box with CDbl.
        If T_Total_Tax.Text = "" Then
            T_Total_Tax.Text = "0"
        End If
        '' get value fromd other transactions and add to sales
        sql = "Select  sum(V.Amount) from  Vouchers V  
        where    v.delete_flag='0' And v.entry_date between '" & DTP_From.Text & " 00:00:00 AM'" & " and '" & DTP_TO.Text & " 11:59:59 PM' "
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_Temp.DataSource = dt1
        ' Voucher amounts raise gross sales only. Discounts and tax are unchanged, and a NULL
        ' voucher sum is skipped.
        If DG_Temp.Item(0, 0).Value.ToString <> "" Then
            T_Sales_Gross_Sales.Text = CDbl(T_Sales_Gross_Sales.Text) + CDbl(DG_Temp.Item(0, 0).Value.ToString)

        End If
        ' Called before any formatting, so that Load_Returns can do arithmetic on T_Total_Tax and
        ' the subtraction below sees plain numbers.
        Load_Returns()
        Try
            ' Example: gross 1000 and returns 90 give 910, shown as 910.00. A conversion error is
            ' swallowed and leaves the boxes partly formatted.
            T_Sales_After_Returns.Text = CDbl(T_Sales_Gross_Sales.Text) - CDbl(T_Total_Returns.Text)
            T_Total_Returns.Text = Format(T_Total_Returns.Text, "Standard")
            T_Sales_After_Returns.Text = Format(T_Sales_After_Returns.Text, "Standard")
            T_Sales_Gross_Sales.Text = Format(T_Sales_Gross_Sales.Text, "Standard")
            T_Sales_Discounts.Text = Format(T_Sales_Discounts.Text, "Standard")
            T_Total_Tax.Text = Format(T_Total_Tax.Text, "Standard")
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Runs four queries: supplier payments in cash and by cheque, then client payment-voucher
    ''' details in cash and by cheque. Only rows whose Cancel_flag is NULL are counted. Column 0 is
    ''' LBP and column 1 is USD, the reverse of the column order in Load_Expesnes.
    ''' </summary>
    Sub Load_Payment_Vouchers()
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details 
        where  Cancel_flag is null and value_date between  '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM' 
        and Payment_Type='CASH'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        ' These boxes are not defaulted to "0", so a period with no matching rows leaves them
        ' showing the empty string.
        T_PMT_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString
        T_PMT_USD_Cash.Text = DG_Temp.Item(1, 0).Value.ToString
        T_PMT_USD_Cash.Text = Format(T_PMT_USD_Cash.Text, "Standard")
        T_PMT_LBP_Cash.Text = Format(T_PMT_LBP_Cash.Text, "Standard")
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where 
            Cancel_flag is null and  value_date between  '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM'
            and Payment_Type='CHEQUE'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_Temp.DataSource = dt1
        T_PMT_LBP_Cheques.Text = DG_Temp.Item(0, 0).Value.ToString
        T_PMT_USD_Cheques.Text = DG_Temp.Item(1, 0).Value.ToString
        T_PMT_USD_Cheques.Text = Format(T_PMT_USD_Cheques.Text, "Standard")
        T_PMT_LBP_Cheques.Text = Format(T_PMT_LBP_Cheques.Text, "Standard")

        ' Client_PV_Details is queried with the same shape as Supplier_Payment_Details, filtered
        ' on the same Cancel_flag, value_date and Payment_Type columns.
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Client_PV_Details where 
            Cancel_flag is null and value_date between  '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM' 
            and Payment_Type='CASH'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG_Temp.DataSource = dt2
        T_C_PMT_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString
        T_C_PMT_USD_Cash.Text = DG_Temp.Item(1, 0).Value.ToString
        T_C_PMT_USD_Cash.Text = Format(T_C_PMT_USD_Cash.Text, "Standard")
        T_C_PMT_LBP_Cash.Text = Format(T_C_PMT_LBP_Cash.Text, "Standard")
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Client_PV_Details where  
            Cancel_flag is null and  value_date between  '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM'  
        and Payment_Type='CHEQUE'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt3)
        con.Close()
        DG_Temp.DataSource = dt3
        T_C_PMT_LBP_Cheques.Text = DG_Temp.Item(0, 0).Value.ToString
        T_C_PMT_USD_Cheques.Text = DG_Temp.Item(1, 0).Value.ToString
        T_C_PMT_USD_Cheques.Text = Format(T_C_PMT_USD_Cheques.Text, "Standard")
        T_C_PMT_LBP_Cheques.Text = Format(T_C_PMT_LBP_Cheques.Text, "Standard")
    End Sub
    ''' <summary>
    ''' Totals Payment_Details by Type into cash, credit-card and cheque boxes. LBP amounts of type
    ''' RETURN are folded into the LBP cash total. Rows are dated by O_Date and counted only when
    ''' Cancel_flag is NULL.
    ''' </summary>
    Sub Load_Receipt_Vouchers()
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where 
        Cancel_flag is null and O_Date between  '" & DTP_From.Text & " 00:00:00 AM'
        and '" & DTP_TO.Text & " 11:59:59 PM'   
        and Type='CASH'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        T_Total_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_MAIN_Cash.Text = DG_Temp.Item(1, 0).Value.ToString
        ' Only the LBP column is summed for RETURN rows. Their USD amounts never reach the
        ' dashboard.
        sql = " Select Sum(Amount_lbp) from Payment_Details where Cancel_flag is null 
        and  O_Date between  '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM'  
        and Type='RETURN'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_Temp.DataSource = dt1
        ' A blank or "0" sum leaves LBP cash untouched. Otherwise the sum is added exactly as
        ' stored, so a negative sum lowers cash. Example: 200000 cash plus -50000 gives 150000.
        If DG_Temp.Item(0, 0).Value.ToString = "" Or DG_Temp.Item(0, 0).Value.ToString = "0" Then

        Else
            ' LBP cash can be blank when no CASH rows matched, so it is set to "0" before CDbl.
            If T_Total_LBP_Cash.Text = "" Then T_Total_LBP_Cash.Text = "0"
            T_Total_LBP_Cash.Text = CDbl(T_Total_LBP_Cash.Text) + CDbl(DG_Temp.Item(0, 0).Value.ToString)

        End If


        ' Formatting happens only after the RETURN addition, because that addition parses the
        ' unformatted text.
        T_Total_MAIN_Cash.Text = Format(T_Total_MAIN_Cash.Text, "Standard")
        T_Total_LBP_Cash.Text = Format(T_Total_LBP_Cash.Text, "Standard")

        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null 
            and   O_Date between  '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM'   and Type='CREDIT CARD'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG_Temp.DataSource = dt2
        ' The CREDIT CARD totals are shown in the Visa boxes.
        T_Total_LBP_Visa.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Visa.Text = DG_Temp.Item(1, 0).Value.ToString
        T_Total_USD_Visa.Text = Format(T_Total_USD_Visa.Text, "Standard")
        T_Total_LBP_Visa.Text = Format(T_Total_LBP_Visa.Text, "Standard")
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null
        and  O_Date between  '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM'   and Type='CHEQUES'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt3)
        con.Close()
        DG_Temp.DataSource = dt3
        T_Total_LBP_Cheques.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Cheques.Text = DG_Temp.Item(1, 0).Value.ToString
        ' In this method only the cheque totals are defaulted to "0". The cash and card boxes can
        ' stay blank.
        If T_Total_LBP_Cheques.Text = "" Then
            T_Total_LBP_Cheques.Text = "0"
        End If
        If T_Total_USD_Cheques.Text = "" Then
            T_Total_USD_Cheques.Text = "0"
        End If
        T_Total_USD_Cheques.Text = Format(T_Total_USD_Cheques.Text, "Standard")
        T_Total_LBP_Cheques.Text = Format(T_Total_LBP_Cheques.Text, "Standard")
    End Sub

    ''' <summary>
    ''' Loads four single-figure totals from adjustments by ref and entry_date: supplier debits,
    ''' supplier credits, client debits and client credits.
    ''' </summary>
    Sub Load_Adjustments()
        ' The debit total counts only ref 'Supplier', while the credit total below also includes
        ' 'Account'.
        sql = " Select sum(Debit) from adjustments where ref='Supplier' 
        and entry_date between '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        T_S_DR.Text = DG_Temp.Item(0, 0).Value.ToString
        T_S_DR.Text = Format(T_S_DR.Text, "Standard")
        ' Supplier credits come from supplier adjustments (ref 'Account') and credit notes (ref 'Supplier').
        sql = " Select sum(CREDIT) from adjustments where ref in ('Supplier','Account') and 
            entry_date between '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_Temp.DataSource = dt1
        T_S_CR.Text = DG_Temp.Item(0, 0).Value.ToString
        T_S_CR.Text = Format(T_S_CR.Text, "Standard")


        ' Client debits and credits both use only ref 'Client', so each box is one sum with no
        ' currency split.
        sql = " Select sum(Debit) from adjustments where ref='Client' 
        and entry_date between '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG_Temp.DataSource = dt2
        T_C_DR.Text = DG_Temp.Item(0, 0).Value.ToString
        T_C_DR.Text = Format(T_C_DR.Text, "Standard")
        sql = " Select sum(CREDIT) from adjustments where ref='Client' 
        and entry_date between '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM'"
        If CB_Warehouse.Text <> "" Then
            sql += " and Warehouse=@Warehouse "
        End If

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt3)
        con.Close()
        DG_Temp.DataSource = dt3
        T_C_CR.Text = DG_Temp.Item(0, 0).Value.ToString
        T_C_CR.Text = Format(T_C_CR.Text, "Standard")
    End Sub

End Class

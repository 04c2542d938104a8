' Shows one shift's non-cancelled payment receipts in a grid, sums them by payment type into text
' boxes, and copies the result into a report table for printing. The Load handler sets language
' and layout, builds the connection and runs Load_Report. The print button runs Print_Report,
' which reads the grid and total boxes that Load_Report filled. Every query filters on the same
' three text boxes: operation day, order id and shift id. The sql, cmd and adp fields are
' overwritten by each query, and con is opened and closed around every statement.
Imports System.Data.SqlClient

Public Class Frm_Reports_Receivables_Shift
    Dim sql As String
    ''' <summary>
    ''' Created once in the Load handler and shared by both methods; each step opens it and closes
    ''' it again, so it must be closed before the next Open or that call throws.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub B_Close_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Frm_Report_Receivables_Shift_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' AppSettings.Get(0) picks the first appSettings entry by position, so reordering the
        ' config file changes which database this form reads and writes.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        ' Must stay after the connection string is set, because Load_Report opens con straight
        ' away.
        Load_Report()
    End Sub
    ''' <summary>
    ''' Runs five queries in sequence: the detail list into DG_Details, then cash, return, credit
    ''' card and cheque sums, each passed through DG_Temp into the total text boxes.
    ''' </summary>
    Sub Load_Report()
        ' The column order matters: Print_Report reads DG_Details by position, using indexes 0 to
        ' 5 and 7, and skips Total_Amount at index 6.
        sql = "Select c.name as [CLIENT],Receipt_Number, O_Date as [Date],Amount_LBP, Amount_USD, Exchange_Rate,Total_Amount,Type from Payment_Details PD,Clients C where " _
            & " Cancel_flag is null and PD.C_ID= C.ID and Operation_Day=@Operation_Day and operation_day_order_id=@Order_ID and Shift_ID=@Shift_ID" &
                                    " order by receipt_number asc"
        cmd = New SqlCommand(sql, con)
        ' The values are passed as text through AddWithValue, so SQL Server converts them to the
        ' column types; a box holding text that cannot convert makes the query fail.
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)

        adp = New SqlDataAdapter(cmd)
        Dim data As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            ' Fill leaves an already-open connection open, and the Finally block closes it even if
            ' the query throws.
            adp.Fill(data)
        Finally
            con.Close()
        End Try
        DG_Details.DataSource = data
        'Receivables
        ''CASH Total LBP
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD)from Payment_Details where Cancel_flag is null and " _
            & " Operation_Day=@Operation_Day and operation_day_order_id=@Order_ID and Shift_ID=@Shift_ID and Type='CASH'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)

        adp = New SqlDataAdapter(cmd)
        Dim data3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(data3)
        con.Close()
        DG_Temp.DataSource = data3
        ' DG_Temp(column, row) reads the single aggregate row. SUM returns one row even when
        ' nothing matches, with NULLs that ToString turns into "", so the checks below replace an
        ' empty result with "0".
        T_Total_LBP_Cash.Text = DG_Temp(0, 0).Value.ToString
        T_Total_USD_Cash.Text = DG_Temp(1, 0).Value.ToString
        If T_Total_LBP_Cash.Text = "" Then
            T_Total_LBP_Cash.Text = "0"
        End If
        If T_Total_USD_Cash.Text = "" Then
            T_Total_USD_Cash.Text = "0"
        End If
        ''CASH RETURN
        sql = " Select sum(Amount_Lbp) from Payment_Details where Cancel_flag is null and " _
            & " Operation_Day=@Operation_Day and operation_day_order_id=@Order_ID and Shift_ID=@Shift_ID and Type='RETURN'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)

        adp = New SqlDataAdapter(cmd)
        Dim data4 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(data4)
        con.Close()
        DG_Temp.DataSource = data4
        Dim return1 As String
        ' Only the LBP side of RETURN rows is summed; their USD amounts are not added to any
        ' total.
        return1 = DG_Temp(0, 0).Value.ToString
        If return1 = "" Then
            return1 = "0"
        End If
        ' Return amounts are added to the cash LBP total as doubles: a cash sum of 150000 and a
        ' return sum of 20000 give 170000. This must run before the Standard formatting below,
        ' because it parses the unformatted number.
        T_Total_LBP_Cash.Text = CStr(CDbl(T_Total_LBP_Cash.Text) + CDbl(return1))

        T_Total_LBP_Cash.Text = Format(T_Total_LBP_Cash.Text, "Standard")


        ''CREDIT CARD
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null and " _
            & " Operation_Day=@Operation_Day and operation_day_order_id=@Order_ID and Shift_ID=@Shift_ID and Type='CREDIT CARD'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)

        adp = New SqlDataAdapter(cmd)
        Dim data7 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(data7)
        con.Close()
        DG_Temp.DataSource = data7
        T_Total_LBP_Visa.Text = DG_Temp(0, 0).Value.ToString
        T_Total_USD_Visa.Text = DG_Temp(1, 0).Value.ToString
        If T_Total_LBP_Visa.Text = "" Then
            T_Total_LBP_Visa.Text = "0"
        End If
        If T_Total_USD_Visa.Text = "" Then
            T_Total_USD_Visa.Text = "0"
        End If
        ' Both card totals get VB's "Standard" named format after the empty-to-"0" defaults.
        T_Total_USD_Visa.Text = Format(T_Total_USD_Visa.Text, "Standard")
        T_Total_LBP_Visa.Text = Format(T_Total_LBP_Visa.Text, "Standard")

        '' CHEQUES
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null and " _
            & " Operation_Day=@Operation_Day and operation_day_order_id=@Order_ID and Shift_ID=@Shift_ID and Type='CHEQUES'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)

        adp = New SqlDataAdapter(cmd)
        Dim data5 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(data5)
        con.Close()
        DG_Temp.DataSource = data5
        T_Total_LBP_Cheques.Text = DG_Temp(0, 0).Value.ToString
        T_Total_USD_Cheques.Text = DG_Temp(1, 0).Value.ToString
        If T_Total_LBP_Cheques.Text = "" Then
            T_Total_LBP_Cheques.Text = "0"
        End If
        If T_Total_USD_Cheques.Text = "" Then
            T_Total_USD_Cheques.Text = "0"
        End If
        ' Same pattern as the card totals, for Type='CHEQUES'.
        T_Total_USD_Cheques.Text = Format(T_Total_USD_Cheques.Text, "Standard")
        T_Total_LBP_Cheques.Text = Format(T_Total_LBP_Cheques.Text, "Standard")

    End Sub

    ''' <summary>
    ''' Rebuilds Z_Receivables from what is on screen and then opens Frm_Print_Receivables. It
    ''' depends on Load_Report having filled DG_Details and the total boxes first.
    ''' </summary>
    Sub Print_Report()
        ' No WHERE clause, so every existing row is removed and the table holds only this shift's
        ' receipts.
        sql = " delete Z_Receivables"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Dim i As Int16
        i = 0
        ' Stops one short of Rows.Count, so the grid's last row is never copied; with 3 rows
        ' counted, i takes 0 and 1.
        Do While i <> DG_Details.Rows.Count - 1
            sql = "insert into Z_Receivables (Client,Receipt_Number, Value_Date,Amount_LBP, Amount_USD, Currency_Rate,Payment_Type,USD_CASH,LBP_CASH,USD_VISA,LBP_VISA,USD_CHEQUE,LBP_CHEQUE,Operation_Day,Order_ID, Shift_ID, Operator) values " _
            & "(@Client,@Receipt_Number,@Value_Date,@Amount_LBP,@Amount_USD,@Currency_Rate,@Payment_Type,@USD_CASH,@LBP_CASH,@USD_VISA,@LBP_VISA,@USD_CHEQUE,@LBP_CHEQUE" _
            & ",@Operation_Day,@Order_ID,@Shift_ID,@Operator)"

            cmd = New SqlCommand(sql, con)
            ' Grid column indexes follow the SELECT order in Load_Report: 0 client, 1 receipt, 2
            ' date, 3 LBP, 4 USD, 5 rate, 7 type.
            cmd.Parameters.AddWithValue("@Client", DG_Details(0, i).Value.ToString)
            cmd.Parameters.AddWithValue("@Receipt_Number", DG_Details(1, i).Value.ToString)
            cmd.Parameters.AddWithValue("@Value_Date", DG_Details(2, i).Value.ToString)
            cmd.Parameters.AddWithValue("@Amount_LBP", DG_Details(3, i).Value.ToString)
            cmd.Parameters.AddWithValue("@Amount_USD", DG_Details(4, i).Value.ToString)
            cmd.Parameters.AddWithValue("@Currency_Rate", DG_Details(5, i).Value.ToString)
            cmd.Parameters.AddWithValue("@Payment_Type", DG_Details(7, i).Value.ToString)
            ' The shift totals come from the text boxes, partly already in Standard format, and
            ' the same values repeat on every inserted row.
            cmd.Parameters.AddWithValue("@USD_CASH", T_Total_USD_Cash.Text)
            cmd.Parameters.AddWithValue("@LBP_CASH", T_Total_LBP_Cash.Text)
            cmd.Parameters.AddWithValue("@USD_VISA", T_Total_USD_Visa.Text)
            cmd.Parameters.AddWithValue("@LBP_VISA", T_Total_LBP_Visa.Text)
            cmd.Parameters.AddWithValue("@USD_CHEQUE", T_Total_USD_Cheques.Text)
            cmd.Parameters.AddWithValue("@LBP_CHEQUE", T_Total_LBP_Cheques.Text)
            cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@Order_ID", T_Operation_Day_Order_ID.Text)
            cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
            cmd.Parameters.AddWithValue("@Operator", T_Employee.Text)
            ' The connection is opened and closed once per inserted row.
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            i = i + 1
        Loop

        ' Shown only after every insert has finished, so the print form opens on a fully rebuilt
        ' table.
        Frm_Print_Receivables.Show()
    End Sub

    ''' <summary>
    ''' Prints from the data already loaded on the form; it does not run Load_Report again.
    ''' </summary>
    Private Sub B_Print_Report_Click(sender As Object, e As EventArgs) Handles B_Print_Report.Click
        Print_Report()
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
End Class

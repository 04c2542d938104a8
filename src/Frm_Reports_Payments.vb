' Shows the supplier payments recorded for one operation day, day-order ID and shift, as typed
' into the form's text boxes. The load handler builds the form's single SQL connection and then
' calls Load_Report, which fills the detail grid and the cash and cheque totals. Print_Report then
' copies every detail row, together with those totals and the filter values, into the
' Z_Receivables table before showing Frm_Print_Payments. Each query opens and closes the shared
' connection around its own call, so con must be built before any report method runs.
Imports System.Data.SqlClient

Public Class Frm_Reports_Payments
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub B_Search_Click(sender As Object, e As EventArgs)
        Load_Report()
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Language and layout are applied before the first query, so the grid columns built by
    ''' Load_Report get the current settings.
    ''' </summary>
    Private Sub Frm_Reports_Payments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is taken from the first appSettings entry by position, not by key,
        ' so the order of entries in the config file matters.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)


        Load_Report()
    End Sub
    ''' <summary>
    ''' Runs three queries in a fixed order. Each one reuses the same three filter values, so every
    ''' figure on the form comes from the same day, order and shift.
    ''' </summary>
    Sub Load_Report()
        ' The comma join with SD.S_ID = S.ID keeps only payments that have a matching supplier.
        ' Rows are sorted by receipt number.
        sql = "Select NAME,Receipt_Number, Value_Date,Amount_LBP, Amount_USD, Currency_Rate,Payment_Type,Bank_Number, Bank,Cash_Date from Supplier_Payment_Details SD,Suppliers S where SD.S_ID= S.ID and SD.Operation_Day=@Day and operation_day_order_id=@Order and Shift_ID=@Shift order by receipt_number asc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Day", T_Entry_D.Text)
        cmd.Parameters.AddWithValue("@Order", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift", T_Shift_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DT As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT)
        Finally
            con.Close()
        End Try
        ' The column order of the SELECT matters: Print_Report reads grid columns 0 to 9 by
        ' position.
        DG_Details.DataSource = DT
        ''''''''''''''''
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where Operation_Day=@Day and operation_day_order_id=@Order and Shift_ID=@Shift and Payment_Type='CASH'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Day", T_Entry_D.Text)
        cmd.Parameters.AddWithValue("@Order", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift", T_Shift_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DT2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT2)
        con.Close()
        ' DG_Temp is only a scratch grid used to read the single summary row. Cell (0,0) holds the
        ' LBP sum and cell (1,0) holds the USD sum.
        DG_Temp.DataSource = DT2
        T_Total_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Cash.Text = DG_Temp.Item(1, 0).Value.ToString
        ' Both totals are reformatted with VB's "Standard" named format for display.
        T_Total_USD_Cash.Text = Format(T_Total_USD_Cash.Text, "Standard")
        T_Total_LBP_Cash.Text = Format(T_Total_LBP_Cash.Text, "Standard")
        ''''''''''''''''
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where Operation_Day=@Day and operation_day_order_id=@Order and Shift_ID=@Shift and Payment_Type='CHEQUE'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Day", T_Entry_D.Text)
        cmd.Parameters.AddWithValue("@Order", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift", T_Shift_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DT3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT3)
        con.Close()
        DG_Temp.DataSource = DT3
        T_Total_LBP_Cheques.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Cheques.Text = DG_Temp.Item(1, 0).Value.ToString
        T_Total_USD_Cheques.Text = Format(T_Total_USD_Cheques.Text, "Standard")
        T_Total_LBP_Cheques.Text = Format(T_Total_LBP_Cheques.Text, "Standard")

    End Sub

    Sub Print_Report()
        Try
            ' Z_Receivables is emptied first, so it only ever holds the rows of the current
            ' report.
            sql = " delete Z_Receivables"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            Dim i As Int16 = 0
            ' Do ... Loop Until runs the body before testing, so the first detail row is always
            ' read. The loop stops before the grid's last row, the empty new-row line.
            Do
                sql = "insert into Z_Receivables (Client,Receipt_Number, Value_Date,Amount_LBP, Amount_USD, Currency_Rate,Payment_Type, " &
               "Bank_Number, Bank,Cash_Date,USD_CASH,LBP_CASH,USD_CHEQUE,LBP_CHEQUE,Operation_Day,Order_ID, Shift_ID, Operator)" &
               " values (@C0,@C1,@C2,@C3,@C4,@C5,@C6,@C7,@C8,@C9,@USD_CASH,@LBP_CASH,@USD_CHEQUE,@LBP_CHEQUE,@Day,@Order,@Shift,@Operator)"

                cmd = New SqlCommand(sql, con)
                ' Grid columns 0 to 9 map to parameters @C0 to @C9 by position. For example,
                ' column 0 (NAME) becomes @C0, which is stored in Client.
                For col As Integer = 0 To 9
                    cmd.Parameters.AddWithValue("@C" & col, DG_Details.Item(col, i).Value.ToString)
                Next
                ' The same four totals are repeated on every inserted row.
                cmd.Parameters.AddWithValue("@USD_CASH", T_Total_USD_Cash.Text)
                cmd.Parameters.AddWithValue("@LBP_CASH", T_Total_LBP_Cash.Text)
                cmd.Parameters.AddWithValue("@USD_CHEQUE", T_Total_USD_Cheques.Text)
                cmd.Parameters.AddWithValue("@LBP_CHEQUE", T_Total_LBP_Cheques.Text)
                cmd.Parameters.AddWithValue("@Day", T_Entry_D.Text)
                cmd.Parameters.AddWithValue("@Order", T_Operation_Day_Order_ID.Text)
                cmd.Parameters.AddWithValue("@Shift", T_Shift_ID.Text)
                cmd.Parameters.AddWithValue("@Operator", T_Employee.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                ' Example: three payment rows plus the new-row line gives Rows.Count = 4. The loop
                ' inserts rows 0, 1 and 2, then stops when i reaches 3.
                i = i + 1
            Loop Until i = DG_Details.Rows.Count - 1
        Catch ex As Exception
            ' On any failure the connection is closed and the message is shown. Exit Sub skips
            ' opening the print form, but rows inserted before the failure stay in Z_Receivables.
            con.Close()
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' The print form opens only after every row has been inserted.
        Frm_Print_Payments.Show()


    End Sub
    Private Sub B_Print_Report_Click(sender As Object, e As EventArgs) Handles B_Print_Report.Click
        Print_Report()
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
End Class

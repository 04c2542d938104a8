' Shows supplier payments whose value date falls in a chosen range, with separate cash and cheque
' totals, and prepares them for printing. The form load sets the shared connection, and the search
' fills the details grid and the four total boxes. Printing then copies that grid and those totals
' into the Z_Receivables table and opens the print form. Printing therefore relies on a search
' having run first, since it reads only what the grid and text boxes hold.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Public Class Frm_Reports_Payables_Date_Range
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub Frm_Reports_Payables_Date_Range_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is taken from the first appSettings entry by position, not by key,
        ' so reordering that section changes the database used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click


        ' Joins each payment to its supplier so the supplier name comes first, followed by the
        ' payment columns in a fixed order, sorted by payment detail ID.
        sql = "Select s.NAME,Receipt_Number, Value_Date," &
            "Amount_LBP, Amount_USD, Currency_Rate,Payment_Type," &
            "Bank_Number, Bank,Cash_Date from Supplier_Payment_Details SD,Suppliers S where SD.S_ID= S.ID and value_date between  @From and @To  order by sd.ID asc"
        cmd = New SqlCommand(sql, con)
        ' The picker dates are passed as date values with a time of day, so the range covers the
        ' whole From day through the end of the To day.
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        adp = New SqlDataAdapter(cmd)
        Dim t = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(t)
        con.Close()
        DG_Details.DataSource = t
        ' Columns 3 and 4 are Amount_LBP and Amount_USD in the select list, so reordering that
        ' list moves this formatting onto other columns.
        DG_Details.Columns(3).DefaultCellStyle.Format = "N2"
        DG_Details.Columns(4).DefaultCellStyle.Format = "N2"
        ' A single-row aggregate over the same date range, limited to CASH payments; the supplier
        ' join is not needed for sums.
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where 1=1 and value_date between  @From and @To and Payment_Type='CASH'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        adp = New SqlDataAdapter(cmd)
        Dim td = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(td)
        con.Close()
        ' DG_Temp is a helper grid bound only so the single aggregate row can be read back by cell
        ' as (column, row).
        DG_Temp.DataSource = td
        T_Total_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Cash.Text = DG_Temp.Item(1, 0).Value.ToString
        ' Reformats the text with the Standard format, which adds thousands separators and two
        ' decimals, so 1234.5 becomes 1,234.50.
        T_Total_USD_Cash.Text = Format(T_Total_USD_Cash.Text, "Standard")
        T_Total_LBP_Cash.Text = Format(T_Total_LBP_Cash.Text, "Standard")

        ' Same sums for CHEQUE payments; DG_Temp is rebound, replacing the cash result it held.
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where value_date between  @From and @To and Payment_Type='CHEQUE'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        adp = New SqlDataAdapter(cmd)
        Dim tt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(tt)
        con.Close()
        DG_Temp.DataSource = tt
        T_Total_LBP_Cheques.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Cheques.Text = DG_Temp.Item(1, 0).Value.ToString
        T_Total_USD_Cheques.Text = Format(T_Total_USD_Cheques.Text, "Standard")
        T_Total_LBP_Cheques.Text = Format(T_Total_LBP_Cheques.Text, "Standard")
    End Sub
    ''' <summary>
    ''' Clears the Z_Receivables table, then inserts one row per payment in DG_Details. Every
    ''' inserted row repeats the four totals, taken as their formatted text.
    ''' </summary>
    Sub Print_Report()
        Dim I As Short

        Try
            sql = " delete Z_Receivables"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            I = 0
            ' Copies grid rows 0 to Rows.Count - 2. The last grid row is the empty new-row line
            ' that DataGridView shows when adding rows is allowed, which is the default. Any
            ' exception ends the copy, is shown to the user, and the report form is not opened.
            Do
                ' Grid columns 0 to 9 follow the search's select list, so the supplier name lands
                ' in Client.
                sql = "insert into Z_Receivables (Client,Receipt_Number, Value_Date," &
                    "Amount_LBP, Amount_USD, Currency_Rate,Payment_Type, Bank_Number, Bank,Cash_Date,USD_CASH,LBP_CASH,USD_CHEQUE,LBP_CHEQUE) values (" &
                    "@Client,@Receipt_Number,@Value_Date,@Amount_LBP,@Amount_USD,@Currency_Rate,@Payment_Type,@Bank_Number,@Bank,@Cash_Date,@USD_CASH,@LBP_CASH,@USD_CHEQUE,@LBP_CHEQUE)"
                cmd = New SqlCommand(sql, con)
                ' Cell values are sent as text. A null database value becomes an empty string
                ' through ToString.
                cmd.Parameters.AddWithValue("@Client", DG_Details.Item(0, I).Value.ToString)
                cmd.Parameters.AddWithValue("@Receipt_Number", DG_Details.Item(1, I).Value.ToString)
                cmd.Parameters.AddWithValue("@Value_Date", DG_Details.Item(2, I).Value.ToString)
                cmd.Parameters.AddWithValue("@Amount_LBP", DG_Details.Item(3, I).Value.ToString)
                cmd.Parameters.AddWithValue("@Amount_USD", DG_Details.Item(4, I).Value.ToString)
                cmd.Parameters.AddWithValue("@Currency_Rate", DG_Details.Item(5, I).Value.ToString)
                cmd.Parameters.AddWithValue("@Payment_Type", DG_Details.Item(6, I).Value.ToString)
                cmd.Parameters.AddWithValue("@Bank_Number", DG_Details.Item(7, I).Value.ToString)
                cmd.Parameters.AddWithValue("@Bank", DG_Details.Item(8, I).Value.ToString)
                cmd.Parameters.AddWithValue("@Cash_Date", DG_Details.Item(9, I).Value.ToString)
                cmd.Parameters.AddWithValue("@USD_CASH", T_Total_USD_Cash.Text)
                cmd.Parameters.AddWithValue("@LBP_CASH", T_Total_LBP_Cash.Text)
                cmd.Parameters.AddWithValue("@USD_CHEQUE", T_Total_USD_Cheques.Text)
                cmd.Parameters.AddWithValue("@LBP_CHEQUE", T_Total_LBP_Cheques.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' Do...Loop Until runs the body once before testing. If the grid holds only the
                ' new-row line, that first pass reads empty cells, the resulting exception goes to
                ' the Catch, and the print form is not opened.
                I = I + 1
            Loop Until I = DG_Details.Rows.Count - 1

        Catch ex As Exception
            ' Closes a connection left open by a failed insert so later searches or prints can
            ' open it again.
            If con.State = ConnectionState.Open Then con.Close()
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try


        ' Reached only after every row was inserted without error.
        Frm_Print_Payable_Report_Date_Range.Show()
    End Sub
    Private Sub B_Print_Report_Click(sender As Object, e As EventArgs) Handles B_Print_Report.Click
        Print_Report()
    End Sub


    Private Sub B_Close_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the form. This is the handler wired to B_CLOSE.
    ''' </summary>
    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()

    End Sub
End Class

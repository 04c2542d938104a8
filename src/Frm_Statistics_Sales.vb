' Builds the statistics screen for a chosen date range. Load connects using the first app setting,
' shows the appointments tab only when the Appointment setting is True, and lists active
' categories in CB_Category. B_Search_Click runs the sales, top-clients and top-services methods,
' then appointments when enabled. Each of these queries the source tables, puts the rows in
' DG_Temp, empties a Z_ staging table, copies the grid rows into it, then reads that table back
' into a DataSet1 and binds a Crystal report to one viewer. The fields sql, con, cmd and adp are
' shared and overwritten by every method.
Imports System.Data.SqlClient
Imports System.Data
Imports System.Math
Public Class Frm_Statistics_Sales
    ''' <summary>
    ''' Shared by all methods; each method assigns new text, a new command and a new adapter before
    ''' use, so nothing carries over between calls.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created in Load, so every other method relies on Load having run first; it is opened just
    ''' before each command and closed right after.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub Frm_Statistics_Sales_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        con = New SqlConnection
        ' Get(0) takes the first appSettings entry by position, so that entry must hold the
        ' connection string; reordering the config file would break the connection.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        TP_Summary.Visible = False

        ' The same setting gates Appts_Stats in B_Search_Click, so the tab and its data stay in
        ' step.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then  'Add for Appointments

            TP_Appts.Visible = True
        Else
            TP_Appts.Visible = False

        End If
        CB_Category.Items.Clear()
        ' Only categories with Delete_Flag '0' are offered, sorted A to Z.
        sql = " select Item_category FROM Setup_Category Where Delete_Flag ='0' order by Item_Category asc"
        cmd = New SqlCommand(sql, con)

        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt

        Try
            ' Do runs the body before testing, so row 0 is read first; the loop stops when i
            ' reaches Rows.Count - 1, so the grid's last row is not added. With 4 rows, rows 0 to
            ' 2 are added. Any exception ends filling with no message.
            Dim i As Int16 = 0
            Do
                CB_Category.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                i = i + 1

            Loop Until i = DG_Temp.Rows.Count - 1
        Catch
        End Try

    End Sub

    Sub Appts_Stats()
        ' Counts non-deleted appointments per month name. Grouping is by name only, so the same
        ' month from two different years in the range gives one combined row.
        sql = "select round(count(id),2) ,  DATENAME(month,Entry_Date) 'Month Name'  from Appointment  where Entry_Date between @From and @To and delete_Flag='0' group by DATENAME(month,Entry_Date) "
        cmd = New SqlCommand(sql, con)
        ' The dates go in as DateTime values. The end bound of 11:59:59 PM takes in the whole
        ' last day.
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))


        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        ' The grid holds the query result so the copy loop below can read it cell by cell.
        DG_Temp.DataSource = dt

        ' Empties the staging table the report reads, so the report shows only this run's rows.
        sql = " delete Z_stats_Appointment"
        cmd = New SqlCommand(sql, con)


        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' Rows 0 through RowCount - 2 are copied, matching the loop bound; with RowCount 1 nothing
        ' is copied. Values go in as strings.
        If Not DG_Temp.RowCount = 1 Then
            Dim i As Integer = 0
            Do
                ' A failed insert closes the connection and the loop moves on to the next row, so
                ' one bad row is skipped without a message.
                Try
                    sql = "insert into Z_stats_Appointment ( Total,Month) values (@Total,@Month)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Total", DG_Temp.Item(0, i).Value.ToString)
                    cmd.Parameters.AddWithValue("@Month", DG_Temp.Item(1, i).Value.ToString)
                    con.Open()
                    cmd.ExecuteNonQuery()

                    con.Close()
                Catch
                    con.Close()
                End Try
                i = i + 1

            Loop Until i = DG_Temp.RowCount - 1
        End If

        ' Appointment rows are shown with CR_Stats_Sales, the same report type Sales_Stats uses,
        ' here filled from Z_stats_Appointment.
        Dim ReportSales As New CR_Stats_Sales
        Dim SDA As New SqlDataAdapter
        Dim SqlCommand As New SqlDataAdapter
        SDA.SelectCommand = New SqlCommand
        SDA.SelectCommand.Connection = con
        SDA.SelectCommand.CommandText = "select * from Z_stats_Appointment "
        Dim Ds As New DataSet1

        SDA.Fill(Ds, "Z_stats_Appointment")

        Dim DV As DataView
        DV = New DataView(Ds.Tables("Z_stats_Appointment"))
        ReportSales.SetDataSource(DV)

        CrystalReportViewer5.ReportSource = ReportSales
        CrystalReportViewer5.Refresh()
        CrystalReportViewer5.RefreshReport()
    End Sub

    Sub Sales_Stats()
        ' Union All stacks monthly order totals with monthly return totals made negative, so a
        ' month with both gives two rows: 500 in sales and 50 in returns yield (500, March) and
        ' (-50, March). Totals are rounded to two places.
        sql = "select round(sum(total),2) ,  DATENAME(month,sc.O_Date) 'Month Name'  from Order_Main SC where  sc.O_Date between @From and @To group by DATENAME(month,sc.O_Date) Union All " & _
            " select round(sum(Total),2)*(-1),  DATENAME(month,Orr.Entry_Date)  from Order_Return orr where   orr.Entry_Date between @From and @To group by DATENAME(month,orr.Entry_Date)  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))


        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG_Temp.DataSource = dt

        sql = " delete Z_stats_Sales"
        cmd = New SqlCommand(sql, con)


        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        If Not DG_Temp.RowCount = 1 Then
            Dim i As Integer = 0
            Do
                Try
                    sql = "insert into Z_stats_Sales ( Total,Month) values (@Total,@Month)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Total", DG_Temp.Item(0, i).Value.ToString)
                    cmd.Parameters.AddWithValue("@Month", DG_Temp.Item(1, i).Value.ToString)
                    con.Open()
                    cmd.ExecuteNonQuery()

                    con.Close()
                Catch
                    con.Close()
                End Try
                i = i + 1

            Loop Until i = DG_Temp.RowCount - 1
        End If

        Dim ReportSales As New CR_Stats_Sales
        Dim SDA As New SqlDataAdapter
        Dim SqlCommand As New SqlDataAdapter
        SDA.SelectCommand = New SqlCommand
        SDA.SelectCommand.Connection = con
        ' The report reads back everything just written, so grid rows reach the viewer only
        ' through Z_Stats_Sales.
        SDA.SelectCommand.CommandText = "select * from Z_Stats_Sales "
        Dim Ds As New DataSet1

        SDA.Fill(Ds, "Z_Stats_Sales")

        Dim DV As DataView
        DV = New DataView(Ds.Tables("Z_Stats_Sales"))
        ReportSales.SetDataSource(DV)

        CrystalReportViewer1.ReportSource = ReportSales
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub
    Sub Top_10_Clients()
        ' TOP 10 binds to the first select only, so the inner union holds at most ten clients'
        ' sales plus negated return rows for every client with returns in range. The outer query
        ' nets both per name and sorts by net total, highest first; a client with returns but
        ' outside the ten appears with a negative total.
        sql = "Select sum(temp.total), temp.Name from (select top 10 round(sum(total),2) as [Total] ,  C.Name from Order_Main SC, Clients C where sc.C_ID=C.ID and  sc.O_Date between @From and @To group by C.Name Union All " & _
            " select round(sum(Total),2)*(-1),  C.Name from Order_Return orr , Clients C where  orr.C_ID=C.ID and  orr.Entry_Date between @From and @To group by C.Name ) as temp group by temp.Name order by 1 Desc  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))

        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG_Temp.DataSource = dt

        sql = " delete Z_Stats_Top_Clients"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        If Not DG_Temp.RowCount = 1 Then
            Dim i As Integer = 0
            ' A failed insert closes the connection and propagates out of the method.
            Do

                sql = "insert into Z_Stats_Top_Clients ( Total,Client) values (@Total,@Client)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Total", DG_Temp.Item(0, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Client", DG_Temp.Item(1, i).Value.ToString)
                con.Open()
                Try
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try

                i = i + 1

            Loop Until i = DG_Temp.RowCount - 1
        End If
        ' Reads Z_Stats_Top_Clients into its own DataSet before Top_10_Services clears and refills
        ' that same table.
        Dim ReportSales As New CR_Stats_Top_Clients
        Dim SDA As New SqlDataAdapter
        SDA.SelectCommand = New SqlCommand
        SDA.SelectCommand.Connection = con
        SDA.SelectCommand.CommandText = "select * from Z_Stats_Top_Clients "
        Dim Ds As New DataSet1

        SDA.Fill(Ds, "Z_Stats_Top_Clients")

        Dim DV As DataView
        DV = New DataView(Ds.Tables("Z_Stats_Top_Clients"))
        ReportSales.SetDataSource(DV)

        CrystalReportViewer2.ReportSource = ReportSales
        CrystalReportViewer2.Refresh()
        CrystalReportViewer2.RefreshReport()
    End Sub
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        Sales_Stats()
        Top_10_Clients()
        ' Must follow Top_10_Clients: both use Z_Stats_Top_Clients, and each reads it back into
        ' its own DataSet before the next one deletes its rows.
        Top_10_Services()
        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then  'Add for Appointments
            Appts_Stats()
        End If
    End Sub

    Sub Top_10_Services()
        ' An empty category counts order lines per description over all items; a chosen category
        ' adds a join to Stock on item_id and filters on its category. Order_details and
        ' Order_Main are matched on O_Date in both queries.
        If CB_Category.Text = "" Then
            sql = "select top 10 Count(Description) as [Count] ,  Description  as [Service] from Order_details sd,Order_Main SC where  sc.O_Date=sd.O_Date  and sd.O_date between @From and @To group by Description order by  Count(Description) Desc  "
        Else
            sql = "select top 10 Count(sd.Description) as [Count] ,  sd.Description  as [Service] from Order_details sd,Order_Main SC, Stock S where  sc.O_Date=sd.O_Date  And sd.O_date between @From and @To and s.id =sd.item_id and s.category=@Category group by sd.Description order by  Count(sd.Description) Desc  "
        End If

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        ' Added in both cases; the query without a category does not reference it.
        cmd.Parameters.AddWithValue("@Category", CB_Category.Text)

        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG_Temp.DataSource = dt

        ' Service counts reuse the clients staging table: the count goes into Total and the
        ' description into Client.
        sql = " delete Z_Stats_Top_Clients"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        If Not DG_Temp.RowCount = 1 Then
            Dim i As Integer = 0
            Do

                sql = "insert into Z_Stats_Top_Clients ( Total,Client) values (@Total,@Client)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Total", DG_Temp.Item(0, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Client", DG_Temp.Item(1, i).Value.ToString)
                con.Open()
                Try
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try

                i = i + 1

            Loop Until i = DG_Temp.RowCount - 1
        End If
        ' CR_Stats_Top_Services reads the same Z_Stats_Top_Clients columns and is shown on viewer
        ' 3.
        Dim ReportSales As New CR_Stats_Top_Services
        Dim SDA As New SqlDataAdapter
        SDA.SelectCommand = New SqlCommand
        SDA.SelectCommand.Connection = con
        SDA.SelectCommand.CommandText = "select * from Z_Stats_Top_Clients "
        Dim Ds As New DataSet1

        SDA.Fill(Ds, "Z_Stats_Top_Clients")

        Dim DV As DataView
        DV = New DataView(Ds.Tables("Z_Stats_Top_Clients"))
        ReportSales.SetDataSource(DV)

        CrystalReportViewer3.ReportSource = ReportSales
        CrystalReportViewer3.Refresh()
        CrystalReportViewer3.RefreshReport()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes this statistics form.
        Close()
    End Sub
End Class

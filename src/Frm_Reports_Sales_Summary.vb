' A sales summary for the date range picked in DTP_From and DTP_TO. B_Load_Details fills four
' boxes: net sales, invoice count, returns amount and returns count. Button3 fills grid DG with
' per-day totals, where invoices are positive and returns negative. Button1 copies the current box
' values into Z_Stats as one row and then opens Frm_Print_Sales_Summary_View, so the boxes should
' be loaded first. Every handler shares the single connection built in Load, opening and closing
' it around each command.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Reports_Sales_Summary
    ''' <summary>
    ''' sql, cmd and adp are overwritten by each query before use, so no value carries over between
    ''' clicks.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created only in the Load handler, so every button depends on the form having loaded first.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public frm As String
    Public Receiver As String
    Public Receiver_Email As String
    Public S_ID As String
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Try
            ' Emptying Z_Stats first leaves only the row inserted below. A failure here is
            ' swallowed, and the insert still runs.
            sql = " delete Z_Stats"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch
        End Try

        sql = "insert into Z_Stats ( Date_From,Date_To, Sales,discount,Sales_Returns,Sales_After_Returns) values (@Date_From,@Date_To,
              @Sales,@Discount,
              @Sales_Returns,@Sales_After_Returns)"
        cmd = New SqlCommand(sql, con)
        ' The dates go in as the pickers' display text with no time part, unlike the range
        ' queries, which append times.
        cmd.Parameters.AddWithValue("@Date_From", DTP_From.Text)
        cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Text)
        cmd.Parameters.AddWithValue("@Sales", T_Sales.Text)
        cmd.Parameters.AddWithValue("@Discount", T_Invoices.Text)
        cmd.Parameters.AddWithValue("@Sales_Returns", T_Return_AMount.Text)
        cmd.Parameters.AddWithValue("@Sales_After_Returns", T_Returns.Text)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' This is reached only if the insert did not throw, so the view opens after the new row is
        ' stored.
        Frm_Print_Sales_Summary_View.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Each line is netted as final_price less o.discount percent and rounded to 2, so 200 with
        ' discount 10 gives 200 - 200*10*0.01 = 180. Grouping on CONVERT style 101 yields one
        ' mm/dd/yyyy text row per day.
        sql = " Select CONVERT(varchar,o.O_Date,101) As [Date],Sum (round((od.final_price -(od.final_price *o.discount *0.01)),2)) as [Total], 'Invoices' as [Type]
                from Order_Main O, Order_Details OD , Clients C where  C.ID = O.C_ID and    OD.O_Date=o.O_Date  and od.delete_flag ='0' 
                and Od.O_Date between @Date_From and @Date_To 
                and o.delete_flag='0' " & " " & vbNewLine &
                "Group by CONVERT(varchar,o.O_Date,101)                 " & vbNewLine

        ' A return's value is its discount share of final_price plus total_price minus
        ' final_price, negated. For example, final 100, total 120 and discount 5 give 5 + 20 = 25,
        ' shown as -25. Union All keeps both sets, and Type tells them apart.
        sql &= " Union All  Select  CONVERT(varchar,sd.Entry_Date,101),Sum(round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1)),'Returns'
              from Order_return_details sd,Order_return SC, Order_Details OD  , Clients C where  C.ID = sc.C_ID and    
              OD.ID=sd.OD_ID And sc.return_number=sd.return_number   And sd.delete_flag='0' 
              And sd.entry_date between @Date_From and @Date_To
Group by CONVERT(varchar,sd.Entry_Date,101)
            "

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Date_From", DTP_From.Text & " 00:00:00 AM")
        ' The end-of-day time stretches the range so that the last picked day is included whole.
        cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            ' Finally closes the connection even when Fill throws, so the next click can open it
            ' again.
            con.Close()
        End Try
        Me.DG.DataSource = dt
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Frm_Reports_Sales_Summary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Index 0 takes the first appSettings entry, so the order of entries in the config file
        ' decides which connection string is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

    End Sub

    Private Sub B_Load_Details_Click(sender As Object, e As EventArgs) Handles B_Load_Details.Click

        ' Each figure has its own Try, so one failure touches only that box and the rest still
        ' load.
        Try
            ' This uses the same net-of-discount formula as the grid. Only the first column is
            ' read below.
            sql = "select  Sum(round((od.final_price -(od.final_price *o.discount *0.01)),2)), Count(O.ID)
   from Order_Main O, Order_Details OD where 
  OD.O_Date=o.O_Date
and od.delete_flag ='0' 
and Od.O_Date between @Date_From and @Date_To
and o.delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Date_From", DTP_From.Text & " 00:00:00 AM")
            cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Text & " 11:59:59 PM")
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            ' Sum without grouping always returns one row, holding NULL when nothing matches.
            ' That NULL is shown as 0.
            If dt.Rows.Count > 0 Then

                If IsDBNull(dt.Rows(0).ItemArray(0)) Then
                    T_Sales.Text = "0"
                Else
                    T_Sales.Text = Math.Round(dt.Rows(0).ItemArray(0), 2)
                End If
            End If
        Catch
            ' A failure blanks the box, so empty means error and "0" means no sales.
            T_Sales.Text = ""
        Finally
            con.Close()
        End Try

        Try
            ' This counts Order_Main rows directly, so each non-deleted order counts once however
            ' many detail lines it has.
            sql = "select   Count(O.ID)
   from Order_Main O where 
1=1
and O.O_Date between @Date_From and @Date_To
and o.delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Date_From", DTP_From.Text & " 00:00:00 AM")
            cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Text & " 11:59:59 PM")
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            If dt.Rows.Count > 0 Then
                ' Count is never NULL, so no DBNull check is needed, and rounding an integer
                ' leaves it unchanged.
                T_Invoices.Text = Math.Round(dt.Rows(0).ItemArray(0), 2)
            End If
        Catch
        Finally
            con.Close()
        End Try

        Try

            ' The returns amount is netted like sales, not with the grid's return formula, and is
            ' shown unrounded.
            sql = " Select   Sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2)) 
  from Order_return_details sd,Order_return SC, Order_Details OD   where 
   OD.ID=sd.OD_ID 
 And sc.return_number=sd.return_number And sd.delete_flag='0' 
And sd.entry_date between @Date_From and @Date_To 
"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Date_From", DTP_From.Text & " 00:00:00 AM")
            cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Text & " 11:59:59 PM")
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            If dt.Rows.Count > 0 Then
                ' No matching returns yields a NULL sum, which is shown as "0".
                T_Return_AMount.Text = If(IsDBNull(dt.Rows(0).ItemArray(0)), "0", dt.Rows(0).ItemArray(0))
            End If
        Catch
        Finally
            con.Close()
        End Try
        Try

            sql = " Select  count(sc.ID)
  from Order_return SC   where 
  1=1
 And sc.entry_date between @Date_From
and @Date_To 
"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Date_From", DTP_From.Text & " 00:00:00 AM")
            cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Text & " 11:59:59 PM")
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            If dt.Rows.Count > 0 Then
                ' If this query fails, the box keeps whatever it showed before, unlike T_Sales,
                ' which is blanked.
                T_Returns.Text = dt.Rows(0).ItemArray(0)
            End If
        Catch
        Finally
            con.Close()
        End Try
    End Sub
End Class

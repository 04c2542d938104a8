Imports System.Data.SqlClient
Public Class Frm_Reports_Sales_Comparison
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Hold the four summed totals as text; a SUM over no matching rows comes back as DBNull, whose
    ''' text is empty.
    ''' </summary>
    Dim Returns, Returns1, Sales, Sales1 As String
    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub Frm_Reports_Sales_Comparison_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry; this one connection is shared by
        ' all four queries in B_Search_Click.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Item(0)
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub


    ''' <summary>
    ''' Runs four aggregate queries in order (period 1 returns and sales, then period 2 returns and
    ''' sales), each opening and closing the shared connection, then compares the two net figures.
    ''' </summary>
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click


        'For Period 1
        sql = "select sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2))    from Order_return_details sd,Order_return SC where sc.return_number=sd.return_number  and sd.entry_date >= @From and sd.entry_date < dateadd(day, 1, @To)"
        cmd = New SqlCommand(sql, con)
        ' The From picker text gets midnight appended so the range starts at the beginning of that
        ' day.
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        ' The end bound is the start of the day after the To day, so that whole day is counted.
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        ' Each total is read back through cell (0,0) of the DG_Temp grid, so it must be bound to
        ' the table before the cell is read.
        DG_Temp.DataSource = dt
        Returns = DG_Temp(0, 0).Value.ToString

        ' Sales rows come from order details joined to order headers on O_Date, counting only
        ' headers whose delete_flag is '0'; each line price is reduced by the header's discount
        ' percent and rounded to 2 places.
        sql = "select sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2))  from Order_details sd,Order_Main SC where  sc.O_Date=sd.O_Date  and sd.O_Date >= @From and sd.O_Date < dateadd(day, 1, @To) and sc.delete_flag='0' "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
        Finally
            con.Close()
        End Try
        DG_Temp.DataSource = dt1
        Sales = DG_Temp(0, 0).Value.ToString

        'For Period 2

        sql = "select sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2))    from Order_Return_details sd,Order_return SC where sc.return_number=sd.return_number  and sd.entry_date >= @From and sd.entry_date < dateadd(day, 1, @To)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From_1.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO_1.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt2)
        Finally
            con.Close()
        End Try
        DG_Temp.DataSource = dt2
        Returns1 = DG_Temp(0, 0).Value.ToString

        sql = "select sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2))  from Order_details sd,Order_Main SC where  sc.O_Date=sd.O_Date  and sd.O_Date >= @From and sd.O_Date < dateadd(day, 1, @To) and sc.delete_flag='0' "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From_1.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO_1.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt3 As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt3)
        Finally
            con.Close()
        End Try
        DG_Temp.DataSource = dt3
        Sales1 = DG_Temp(0, 0).Value.ToString
        ' Empty totals become "0" so the CDbl calls below don't fail when a period has no sales or
        ' returns.
        If Sales = "" Then
            Sales = "0"
        End If
        If Sales1 = "" Then
            Sales1 = "0"
        End If
        If Returns = "" Then
            Returns = "0"
        End If
        If Returns1 = "" Then
            Returns1 = "0"
        End If
        ' Net is sales minus returns, e.g. Sales 1000 and Returns 200 give 800.
        T_Sales_After_Returns.Text = CDbl(Sales) - CDbl(Returns)
        T_Sales_After_Returns_1.Text = CDbl(Sales1) - CDbl(Returns1)
        If CDbl(T_Sales_After_Returns.Text) < CDbl(T_Sales_After_Returns_1.Text) Then
            P_Increase.Visible = True
            P_Decrease.Visible = False
            L_Sales.Visible = True
            ' Change is measured against period 1's net. For example, 800 to 1000 gives 200 / (800
            ' * 0.01) = 25. Math.Abs keeps the sign of the change correct when period 1's net is
            ' negative.
            Dim x As String = ((CDbl(T_Sales_After_Returns_1.Text) - CDbl(T_Sales_After_Returns.Text)) / (Math.Abs(CDbl(T_Sales_After_Returns.Text)) * 0.01))
            x = Math.Round(CDbl(x), 2)
            ' A period 1 net of zero makes the division infinite; when that text reads "Infinity"
            ' the label shows 100 instead.
            If x = "Infinity" Then
                x = "100"
            End If
            L_Sales.Text = "Sales Has Increased by " & x & "%"
        ElseIf CDbl(T_Sales_After_Returns.Text) > CDbl(T_Sales_After_Returns_1.Text) Then
            P_Increase.Visible = False
            P_Decrease.Visible = True
            L_Sales.Visible = True
            ' The same formula here yields a negative number, e.g. 1000 to 800 gives -200 / 10 =
            ' -20, so the sign is flipped to show a 20% decrease.
            Dim x1 As String = ((CDbl(T_Sales_After_Returns_1.Text) - CDbl(T_Sales_After_Returns.Text)) / (Math.Abs(CDbl(T_Sales_After_Returns.Text)) * 0.01))
            x1 = Math.Round(CDbl(x1), 2) * -1
            L_Sales.Text = "Sales Has Decreased by " & x1 & "%"
        Else
            P_Increase.Visible = False
            P_Decrease.Visible = False
            L_Sales.Visible = True
            L_Sales.Text = "Sales Has Remained the Same"
        End If
        ' Formatting is applied last because the comparisons above parse the raw numeric text of
        ' these boxes. "Standard" shows two decimals with group separators.
        T_Sales_After_Returns.Text = Format(T_Sales_After_Returns.Text, "Standard")
        T_Sales_After_Returns_1.Text = Format(T_Sales_After_Returns_1.Text, "Standard")

    End Sub

   
End Class

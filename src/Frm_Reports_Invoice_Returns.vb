' Reports returned invoice lines within a date range. On load the form is localized and laid out,
' and a connection is prepared. The search button runs two parameterized queries over that one
' connection, opening and closing it around each. The first fills the grid with per-line return
' details and discounted amounts. The second sums the after-discount amounts into the total box
' through a helper grid.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Reports_Invoice_Returns
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Reports_Invoice_Returns_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, My.Forms.Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is read by position from the first appSettings entry, so
        ' reordering the config changes the database used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' After Discount applies the header percentage to the line's final price: final 200 with
        ' discount 10 gives 200 - 20 = 180. DISCOUNTED AMOUNT adds that 20 to the item discount
        ' (total minus final).
        sql = "select  sd.Return_Number,sd.Invoice_Number, sd.Entry_Date, Description,sd.Price, sd.Qty,sd.Total_Price, sd.Item_Discount, sd.Final_Price,sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) as [After Discount],round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2) as [DISCOUNTED AMOUNT]   from Order_return_details sd,Order_return SC where  sc.return_number=sd.return_number  and sd.entry_date between @From and @To"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        ' Midnight plus one day minus one second makes BETWEEN include the whole selected end day,
        ' up to 23:59:59.
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.AddDays(1).AddSeconds(-1))
        adp = New SqlDataAdapter(cmd)
        Dim T1 As New DataTable
        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(T1)
        Finally
            con.Close()
        End Try
        DG.DataSource = T1
        ' Columns are hidden by position; indexes 7 and 8 are Item_Discount and Final_Price in the
        ' select list order.
        DG.Columns(7).Visible = False
        DG.Columns(8).Visible = False
        sql = "select sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2))    from Order_return_details sd,Order_return SC where sc.return_number=sd.return_number  and sd.entry_date between @From and @To"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.AddDays(1).AddSeconds(-1))
        adp = New SqlDataAdapter(cmd)
        Dim Total_Returns As New DataTable
        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Total_Returns)
        Finally
            con.Close()
        End Try
        DG_Temp.DataSource = Total_Returns
        T_Total_Returns.Text = DG_Temp.Item(0, 0).Value.ToString
        ' SUM over no matching rows yields NULL, whose text is empty, so the box shows 0 instead.
        If T_Total_Returns.Text = "" Then
            T_Total_Returns.Text = "0"
        End If
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
End Class

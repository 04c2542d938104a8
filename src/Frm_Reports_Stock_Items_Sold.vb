' Builds a sold-items report for a date range and shows it in the DG grid. On load, the category
' combo is filled from non-deleted Setup_Category rows, read through the DG_Drop grid. The load
' button joins order details with stock and appends returns as negative quantities. Both halves of
' that query take the same optional description and category filters. Each query opens the shared
' connection, fills a new DataTable and closes the connection.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Reports_Stock_Items_Sold
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Receiver As String

    Private Sub Frm_Reports_Stock_Items_Sold_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlClient.SqlConnection

        ' The connection string is the first entry in appSettings, whatever its key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        CB_Category.Items.Clear()
        sql = " select Item_category FROM Setup_Category Where Delete_Flag ='0' order by Item_Category asc"
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Drop.DataSource = dt
        Try
            ' Rows are read from DG_Drop up to Rows.Count - 2, which leaves out the grid's last
            ' row. Any exception ends the fill silently and keeps the items already added.
            Dim i As Short = 0
            Do
                CB_Category.Items.Add(DG_Drop.Item(0, i).Value.ToString)
                i += 1
            Loop Until i = DG_Drop.Rows.Count - 1
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Doubles single quotes so a label can sit inside a quoted column alias. For example, Men's
    ''' becomes Men''s.
    ''' </summary>
    Private Function QuoteAlias(value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub B_Load_Details_Click(sender As Object, e As EventArgs) Handles B_Load_Details.Click
        sql = "select  o.I_ID as [Invoice#],S.Barcode,O.O_Date as [Date],o.O_ID as [Order#],od.Description, 
od.Qty,S.Category,General1 as  '" & QuoteAlias(Frm_Main.General1) & "',General2 as  '" & QuoteAlias(Frm_Main.General2) & "',General3 as  '" & QuoteAlias(Frm_Main.General3) & "',
General4 as  '" & QuoteAlias(Frm_Main.General4) & "',Choice as  '" & QuoteAlias(Frm_Main.Choice1) & "',Choice2 as  '" & QuoteAlias(Frm_Main.Choice2) & "'  
from Order_Main O, Order_Details OD, Stock S where  S.id=od.Item_id and  OD.O_Date=o.O_Date and OD.O_ID=o.O_ID  and od.delete_flag ='0'
and Od.O_Date between @FromDate and @ToDate and o.delete_flag='0'  "
        Dim dt As DataTable
        If T_Description.Text <> "" Then
            sql = sql & " and od.description like '%' + @Description + '%' "
        End If
        If CB_Category.Text <> "" Then
            sql = sql & " and s.category=@Category  "
        End If

        ' The returns half must give the same number and order of columns as the orders half.
        ' Negating Qty means a column total comes out as net sales.
        sql = sql & " Union All  Select  sd.Return_Number,S.Barcode, sd.Entry_Date,sd.Invoice_Number, sd.Description,  sd.Qty*(-1),Sd.Category,
            General1 as  '" & QuoteAlias(Frm_Main.General1) & "',General2 as  '" & QuoteAlias(Frm_Main.General2) & "',General3 as  '" & QuoteAlias(Frm_Main.General3) & "',
            General4 as  '" & QuoteAlias(Frm_Main.General4) & "',Choice as  '" & QuoteAlias(Frm_Main.Choice1) & "',Choice2 as  '" & QuoteAlias(Frm_Main.Choice2) & "'
            from Order_return_details sd,Order_return SC, Order_Details OD , Stock S where  
            S.id=od.Item_id and OD.ID=sd.OD_ID and sc.return_number=sd.return_number and sd.delete_flag='0'
            And sd.entry_date between @FromDate and @ToDate"
        ' Each SELECT in the UNION has its own WHERE, so the optional filters are appended again
        ' here.
        If T_Description.Text <> "" Then
            sql = sql & " and sd.description like '%' + @Description + '%' "
        End If
        If CB_Category.Text <> "" Then
            sql = sql & " and s.category=@Category  "
        End If

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@FromDate", DTP_From.Value.Date)
        ' Moves the end bound to 23:59:59, so entries made during the last day are included. For
        ' example, To = 5 Mar gives 5 Mar 23:59:59.
        cmd.Parameters.AddWithValue("@ToDate", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        ' Both filter parameters are always added, even when the query text does not reference
        ' them.
        cmd.Parameters.AddWithValue("@Description", T_Description.Text)
        cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
        adp = New SqlClient.SqlDataAdapter(cmd)
        dt = New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause; only B_CLOSE_Click_1 is wired to the button.
    ''' </summary>
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
End Class

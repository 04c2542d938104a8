' Lists transfer detail rows whose date falls in a chosen range and totals their cost. Load
' prepares the connection from the first app setting, and the search handler then queries, binds
' the grid and sums its Total Cost column.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Reports_Transferred_Items
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Receiver As String
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Frm_Reports_Transferred_Items_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click

        sql = "select  o.ID,O.O_Date as [Date],o.O_ID as [Transfer#],Description,Price, od.Qty as [Qty],od.cost_price as [Cost price / Piece], od.Qty * od.cost_price as [Total Cost] from Transfer_Main O, Transfer_Details OD where   OD.O_Date=o.O_Date " & _
         " and Od.O_Date between @From and @To " & _
         "and od.delete_flag ='0' " & _
         " order by o.ID asc"

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        ' Pushing the end date to 23:59:59 keeps the whole last day, so a To of the 5th matches
        ' rows up to 5th 23:59:59.
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt

        Try
            T_Total_Cost.Text = "0"
            Dim i As Int16 = 0
            Do
                ' Column 7 is Total Cost; on an empty grid the first read throws, the Catch
                ' swallows it, and the total stays 0.
                T_Total_Cost.Text = CDbl(T_Total_Cost.Text) + CDbl(DG(7, i).Value.ToString())
                i = i + 1
            Loop Until i = DG.Rows.Count
        Catch
        End Try

        ' "Standard" shows the sum with two decimals and group separators.
        T_Total_Cost.Text = Format(T_Total_Cost.Text, "Standard")
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
End Class

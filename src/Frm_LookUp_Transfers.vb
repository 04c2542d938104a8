' Lists the open transfers for the operation day, order and shift currently shown on Frm_Main, and
' hands the chosen one, or a new order, to Frm_Operations_Transfer_New. On load it copies those
' three keys into public fields, marks that scope's zero-total open transfers as status 1, then
' fills the grid. Each path sets receiver on the default transfer form instance before calling
' Show, then closes this lookup.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_LookUp_Transfers

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public receiver As String
    Public Operation_Day As String
    Public Operation_Day_Order_ID As String
    Public Shift_ID As String

    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        ' The transfer form tells a new order from an existing one by this text, so it must match
        ' the "Open Existing" value set on a row click.
        Frm_Operations_Transfer_New.receiver = "New Order"
        Frm_Operations_Transfer_New.Show()
        Me.Close()
    End Sub


    Private Sub B_Close_Click_1(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Frm_LookUp_Transfers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Switch texts according to Language
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is read by position, so it must be the first appSettings entry.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        Shift_ID = Frm_Main.T_Shift_ID.Text

        ' Closes this day, order and shift's zero-total transfers before the list is read, so
        ' they do not appear in the grid.
        sql = "update Transfer_Main set O_Status ='1', Modified_By ='ERROR' where  O_Status ='0' and total ='0' and Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID"
        cmd = New SqlCommand(sql, con)
        ' A Nothing key is sent as an empty string.
        cmd.Parameters.AddWithValue("@Operation_Day", If(Operation_Day, ""))
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", If(Operation_Day_Order_ID, ""))
        cmd.Parameters.AddWithValue("@Shift_ID", If(Shift_ID, ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' Only status '0' rows are listed, which is why the update above runs first.
        sql = " Select O_ID as [Transfer#],OM.O_Date as [Date] from Transfer_Main om where  Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID and O_Status='0' "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", If(Operation_Day, ""))
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", If(Operation_Day_Order_ID, ""))
        cmd.Parameters.AddWithValue("@Shift_ID", If(Shift_ID, ""))
        adp = New SqlDataAdapter(cmd)
        Dim ds As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(ds)
        Finally
            con.Close()
        End Try
        DG_Open_Orders.DataSource = ds
    End Sub

    Private Sub DG_Open_Orders_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Open_Orders.CellContentClick
        ' A click in the grid's last row opens nothing.
        If DG_Open_Orders.SelectedRows(0).Index = DG_Open_Orders.RowCount - 1 Then
            Exit Sub
        End If
        ' Columns 1 and 2 are read as the transfer number and date, so one column is expected
        ' before the two the query returns.
        Frm_Operations_Transfer_New.O_ID = DG_Open_Orders.Item(1, DG_Open_Orders.SelectedRows(0).Index).Value.ToString()
        Frm_Operations_Transfer_New.Entry_date = DG_Open_Orders.Item(2, DG_Open_Orders.SelectedRows(0).Index).Value.ToString()
        Frm_Operations_Transfer_New.receiver = "Open Existing"
        Frm_Operations_Transfer_New.Show()
        Me.Close()
    End Sub

End Class

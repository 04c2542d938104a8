''' <summary>
''' Shows one account's service account statement entries between two dates in a grid. The Load
''' handler builds the connection from the first app setting. The search button then opens that
''' connection, fills a fresh table and binds it to the grid, so searching relies on Load having run
''' first.
''' </summary>
Public Class Frm_Reports_Service_Account_Statement
    Dim sql As String
    Dim con As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim adp As SqlClient.SqlDataAdapter
    Dim sender As Integer

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' A C_ID of '0' gives an empty Client column; any other value is looked up by id in
        ' clients. Rows are sorted by ID.
        sql = " select  A.Entry_date ,A.Reference,A.DEBIT,CREDIT,A.BALANCE_BEFORE,A.BALANCE_AFTER,
        case A.C_ID When '0' then '' Else (Select C.Name from clients C where C.id=A.C_ID ) End as [Client] 
        from Service_Account_Statement A where  A.A_id =@A_ID and A.Entry_DATE between @FromDate and @ToDate ORDER BY A.ID ASC "
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@A_ID", T_A_ID.Text)
        cmd.Parameters.AddWithValue("@FromDate", DTP_From.Value.Date)
        ' Extends the end date to 23:59:59 so entries on the last chosen day still match BETWEEN.
        ' For example, choosing the 5th gives the 5th at 23:59:59.
        cmd.Parameters.AddWithValue("@ToDate", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        ' The Finally block closes the connection even when the query throws, and the grid is then
        ' left unchanged.
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt
    End Sub
    Private Sub Frm_Reports_Service_Account_Statement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlClient.SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Item(0)
    End Sub

End Class

' Lists active service descriptions from Setup_Description, excluding bundles and ID 0, and lets
' the user pick one to add to the bundle open in Frm_Setup_Bundle_Management. Loading the form
' sets up the connection and fills the grid, the filter button reloads it, and clicking the first
' grid column hands the chosen ID to the management form and runs its insert.
Imports System.Data.SqlClient
Imports System.Configuration.ConfigurationManager

Public Class Frm_Setup_Bundles_Add_Services
    Dim sql As String
    Dim con As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim adp As SqlClient.SqlDataAdapter
    Private Sub Frm_Setup_Bundles_Add_Services_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlClient.SqlConnection
        ' The connection string is the first entry in the application's appSettings.
        con.ConnectionString = AppSettings.Get(0)
        Load_Result()
    End Sub

    Sub Load_Result()
        ' The filter text is wrapped in wildcards, so an empty filter box matches every
        ' description.
        sql = " select ID, Description FROM Setup_Description where delete_flag='0' and Bundle <>'1' and id <>0  and description like '%' + @Description + '%' order by Description ASC "
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Description", T_Description_Filter.Text)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim table10 As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(table10)
        Finally
            con.Close()
        End Try
        DG.DataSource = table10
        ' Column 0 is the one clicked to pick a row, so the bound ID lands at index 1 and
        ' Description at index 2.
        DG.Columns(1).Visible = False
        DG.Columns(2).Width = 400
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub


    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        If e.ColumnIndex <> 0 Then Return
        ' Picking the grid's last row does nothing.
        If Not DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            ' Service_ID must be set before Insert_Bundle_Details runs, since that is how the
            ' chosen ID reaches the other form.
            Frm_Setup_Bundle_Management.Service_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
            Frm_Setup_Bundle_Management.Insert_Bundle_Details()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Load_Result()
    End Sub

End Class

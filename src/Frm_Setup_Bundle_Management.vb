' Windows form that lists the bundle rows of Setup_Description and, when one is clicked, shows the
' services linked to it through Bundle_Details. Every handler shares one connection, command and
' adapter, and each query opens and closes that connection itself. A grid click sets Bundle_ID,
' which the load and insert queries both read, so a bundle must be picked first. Insert also reads
' the public Service_ID, which this form never assigns. Deletion only sets delete_flag, and both
' queries filter on it.
Imports System.Data.SqlClient
Imports System.Data
Imports System.Configuration
Imports System.Drawing.Bitmap
Public Class Frm_Setup_Bundle_Management

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Dim Bundle_ID As String

    Public Service_ID As String

    Private Sub Frm_Setup_Bundle_Management_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The first app setting is taken as the connection string, so the order of entries in the
        ' config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Item(0)

        sql = " select ID,Description,Price FROM Setup_Description where Bundle='1' and delete_Flag='0' order by Description asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' The click handler reads index 1 as the bundle ID and index 2 as its name, so the grid's
        ' column order must keep that layout.
        DG.Columns(1).Visible = False
        DG.Columns(2).Width = 400
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub DG_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicks on the last grid row are ignored and leave the current bundle unchanged.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            ' Do Nothing 
        Else

            Bundle_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
            L_Bundle.Text = "Bundle Name:" & DG.Item(2, DG.SelectedRows(0).Index).Value.ToString

            Load_Bundle_Details()

            ' Add stays hidden until a bundle is chosen, and the insert hides it again.
            B_Add.Visible = True


        End If
    End Sub
    Public Sub Insert_Bundle_Details()
        sql = "Insert into Bundle_Details (Entry_Date,Modified_by,Delete_Flag,Bundle_ID,Service_ID) values " & "( " & _
        "@Entry_Date," & _
        "@Modified_by," & _
        "'0'," & _
        "@Bundle_ID," & _
        "@Service_ID)"

        cmd = New SqlCommand(sql, con)
        ' The date is stored as text in the current culture's format.
        cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
        cmd.Parameters.AddWithValue("@Modified_by", Frm_Login.T_USER.Text.ToUpper)
        ' An unset ID is sent as an empty string, not as a null parameter.
        cmd.Parameters.AddWithValue("@Bundle_ID", If(Bundle_ID, ""))
        cmd.Parameters.AddWithValue("@Service_ID", If(Service_ID, ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' Reloading shows the new link straight away.
        Load_Bundle_Details()
        B_Add.Visible = False

    End Sub
    Public Sub Load_Bundle_Details()
        sql = "Select bd.ID, s.Description  from Bundle_Details bd,Setup_Description s where s.ID=bd.Service_ID and bd.Bundle_Id=@Bundle_ID and bd.delete_Flag='0' order by s.description asc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Bundle_ID", If(Bundle_ID, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Details.DataSource = dt
        DG_Details.Columns(1).Visible = False
        DG_Details.Columns(2).Width = 400
    End Sub


    Private Sub B_Add_Click(ByVal sender As Object, ByVal e As EventArgs) Handles B_Add.Click
        Frm_Setup_Bundles_Add_Services.Show()
    End Sub

    Private Sub DG_Details_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DG_Details.CellContentClick
        ' DefaultButton2 makes No the default, so pressing Enter cancels the delete.
        If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Confirm Delete !") = vbYes Then
            sql = " Update Bundle_Details Set delete_flag='1',delete_user=@delete_user,delete_date =@delete_date  where ID= @ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@delete_user", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@delete_date", CStr(Now))
            ' The detail row's ID is read from column 1, matching the hidden column set in
            ' Load_Bundle_Details.
            cmd.Parameters.AddWithValue("@ID", DG_Details.Item(1, DG_Details.SelectedRows(0).Index).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' The row stays in the table, but the delete_Flag='0' filter drops it from the
            ' reloaded grid.
            Load_Bundle_Details()
        End If

    End Sub
End Class

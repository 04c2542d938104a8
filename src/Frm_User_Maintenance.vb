' Shows non-deleted users in a grid and passes a clicked row to the user editor. On load the form
' applies the main form's language and layout, builds its connection from the first appSettings
' entry, and fills the grid. Clicking a row opens Frm_New_User in "Update" mode and closes this
' form.
Imports System.Data.SqlClient

Public Class Frm_User_Maintenance
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_User_Maintenance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.[Get](0)
        load_Grid()
    End Sub

    Private Sub DG_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicks on the grid's last row are ignored.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            Exit Sub
        End If
        Try
            ' Cells are read by column position, so these indexes must match the grid's column
            ' order. Any error is swallowed and the form stays open.
            Frm_New_User.CB_Access_Right.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
            Frm_New_User.ID = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
            Frm_New_User.U_ID = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
            Frm_New_User.Receiver = "Update"
            Frm_New_User.Show()
            Me.Close()
        Catch : End Try
    End Sub

    Sub load_Grid()
        ' Access codes map to role labels, and any unlisted code shows as 'Cashier'. For example,
        ' '4' becomes 'Shift Manager' and '7' becomes 'Cashier'. The SUPPORT account and rows
        ' whose Delete_Flag is not '0' are excluded.
        sql = " select user_name as [USER NAME], " & vbCrLf & "case access_right when '2' then 'Admin' when '1' then 'Manager' when '999'" & vbCrLf & "then 'No Access' when '3' then 'Receptionist' " & vbCrLf & "when '4' then 'Shift Manager' when '5' then 'Shift Leader' when '10' then 'Sales' ELSE 'Cashier' END " & vbCrLf & "as [ACCESS RIGHT],id " & vbCrLf & "from users WHERE USER_NAME <>'SUPPORT' and Delete_Flag='0' "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        With DG
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG"
            DG.Columns(3).Visible = False
        End With

        Try
            ' The check runs after the body, so row 0 is always styled and styling stops before
            ' the last row.
            Dim i As Int16 = 0
            Do
                DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                DG.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DG.Rows(i).Height = 30
                i += 1
            Loop Until i = DG.Rows.Count - 1
        Catch : End Try
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class

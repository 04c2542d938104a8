' Maintains the list of item sizes stored in the Setup_Size table, using a grid and a text box. On
' load the form applies the default language and layout, builds a connection from the first app
' setting, and fills the grid. Adding first counts matching rows and inserts the size in upper
' case only when none exist. Selecting a grid row shows the update and delete buttons, which act
' on that row's size. Every action opens and closes the one shared connection around each command,
' then reloads the grid, which also clears and refocuses the text box.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Setup_Size
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub Frm_Setup_Size_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection

        ' The connection string is read by position, as the first appSettings entry rather than by
        ' key, so reordering the config entries changes which database is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub
    ''' <summary>
    ''' Reloads DG sorted by size. The Finally block closes the connection even when the query
    ''' throws, so the next command can open it again.
    ''' </summary>
    Sub load_grid()
        sql = " select Item_Size as [SIZE] FROM Setup_Size order by Item_Size ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            ' Fill runs the select itself and loads its rows into dt, and those rows are what the
            ' grid shows.
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt
        T_Size.Clear()
        T_Size.Focus()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Only a completely empty box is rejected, so text made of spaces still passes.
            If T_Size.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Size can not be Empty")
            Else
                sql = " select count(ID)FROM Setup_Size where Item_Size=@Item_Size "
                cmd = New SqlCommand(sql, con)
                ' The count uses the text as typed, but the insert stores it upper-cased. Whether
                ' "m" matches a stored "M" therefore depends on the column's collation.
                cmd.Parameters.AddWithValue("@Item_Size", T_Size.Text.ToString)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                DG1.DataSource = dt
                Dim ll As String
                ' The hidden DG1 grid receives the count, so cell (0, 0) holds it. Any count other
                ' than "0" is reported as existing.
                ll = DG1(0, 0).Value.ToString
                If ll <> "0" Then
                    Cls_Other_Functions.LocalizedMsgBox("Size Already Exists!")
                Else
                    sql = "insert into Setup_Size (Item_Size) values (@Item_Size)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Item_Size", T_Size.Text.ToString.ToUpper)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
                    load_grid()

                End If
            End If
        Catch ex As Exception
            ' Closing here covers a failure after Open, and the raw exception message is then
            ' shown to the user.
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            Dim msg, title, style, response
            msg = "Are you sure you want to Update the Size Entry ?"
            ' The flags add up to 4 + 16 + 256: Yes/No buttons, a critical icon, and No as the
            ' default button, so pressing Enter does not confirm.
            style = vbYesNo + vbCritical + vbDefaultButton2
            title = "Confirm Update !"
            response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
            If response = vbYes Then
                ' Rows are matched by their old size text, so every row holding that size is
                ' renamed.
                sql = "Update Setup_Size set Item_Size=@New_Size where Item_Size= @Old_Size"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@New_Size", T_Size.Text.ToString.ToUpper)
                ' The old size comes from column 1 of the selected row. If no row is selected this
                ' throws, and the Catch below handles it.
                cmd.Parameters.AddWithValue("@Old_Size", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The grid reloads and both buttons hide whether the user confirmed, declined or hit an
        ' error.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim msg, title, style, response
            msg = "Are you sure you want to Delete the Size Entry ?"
            style = vbYesNo + vbCritical + vbDefaultButton2
            title = "Confirm Delete !"
            response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
            If response = vbYes Then
                sql = " Delete Setup_Size  where Item_Size= @Item_Size"
                cmd = New SqlCommand(sql, con)
                ' Deletes every row whose size equals the selected row's column 1 value.
                cmd.Parameters.AddWithValue("@Item_Size", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub T_Size_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Size.KeyPress
        ' Character code 39 is the apostrophe. Swallowing it keeps single quotes out of the size
        ' text.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicks on the grid's last row are ignored. When adding rows is enabled, that row is the
        ' empty new-row placeholder.
        If DG.SelectedRows(0).Index <> (DG.RowCount - 1) Then
            B_Delete.Visible = True
            B_Update.Visible = True
            T_Size.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
        End If

    End Sub
End Class

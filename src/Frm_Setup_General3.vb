' Keeps a one-column lookup table, Setup_General3, which is listed in a grid and can be added to,
' renamed and deleted from. Load applies language and layout, builds the shared connection from
' the first app setting and calls load_grid. Each handler opens and closes that one connection
' around every command. Update and delete always reload the grid afterwards, and add reloads it
' only after a successful insert. A grid click copies the selected value into T_General and shows
' the update and delete buttons, which act on that row's value.
Imports System.Data.SqlClient
Public Class Frm_Setup_General3
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    ''' <summary>
    ''' Read once from Frm_Main.General3 when the form is created; it serves as the form caption,
    ''' the label text and the column alias in load_grid.
    ''' </summary>
    Dim General As String = Frm_Main.General3
    Private Sub Frm_Setup_General3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        Me.Text = "Setup -->" & General
        L_General.Text = General

        con = New SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        load_grid()
    End Sub

    Sub load_grid()
        ' The alias is built from General, so any single quote in it is doubled to keep the SQL
        ' literal closed; the grid header then shows that text.
        sql = " select General as  '" & Replace(General, "'", "''") & "' FROM Setup_General3 order by General ASC "

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt

        ' After each reload the box is emptied and focused, ready for a new entry.
        T_General.Clear()
        T_General.Focus()
    End Sub

    Private Sub T_General_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles T_General.KeyPress
        ' Character code 39 is the apostrophe, and marking it handled drops it, so typed input
        ' never contains a single quote.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
            Exit Sub
        Else
            e.Handled = False
        End If

    End Sub


    Private Sub DG_CellContentClick_1(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicking the last row jumps to label 10, which leaves the box and both buttons
        ' unchanged.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then GoTo 10
        B_Delete.Visible = True
        B_Update.Visible = True
        ' Column index 1 of the selected row is the value that update and delete later use as the
        ' old text.
        T_General.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString

10:
    End Sub

    Private Sub B_Add_Click(sender As System.Object, e As System.EventArgs) Handles B_Add.Click
        Try
            ' Empty text is refused before any query runs.
            If T_General.Text = "" Then LocalizedMsgBox(General & "is mandatory") : Exit Sub
            sql = " select count(ID)FROM Setup_General3 where General=@General "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@General", T_General.Text.ToString)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            DG1.DataSource = dt1

            ' The count query returns one cell, read here as text; anything other than "0", for
            ' example "2", means the value already exists and the insert is skipped.
            Dim DATA As String = DG1.Item(0, 0).Value.ToString

            If DATA <> "0" Then LocalizedMsgBox("Item already Exists!") : Exit Sub

            sql = "insert into Setup_General3 (General) values (@General)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@General", T_General.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            LocalizedMsgBox("Entry succeffuly Saved")
            load_grid()

        Catch ex As Exception
            LocalizedMsgBox(ex.Message)
        Finally
            con.Close()
        End Try

    End Sub

    Private Sub B_Close_Click(sender As System.Object, e As System.EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub B_Update_Click_1(sender As Object, e As System.EventArgs) Handles B_Update.Click
        Try
            ' Only a Yes answer goes on; No skips straight to the reload below.
            Dim ID As Object = LocalizedMsgBox("Are you sure you want to Update the entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !")
            If ID = MsgBoxResult.Yes Then
                If T_General.Text = "" Then LocalizedMsgBox(General & "is mandatory") : Exit Sub
                ' Only another stored text counts, so an update that keeps the old text is not refused.
                sql = " select count(ID)FROM Setup_General3 where General=@General and General<>@OldGeneral "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@General", T_General.Text.ToString)
                cmd.Parameters.AddWithValue("@OldGeneral", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                adp = New SqlDataAdapter(cmd)
                Dim dt1 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt1)
                con.Close()
                DG1.DataSource = dt1
                ' The count excludes rows holding the old text, so saving the same value again is
                ' not blocked.
                If DG1.Item(0, 0).Value.ToString <> "0" Then LocalizedMsgBox("Item already Exists!") : Exit Sub

                ' Rows are matched by their old text, so every row holding that text is renamed.
                sql = "Update Setup_General3 set General=@NewGeneral where General= @OldGeneral"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@NewGeneral", T_General.Text)
                cmd.Parameters.AddWithValue("@OldGeneral", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            LocalizedMsgBox(ex.Message)
        Finally
            con.Close()
        End Try
        ' This runs after Finally, even when the user answered No or an error was shown, and
        ' hiding the buttons forces a fresh grid click before the next update or delete.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As System.Object, e As System.EventArgs) Handles B_Delete.Click
        Try
            Dim ID As Object = LocalizedMsgBox("Are you sure you want to Delete the Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
            If ID = MsgBoxResult.Yes Then
                ' Rows are deleted by text, so every row holding that value is removed.
                sql = " Delete Setup_General3  where General= @General"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@General", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            LocalizedMsgBox(ex.Message)
        Finally
            con.Close()
        End Try

        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub
End Class

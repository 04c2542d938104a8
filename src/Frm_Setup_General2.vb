' Maintains the Setup_General2 lookup table in SQL Server through a form that lists, adds, renames
' and deletes its General text entries. On load the form applies language and layout, builds the
' shared connection and fills the grid through load_grid. Each write handler opens and closes that
' one connection around a single command, then calls load_grid to refresh the grid and reset the
' text box. Clicking a grid row copies its text into the box and reveals the Update and Delete
' buttons, which act on that row's text and are hidden again afterwards.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Setup_General2
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Copied from Frm_Main.General2 when the form is created, and reused as the window title,
    ''' label text, grid column header and message prefix.
    ''' </summary>
    Dim General As String = Frm_Main.General2


    Private Sub Frm_Setup_General2_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)

        Me.Text = "Setup -->" + General
        L_General.Text = General
        con = New SqlConnection
        ' Takes the first appSettings entry as the connection string, so that entry's position in
        ' the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub

    Sub load_grid()
        ' The column alias is General's text, with single quotes doubled so it stays valid inside
        ' the quoted alias, which makes the grid header show that text.
        sql = " select General as  '" + General.Replace("'", "''") + "' FROM Setup_General2 order by General ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' Rebinding replaces whatever was shown; clearing and focusing the box afterwards readies
        ' it for the next entry.
        DG.DataSource = dt
        T_General.Clear()
        T_General.Focus()
    End Sub


    Private Sub T_General_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_General.KeyPress
        ' Code 39 is the apostrophe, so that character is swallowed and never reaches the text
        ' box.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        ' The grid's last row is excluded, so clicking it leaves the buttons and text box
        ' unchanged.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then

            B_Delete.Visible = True
            B_Update.Visible = True

            T_General.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
        End If
    End Sub
    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        Try
            If T_General.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox(General + "is mandatory")
                Exit Sub
            End If

            sql = " select count(ID)FROM Setup_General2 where General=@General "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@General", T_General.Text.ToString)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG1.DataSource = dt
            Dim z As String
            ' The hidden grid DG1 only holds the one-cell count result; a count other than "0"
            ' means the text is already stored.
            z = DG1.Item(0, 0).Value.ToString
            ' For example, if the text already exists once, the count is "1", so the insert is
            ' skipped.
            If z <> "0" Then
                Cls_Other_Functions.LocalizedMsgBox("Item already Exists!")
                Exit Sub
            Else
                sql = "insert into Setup_General2 (General) values (@General)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@General", T_General.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
                load_grid()
            End If

        Catch ex As Exception
            ' Closes here because the failure may occur while the connection is still open, and
            ' the next handler's Open call would fail on an open connection.
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub B_Update_Click_1(sender As Object, e As EventArgs) Handles B_Update.Click

        Try
            Dim k = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the entry ?", vbYesNo Or vbCritical Or vbDefaultButton2, "Confirm Update !")

            If k = vbYes Then
                ' Rows are matched by their old text rather than by ID, so every row holding that
                ' text is renamed.
                sql = "Update Setup_General2 set General=@NewGeneral where General=@OldGeneral"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@NewGeneral", T_General.Text)
                cmd.Parameters.AddWithValue("@OldGeneral", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' Runs whether the user confirmed, declined or hit an error, so the grid always reloads
        ' and the buttons hide until another row is clicked.
        load_grid()

        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim k = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Entry ?", vbYesNo Or vbCritical Or vbDefaultButton2, "Confirm Delete !")

            If k = vbYes Then
                ' As with the update, this removes every row whose text equals the selected one.
                sql = " Delete Setup_General2  where General=@General"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@General", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString())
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

End Class

' Maintains the list of values in the Setup_General1 table through a Windows Forms screen: it
' shows them in the DG grid and lets the user add, rename or delete one. The caption comes from
' Frm_Main.General1 and is used for the form title, the label and the grid's column header. All
' handlers share one connection and the sql, cmd and adp fields, opening and closing the
' connection around each statement, so Load must run before any button. After an update or delete,
' and after a successful add, load_grid refreshes the grid and clears the text box.
Imports System
Imports System.Configuration
Imports System.Data.SqlClient
Public Class Frm_Setup_General1
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim General As String
    Private Sub Frm_Setup_General1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        General = Frm_Main.General1
        Me.Text = "Setup -->" + General
        L_General.Text = General
        con = New SqlConnection
        ' The connection string is the first appSettings entry, so the order of entries in the
        ' config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_grid()

    End Sub
    Sub load_grid()
        ' The caption becomes the column alias by concatenation; doubling single quotes keeps a
        ' caption with an apostrophe a valid quoted alias.
        sql = " select General as  '" + Replace(General, "'", "''") + "' FROM Setup_General1 order by General ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        ' Fill runs the select and supplies the rows that the grid shows.
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        T_General.Clear()
        T_General.Focus()

    End Sub

    Private Sub T_General_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_General.KeyPress
        ' Character code 39 is the apostrophe; marking it handled drops the keystroke, so typed
        ' values never contain a single quote.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub DG_CellContentClick_1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' A click on the grid's last row does nothing. A click on any other row shows Update and
        ' Delete and copies the cell at column index 1 into the text box.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
        Else
            B_Delete.Visible = True
            B_Update.Visible = True
            T_General.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
        End If
    End Sub

    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        If T_General.Text = "" Then
            LocalizedMsgBox(General + "is mandatory")
        Else
            ' The count lands in the DG1 grid and is read back from its first cell. A nonzero
            ' count, such as 1 for a value already stored, stops the insert.
            sql = " select count(ID)FROM Setup_General1 where General=@General "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@General", T_General.Text.ToString)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG1.DataSource = dt
            Dim idx As String
            idx = DG1.Item(0, 0).Value.ToString
            If (idx <> "0") Then
                LocalizedMsgBox("Item already Exists!")
            Else
                sql = "insert into Setup_General1 (General) values (@General)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@General", T_General.Text)
                ' Finally closes the connection if the insert throws, but the exception still
                ' propagates, which skips the success message and the reload.
                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try
                LocalizedMsgBox("Entry succeffuly Saved")
                load_grid()
            End If
        End If
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub B_Update_Click_1(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            Dim msg As Object = LocalizedMsgBox("Are you sure you want to Update the entry ?",
                                                MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Confirm Update !")
            If msg = vbYes Then
                ' Rows are matched by their old text, so every row holding that text is renamed.
                sql = "Update Setup_General1 set General=@NewGeneral where General= @OldGeneral"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@NewGeneral", T_General.Text)
                cmd.Parameters.AddWithValue("@OldGeneral", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            ' The connection is closed here so that the next handler's Open does not fail on an
            ' already open connection.
            con.Close()
            LocalizedMsgBox(ex.Message)
        End Try
        ' Errors are reported above; the grid reloads and the buttons hide either way.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim msg As Object = LocalizedMsgBox("Are you sure you want to Delete the Entry ?",
                                                MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Confirm Delete !")
            If msg = vbYes Then
                ' Every row whose General equals the selected value is removed.
                sql = " Delete Setup_General1  where General= @General"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@General", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            con.Close()
            LocalizedMsgBox(ex.Message)
        End Try
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

End Class

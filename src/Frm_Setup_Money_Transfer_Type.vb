' Maintains the Setup_Money_Transfer_Type lookup table. A grid lists the rows, and the text box
' adds, renames or deletes a type. The connection string is set in Load, and load_grid is then
' called, so every later handler expects con to be ready. The sql, cmd and adp fields are reused
' by every handler, and con is opened and closed around each statement. Every add, update or
' delete finishes by calling load_grid, which refreshes the grid and clears the text box.
Imports System.Data.SqlClient
Public Class Frm_Setup_Money_Transfer_Type


    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim General As String


    Private Sub Frm_Setup_Money_Transfer_Type_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' Get(0) reads the first appSettings entry by position, so reordering the config entries
        ' changes which database is used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub


    ''' <summary>
    ''' The grid and the text box are reset together, so any caller gets an empty, focused input
    ''' after the reload.
    ''' </summary>
    Sub load_grid()
        sql = " select ID,Type FROM Setup_Money_Transfer_Type  order by Type ASC "
        cmd = New SqlCommand(sql, con)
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
        ' Update and delete read the row ID from grid column 1, and the click handler reads the
        ' type from column 2. Hiding column 1 keeps the ID value readable without showing it.
        DG.Columns(1).Visible = False
        T_General.Clear()
        T_General.Focus()

    End Sub
    Private Sub T_General_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_General.KeyPress
        ' Character code 39 is the apostrophe, so typing a single quote is swallowed. This only
        ' filters keystrokes.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        ' Requires a selected row and ignores the grid's last row. The Update and Delete buttons
        ' appear only after a click on an earlier row.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            B_Delete.Visible = True
            B_Update.Visible = True
            T_General.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
        End If

    End Sub

    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        If T_General.Text = "" Then
            LocalizedMsgBox("Type is mandatory")
        Else
            ' A blank field is rejected first, so the duplicate check only runs on non-empty
            ' input. Matching follows the database column's collation.
            sql = " select count(ID)FROM Setup_Money_Transfer_Type where Type=@Type  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Type", T_General.Text.ToString)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As New DataTable
            con.Open()
            Try
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt1)
            Finally
                con.Close()
            End Try
            ' The count goes through the helper grid DG1 and is read back from its first cell as
            ' text. "0" means no row already has this type.
            DG1.DataSource = dt1
            Dim Count_ItemName As String
            Count_ItemName = DG1.Item(0, 0).Value.ToString
            If Count_ItemName <> "0" Then
                LocalizedMsgBox("Item already Exists!")
            Else
                sql = "insert into Setup_Money_Transfer_Type (Type) values (@Type)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Type", T_General.Text)
                con.Open()
                Try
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
        If T_General.Text = "" Then
            LocalizedMsgBox("Type is mandatory")
            Exit Sub
        End If
        Try
            ' DefaultButton2 makes No the default, so pressing Enter cancels.
            Dim result As Object = LocalizedMsgBox("Are you sure you want to Update the entry ?",
                                                             MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
                                                             "Confirm Update !")
            If result = vbYes Then

                ' The current row is excluded by ID. For example, saving ID 5 with its existing
                ' name counts 0 matches and is allowed, while taking another row's name counts 1
                ' and is refused.
                sql = " select count(ID) FROM Setup_Money_Transfer_Type where Type=@Type and ID<>@ID "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Type", T_General.Text)
                ' The ID is sent as text taken from the hidden column of the selected row.
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                Dim dup As Integer
                con.Open()
                Try
                    dup = CInt(cmd.ExecuteScalar())
                Finally
                    con.Close()
                End Try
                If dup > 0 Then
                    LocalizedMsgBox("Item already Exists!")
                Else
                sql = "Update Setup_Money_Transfer_Type set Type=@Type
        where ID= @ID
         "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Type", T_General.Text)
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                Try
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' The grid reloads and the buttons are hidden even after a cancel or an error, so the user
        ' must reselect a row before editing again.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False

    End Sub
    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim result As Object = LocalizedMsgBox("Are you sure you want to Delete the Entry ?",
                                                        MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
                                                        "Confirm Delete !")

            If result = vbYes Then
                sql = " Delete Setup_Money_Transfer_Type  where ID= @ID
                "
                cmd = New SqlCommand(sql, con)
                ' Deletes exactly the selected row by its hidden ID; Type is not consulted.
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                Try
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

End Class

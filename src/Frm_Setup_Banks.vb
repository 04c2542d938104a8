' Maintains the list of bank names in the Setup_Bank table through one grid, one text box and add,
' update and delete buttons. One form-level connection is shared by every handler and is opened
' and closed around each command. load_grid reloads the grid in name order and clears the text
' box, and it runs after load and after each change. Clicking a grid row copies its name into the
' text box and shows the update and delete buttons, which both handlers hide again afterwards.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Setup_Banks
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Setup_Banks_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first entry in the application's appSettings section, read
        ' by position rather than by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If T_Bank.Text = "" Then
                MsgBox("Bank can not be Empty")
            Else
                ' The count comes back as a one-cell table bound to DG1, and cell (0, 0) is then
                ' read as text, so "0" means no row with that exact name yet.
                sql = " select count(ID)FROM Setup_Bank where " & _
                        "Bank=@Bank "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Bank", T_Bank.Text.ToString)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable()
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                Me.DG1.DataSource = dt
                Dim x As String
                x = (DG1(0, 0).Value.ToString)
                If x <> "0" Then
                    MsgBox("Bank Already Exists!")
                Else
                    sql = "insert into Setup_Bank (Bank) values (@Bank)"
                    cmd = New SqlCommand(sql, con)
                    ' The name is stored in upper case, while the duplicate check above used the
                    ' text as typed.
                    cmd.Parameters.AddWithValue("@Bank", T_Bank.Text.ToString.ToUpper)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    MsgBox("Entry succeffuly Saved")
                    load_grid()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on every path, including after a successful insert that already closed the
            ' connection.
            con.Close()
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            Dim Q As Object = "Are you sure you want to Update the Bank Entry ?"
            Dim style As Object = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
            Dim title As Object = "Confirm Update !"
            Dim Response As Object = LocalizedMsgBox(Q, style, title)
            If Response = vbYes Then ' User chose Yes.
                ' Every row whose name equals the selected row's value is renamed, and the new
                ' value is upper-cased like an insert.
                sql = "Update Setup_Bank set Bank=@NewBank where Bank= @OldBank"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@NewBank", T_Bank.Text.ToString.ToUpper)
                ' The old name is taken from column 1 of the first selected grid row, and that
                ' value becomes the WHERE key.
                cmd.Parameters.AddWithValue("@OldBank", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The reload and the hiding of both buttons happen whether the user confirmed, declined or
        ' hit an error.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim Q As Object = "Are you sure you want to Delete the Bank Entry ?"
            Dim style As Object = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
            Dim title As Object = "Confirm Delete !"
            Dim Response As Object = LocalizedMsgBox(Q, style, title)
            If Response = vbYes Then ' User chose Yes.
                sql = " Delete Setup_Bank  where Bank= @Bank"
                cmd = New SqlCommand(sql, con)
                ' Deletes every row whose name equals the value in column 1 of the selected grid
                ' row.
                cmd.Parameters.AddWithValue("@Bank", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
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

    ''' <summary>
    ''' Also clears and focuses the text box, so any caller loses whatever was typed.
    ''' </summary>
    Sub load_grid()
        sql = " select Bank as [BANK] FROM Setup_Bank order by Bank ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        Me.DG.DataSource = dt
        T_Bank.Clear()
        T_Bank.Focus()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicks on the grid's last row are ignored, and the buttons stay hidden.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            B_Delete.Visible = True
            B_Update.Visible = True
            T_Bank.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
        End If

    End Sub

    Private Sub T_Bank_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Bank.KeyPress
        ' Character code 39 is the apostrophe, so that key is swallowed and never reaches the text
        ' box.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Bank_TextChanged(sender As Object, e As EventArgs) Handles T_Bank.TextChanged

    End Sub
End Class

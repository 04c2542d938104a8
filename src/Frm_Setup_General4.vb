' Keeps a one-column list of values in the Setup_General4 table, edited through the grid DG and
' the text box T_General. Load sets language, layout and caption, then builds the connection that
' every handler reuses, and load_grid fills DG. Clicking a grid row copies its value into
' T_General and shows Update and Delete. Add, Update and Delete each run parameterized SQL,
' opening and closing the shared connection around it, then reload the grid.
Imports System.Data
Imports System.Data.SqlClient

Public Class Frm_Setup_General4
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Read from Frm_Main.General4 when the form instance is created; it serves as caption, label
    ''' text and the grid column header.
    ''' </summary>
    Dim General As String = Frm_Main.General4
    Private Sub Frm_Setup_General4_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)


        ControlCustomizer.LayoutConfigFromMain(Me)

        Me.Text = "Setup -->" & General
        L_General.Text = General
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so its order in the
        ' config file matters.
        con.ConnectionString = Configuration.ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub
    Sub load_grid()
        ' The header text is embedded as a quoted alias, so single quotes are doubled to keep the
        ' literal closed, e.g. Men's becomes 'Men''s'.
        sql = " select General as  '" & Replace(General, "'", "''") & "' FROM Setup_General4 order by General ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        DG.DataSource = dt
        ' Each reload, including those after add, update and delete, leaves an empty, focused box
        ' for the next entry.
        T_General.Clear()
        T_General.Focus()
    End Sub

    Private Sub T_General_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_General.KeyPress
        If Asc(e.KeyChar) = 39 Then   ' Disable the "'" character
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub DG_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' A click on the grid's last row is ignored, so Update and Delete stay hidden and the box
        ' keeps its text.
        If (DG.SelectedRows(0).Index = DG.RowCount - 1) Then
            Exit Sub
        End If
        B_Delete.Visible = True
        B_Update.Visible = True
        ' The value is read from column index 1, so the grid must keep the General column at that
        ' position.
        T_General.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
    End Sub

    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        Try
            ' Only an empty box is rejected; a value of spaces passes.
            If T_General.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox(General & "is mandatory")
                Exit Sub
            End If
            ' An exact match is counted, compared under the database's collation.
            sql = " select count(ID)FROM Setup_General4 where General=@General "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@General", T_General.Text.ToString)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG1.DataSource = dt
            Dim al As String
            ' The count comes back through the hidden grid DG1, and a count other than 0 means the
            ' value is already stored.
            al = DG1.Item(0, 0).Value.ToString
            If al <> "0" Then
                Cls_Other_Functions.LocalizedMsgBox("Item already Exists!")
                Exit Sub
            End If
            sql = "insert into Setup_General4 (General) values (@General)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@General", T_General.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
            load_grid()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing again here covers an exception thrown while the connection was open.
            con.Close()
        End Try
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub B_Update_Click_1(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            Dim msg, style, title, response
            msg = "Are you sure you want to Update the entry ?"
            style = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical + MsgBoxStyle.YesNo
            title = "Confirm Update !"
            response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
            If response = vbYes Then
                ' Rows are matched by their old text, so every row holding that value is renamed;
                ' the duplicate check in Add normally keeps this to one row.
                sql = "Update Setup_General4 set General=@General where General=@OldGeneral"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@General", T_General.Text)
                ' The old value comes from the selected grid row, not the text box, which holds
                ' the new value.
                cmd.Parameters.AddWithValue("@OldGeneral", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
        ' These steps run even after No or an error, so the user must select a row again before
        ' another update or delete.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim msg, style, title, response
            msg = "Are you sure you want to Delete the Entry ?"
            style = MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical + MsgBoxStyle.YesNo
            title = "Confirm Delete !"
            response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
            If response = vbYes Then
                ' Every row equal to the selected value is removed.
                sql = " Delete Setup_General4  where General=@General"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@General", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try

        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

End Class

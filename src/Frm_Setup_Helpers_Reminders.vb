' Maintains a table of SMS types and bodies through a grid and two text boxes, offering add,
' update and delete of rows. Every handler shares the same connection, command and adapter fields,
' and each opens the connection just around its own command and closes it afterwards. After any
' change, load_grid reloads every row and clears the inputs, so the grid always reflects the
' table. Update and Delete act on the selected grid row, and their buttons are shown only after a
' row click copies that row into the text boxes.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json.Linq

Public Class Frm_Setup_Helpers_Reminders
    ''' <summary>
    ''' The handlers reuse these fields: each one replaces cmd and adp before use, while con is
    ''' created once in Load.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Setup_Helpers_Reminders_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is the first entry in the appSettings section, taken by position
        ' rather than by key.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        load_grid()

    End Sub

    ''' <summary>
    ''' Every add, update and delete ends by calling this, which reloads all rows ordered by ID and
    ''' then resets the entry boxes.
    ''' </summary>
    Sub load_grid()
        sql = " select ID, SMS_TYPE,SMS_BODY from Setup_Helpers_SMS_Type order by ID asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()

        con.Open()
        adp.SelectCommand.ExecuteNonQuery()

        adp.Fill(dt)
        con.Close()

        DG.DataSource = dt
        ' Column 1 stays hidden, but the update and delete handlers still read it as the row ID.
        DG.Columns(1).Visible = False
        ' Clears the default selection of the first row after a reload, so no row appears chosen;
        ' this line expects the grid to have at least one row.
        DG.Rows(0).Selected = False
        T_SMS_Type.Clear()
        T_SMS_Body.Clear()
        T_SMS_Type.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try

            ' The fields are checked in order, so only the first empty one is reported and nothing
            ' is written.
            If T_SMS_Type.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("SMS Type can not be Empty")
            ElseIf T_SMS_Body.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("SMS Body can not be Empty")
            Else
                ' Counts existing rows with the same type text, so a type that is already stored
                ' gives a count of 1 and the insert is skipped.
                sql = " select count(ID)FROM Setup_Helpers_SMS_Type where SMS_Type=@SMS_Type "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.Add("@SMS_Type", SqlDbType.NVarChar).Value = T_SMS_Type.Text
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable()

                con.Open()
                adp.SelectCommand.ExecuteNonQuery()

                adp.Fill(dt)
                con.Close()

                DG1.DataSource = dt
                Dim count As String
                ' The count arrives as text through the hidden grid DG1, and any value other than
                ' "0" stops the insert.
                count = DG1(0, 0).Value.ToString

                If count <> "0" Then

                    Cls_Other_Functions.LocalizedMsgBox("SMS Type Already Exists!")
                    Exit Sub
                End If

                sql = "insert into Setup_Helpers_SMS_Type (SMS_Type,SMS_Body) values (@SMS_Type,@SMS_Body)"
                cmd = New SqlCommand(sql, con)

                cmd.Parameters.Add("@SMS_Type", SqlDbType.NVarChar).Value = T_SMS_Type.Text
                cmd.Parameters.Add("@SMS_Body", SqlDbType.NVarChar).Value = T_SMS_Body.Text

                con.Open()
                Try
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try

                Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")

                ' Reloading clears both boxes, ready for the next entry.
                load_grid()

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click

        Try
            Dim D, v As Object

            D = "Are you sure you want to Update ?"
            ' Only a Yes result goes on to the update, and any other answer skips straight to the
            ' reload below.
            v = Cls_Other_Functions.LocalizedMsgBox(D, 276, "Confirm Update !")
            If v = MsgBoxResult.Yes Then

                sql = "Update Setup_Helpers_SMS_Type set SMS_Type=@SMS_Type,SMS_Body=@SMS_Body 
                where ID=@ID "

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.Add("@SMS_Type", SqlDbType.NVarChar).Value = T_SMS_Type.Text
                cmd.Parameters.Add("@SMS_Body", SqlDbType.NVarChar).Value = T_SMS_Body.Text
                ' The ID comes from hidden column 1 of the selected row; with no row selected this
                ' throws, and the Catch shows the error instead of updating.
                cmd.Parameters.Add("@ID", SqlDbType.NVarChar).Value = DG(1, DG.SelectedRows(0).Index).Value.ToString
                con.Open()
                Try
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs after a success, a declined prompt or a caught error alike, so the boxes are
        ' cleared and both buttons hidden until the next row click.
        load_grid()

        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click

        Try
            Dim D, v As Object

            D = "Are you sure you want to Delete ?"
            v = Cls_Other_Functions.LocalizedMsgBox(D, 276, "Confirm Delete !")
            If v = MsgBoxResult.Yes Then

                sql = " Delete Setup_Helpers_SMS_Type  where  ID= @ID"

                cmd = New SqlCommand(sql, con)
                ' Reads the same hidden ID column as the update. With no selected row the
                ' exception reaches the Catch, and nothing is deleted.
                cmd.Parameters.Add("@ID", SqlDbType.NVarChar).Value = DG(1, DG.SelectedRows(0).Index).Value.ToString
                con.Open()
                Try
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        load_grid()

        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub T_Size_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_SMS_Body.KeyPress
        ' Character code 39 is the apostrophe, and marking the keypress handled drops it from the
        ' body box, while every other key passes through.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        Try
            ' A click on the grid's last row does nothing, and errors such as having no selected
            ' row are swallowed by the empty Catch. Otherwise the buttons appear and columns 2 and
            ' 3 fill the boxes for editing.
            If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
                B_Delete.Visible = True
                B_Update.Visible = True
                T_SMS_Type.Text = DG(2, DG.SelectedRows(0).Index).Value.ToString
                T_SMS_Body.Text = DG(3, DG.SelectedRows(0).Index).Value.ToString
            End If
        Catch

        End Try

    End Sub

End Class

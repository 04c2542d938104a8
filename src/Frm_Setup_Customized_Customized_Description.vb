' Maintains the rows of the Setup_Customized_Description table, each a description with a 1/0
' license flag shown as the Reminder column. Load builds the shared connection and calls
' load_grid, which refills grid DG and resets the text box. The add, update and delete handlers
' each run parameterized SQL on that one connection, opening and closing it around every command,
' and then reload the grid. Clicking a grid row copies its values into the text box and check box
' and shows Update and Delete, which those two handlers hide again. Duplicate checks put a COUNT
' result into grid DG1 and read its first cell.
Imports System.Data.SqlClient
Public Class Frm_Setup_Customized_Customized_Description

    ''' <summary>
    ''' These fields are shared by every handler and are overwritten by each query.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Setup_Customized_Customized_Description_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is the first appSettings entry, by position rather than by key.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        ' Only the exact text "True" shows the license check box; any other value or a missing key
        ' hides it.
        If System.Configuration.ConfigurationManager.AppSettings.Get("License Service") = "True" Then
            CB_License.Visible = True

        Else
            CB_License.Visible = False
        End If

        load_grid()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Sub load_grid()
        ' The grid is reloaded in full after every add, update and delete, sorted by description.
        sql = " select Customized_Description as [Customized_Description],License as [Reminder] FROM Setup_Customized_Description order by Customized_Description ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' The Reminder column follows the same setting as the license check box in Load.
        If System.Configuration.ConfigurationManager.AppSettings.Get("License Service") = "True" Then
            DG.Columns(2).Visible = True

        Else
            DG.Columns(2).Visible = False
        End If

        ' Clearing the box after each reload leaves the form ready for the next new entry.
        T_Customized_Description.Clear()

        T_Customized_Description.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try


            ' An empty box stops the save, but text made only of spaces is accepted.
            If T_Customized_Description.Text = "" Then
                LocalizedMsgBox("Customized_Description can not be Empty")

            Else

                ' The count is taken against the text as typed, while the insert below stores it
                ' in upper case.
                sql = " select count(ID)FROM Setup_Customized_Description where Customized_Description=@Customized_Description "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Customized_Description", T_Customized_Description.Text.ToString)
                adp = New SqlDataAdapter(cmd)

                Dim dt1 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt1)
                con.Close()
                DG1.DataSource = dt1

                ' The single COUNT value is read from cell (0,0) of DG1, so "0" means no match
                ' exists.
                Dim exst As String = DG1.Item(0, 0).Value.ToString


                If exst <> "0" Then
                    LocalizedMsgBox("Customized_Description Already Exists!")

                Else
                    Dim License As String

                    ' The flag is stored as the text "1" or "0", which the row click compares
                    ' against "1".
                    If CB_License.Checked Then
                        License = "1"
                    Else
                        License = "0"
                    End If

                    sql = "insert into Setup_Customized_Description (Customized_Description,License) values (@Customized_Description,@License)"
                    cmd = New SqlCommand(sql, con)
                    ' The description is stored in upper case, so "abc" is saved as "ABC".
                    cmd.Parameters.AddWithValue("@Customized_Description", T_Customized_Description.Text.ToString.ToUpper)
                    cmd.Parameters.AddWithValue("@License", License)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    LocalizedMsgBox("Entry succeffuly Saved")
                    load_grid()

                End If

            End If
        Catch ex As Exception
            ' Closing the connection here means a failure between Open and Close does not leave it
            ' open for the next handler.
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click


        Try
            ' The default button is No, so pressing Enter does not confirm the update.
            Dim ans = LocalizedMsgBox("Are you sure you want to Update the Customized_Description Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Update !")
            If ans = vbYes Then
                If T_Customized_Description.Text = "" Then
                    LocalizedMsgBox("Customized_Description can not be Empty")
                    Exit Sub
                End If
                ' Only another stored description counts, so an update that keeps the old one is not refused.
                sql = " select count(ID)FROM Setup_Customized_Description where Customized_Description=@Customized_Description and Customized_Description<>@Old_Description "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Customized_Description", T_Customized_Description.Text.ToString)
                cmd.Parameters.AddWithValue("@Old_Description", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                adp = New SqlDataAdapter(cmd)
                Dim dt1 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt1)
                con.Close()
                DG1.DataSource = dt1
                ' For example, if the old value is "ABC" and "ABC" is kept, the count is 0 and the
                ' update goes ahead; if "XYZ" already exists, the count is 1 and the update is
                ' refused.
                If DG1.Item(0, 0).Value.ToString <> "0" Then
                    LocalizedMsgBox("Customized_Description Already Exists!")
                    Exit Sub
                End If
                Dim License As String
                If CB_License.Checked Then
                    License = "1"
                Else
                    License = "0"
                End If


                sql = "Update Setup_Customized_Description set Customized_Description=@Customized_Description, License=@License where Customized_Description= @Old_Description"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Customized_Description", T_Customized_Description.Text.ToString.ToUpper)
                cmd.Parameters.AddWithValue("@License", License)
                ' The row to change is found by the description in column 1 of the selected row.
                ' If no row is selected the error is shown and the grid still reloads.
                cmd.Parameters.AddWithValue("@Old_Description", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The reload and the hiding of the buttons run whether the user confirmed, cancelled or
        ' hit an error.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False


    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim ans = LocalizedMsgBox("Are you sure you want to Delete the Customized_Description Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Delete !")
            If ans = vbYes Then


                ' Rows are matched by description text, so every row holding the selected
                ' description is removed.
                sql = " Delete Setup_Customized_Description  where Customized_Description= @Customized_Description"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Customized_Description", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)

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

    Private Sub T_Customized_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Customized_Description.KeyPress
        ' Character code 39 is the single quote; it is dropped before it reaches the text box,
        ' though pasted text is not filtered.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False

        End If
    End Sub

    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        ' The grid's last row is skipped. For example, with 5 rows, RowCount-1 is 4 and a click on
        ' index 4 does nothing. If no row is selected, SelectedRows(0) throws an exception.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then

            B_Delete.Visible = True
            B_Update.Visible = True
            T_Customized_Description.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
            ' Trim allows for padding in the stored flag, so "1 " still ticks the box.
            If DG.Item(2, DG.SelectedRows(0).Index).Value.ToString.Trim = "1" Then
                CB_License.Checked = True
            Else
                CB_License.Checked = False
            End If

        End If
    End Sub
End Class

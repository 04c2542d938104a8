' Keeps a list of product names in the Setup_Products table and lets the user add, rename and
' delete them through a grid and one text box. Every handler builds its SQL in the shared sql, cmd
' and adp fields. Each handler also opens and closes the single connection around each statement.
' After a change, load_grid rebinds the grid and clears the text box. Picking a grid row copies
' its name into the text box and shows the update and delete buttons, which then act on that
' selected row.
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.Configuration


Public Class Frm_Setup_Products
    ''' <summary>
    ''' These are shared by all handlers and overwritten by each call, so no handler should rely on
    ''' values left by another.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Setup_Products_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Set UI Language and layout direction
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The first appSettings entry is used as the connection string, so the order of that
        ' section matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Me.load_grid()
    End Sub

    ''' <summary>
    ''' A blank name, or a name that is already stored, gets a message and no insert.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try


            If T_Products.Text = "" Then

                Cls_Other_Functions.LocalizedMsgBox("Product name is mandatory")
                Return

            End If

            'Check if Product already registered
            sql = " select count(ID)FROM Setup_Products where Product=@Product "

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Product", T_Products.Text)

            adp = New SqlDataAdapter(cmd)

            Dim Subs_Table As New DataTable()

            con.Open()

            adp.SelectCommand.ExecuteNonQuery()

            adp.Fill(Subs_Table)

            con.Close()

            ' The count comes back as a one-cell table, and binding it to DG1 lets cell (0, 0) be
            ' read. For example, it reads "1" when the name already exists.
            DG1.DataSource = Subs_Table

            Dim Bank_Count As String

            Bank_Count = DG1.Item(0, 0).Value.ToString

            ' The comparison is done as text, so any count other than exactly "0" blocks the
            ' insert.
            If Bank_Count <> "0" Then

                Cls_Other_Functions.LocalizedMsgBox("Product Already Exists!")
                Return

            End If

            sql = "insert into Setup_Products (Product) values (@Product)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Product", T_Products.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
            Me.load_grid()

        Catch ex As Exception
            ' This closes the connection left open by a failing statement, so the next Open call
            ' does not throw.
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try

            Dim x = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Type Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !")
            If x = vbYes Then
                If T_Products.Text = "" Then
                    Cls_Other_Functions.LocalizedMsgBox("Product name is mandatory")
                    Return
                End If
                ' Only another stored name counts, so an update that keeps the old name is not refused.
                sql = " select count(ID)FROM Setup_Products where Product=@Product and Product<>@OldProduct "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Product", T_Products.Text)
                ' A row must be selected in DG; without one this indexing throws and the catch
                ' below shows the message.
                cmd.Parameters.AddWithValue("@OldProduct", DG.Item(1, DG.SelectedRows.Item(0).Index).Value.ToString)
                adp = New SqlDataAdapter(cmd)
                Dim Subs_Table As New DataTable()
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(Subs_Table)
                con.Close()
                DG1.DataSource = Subs_Table
                ' For example, renaming the selected "Milk" to "Bread" while "Bread" is stored
                ' gives 1 and stops here.
                If DG1.Item(0, 0).Value.ToString <> "0" Then
                    Cls_Other_Functions.LocalizedMsgBox("Product Already Exists!")
                    Return
                End If
                ' Rows are matched by name, not by ID, so every row holding the old name is
                ' renamed.
                sql = "Update Setup_Products set Product=@NewProduct where Product=@OldProduct"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@NewProduct", T_Products.Text)
                cmd.Parameters.AddWithValue("@OldProduct", DG.Item(1, DG.SelectedRows.Item(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox(ex.Message)
        End Try
        ' This runs even after a No answer or an error, so the buttons stay hidden until another
        ' row is picked.
        Me.load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try

            Dim x = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Product Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
            If x = vbYes Then

                ' Rows are deleted by name, so every row holding that name is removed.
                sql = " Delete Setup_Products  where Product=@Product"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Product", DG.Item(1, DG.SelectedRows.Item(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox(ex.Message)
        End Try
        Me.load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    ''' <summary>
    ''' All names are loaded into DG in alphabetical order, and the text box is then cleared and
    ''' focused for the next entry.
    ''' </summary>
    Sub load_grid()

        sql = " select Product FROM Setup_Products order by Product ASC "

        cmd = New SqlCommand(sql, con)

        adp = New SqlDataAdapter(cmd)

        Dim Subs_Table As New DataTable()

        con.Open()

        adp.SelectCommand.ExecuteNonQuery()

        adp.Fill(Subs_Table)

        con.Close()

        DG.DataSource = Subs_Table

        T_Products.Clear()
        T_Products.Focus()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        ' A click on the grid's last row does nothing.
        If DG.SelectedRows.Item(0).Index = DG.RowCount - 1 Then

            Return

        End If
        B_Delete.Visible = True
        B_Update.Visible = True
        ' This reads column index 1, the same cell the update and delete handlers use as the old
        ' name.
        T_Products.Text = DG.Item(1, DG.SelectedRows.Item(0).Index).Value.ToString

    End Sub

    Private Sub T_Bank_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Products.KeyPress

        ' Character code 39 is the apostrophe; marking it handled keeps it from being typed.
        If Asc(e.KeyChar) = 39 Then

            e.Handled = True

        Else
            e.Handled = False
        End If

    End Sub

End Class

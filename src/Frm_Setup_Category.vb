' Manages item categories stored in the Setup_Category table. Load builds one shared connection
' and calls load_grid, which lists active rows in DG. Clicking a grid row copies its values into
' the text boxes and shows the Update and Delete buttons. Those buttons read the row's ID from the
' grid, and a delete only marks the row as deleted. Each save, update or delete ends by calling
' load_grid again.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Setup_Category
    ''' <summary>
    ''' The handlers share these fields. Each one replaces cmd and adp, and each opens con just for
    ''' its own statement and closes it again.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Setup_Category_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection()
        ' The connection string comes from the first appSettings entry. load_grid must run after
        ' this assignment because it uses con.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        load_grid()


    End Sub

    ''' <summary>
    ''' Reloads only rows whose Delete_Flag is '0', sorted by name, into DG. It also clears and
    ''' refocuses the inputs, so the add, update and delete handlers all finish with an empty form.
    ''' </summary>
    Public Sub load_grid()

        sql = " select ID,Item_Category as [Category],VAT FROM Setup_Category 
        Where Delete_Flag='0'
        order by Item_Category ASC "


        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG.DataSource = dt1
        ' Column index 1 is hidden. The update and delete handlers read the row ID from index 1,
        ' and the click handler reads the name and VAT from indexes 2 and 3.
        DG.Columns(1).Visible = False

        T_Category.Clear()
        T_Category.Focus()
        T_VAT.Clear()

    End Sub


    ''' <summary>
    ''' Adds a category after checking that both fields are filled and that no active row has the
    ''' same name.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If T_Category.Text = "" Then
                LocalizedMsgBox("Category can not be Empty")
            ElseIf T_VAT.Text = "" Then
                LocalizedMsgBox("VAT% is mandatory")
            Else

                ' The count includes only active rows, so a name whose row has been soft-deleted
                ' can be added again.
                sql = " select count(ID)FROM Setup_Category 
            where Item_Category=@Category and Delete_Flag='0' "

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Category", T_Category.Text.ToString())
                adp = New SqlDataAdapter(cmd)
                Dim dt1 = New DataTable()
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt1)
                con.Close()
                DG1.DataSource = dt1
                Dim loyal_1 As String
                ' The hidden DG1 grid holds the single count cell. Any count other than "0" means an
                ' active category with this name already exists.
                loyal_1 = DG1(0, 0).Value.ToString()
                If loyal_1 <> "0" Then
                    LocalizedMsgBox("Category Already Exists!")

                Else
                    sql = "insert into Setup_Category (Item_Category,VAT,Delete_Flag) 
                values (@Category,@VAT,N'0'
                        )"

                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Category", T_Category.Text.ToString())
                    cmd.Parameters.AddWithValue("@VAT", T_VAT.Text)


                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                    LocalizedMsgBox("Entry succeffuly Saved")
                    load_grid()

                End If
            End If
        Catch ex As Exception
            ' The connection is closed here so that the next handler's con.Open does not fail
            ' because the connection is already open.
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click

        Try
            If T_Category.Text = "" Then
                LocalizedMsgBox("Category can not be Empty")
            Else
                Dim result = LocalizedMsgBox("Are you sure you want to Update the Category Entry ?", 276, "Confirm Update !")
                If result = MsgBoxResult.Yes Then


                    sql = "Update Setup_Category set 
Item_Category=@Category ,
VAT=@VAT 
where ID= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Category", T_Category.Text.ToString())
                    cmd.Parameters.AddWithValue("@VAT", T_VAT.Text.ToString())
                    ' The ID comes from the selected grid row. If no row is selected,
                    ' SelectedRows(0) throws and the Catch below shows the message.
                    cmd.Parameters.AddWithValue("@ID", DG(1, DG.SelectedRows(0).Index).Value.ToString())
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
                ' This runs whether or not the user confirmed. Answering No still clears the text
                ' boxes and hides both buttons.
                load_grid()
                B_Delete.Visible = False
                B_Update.Visible = False
            End If
        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click

        Try
            Dim result = LocalizedMsgBox("Are you sure you want to Delete the Category Entry ?", 276, "Confirm Delete !")
            If result = MsgBoxResult.Yes Then

                ' The row is not removed. Setting Delete_Flag to '1' hides it from load_grid and
                ' from the duplicate check in the add handler.
                sql = " Update Setup_Category  
                 Set Delete_Flag='1',Delete_Date=@DeleteDate,Delete_User =@DeleteUser
                where ID= @ID"

                cmd = New SqlCommand(sql, con)
                ' The timestamp is stored as text, formatted by CStr under the current culture.
                cmd.Parameters.AddWithValue("@DeleteDate", CStr(Now()))
                ' The deleting user is taken from the login form's user box, in upper case.
                cmd.Parameters.AddWithValue("@DeleteUser", Frm_Login.T_USER.Text.ToUpper())
                cmd.Parameters.AddWithValue("@ID", DG(1, DG.SelectedRows(0).Index).Value.ToString())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox(ex.Message)
        End Try

        ' This sits outside the Try, so the grid refreshes after a confirmed delete, a cancelled
        ' one or a failed one.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub T_Category_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Category.KeyPress


        ' Character code 39 is the apostrophe. Setting Handled drops that keystroke, so an
        ' apostrophe cannot be typed into the category name.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else

            e.Handled = False

        End If

    End Sub

    Private Sub T_Category_TextChanged(sender As Object, e As EventArgs) Handles T_Category.TextChanged

    End Sub

    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        ' A click while the grid's last row is selected does nothing, so the buttons stay hidden
        ' and the text boxes are left unchanged.
        If (DG.SelectedRows(0).Index <> DG.RowCount - 1) Then

            B_Delete.Visible = True
            B_Update.Visible = True

            T_Category.Text = DG(2, DG.SelectedRows(0).Index).Value.ToString()
            T_VAT.Text = DG(3, DG.SelectedRows(0).Index).Value.ToString()


        End If

    End Sub



End Class

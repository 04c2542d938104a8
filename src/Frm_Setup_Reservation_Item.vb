' Maintains reservation items: the form lists categories, shows items that are not deleted
' together with their category, and inserts, edits or soft-deletes rows in Reservation_Items. One
' connection, created on load, is shared by every handler, and each handler opens and closes it
' around its query, so Load must run first. Choosing a category stores its ID in CT_ID, which the
' insert and update write. Clicking a grid row stores the item ID in ID, fills the inputs and
' shows the update and delete buttons. Saving, updating and deleting normally end by reloading the
' grid through Load_Details.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Setup_Reservation_Item
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Category ID looked up from the combo box text. It is set to Nothing on every text change and
    ''' filled only when the lookup returns a row.
    ''' </summary>
    Dim CT_ID As String
    ''' <summary>
    ''' Item ID of the grid row last clicked. B_Update uses it as the key.
    ''' </summary>
    Dim ID As String
    Private Sub Frm_Setup_Reservation_Item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is the first appSettings entry.
        con.ConnectionString = ConfigurationManager.AppSettings(0)
        sql = "Select Category from Setup_Reservation_Category order by category asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_TEMP.DataSource = dt
        Try
            ' Copies category names from DG_TEMP into the combo box. Do…Loop Until runs the body
            ' before testing and stops when i reaches Rows.Count - 1, so with 4 grid rows the
            ' names in rows 0 to 2 are added. The empty Catch ignores any indexing exception that
            ' ends the loop.
            Dim i As Int16 = 0
            Do
                CB_Category.Items.Add(DG_TEMP.Item(0, i).Value.ToString)
                i += 1
            Loop Until i = DG_TEMP.Rows.Count - 1
        Catch
        End Try
        Load_Details()


    End Sub

    Private Sub CB_Category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Category.SelectedIndexChanged

        ' Looks up the ID of the selected category name. CB_Category_TextChanged runs the same
        ' lookup.
        sql = "Select ID from Setup_Reservation_Category where category=@Category "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_TEMP.DataSource = dt
        CT_ID = DG_TEMP.Item(0, 0).Value.ToString
    End Sub

    Private Sub CB_Category_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Category.KeyPress
        ' Only backspace (code 8) gets through, so a category must be picked from the list, though
        ' backspace can still clear it.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub T_Customized_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description.KeyPress
        ' An apostrophe (code 39) is rejected in the description, and every other key passes.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The checks run in order, so only the first missing field is reported.
        If CB_Category.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Category is mandatory")
        ElseIf T_Description.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Description is mandatory")

        ElseIf T_Price.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Price is mandatory")
        Else

            ' New items start with Delete_Flag '0' and Status 'Free'. The price is sent as the
            ' textbox text and the timestamp as the string form of Now.
            sql = "Insert into Reservation_Items (CT_ID, Item,Price, Delete_Flag, Status,Modified_by,Last_Modified) values ( @CT_ID,@Item,@Price,'0','Free',@Modified_by,@Last_Modified )"
            cmd = New SqlCommand(sql, con)
            ' When no category matched, CT_ID is Nothing and an empty string is sent instead.
            cmd.Parameters.AddWithValue("@CT_ID", If(CT_ID, ""))
            cmd.Parameters.AddWithValue("@Item", T_Description.Text)
            cmd.Parameters.AddWithValue("@Price", T_Price.Text)
            ' Modified_by is the login form's user name in upper case.
            cmd.Parameters.AddWithValue("@Modified_by", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now()))
            Try
                con.Open()
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                con.Close()
            End Try
            Load_Details()
        End If
    End Sub

    Sub Load_Details()
        ' The inner join on the category ID together with Delete_Flag '0' leaves out soft-deleted
        ' items and items whose CT_ID matches no category. Rows are ordered by category, then by
        ' item.
        sql = "Select RI.ID, Category, Item,Price, Status from Reservation_Items RI,Setup_Reservation_Category SC where SC.ID=RI.CT_ID and RI.Delete_Flag='0' order by Category, Item asc   "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' The click and delete handlers read column 1 as the item ID, and it is hidden from view.
        DG.Columns(1).Visible = False

    End Sub

    ''' <summary>
    ''' This also runs when a grid click fills the box. If the lookup fails, the error is swallowed
    ''' and CT_ID is left empty.
    ''' </summary>
    Private Sub CB_Category_TextChanged(sender As Object, e As EventArgs) Handles CB_Category.TextChanged

        ' Cleared first so that a failed lookup cannot leave the previous category's ID behind.
        CT_ID = Nothing
        Try
            sql = "Select ID from Setup_Reservation_Category where category=@Category "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_TEMP.DataSource = dt
            CT_ID = DG_TEMP.Item(0, 0).Value.ToString
        Catch
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try


            ' Checks the looked-up CT_ID rather than the text, so a name that matched no category
            ' counts as missing.
            If CT_ID = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Category is mandatory")
            ElseIf T_Description.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Item is mandatory")

            ElseIf T_Price.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Price is mandatory")
            Else

                Dim response As Object = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Update !")
                If response = vbYes Then

                    ' Changes only category, item and price. Status, Delete_Flag and the modified
                    ' fields keep their values.
                    sql = "Update Reservation_Items set  CT_ID=@CT_ID,
                    Item=@Item, Price=@Price 
                    where  ID= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@CT_ID", CT_ID)
                    cmd.Parameters.AddWithValue("@Item", T_Description.Text)
                    cmd.Parameters.AddWithValue("@Price", T_Price.Text)
                    ' The key is the ID saved when the row was clicked.
                    cmd.Parameters.AddWithValue("@ID", ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If

                ' The grid is reloaded and the buttons hidden whether the user answered Yes or No.
                Load_Details()

                B_Delete.Visible = False
                B_Update.Visible = False

            End If
        Catch ex As Exception
            ' Closes the shared connection after a failure so the next handler can open it again.
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click

        Try

            Dim response As Object = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Delete !")
            If response = vbYes Then
                ' This is a soft delete: the row stays in the table with delete_Flag '1', which
                ' Load_Details filters out.
                sql = " Update Reservation_Items  set delete_Flag='1',Modified_by =@Modified_by,Last_Modified=@Last_Modified where  ID= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Modified_by", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now()))
                ' The key comes from the currently selected grid row, not from the saved ID field.
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The reload and the hiding of the buttons run even when the user declines or the delete
        ' fails.
        Load_Details()

        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' The last grid row is skipped. Any other row shows the update and delete buttons and
        ' copies its values into the inputs.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
        Else
            B_Delete.Visible = True
            B_Update.Visible = True
            ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString()
            ' Setting the text fires CB_Category_TextChanged, which looks up CT_ID for a later
            ' update.
            CB_Category.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString()
            T_Description.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString()
            T_Price.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString()
        End If
    End Sub

End Class

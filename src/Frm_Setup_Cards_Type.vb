' Maintains card types, where each pairs a name and a rate with an account from Setup_Accounts.
' Load fills the account combo box and then the grid. Picking an account resolves its ID into
' A_ID, and clicking a grid row copies that row into the text boxes and A_ID and shows the update
' and delete buttons. The database handlers share one connection field, which each opens and
' closes around its command, then reload the grid through load_grid. Deleting only marks a row,
' and every reading query filters on delete_flag='0'.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Setup_Cards_Type
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    ''' <summary>
    ''' Holds the chosen account's ID as text, with empty meaning none chosen. Only an account-list
    ''' selection or a grid-row click sets it, and Add and Update refuse to run while it is empty.
    ''' </summary>
    Dim A_ID As String

    Private Sub Frm_Setup_Credit_Cards_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlClient.SqlConnection()
        ' The connection string is the first appSettings entry, taken by position rather than by
        ' key.
        con.ConnectionString = ConfigurationManager.AppSettings.[Get](0)

        A_ID = ""
        CB_Account.Items.Clear()

        sql = " select Account FROM Setup_Accounts where delete_flag='0' order by id asc "

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim ds As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(ds)
        con.Close()
        ' DG_Temp is a scratch grid that holds the account list until the names are copied into
        ' the combo box.
        DG_Temp.DataSource = ds

        Try
            Dim I As Int16 = 0
            ' With Rows.Count of 4 this adds rows 0, 1 and 2, stopping before the grid's last row.
            ' Errors here are swallowed so the grid below still loads.
            Do
                CB_Account.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Temp.Rows.Count - 1
        Catch ex As Exception
        End Try

        load_grid()

    End Sub
    ''' <summary>
    ''' Joins card types to active accounts only, so a card type whose account has been deleted
    ''' drops out of the grid. Rows are sorted by Card_Type.
    ''' </summary>
    Sub load_grid()
        sql = " select sc.ID,Card_Type,Rate,Account,A_ID  FROM Setup_Cards_Type Sc,Setup_Accounts SA where sc.delete_flag='0' and sa.delete_flag='0' and Sc.A_ID = Sa.ID order by Card_Type asc "

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim ds As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(ds)
        con.Close()
        DG.DataSource = ds
        ' The handlers read the query's ID at grid index 1 and A_ID at index 5, one place after
        ' their position in the select list. Those two are hidden so only the card type, rate and
        ' account show.
        DG.Columns(1).Visible = False
        DG.Columns(5).Visible = False
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If T_Card_Type.Text = "" Then
                LocalizedMsgBox("Card Type is Mandatory")
                Exit Sub
            End If
            If T_Rate.Text = "" Then
                LocalizedMsgBox("Card Rate is Mandatory")
                Exit Sub
            End If
            ' Both are checked because typing an account name does not change A_ID; only a list
            ' selection or a grid click does.
            If A_ID = "" Or CB_Account.Text = "" Then
                LocalizedMsgBox("Account is Mandatory")
                Exit Sub
            End If

            ' Counts active rows that already carry this card type name, so a soft-deleted name
            ' can be reused.
            sql = " select count(Card_Type)FROM Setup_Cards_Type where Card_Type=@Card_Type and delete_flag='0' "

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Card_Type", T_Card_Type.Text)
            adp = New SqlDataAdapter(cmd)
            Dim ds As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(ds)
            con.Close()
            DG1.DataSource = ds
            ' The count comes back as text through DG1. For example, one active row named Visa
            ' gives "1" and blocks the insert.
            Dim Result As String = DG1.Item(0, 0).Value.ToString
            If Result <> "0" Then
                LocalizedMsgBox("Card Type Already Exists!")
                Exit Sub
            End If

            sql = "insert into Setup_Cards_Type (Card_Type,Rate,A_ID,Delete_Flag) values (@Card_Type,@Rate,@A_ID,'0')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Card_Type", T_Card_Type.Text)
            ' The rate goes in as the box's text, which the KeyPress filter limits to digits and
            ' at most one period.
            cmd.Parameters.AddWithValue("@Rate", T_Rate.Text)
            cmd.Parameters.AddWithValue("@A_ID", A_ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            LocalizedMsgBox("Entry succeffuly Saved")
            load_grid()
            T_Card_Type.Clear()
            T_Card_Type.Focus()
            T_Rate.Clear()
            CB_Account.Text = ""
        Catch ex As Exception
            ' Closing here matters because a later handler's con.Open would throw on a connection
            ' left open.
            If con.State = ConnectionState.Open Then con.Close()
            LocalizedMsgBox(ex.Message)
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            Dim msg = "Are you sure you want to Update the Card Entry ?"
            Dim style = MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2
            Dim title = "Confirm Update !"
            Dim Ans = LocalizedMsgBox(msg, style, title)
            If Ans = MsgBoxResult.Yes Then
                If T_Card_Type.Text = "" Then
                    LocalizedMsgBox("Card Type is Mandatory")
                ElseIf T_Rate.Text = "" Then
                    LocalizedMsgBox("Card Rate is Mandatory")
                ElseIf A_ID = "" Then
                    LocalizedMsgBox("Account is Mandatory")
                Else
                    sql = "Update Setup_Cards_Type set Card_Type=@Card_Type ,rate =@Rate,A_ID=@A_ID where ID= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Card_Type", T_Card_Type.Text)
                    cmd.Parameters.AddWithValue("@Rate", T_Rate.Text)
                    cmd.Parameters.AddWithValue("@A_ID", A_ID)
                    ' The key is the ID at grid index 1 of the selected row. With no row selected,
                    ' SelectedRows(0) throws and the Catch shows the message.
                    cmd.Parameters.AddWithValue("@ID", DG(1, DG.SelectedRows(0).Index).Value.ToString)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If

                load_grid()
                T_Card_Type.Clear()
                T_Rate.Clear()
                T_Card_Type.Focus()
                CB_Account.Text = ""
                B_Delete.Visible = False
                B_Update.Visible = False
            End If

        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            LocalizedMsgBox(ex.Message)
        End Try

    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim msg = "Are you sure you want to Delete the Credit_Card Entry ?"
            Dim style = MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2
            Dim title = "Confirm Delete !"
            Dim Ans = LocalizedMsgBox(msg, style, title)
            If Ans = MsgBoxResult.Yes Then
                ' This is a soft delete: the row stays, marked '1', with the current time as text
                ' and the login form's user name in upper case. load_grid then omits it.
                sql = " Update Setup_Cards_Type set delete_flag='1',delete_date=@Delete_Date,delete_user =@Delete_User  where ID= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@ID", DG(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            LocalizedMsgBox(ex.Message)
            ' Leaving here on an error skips the grid reload and field clearing below.
            Exit Sub
        End Try
        ' The grid reloads and the fields clear even when the answer is No.
        load_grid()
        T_Card_Type.Clear()
        T_Rate.Clear()
        T_Card_Type.Focus()
        CB_Account.Text = ""
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub


    Private Sub T_Credit_Card_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Card_Type.KeyPress
        ' Character code 39, the single quote, is discarded, so a card type cannot be typed with
        ' one.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicking the grid's last row does nothing and leaves the buttons as they are.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            Exit Sub
        End If
        Try
            B_Delete.Visible = True
            B_Update.Visible = True
            T_Card_Type.Text = DG(2, DG.SelectedRows(0).Index).Value.ToString
            T_Rate.Text = DG(3, DG.SelectedRows(0).Index).Value.ToString
            CB_Account.Text = DG(4, DG.SelectedRows(0).Index).Value.ToString
            ' Taking A_ID from the row lets Update run without reselecting the account in the
            ' combo box.
            A_ID = DG(5, DG.SelectedRows(0).Index).Value.ToString


        Catch
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub T_Rate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Rate.KeyPress
        ' Only digits, backspace (8) and period (46) pass. A second period is rejected, so typing
        ' "." into "12.5" is ignored.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Rate.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub CB_Account_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Account.SelectedIndexChanged

        ' Resolves the selected account name to its ID among active accounts. With no ORDER BY, if
        ' two active accounts share a name, whichever row comes back first supplies A_ID.
        sql = " Select ID from Setup_accounts where account =@Account and delete_flag ='0'  "

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Account", CB_Account.Text)
        adp = New SqlDataAdapter(cmd)
        Dim ds As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(ds)
        con.Close()
        DG_Temp.DataSource = ds
        A_ID = DG_Temp.Item(0, 0).Value.ToString
    End Sub
End Class

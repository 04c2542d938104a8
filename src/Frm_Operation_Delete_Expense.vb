' Lets a user list expenses that are not yet deleted, either by expense number or by value-date
' range, and soft-delete one from the grid. Load applies language and layout, builds the
' connection from appSettings and fills the warehouse list. The search handler fills DG. A click
' in Column1 runs four writes in one transaction: flag the expense, remove supplier payment
' details when S_ID is "0", add a supplier statement line and update the supplier balance. All
' handlers share the single connection, command and adapter fields, and a successful delete reruns
' the search.
Imports System.Data.SqlClient

Public Class Frm_Operation_Delete_Expense
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter


    Dim S_ID As String
    Dim Total As String
    Dim E_ID As String

    Dim transaction As SqlTransaction = Nothing
    ''' <summary>
    ''' "0" means the last delete committed. The Catch block sets it to "1", and the grid is
    ''' refreshed only while it stays "0".
    ''' </summary>
    Dim Transaction_Failed As String = "0"


    Private Sub Frm_Lookup_Expense_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is read by position as the first appSettings entry, so the entry
        ' order in the config file matters.
        con.ConnectionString = Configuration.ConfigurationManager.AppSettings.Get(0)


        CB_Warehouse.Text = Configuration.ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

        If Configuration.ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            Me.CB_Warehouse.Visible = True
            Me.L_Warehouse.Visible = True
        Else
            Me.CB_Warehouse.Visible = False
            Me.L_Warehouse.Visible = False
        End If


        ' Only access rights "1", "2" and "4" may change the warehouse. Other users keep the
        ' default, and that warehouse is written into Supplier_Statement on delete.
        If Not Frm_Login.T_Access_Right.Text = "1" And Not Frm_Login.T_Access_Right.Text = "2" And Not Frm_Login.T_Access_Right.Text = "4" Then

            Me.CB_Warehouse.Enabled = False
        Else
            Me.CB_Warehouse.Enabled = True
        End If

        'Add warehouses to combobox
        Me.CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dset2 = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dset2)
        con.Close()

        Try
            ' Only the first column of each row, the warehouse name, becomes a combobox item.
            For I = 0 To dset2.Rows.Count - 1 Step +1
                Me.CB_Warehouse.Items.Add(dset2.Rows(I).ItemArray(0).ToString)
            Next
        Catch

        End Try

    End Sub
    Private Sub B_Search_Expense_Click(sender As Object, e As EventArgs) Handles B_Search_Expense.Click

        ' A typed expense number takes priority, and the date pickers are then ignored. An empty
        ' box lists every non-deleted expense whose value date falls between the two pickers.
        If Not T_E_ID.Text = "" Then

            sql = " select E_ID as [EXPENSE#],Value_Date, Total, Expense_Type, E.Remarks,S_ID from  Expenses E where   e.delete_flag='0' and e.E_ID =@E_ID"

        Else

            sql = " select E_ID as [EXPENSE#],Value_Date, Total, Expense_Type, E.Remarks,S_ID from  Expenses E where  value_date between @From and @To and e.delete_flag='0' "

        End If

        cmd = New SqlCommand(sql, con)
        ' All three parameters are added whichever query was chosen. The values are passed as
        ' text, including the picker dates.
        cmd.Parameters.AddWithValue("@E_ID", T_E_ID.Text)
        cmd.Parameters.AddWithValue("@From", DTP_From.Text)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DS = New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DS)
        Finally
            con.Close()
        End Try
        ' The delete handler reads grid columns 1 (expense number), 3 (Total) and 6 (S_ID). These
        ' match the query's columns shifted by one, which holds when Column1 is the grid's first
        ' column.
        DG.DataSource = DS


    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        If e.ColumnIndex <> Column1.Index Then Exit Sub

        ' The delete acts on the first selected row, not on the clicked cell's row.
        If DG.SelectedRows.Item(0).Index = DG.RowCount - 1 Then Exit Sub

        Dim msg = "Are you sure you want to Delete the Expense Entry ?"
        Dim style = MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical Or MsgBoxStyle.YesNo
        Dim title = "Confirm Delete !"
        Dim response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
        If response = MsgBoxResult.Yes Then

            Try

                ' A connection left open is closed first so that Open and BeginTransaction start
                ' clean.
                If con.State = ConnectionState.Open Then con.Close()
                con.Open()
                transaction = con.BeginTransaction
                Transaction_Failed = "0"

                ' This is a soft delete. Because the search filters on delete_flag='0', the entry
                ' drops out of the list after the refresh.
                sql = " update Expenses set delete_Flag='1',delete_user=@User,delete_date=@Date  where E_id= @E_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@Date", CStr(Now()))
                cmd.Parameters.AddWithValue("@E_ID", DG.Item(1, DG.SelectedRows.Item(0).Index).Value.ToString)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()


                S_ID = DG.Item(6, DG.SelectedRows.Item(0).Index).Value.ToString

                If S_ID = "0" Then
                    sql = " DELETE Supplier_Payment_Details  where E_ID=@E_ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@E_ID", DG.Item(1, DG.SelectedRows.Item(0).Index).Value.ToString)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If

                Total = DG.Item(3, DG.SelectedRows.Item(0).Index).Value.ToString
                E_ID = DG.Item(1, DG.SelectedRows.Item(0).Index).Value.ToString

                sql = "Select Account_Balance from Suppliers where id=@S_ID "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@S_ID", S_ID)
                adp = New SqlDataAdapter(cmd)
                Dim dset As New DataTable
                cmd.Transaction = transaction
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dset)
                DG_Temp.DataSource = dset
                ' DG_Temp only holds the result. Its cell (0,0) is the supplier's current balance,
                ' and if no supplier row exists this line throws and everything rolls back.
                Dim Balance_Before As String = DG_Temp.Item(0, 0).Value.ToString
                ' String arithmetic converts to numbers. For example, Balance_Before "500" and
                ' Total "120" give Balance_After "380", so deleting the expense lowers the
                ' supplier's balance by its total.
                Dim Balance_After As String = Balance_Before - Total

                ' The statement line records the expense total as a credit with debit '0'. R_ID
                ' carries the expense number and Priority is fixed at "2".
                sql = " Insert Into Supplier_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,Balance_After,Reference,S_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After, 'DELETE EXPENSE',@S_ID,@R_ID,'" & "2" & "')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", Me.CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
                cmd.Parameters.AddWithValue("@Credit", Total)
                cmd.Parameters.AddWithValue("@Balance_Before", Balance_Before)
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@S_ID", S_ID)
                cmd.Parameters.AddWithValue("@R_ID", E_ID)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()

                sql = " Update Suppliers set Account_Balance = @Balance_After where ID=@S_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@S_ID", S_ID)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()


                ' Nothing is kept unless all four writes succeed. Any exception before this point
                ' goes to Catch.
                transaction.Commit()

            Catch ex As Exception
                If Not transaction Is Nothing Then
                    ' Rollback undoes whichever of the writes had already run.
                    transaction.Rollback()
                End If
                If con.State = ConnectionState.Open Then con.Close()

                Transaction_Failed = "1"
                Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")

            Finally
                If con.State = ConnectionState.Open Then con.Close()
            End Try

            If Transaction_Failed = "0" Then
                ' The refresh reuses the current search filter, so the deleted entry no longer
                ' shows.
                B_Search_Expense_Click(Nothing, Nothing)

            End If

        End If

    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()

    End Sub

End Class

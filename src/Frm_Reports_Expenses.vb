' Builds an expense report: it fills filter lists from setup tables, queries expenses joined to
' suppliers into a grid with a running total, then copies the grid rows into a staging table that
' a print form reads. The query text and its parameters sit in shared fields, so each caller fills
' both before calling load_grid, which consumes them. When Receiver names an export, the form
' loads, queries, prints and closes without user input. Otherwise the user filters and then
' prints.
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Data.Common

Public Class Frm_Reports_Expenses

    Dim sql As String
    ''' <summary>
    ''' Parameters for the next call to load_grid, keyed by placeholder name. load_grid empties it
    ''' after binding, so a key added twice between runs throws on Add.
    ''' </summary>
    Dim sql_params As New Dictionary(Of String, Object)
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Read only at load. "Export" and "Export Management" choose the automatic run. Any other
    ''' value leaves the form interactive.
    ''' </summary>
    Public Receiver As String
    Public Frm As String
    Public Operation_Day As String


    Private Sub Frm_Reports_Expenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        ' Users whose access right is "0" or "4" cannot move the date range, so they keep the
        ' pickers' initial dates.
        If Frm_Login.T_Access_Right.Text = "0" Or Frm_Login.T_Access_Right.Text = "4" Then

            DTP_From.Enabled = False

            DTP_TO.Enabled = False

        End If
        '        EXPENSE TYPE
        sql = " select expense FROM Setup_expense order by expense asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Dt_exp As New DataTable
        con.Open()
        ' Each list runs its query once to execute it and then again through Fill. DG_DROP is a
        ' shared scratch grid, so each list reads its rows before the next DataSource replaces
        ' them.
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt_exp)
        con.Close()
        DG_DROP.DataSource = Dt_exp
        Try
            Dim x As Int16 = 0
            ' Adds rows from index 0 and stops once x reaches Rows.Count - 1. With 4 rows it adds
            ' indexes 0, 1 and 2. If that stop is never met, the read past the end throws, and the
            ' empty Catch ends the fill quietly.
            Do
                CB_Expense_Type.Items.Add(DG_DROP.Item(0, x).Value.ToString())
                x = x + 1
            Loop Until x = DG_DROP.Rows.Count - 1
        Catch
        End Try
        '        SUPPLIER
        sql = " select Name FROM Suppliers where delete_Flag='0' order by name asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Dt_sup As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt_sup)
        con.Close()
        DG_DROP.DataSource = Dt_sup
        Try
            Dim x As Int16 = 0
            Do
                CB_Supplier.Items.Add(DG_DROP.Item(0, x).Value.ToString())
                x = x + 1
            Loop Until x = DG_DROP.Rows.Count - 1
        Catch
        End Try
        '        EXPENSE CATEGORY
        sql = " select Distinct Category FROM Setup_expense order by category asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Dt_cat As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt_cat)
        con.Close()
        DG_DROP.DataSource = Dt_cat
        Try
            Dim x As Int16 = 0
            Do
                CB_Category.Items.Add(DG_DROP.Item(0, x).Value.ToString())
                x = x + 1
            Loop Until x = DG_DROP.Rows.Count - 1
        Catch
        End Try
        ' Automatic runs filter on the main form's current operation day. "Export" also matches
        ' its order id, while "Export Management" takes the day from the end-of-day form. Each
        ' then prints and closes.
        If Receiver = "Export" Then
            sql = " select E_ID as [EXPENSE#],Value_Date, Amount_USd as [ Amount_" & Frm_Main.Main_Currency_Label & " ], Amount_LBP as [ Amount_" & Frm_Main.Secondary_Currency_Label & " ], Rate,
Total, Expense_Type, E.Remarks ,S.Name from  Expenses E, Suppliers S
where   e.S_ID=S.ID      and operation_Day=@operation_day and  operation_Day_order_ID=@operation_day_order_id
and e.delete_flag='0' "
            sql_params.Add("@operation_day", Frm_Main.T_Operation_Day.Text)
            sql_params.Add("@operation_day_order_id", Frm_Main.T_Operation_Day_Order_ID.Text)
            load_grid()
            B_Print_Click(Nothing, Nothing)
            Close()
        ElseIf Receiver = "Export Management" Then
            sql = " select E_ID as [EXPENSE#],Value_Date, Amount_USd as [ Amount_" & Frm_Main.Main_Currency_Label & " ], Amount_LBP as [ Amount_" & Frm_Main.Secondary_Currency_Label & " ], Rate,
Total, Expense_Type, E.Remarks ,S.Name from  Expenses E, Suppliers S
 where   e.S_ID=S.ID 
            and operation_Day=@operation_day  
                and e.delete_flag='0'"
            sql_params.Add("@operation_day", Frm_End_Day_Management.DTP_Operation_Day.Text)
            load_grid()
            B_Print_Click(Nothing, Nothing)
            Close()
        End If
    End Sub


    Private Sub CB_Expense_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Expense_Type.KeyPress

        ' Swallows keystrokes whose character code is 39, so the combo box never receives that
        ' character.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Binds the pending parameters, runs the query into DG and recomputes the total. Because
    ''' sql_params is cleared here, the next query starts with no parameters.
    ''' </summary>
    Sub load_grid()
        cmd = New SqlCommand(sql, con)
        For Each p As KeyValuePair(Of String, Object) In sql_params
            cmd.Parameters.AddWithValue(p.Key, p.Value)
        Next
        sql_params.Clear()
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        With DG
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG1"
        End With
        T_Total_USD.Text = "0"
        Try
            Dim x As Int16 = 0
            Do
                ' Column 5 is Total in the select list. Each value is added as a number, so rows
                ' of 10 and 2.5 give 12.5. An empty cell or the read past the last row throws, and
                ' the sum stops there.
                T_Total_USD.Text = CDbl(T_Total_USD.Text) + DG.Item(5, x).Value.ToString
                x = x + 1
            Loop Until x = DG.Rows.Count - 1
        Catch
        End Try
        ' Formats the sum with "Standard", for example 1234.5 becomes "1,234.50". B_Print_Click
        ' later parses this text back into a number.
        T_Total_USD.Text = Format(T_Total_USD.Text, "Standard")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Close()
    End Sub


    Private Sub B_Print_Click(sender As Object, e As EventArgs) Handles B_Print.Click
        Dim i As Int16
        Try
            ' The table is emptied first so it holds only the rows now in the grid. Any failure
            ' here or in the inserts is shown, and nothing is printed.
            sql = " delete Z_Expenses"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            i = 0
            ' Uses the same Count - 1 bound as the fill loops, so row indexes 0 to Count - 2 are
            ' staged.
            Do While i < DG.Rows.Count - 1
                sql = "insert into Z_Expenses (E_ID, Date,Amount,Expense_Type,Remarks,Date_From,Date_To,Total) values (@e_id,@date,@amount,@expense_type,@remarks ,@date_from,@date_to,@total)"
                cmd = New SqlCommand(sql, con)
                ' The indexes follow the select list: 0 for the expense number, 1 for the value
                ' date, 5 for Total, 6 for the type and 7 for remarks. The currency, rate and
                ' supplier columns are not staged.
                cmd.Parameters.AddWithValue("@e_id", DG.Item(0, i).Value.ToString)
                cmd.Parameters.AddWithValue("@date", DG.Item(1, i).Value)
                cmd.Parameters.AddWithValue("@amount", DG.Item(5, i).Value.ToString)
                cmd.Parameters.AddWithValue("@expense_type", DG.Item(6, i).Value.ToString)
                cmd.Parameters.AddWithValue("@remarks", DG.Item(7, i).Value.ToString)
                cmd.Parameters.AddWithValue("@date_from", DTP_From.Value.Date)
                cmd.Parameters.AddWithValue("@date_to", DTP_TO.Value.Date)
                ' Every row carries the same date range and the grand total, read back from its
                ' formatted text (such as "1,234.50") as a number.
                cmd.Parameters.AddWithValue("@total", CDbl(T_Total_USD.Text))
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                i = i + 1
            Loop
        Catch ex As Exception
            If con.State <> ConnectionState.Closed Then con.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' A trimmed setting of "1" picks the dynamic layout, and any other value picks the simple
        ' one.
        If Frm_Main.Dynamic_Print_Layouts.Trim() = "1" Then
            ' On export runs, the print form receives Frm and Operation_Day, is set to "Email" and
            ' sends the email at once instead of waiting for the user.
            If Receiver = "Export" Or Receiver = "Export Management" Then
                Frm_Print_Expenses_Dynamic.frm = Frm
                Frm_Print_Expenses_Dynamic.Operation_Day = Operation_Day

                Frm_Print_Expenses_Dynamic.Receiver = "Email"
                Frm_Print_Expenses_Dynamic.Show()
                Frm_Print_Expenses_Dynamic.B_Email_Click(Nothing, Nothing)
            Else
                Frm_Print_Expenses_Dynamic.Show()

            End If
        Else
            If Receiver = "Export" Or Receiver = "Export Management" Then
                Frm_Print_Expenses_Simple.frm = Frm
                Frm_Print_Expenses_Simple.Operation_Day = Operation_Day
                Frm_Print_Expenses_Simple.Receiver = "Email"
                Frm_Print_Expenses_Simple.Show()
                Frm_Print_Expenses_Simple.B_Email_Click(Nothing, Nothing)
            Else
                Frm_Print_Expenses_Simple.Show()
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Drops any leftover parameters so the date bounds below are the first keys added.
        sql_params.Clear()
        ' Value_date is inclusive at both ends, and both bounds are date-only values. Each filter
        ' below appends an AND clause and its own parameter, so the filters combine.
        sql = " select E_ID as [EXPENSE#],Value_Date, Amount_USd as [ Amount_" & Frm_Main.Main_Currency_Label & " ], Amount_LBP as [ Amount_" & Frm_Main.Secondary_Currency_Label & " ], Rate,
Total, Expense_Type, E.Remarks ,S.Name from  Expenses E, Suppliers S
where   e.S_ID=S.ID and value_date between @date_from and @date_to
and e.delete_flag='0' "
        sql_params.Add("@date_from", DTP_From.Value.Date)
        sql_params.Add("@date_to", DTP_TO.Value.Date)

        If CB_Expense_Type.Text <> "" Then
            sql = sql + " and expense_type=@expense_type "
            sql_params.Add("@expense_type", CB_Expense_Type.Text)
        End If
        If CB_Category.Text <> "" Then
            ' Keeps only expense types listed under the chosen category in Setup_expense. Combined
            ' with a type filter, only that type shows, and only if it belongs to the category.
            sql = sql + " and e.expense_type in (select st.expense from Setup_expense st where st.category =@category) "
            sql_params.Add("@category", CB_Category.Text)
        End If

        If CB_Exclude.Checked Then
            ' Applying UPPER makes the exclusion match the type regardless of case.
            sql = sql + "  and UPPER(e.expense_type) <> 'PRODUCT PURCHASE'  "
        End If

        If CB_Supplier.Text <> "" Then
            sql = sql + " and S.Name=@supplier"
            sql_params.Add("@supplier", CB_Supplier.Text)
        End If

        load_grid()


    End Sub
End Class

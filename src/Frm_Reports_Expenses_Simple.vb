' Shows a searchable grid of expense records with a running total and passes the shown rows to a
' print form. On load it fills the expense-type combo box from Setup_expense. When Receiver is
' "Export", it also queries the current operation day and goes straight on to printing and
' emailing. Load and the search button only build SQL text in the shared sql field. load_grid then
' runs that text with a fixed set of parameters, sums the amount column into T_Total and, in
' Export mode, starts the print step. The print step copies the grid into the Z_Expenses table
' before opening Frm_Print_Expenses_Simple.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Reports_Expenses_Simple
    ''' <summary>
    ''' Holds the query text built by Load or B_Search_Click; load_grid runs whatever it holds, so
    ''' it must be set first.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created once in Load and reused by every method, each of which opens and closes it around
    ''' its own command.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    ''' <summary>
    ''' Set by the opening code before Show; "Export" switches the form into the unattended
    ''' print-and-email path, and frm is handed on to the print form.
    ''' </summary>
    Public Receiver, frm As String

    Private Sub Frm_Reports_Expenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is the first entry in appSettings, read by index rather than by
        ' key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        ' Access rights "0" and "4" cannot change the date range, so their searches use whatever
        ' dates the pickers already hold.
        If (Frm_Login.T_Access_Right.Text) = "0" Or (Frm_Login.T_Access_Right.Text = "4") Then
            DTP_From.Enabled = False
            DTP_TO.Enabled = False
        End If

        sql = " select expense FROM Setup_expense "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_DROP.DataSource = dt

        Try
            ' Do...Loop Until tests after the body, so with a Rows.Count of 3, items are added for
            ' rows 0 and 1 only; a null cell throws, and the empty Catch ends the loop quietly.
            Dim i As Int16 = 0
            Do
                CB_Expense_Type.Items.Add(DG_DROP.Item(0, i).Value.ToString)
                i = i + 1
            Loop Until i = DG_DROP.Rows.Count - 1
        Catch ex As Exception
        End Try

        ' Export mode filters by the operation day and order ID shown on Frm_Main instead of by
        ' dates, then load_grid prints and closes the form.
        If Receiver = "Export" Then
            If ConfigurationManager.AppSettings.Get("Currency") = "LBP" Then
                sql = " select E_ID as [EXPENSE#],Value_Date, Amount_LBP, " _
        + "Expense_Type, E.Remarks from Expenses E where operation_Day=@Operation_Day and " _
        + " operation_Day_order_ID=@Operation_Day_Order_ID and e.delete_flag ='0'"
            ElseIf ConfigurationManager.AppSettings.Get("Currency") = "USD" Then
                sql = " select E_ID as [EXPENSE#],Value_Date, Amount_USd, " _
        + "Expense_Type, E.Remarks from Expenses E where operation_Day=@Operation_Day and " _
        + " operation_Day_order_ID=@Operation_Day_Order_ID and e.delete_flag ='0'"
            End If

            Call load_grid()

        End If

    End Sub

    Private Sub CB_Expense_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Expense_Type.KeyPress
        ' Key code 39 is the apostrophe, which is swallowed so it cannot be typed into the expense
        ' type.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click

        If ConfigurationManager.AppSettings.Get("Currency") = "LBP" Then
            If CB_Expense_Type.Text = "" Then
                ' In LBP mode the USD amount is multiplied by 1500 and added, so LBP 30,000 plus
                ' USD 10 gives 45,000.
                sql = " select E_ID as [EXPENSE#],Value_Date, Amount_LBP + Amount_USD*1500 as [Amount], " _
                    + "Expense_Type, E.Remarks from Expenses E where value_date between @Date_From and @Date_To and e.delete_flag ='0'"
            Else
                sql = " select E_ID as [EXPENSE#],Value_Date, Amount_LBP+Amount_USD*1500 as [Amount], " _
                      + "Expense_Type, E.Remarks from Expenses E where   " _
                      + "value_date between @Date_From and @Date_To and expense_type=@Expense_Type and e.delete_flag ='0'"
            End If
        ElseIf ConfigurationManager.AppSettings.Get("Currency") = "USD" Then
            If CB_Expense_Type.Text = "" Then
                ' USD mode divides instead, so USD 10 plus LBP 30,000 gives 10 + 20 = 30.
                sql = " select E_ID as [EXPENSE#],Value_Date, Amount_USd + Amount_LBP/1500 as [Amount], " _
                    + "Expense_Type, E.Remarks from Expenses E where value_date between @Date_From and @Date_To and e.delete_flag ='0'"
            Else
                sql = " select E_ID as [EXPENSE#],Value_Date, Amount_USd + Amount_LBP/1500 as [Amount], " _
                      + "Expense_Type, E.Remarks from Expenses E where   " _
                      + "value_date between @Date_From and @Date_To and expense_type=@Expense_Type and e.delete_flag ='0'"
            End If
        End If

        Call load_grid()

    End Sub

    Sub load_grid()

        ' All five parameters are added on every call so that one method serves every query built
        ' above; each query text uses only the parameters it names.
        cmd = New SqlCommand(sql, con)
        ' The dates go to the query as the pickers' date values, without the time part.
        cmd.Parameters.AddWithValue("@Date_From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Value.Date)
        cmd.Parameters.AddWithValue("@Expense_Type", CB_Expense_Type.Text)
        cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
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

        T_Total.Text = "0"

        Try
            Dim i As Int16 = 0
            Do
                DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                DG.Rows(i).Height = 29
                ' Column 2 is the amount in every query here. The total is kept as text and
                ' reparsed with CDbl on each row, so 0, then 45000, then 30000 ends as "75000".
                T_Total.Text = CStr(CDbl(T_Total.Text) + CDbl(DG.Item(2, i).Value.ToString))
                DG.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                i = i + 1
            Loop Until i = DG.Rows.Count - 1
        Catch ex As Exception
        End Try

        T_Total.Text = Format(T_Total.Text, "Standard")

        ' In Export mode the form prints, emails and closes itself without user input.
        If Receiver = "Export" Then
            B_Print_Report_Click(Nothing, Nothing)
            Me.Close()
        End If

    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub B_Print_Report_Click(sender As Object, e As EventArgs) Handles B_Print_Report.Click
        Try
            ' Empties the whole Z_Expenses table, so it holds only the rows of the latest print.
            sql = " delete Z_Expenses"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            Dim i As Int16 = 0
            Do
                sql = "insert into Z_Expenses (E_ID, Date,Amount,Expense_Type,Remarks,Date_From,Date_To,Total) values (@E_ID,@Date,@Amount,@Expense_Type,@Remarks ,@Date_From,@Date_To,@Total )"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@E_ID", DG.Item(0, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Date", DG.Item(1, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Amount", DG.Item(2, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Expense_Type", DG.Item(3, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Remarks", DG.Item(4, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Date_From", DTP_From.Value.Date)
                cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Value.Date)
                ' The date range and the grand total are repeated on every inserted row for the
                ' print form to read.
                cmd.Parameters.AddWithValue("@Total", T_Total.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                i = i + 1
            Loop Until i = DG.Rows.Count - 1
        Catch ex As SqlException
            ' A database error is shown and ends the method before the print form opens; any other
            ' error is ignored, and the form still opens with whatever rows were already copied.
            MsgBox(ex.Message)
            Exit Sub
        Catch ex As Exception
        Finally
            con.Close()
        End Try

        If Receiver = "Export" Then
            ' Export hands frm on and makes the print form email the report at once.
            Frm_Print_Expenses_Simple.frm = frm
            Frm_Print_Expenses_Simple.Receiver = "Email"
            Frm_Print_Expenses_Simple.Show()
            Frm_Print_Expenses_Simple.B_Email_Click(Nothing, Nothing)
        Else
            Frm_Print_Expenses_Simple.Show()
        End If

    End Sub

    Private Sub B_Load_Client_Click(sender As Object, e As EventArgs)
        ' Tells the lookup form which caller opened it before showing it.
        Frm_LookUp.T_Receiver.Text = "SUPPLIER EXPENSE REPORT"
        Frm_LookUp.Show()
    End Sub


End Class

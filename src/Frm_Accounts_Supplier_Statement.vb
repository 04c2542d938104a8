' Shows a supplier's statement lines for a date range in the grid DG, either in stored amounts or
' divided by the LBP buy rate, and copies the shown rows into staging tables for a print form.
' Load sets the language, the layout and the connection string, and it shows the USD button only
' for an LBP setup. Search and USD each re-query Supplier_STATEMENT and rebind DG. Print reads
' whatever DG currently holds by column index, so one of those two buttons must run first. All
' handlers share one connection and open and close it around each command.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Accounts_Supplier_Statement

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer

    Private Sub Frm_Accounts_Supplier_Statement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, not by key, so
        ' reordering the config entries changes the database used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        ' The comparison is exact and case-sensitive, so any value other than "LBP" hides the USD
        ' view.
        If ConfigurationManager.AppSettings.Get("Currency") = "LBP" Then
            B_USD.Visible = True
        Else
            B_USD.Visible = False
        End If
    End Sub

    Private Sub T_Total_Debit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub
    Private Sub T_Total_Credit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub
    Private Sub T_Total_Balance_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click


        ' The picker text gets " 00:00:00 AM" and " 11:59:59 PM" appended so the whole last day
        ' falls inside BETWEEN, which relies on the server parsing the picker's text format.
        ' Ordering by id keeps BALANCE_BEFORE/BALANCE_AFTER in posting order.
        sql = " select  Entry_date ,Reference,R_ID as [REF#],DEBIT,CREDIT,
            BALANCE_BEFORE,BALANCE_AFTER,Warehouse,Remarks  from Supplier_STATEMENT where  S_id =@S_ID and Entry_DATE between @DATE_FROM and @DATE_TO ORDER BY id ASC "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
        cmd.Parameters.AddWithValue("@DATE_FROM", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@DATE_TO", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)
        Dim dtable As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dtable)
        con.Close()
        DG.DataSource = dtable
        With DG
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG11"
        End With

        ' Widths are set by index, so they assume this select order: 3 to 6 are debit, credit,
        ' balance before and balance after. Print reads the same indexes.
        DG.Columns(0).Width = 220
        DG.Columns(1).Width = 200
        DG.Columns(2).Width = 80

        DG.Columns(3).Width = 200
        DG.Columns(4).Width = 200
        DG.Columns(5).Width = 200
        DG.Columns(6).Width = 200


        DG.Visible = True

        ' The "Standard" named format renders a numeric text with thousands separators and two
        ' decimals, e.g. 1234.5 becomes 1,234.50.
        Me.T_Account.Text = Format(Me.T_Account.Text, "Standard")

    End Sub

    Private Sub B_Print_Click(sender As Object, e As EventArgs) Handles B_Print.Click
        Try
            ' The print forms read these staging tables, so each print first empties them and they
            ' only ever hold the latest statement.
            sql = " Truncate table Z_Statement "
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            sql = " Truncate table Z_Statement_DETAILS "
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            sql = "insert into Z_Statement (Client_ID,NAME,Account_Balance,date_from,date_to) values (@Client_ID,@NAME,@Account_Balance,@date_from,@date_to)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Client_ID", Me.T_S_ID.Text.ToString)
            cmd.Parameters.AddWithValue("@NAME", Me.T_NAME.Text.ToString.ToUpper)
            cmd.Parameters.AddWithValue("@Account_Balance", Me.T_Account.Text.ToUpper)
            cmd.Parameters.AddWithValue("@date_from", Me.DTP_From.Text.ToUpper)
            cmd.Parameters.AddWithValue("@date_to", Me.DTP_TO.Text.ToUpper)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' The loop stops one short of Rows.Count because the grid keeps its blank new-row line
            ' last. With no data rows, the first read hits that blank row, and the Catch reports it
            ' and stops before any print form is shown.
            Dim index As Short = 0
            Do
                Dim str1 = DG.Item(3, index).Value.ToString
                Dim str2 = DG.Item(4, index).Value.ToString
                ' An exact "0" is printed blank so each line shows only its debit or its credit.
                If str1 = "0" Then str1 = ""
                If str2 = "0" Then str2 = ""
                str1 = Format(str1, "Standard")
                str2 = Format(str2, "Standard")

                sql = "insert into Z_Statement_DETAILS (Entry_Date,INV_REC,Debit,Credit,balance_before,balance_after) values (@Entry_Date,@INV_REC,@Debit,@Credit,@balance_before,@balance_after)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Entry_Date", DG.Item(0, index).Value.ToString.ToUpper)
                ' Reference and REF# are merged into one column, e.g. "INV / 42".
                cmd.Parameters.AddWithValue("@INV_REC", DG.Item(1, index).Value.ToString.ToUpper & " / " & DG.Item(2, index).Value.ToString.ToUpper)
                cmd.Parameters.AddWithValue("@Debit", str1)
                cmd.Parameters.AddWithValue("@Credit", str2)
                ' Balance before goes out as raw text, while debit, credit and balance after are
                ' passed through "Standard".
                cmd.Parameters.AddWithValue("@balance_before", DG.Item(5, index).Value.ToString.ToUpper)
                cmd.Parameters.AddWithValue("@balance_after", Format(DG.Item(6, index).Value.ToString, "Standard"))
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' Index is a Short, so a grid past 32,767 rows overflows here and the error lands
                ' in the Catch.
                index = index + 1
            Loop Until index = DG.Rows.Count - 1

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            ' This closes a connection left open when a command threw between Open and Close. It
            ' also runs after the Catch's Exit Sub.
            If con.State = ConnectionState.Open Then con.Close()
        End Try

        ' Only the exact value "A4" picks the A4 form. Any other or missing value opens the
        ' thermal form.
        If ConfigurationManager.AppSettings.Get("Print Statement") = "A4" Then

            Frm_Print_Statement_Supplier.Show()
        Else

            Frm_Print_Statement_Supplier_Thermal.Show()

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles B_USD.Click

        ' Each amount is divided by the buy rate inside SQL. For example, 1,500,000 at a rate of
        ' 1500 shows as 1000. A rate of zero makes SQL Server raise a divide-by-zero error that
        ' this handler does not catch. Remarks is left out, but indexes 0 to 6 keep the same
        ' meaning as in Search.
        sql = " select  Entry_date ,Reference,R_ID as [REF#],DEBIT/" & Frm_Main.LBP_RATE_Buy.ToString & " as [Debit],CREDIT/" & Frm_Main.LBP_RATE_Buy.ToString & " as [Credit],BALANCE_BEFORE/" & Frm_Main.LBP_RATE_Buy.ToString & " as [Balance Before],BALANCE_AFTER/" & Frm_Main.LBP_RATE_Buy.ToString & " as [Balance After],Warehouse  from Supplier_STATEMENT where  S_id =@S_ID and Entry_DATE between @DATE_FROM and @DATE_TO ORDER BY id ASC "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
        cmd.Parameters.AddWithValue("@DATE_FROM", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@DATE_TO", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)
        Dim dtable As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dtable)
        con.Close()
        DG.DataSource = dtable
        With DG
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG11"
        End With

        DG.Columns(0).Width = 220
        DG.Columns(1).Width = 200
        DG.Columns(2).Width = 80

        DG.Columns(3).Width = 200
        DG.Columns(4).Width = 200
        DG.Columns(5).Width = 200
        DG.Columns(6).Width = 200

        ' N2 only rounds what the grid displays. Print reads the cells' unrounded values and
        ' formats them itself.
        DG.Columns(3).DefaultCellStyle.Format = "N2"
        DG.Columns(4).DefaultCellStyle.Format = "N2"
        DG.Columns(5).DefaultCellStyle.Format = "N2"
        DG.Columns(6).DefaultCellStyle.Format = "N2"

        DG.Visible = True

        Me.T_Account.Text = Format(Me.T_Account.Text, "Standard")

    End Sub


End Class

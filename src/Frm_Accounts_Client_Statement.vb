' Shows one client's ledger entries for a date range in a grid, then copies the header fields and
' the grid rows into the Z_Statement and Z_Statement_DETAILS tables for a print form to read. The
' connection is created in Load, so Search and Print both depend on Load having run first. Print
' reads the grid, so it needs a Search first.
Imports System.Data.SqlClient
Public Class Frm_Accounts_Client_Statement
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    ''' <summary>
    ''' Passed to Frm_Print_Statement only when the A4 layout is chosen.
    ''' </summary>
    Public email As String
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
    Private Sub T_Total_Debit_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub
    Private Sub T_Total_Credit_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub
    Private Sub T_Total_Balance_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' BETWEEN is inclusive at both ends, and rows come back in ID order rather than by
        ' Entry_date.
        sql = " select  Entry_date ,Reference,R_ID as [REF#],DEBIT,CREDIT,BALANCE_BEFORE,
            BALANCE_AFTER,Warehouse,Remarks 
        from CLIENT_STATEMENT where  c_id =@c_id 
            and Entry_DATE between @date_from and @date_to ORDER BY ID ASC "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@c_id", T_Client_ID.Text)
        ' The dates go to SQL Server as strings, so the server's own date format setting decides
        ' how they parse; the appended times stretch the range to cover both whole days.
        cmd.Parameters.AddWithValue("@date_from", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@date_to", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        With DG
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG11"
            ' Widths rely on the SELECT column order (0 Entry_date to 6 BALANCE_AFTER); Warehouse
            ' and Remarks keep their default widths.
            DG.Columns(0).Width = 220
            DG.Columns(1).Width = 200
            DG.Columns(2).Width = 80
            DG.Columns(3).Width = 200
            DG.Columns(4).Width = 200
            DG.Columns(5).Width = 200
            DG.Columns(6).Width = 200
        End With
        DG.Visible = True
        T_Account.Text = Format(T_Account.Text, "Standard")
    End Sub

    Private Sub Frm_Accounts_Client_Statement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        ' The connection string is the first appSettings entry, whatever its key is.
        con = New SqlConnection()
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Frm_Accounts_Client_New.TopMost = False

    End Sub

    Private Sub B_Print_Click(sender As Object, e As EventArgs) Handles B_Print.Click
        Try
            ' Clearing both staging tables means the print form sees only this statement, and each
            ' print replaces the previous one's data.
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
            ' Only one header row is written, because the table was emptied just before.
            sql = "insert into Z_Statement (Client_ID,NAME,Account_Balance,date_from,date_to) values (@Client_ID,@NAME,@Account_Balance,@date_from,@date_to)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Client_ID", T_Client_ID.Text.ToString())
            cmd.Parameters.AddWithValue("@NAME", T_NAME.Text.ToString().ToUpper())
            cmd.Parameters.AddWithValue("@Account_Balance", T_Account.Text.ToUpper())
            cmd.Parameters.AddWithValue("@date_from", DTP_From.Text.ToUpper())
            cmd.Parameters.AddWithValue("@date_to", DTP_TO.Text.ToUpper())
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' The loop stops before the grid's new-row line. The body runs before the test, so with
            ' no rows DG.Item(3, 0) throws and the Catch reports it and stops before any print form
            ' is shown.
            Dim i As Int16 = 0
            Do
                Dim ITM_QT_1 As String = DG.Item(3, i).Value.ToString()
                Dim ITM_QT_2 As String = DG.Item(4, i).Value.ToString()
                ' Zero debits or credits are blanked before formatting, so they print as empty
                ' cells instead of 0.00.
                If ITM_QT_1 = "0" Then ITM_QT_1 = ""
                If ITM_QT_2 = "0" Then ITM_QT_2 = ""
                ITM_QT_1 = Format(ITM_QT_1, "Standard")
                ITM_QT_2 = Format(ITM_QT_2, "Standard")
                sql = "insert into Z_Statement_DETAILS (Entry_Date,INV_REC,Debit,Credit,balance_before,balance_after) values (@Entry_Date,@INV_REC,@Debit,@Credit,@balance_before,@balance_after)"
                cmd = New SqlCommand(sql, con)
                ' The column indices match the SELECT order used by Search, so changing that query
                ' means changing these indices too.
                cmd.Parameters.AddWithValue("@Entry_Date", DG.Item(0, i).Value.ToString().ToUpper())
                ' Reference and REF# are joined into one field, for example "INV / 42".
                cmd.Parameters.AddWithValue("@INV_REC", DG.Item(1, i).Value.ToString().ToUpper() & " / " & DG.Item(2, i).Value.ToString().ToUpper())
                cmd.Parameters.AddWithValue("@Debit", ITM_QT_1)
                cmd.Parameters.AddWithValue("@Credit", ITM_QT_2)
                cmd.Parameters.AddWithValue("@balance_before", DG.Item(5, i).Value.ToString().ToUpper())
                cmd.Parameters.AddWithValue("@balance_after", Format(DG.Item(6, i).Value.ToString(), "Standard"))
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                i = i + 1
            Loop Until i = DG.Rows.Count - 1

        Catch ex As Exception
            ' Exit Sub skips opening any print form, but the Finally block still closes a
            ' connection left open by a failed command.
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        ' Only an exact "A4" value selects the A4 form; any other value, or a missing key, falls
        ' through to the thermal form.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Print Statement") = "A4" Then
            Frm_Print_Statement.Email = email
            Frm_Print_Statement.Show()
        Else
            Frm_Print_Client_Thermal_Statement.Show()
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Swallowing every keypress keeps these boxes read-only to the user, while code can still set
    ''' their text.
    ''' </summary>
    Private Sub T_Account_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Account.KeyPress
        e.Handled = True
    End Sub

    Private Sub T_Client_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Client_ID.KeyPress
        e.Handled = True
    End Sub

    Private Sub T_NAME_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_NAME.KeyPress
        e.Handled = True
    End Sub
End Class

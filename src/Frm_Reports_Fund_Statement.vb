' Loads the fund statement for one account, within a chosen date range and optionally filtered by
' notes, into the grid DG, and shows the opening balance. The Load handler must run before
' B_Load_Click, because it creates the shared connection that the button reuses for every query.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Reports_Fund_Statement
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Frm_Reports_Fund_Statement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)

        ' Its important to initialize cotnrols
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Uses the first entry in appSettings, by position rather than by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub CB_Account_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Account.KeyPress

        ' Only Backspace (character code 8) gets through, so the account can be cleared but not
        ' typed in; it has to be picked from the list.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Public Sub B_Load_Click(sender As Object, e As EventArgs) Handles B_Load.Click
        If CB_Account.Text = "" Then
            LocalizedMsgBox("Account is mandatory")
        Else

            sql = "select  Entry_Date,Name,Source, Action as [Designation], Account,
Debit, Credit, Balance_Before, Balance_After,Notes from Fund_Statement 
where entry_date between @From and @To 
and account = @Account "

            If T_Remarks.Text <> "" Then

                ' The notes filter is a contains-match, so "fee" also matches "late fee paid".
                ' @Notes is always added below but only used when this clause is present.
                sql = sql & " and notes like '%' + @Notes + '%' "
            End If

            ' Sorting by id puts the earliest entry first, which is the row the brought-forward
            ' balance is read from.
            sql = sql & " order by id asc"

            cmd = New SqlCommand(sql, con)
            ' Both dates go in as DateTime values with full-day times, so the inclusive between
            ' covers every entry on the end date.
            cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
            cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
            cmd.Parameters.AddWithValue("@Account", CB_Account.Text)
            cmd.Parameters.AddWithValue("@Notes", T_Remarks.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ' Column 7 is Balance_Before, the balance brought forward into the first line. With
            ' the grid's new-row placeholder, an empty result still counts one row.
            If DG.RowCount <> 1 Then
                ' When no rows come back, T_Brought_Forward keeps the value it showed before.
                T_Brought_Forward.Text = DG.Item(7, 0).Value.ToString
            End If

        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub CB_Account_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Account.SelectedIndexChanged

    End Sub
End Class

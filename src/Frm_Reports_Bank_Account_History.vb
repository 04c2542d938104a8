Imports System.Configuration
Imports System.Data.SqlClient

''' <summary>
''' Bank statement (Manager Reports > Bank Statement): the Bank_History lines of one bank account
''' (Setup_Accounts, A_ID) between two dates, as Frm_Accounts_Banks shows an account's history.
''' </summary>
Public Class Frm_Reports_Bank_Account_History
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim dt_Accounts As New DataTable

    Private Sub Frm_Reports_Bank_Account_History_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        CB_Account.Items.Clear()
        sql = "select ID, Account from Setup_Accounts where delete_flag='0' order by Account asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        dt_Accounts = New DataTable
        adp.Fill(dt_Accounts)
        For Each r As DataRow In dt_Accounts.Rows
            CB_Account.Items.Add(r("Account").ToString)
        Next
    End Sub

    Public Sub B_Load_Click(sender As Object, e As EventArgs) Handles B_Load.Click
        If CB_Account.SelectedIndex < 0 Then
            LocalizedMsgBox("Bank account is mandatory")
        Else
            sql = "select Entry_date, Reference, R_ID, Debit, Credit, balance_before, balance_after, Notes, Remarks, Warehouse
from Bank_History where A_ID=@A_ID and entry_date between @From and @To "
            If T_Remarks.Text <> "" Then
                sql = sql & " and remarks like '%' + @Remarks + '%' "
            End If
            sql = sql & " order by ID asc"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@A_ID", dt_Accounts.Rows(CB_Account.SelectedIndex)("ID"))
            cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
            cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
            cmd.Parameters.AddWithValue("@Remarks", T_Remarks.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            adp.Fill(dt)
            DG.DataSource = dt
            ' Brought forward: the balance before the first line of the period.
            If dt.Rows.Count <> 0 Then
                T_Brought_Forward.Text = dt.Rows(0)("balance_before").ToString
            Else
                T_Brought_Forward.Text = ""
            End If
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class

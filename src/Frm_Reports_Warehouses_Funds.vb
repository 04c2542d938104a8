Imports System.Configuration
Imports System.Data.SqlClient

''' <summary>
''' Warehouse funds statement (Manager Reports > Warehouse Funds Statement): the Warehouse_Fund_Statement
''' lines of one warehouse (WH_ID = Setup_Warehouses.ID) and account (MONEY, MONEY SECONDARY or CHEQUES,
''' as the vouchers write them) between two dates, as Frm_Reports_Fund_Statement shows Fund_Statement.
''' </summary>
Public Class Frm_Reports_Warehouses_Funds
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Reports_Warehouses_Funds_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        CB_Warehouse.Items.Clear()
        sql = "select Warehouse from Setup_warehouses where delete_flag='0' order by Warehouse asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        adp.Fill(dt)
        For Each r As DataRow In dt.Rows
            CB_Warehouse.Items.Add(r(0).ToString)
        Next
    End Sub

    Public Sub B_Load_Click(sender As Object, e As EventArgs) Handles B_Load.Click
        If CB_Warehouse.Text = "" Then
            LocalizedMsgBox("Warehouse is mandatory")
        ElseIf CB_Account.Text = "" Then
            LocalizedMsgBox("Account is mandatory")
        Else
            sql = "select Entry_Date, Name, Source, Action as [Designation], Account,
Debit, Credit, Balance_Before, Balance_After, Notes, Employee, Remarks from Warehouse_Fund_Statement
where WH_ID in (select ID from Setup_warehouses where Warehouse = @Warehouse)
and entry_date between @From and @To
and account = @Account "
            If T_Remarks.Text <> "" Then
                sql = sql & " and notes like '%' + @Notes + '%' "
            End If
            sql = sql & " order by id asc"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
            cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
            cmd.Parameters.AddWithValue("@Account", CB_Account.Text)
            cmd.Parameters.AddWithValue("@Notes", T_Remarks.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            adp.Fill(dt)
            DG.DataSource = dt
            ' Brought forward: the balance before the first line of the period.
            If dt.Rows.Count <> 0 Then
                T_Brought_Forward.Text = dt.Rows(0)("Balance_Before").ToString
            Else
                T_Brought_Forward.Text = ""
            End If
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class

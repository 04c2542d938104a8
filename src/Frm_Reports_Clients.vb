' Lists clients from the CLIENTS table in a grid, stages the listed rows into Z_Clients for a
' printable report, and can send each listed client an SMS. Every handler reuses the form-level
' sql, con, cmd and adp fields, so a search must fill sql before load_grid runs. The grid keeps a
' blank placeholder row at the end, so row loops and counts stop at RowCount - 1. Printing and SMS
' both read the grid by column position: 0 id, 1 name, 2 balance, 3 mobile, 4 email, 5 address, 6
' active date.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Reports_Clients

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    Dim Mob, Mobiles_String, SMS_Body, Bulk_ID As String
    ''' <summary>
    ''' Index of the next grid row to text; it is not reset within this method, and the form closes
    ''' after one send.
    ''' </summary>
    Dim Count As Integer = 0
    Private Sub B_Close_Click(sender As Object, e As EventArgs)
        Me.Close()

    End Sub
    ''' <summary>
    ''' The two filter boxes mirror each other, so exactly one stays checked. Setting the other box
    ''' raises its handler, which then sets this box to the value it already has, so the chain stops
    ''' there.
    ''' </summary>
    Private Sub CB_QTY_Greater_Zero_CheckedChanged(sender As Object, e As EventArgs) Handles CB_QTY_Greater_Zero.CheckedChanged
        If CB_QTY_Greater_Zero.Checked Then
            CB_Qty_All.Checked = False
        Else
            CB_Qty_All.Checked = True
        End If

    End Sub

    Private Sub CB_Qty_All_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Qty_All.CheckedChanged
        If CB_Qty_All.Checked Then
            CB_QTY_Greater_Zero.Checked = False
        Else
            CB_QTY_Greater_Zero.Checked = True
        End If
    End Sub

    Private Sub Frm_Reports_Clients_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        ' Character code 39 is the apostrophe, which is swallowed here and in the lookup box.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub Frm_Reports_Clients_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first entry in appSettings, whatever its key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        check_DG()
        sql = " select Sender_Id FROM Setup_Sender_Id "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Dt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt)
        con.Close()
        ' The sender IDs pass through the hidden DG_Temp grid and are then copied into the combo
        ' box row by row.
        DG_Temp.DataSource = Dt

        Try
            Dim i As Short = 0
            Do
                CB_Sender_ID.Items.Add(DG_Temp(0, i).Value.ToString)
                i += 1
            Loop Until i = DG_Temp.Rows.Count - 1
        Catch
        End Try
    End Sub
    Sub check_DG()
        ' A count of one is treated as empty, since that row is the placeholder.
        If DG.RowCount = 1 Then
            B_Print_Report.Enabled = False
        Else
            B_Print_Report.Enabled = True
        End If

    End Sub
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' The All filter matches the lookup text against name or id only when text is given and
        ' sorts by name. The balance filter always applies the LIKE test and sorts by highest
        ' balance. With an empty box its pattern is just the two wildcards.
        If CB_Qty_All.Checked = True Then
            If T_LookUp.Text = "" Then
                sql = " select  id as [CLIENT ID],Name as [NAME],account_balance as [Balance],mobile,email,address,Active_Date,REMARKS,Sessions,Last_Transaction_Date from CLIENTS where delete_flag='0'  "
            Else
                sql = " select  id as [CLIENT ID],Name as [NAME],account_balance as [Balance],mobile,email,address,Active_Date,REMARKS,Sessions,Last_Transaction_Date from CLIENTS where (name like N'%' + @LookUp + N'%'  or id like  N'%' + @LookUp + N'%') and delete_flag='0' "
            End If
            If CB_Last_Transaction_Less.Checked = True Then
                ' The picked date goes into the SQL as a yyyyMMdd literal, which SQL Server
                ' reads the same under any date-format setting.
                sql += " and Last_Transaction_Date <= '" + DTP_Last_Transaction.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) + "' "
            End If
            sql += "  order by Name asc  "
        Else
            sql = " select  id as [CLIENT ID],Name as [NAME],account_balance as [Balance],mobile,email,address,Active_Date,REMARKS,Sessions,Last_Transaction_Date from CLIENTS  where (name like N'%' + @LookUp + N'%'  or id like  N'%' + @LookUp + N'%') and account_balance >0  and delete_flag='0' "
            If CB_Last_Transaction_Less.Checked = True Then
                sql += " and Last_Transaction_Date <= '" + DTP_Last_Transaction.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) + "' "
            End If
            sql += " ORDER BY account_balance DESC "
        End If


        load_grid()
        check_DG()
    End Sub
    Sub load_grid()
        ' @LookUp is always supplied, even when the chosen query does not use it.
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@LookUp", T_LookUp.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        DG.DataSource = dt
        With DG
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG1"
        End With

        ' Sums the Balance column. For balances 10.5 and 20 the total is 30.5, which the Standard
        ' format then shows with two decimals. Any row whose value cannot be read or converted
        ' ends the sum at that point, and the exception is discarded.
        T_Total.Text = "0"
        Try
            Dim i As Short = 0
            Do
                T_Total.Text = CDbl(T_Total.Text) + CDbl(DG.Item(2, i).Value.ToString)
                i += 1
            Loop Until i = DG.Rows.Count - 1
        Catch
        End Try

        T_Total.Text = Format(T_Total.Text, "Standard")

        ' Excludes the placeholder row from the client count.
        T_Total_Clients.Text = DG.RowCount - 1

    End Sub

    Private Sub T_LookUp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_LookUp.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub B_Print_Report_Click(sender As Object, e As EventArgs) Handles B_Print_Report.Click

        Try
            ' Empties the staging table first, so the report only holds the rows currently listed
            ' in the grid.
            sql = " delete Z_Clients"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            Dim i As Short = 0
            Do
                ' Each insert repeats the grand total on every row. For example, two clients with
                ' balances 10 and 20 both store 30.
                sql = "insert into Z_Clients (Client_ID,Name,account_balance,mobile,email,address,Active_Date,total) values (@Client_ID,@Name,@Account_Balance,@Mobile,@Email,@Address,@Active_Date,@Total)"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Client_ID", DG.Item(0, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Name", DG.Item(1, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Account_Balance", DG.Item(2, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Mobile", DG.Item(3, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Email", DG.Item(4, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Address", DG.Item(5, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Active_Date", DG.Item(6, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Total", CDbl(T_Total.Text))
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                i += 1
            Loop Until i = DG.Rows.Count - 1
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' Opens only when every row was staged.
        Frm_Print_Clients_DS.Show()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub T_LookUp_TextChanged(sender As Object, e As EventArgs) Handles T_LookUp.TextChanged

    End Sub

    Private Sub CB_Sender_ID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Sender_ID.SelectedIndexChanged
    End Sub

    Private Sub RB_SMS1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_SMS1.CheckedChanged
        ' Fills the body from the appSettings key "Client Report SMS Template".
        T_SMS_Body.Text = ConfigurationManager.AppSettings.Get("Client Report SMS Template")

    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub CB_SEND_SMS_CheckedChanged(sender As Object, e As EventArgs) Handles CB_SEND_SMS.CheckedChanged
        If CB_SEND_SMS.Checked Then
            Panel1.Visible = True
        Else
            Panel1.Visible = False
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If T_SMS_Body.Text = "" Then
            LocalizedMsgBox("SMS Body is mandatory")
            Exit Sub

        ElseIf CB_Sender_ID.Text = "" Then
            LocalizedMsgBox("Sender ID is mandatory")
            Exit Sub

        End If
        ' The new batch number is one above the highest in Bulk_SMS_Details. An empty table yields
        ' DBNull, which becomes "" and then "1". A maximum of 41 gives "42".
        sql = " select max(Bulk_ID) from Bulk_SMS_Details "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        Bulk_ID = dt.Rows(0).ItemArray(0).ToString
        If Bulk_ID = "" Then
            Bulk_ID = "1"
        Else
            Bulk_ID = CStr(CInt(Bulk_ID) + 1)

        End If

        Do While Count < DG.RowCount - 1
            Mob = DG.Item(3, Count).Value.ToString.Trim
            ' Eight-digit numbers get 961 prefixed. When they start with 03, the leading zero is
            ' dropped first: "03123456" becomes "9613123456" and "71123456" becomes "96171123456".
            ' Other lengths are sent unchanged.
            If Mob.StartsWith("03") And Mob.Length = 8 Then
                Mob = "961" + Mob.Substring(1, 7)
            ElseIf Mob.Length = 8 Then
                Mob = "961" + Mob
            End If
            SMS_Body = T_SMS_Body.Text

            ' The name greeting and the balance sentence are added only to this row's copy of the
            ' template, so they do not pile up across clients.
            If CB_SMS_Client_Name.Checked Then
                SMS_Body = "Dear " + DG.Item(1, Count).Value.ToString.Trim + ", " + SMS_Body
            End If

            If CB_Balance.Checked Then
                SMS_Body = SMS_Body + " Your remaining balance is: " + DG.Item(2, Count).Value.ToString.Trim

            End If

            Try
                ' A failed send is ignored and the loop moves on to the next client. The result is
                ' not checked.
                Dim Result As String = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mob, SMS_Body, CB_Sender_ID.Text)

            Catch

            End Try
            SMS_Body = T_SMS_Body.Text

            Count += 1

        Loop

        LocalizedMsgBox("SMS Sending in Progress...Press Ok and Wait")
        Me.Close()
        T_SMS_Body.Clear()
    End Sub

    Private Sub CB_Sender_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Sender_ID.KeyPress
        ' Typing is suppressed, so a sender ID can only be picked from the loaded list.
        e.Handled = True
    End Sub
End Class

' A supplier report screen: a search fills the grid from the Suppliers table, totals the Balance
' column, and the print button copies the grid rows into Z_Clients before opening the print form.
' The sql field is set by B_Search_Click and then read by load_grid, so a search must pick the
' query before the grid loads. The shared connection is opened and closed around each command. The
' total in T_Total is computed during the load and then stored with every printed row.
Imports System.Configuration
Imports System.Data.SqlClient
Public Class Frm_Reports_Suppliers
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
   
    Private Sub Frm_Reports_Suppliers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection()
        ' The connection string is read by position, so it must be the first entry in appSettings.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        ' Before any search the grid holds only its new-row line (RowCount 1), so printing starts
        ' disabled.
        Call check_DG()
    End Sub

    
    Private Sub CB_QTY_Greater_Zero_CheckedChanged(sender As Object, e As EventArgs) Handles CB_QTY_Greater_Zero.CheckedChanged
        ' The two boxes are kept opposite. Each handler sets the other box, and the echoed event
        ' writes back the value the first box already has, so the toggling stops after one round.
        If CB_QTY_Greater_Zero.Checked = True Then CB_Qty_All.Checked = False Else CB_Qty_All.Checked = True
    End Sub
    Private Sub CB_Qty_All_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Qty_All.CheckedChanged
        If CB_Qty_All.Checked Then CB_QTY_Greater_Zero.Checked = False Else CB_QTY_Greater_Zero.Checked = True
    End Sub

    Private Sub Frm_Reports_Clients_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Asc 39 is the apostrophe, so that character is swallowed.
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
    End Sub
    Sub check_DG()
        ' A count of 1 means only the placeholder new-row line is present, that is, no results.
        If DG.RowCount = 1 Then B_Print_Report.Enabled = False Else B_Print_Report.Enabled = True
    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' "All" lists every non-deleted match by name. Otherwise only positive balances are
        ' listed, largest first. @LookUp wraps the text in %, so "ab" matches any name or id
        ' containing "ab".
        If CB_Qty_All.Checked = True Then sql = " select  id as [Supplier ID],Name as [NAME],account_balance as [Balance],mobile,email,address,Active_Date,MOF,REMARKS from Suppliers where (Name like @LookUp  or id like  @LookUp) and delete_flag='0' order by Name asc " Else sql = " select  id as [Supplier ID],Name as [NAME],account_balance as [Balance],mobile,email,address,Active_Date,MOF,REMARKS from Suppliers  where (Name like @LookUp or id like  @LookUp) and account_balance >0  and delete_flag='0' ORDER BY account_balance DESC"
        Call load_grid()
        Call check_DG()
    End Sub
    Sub load_grid()
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@LookUp", "%" & T_LookUp.Text.ToString & "%")
        adp = New SqlDataAdapter(cmd)
        Dim dt As DataTable = New DataTable()
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt
        With DG
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG1"
        End With
        ' The total restarts at "0" and each balance is added through Double conversions, for
        ' example 0 + 150.5 + 49.5 = 200.
        T_Total.Text = "0"
        Try
            Dim i As Integer
            i = 0
            Do
                DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                DG.Rows(i).Height = 29
                DG.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                ' A blank balance is skipped. The grid's new-row line has no cell value, so it
                ' throws here and the empty Catch ends the loop there.
                If Not IsDBNull(DG.Item(2, i).Value) Then T_Total.Text = CDbl(T_Total.Text) + CDbl(DG.Item(2, i).Value.ToString)
                i += 1
            Loop Until i = DG.Rows.Count
        Catch : End Try
        T_Total.Text = Format(T_Total.Text, "Standard")
    End Sub

    
    Private Sub T_LookUp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_LookUp.KeyPress
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
    End Sub

    Private Sub B_Print_Report_Click(sender As Object, e As EventArgs) Handles B_Print_Report.Click
        Try
            ' Z_Clients is emptied first so the print form sees only this search's rows.
            sql = " delete Z_Clients"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Dim x As Int16
            x = 0
            Do
                ' One insert per grid row, each carrying the same grid total. MOF and REMARKS are
                ' not copied. The loop also reaches the new-row line, whose null values throw
                ' inside ToString, and control then passes to the Catch.
                sql = "insert into Z_Clients (Client_ID,Name,account_balance,mobile,email,address,Active_Date,total) values (@Client_ID,@Name,@account_balance,@mobile ,@email,@address,@Active_Date,@total)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Client_ID", DG.Item(0, x).Value.ToString)
                cmd.Parameters.AddWithValue("@Name", DG.Item(1, x).Value.ToString)
                cmd.Parameters.AddWithValue("@account_balance", DG.Item(2, x).Value.ToString)
                cmd.Parameters.AddWithValue("@mobile", DG.Item(3, x).Value.ToString)
                cmd.Parameters.AddWithValue("@email", DG.Item(4, x).Value.ToString)
                cmd.Parameters.AddWithValue("@address", DG.Item(5, x).Value.ToString)
                cmd.Parameters.AddWithValue("@Active_Date", DG.Item(6, x).Value.ToString)
                cmd.Parameters.AddWithValue("@total", T_Total.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                x += 1
            Loop Until x = DG.Rows.Count
        Catch
            ' Any failure ends up here, and the print form is still opened afterwards.
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        Frm_Print_Suppliers.Show()
    End Sub

    
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
End Class

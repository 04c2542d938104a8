' Lets the user find supplier payments, either by receipt number or by a date range, and hand the
' chosen payment to the supplier payment form. The load step builds the connection that the search
' uses. The search fills the grid. A click on a grid row then copies that row's cells into the
' payment form's fields, in a way that depends on the public receiver mode. After copying, it
' shows that form and closes this one.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Lookup_Payment
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Dim sender As Integer
    ''' <summary>
    ''' Set by the caller before the form is used. "PRINT" or "UPDATE" picks the branch in the cell
    ''' click handler; any other value makes a click do nothing.
    ''' </summary>
    Public receiver As String
    Private Sub Frm_Lookup_Payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is taken by position as the first appSettings entry, not by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub


    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' A non-empty payment number takes precedence, so the date pickers are ignored whenever a
        ' number is typed.
        If T_Payment_Number.Text <> "" Then
            sql = "select distinct(Receipt_number) as [PAYMENT#],Value_date as [DATE], s.NAME,E_ID,Mobile,Address,MOF,Account_Balance from Supplier_payment_Details p, Suppliers S where  S.id=p.S_ID and Receipt_Number = @Receipt_Number"
        Else
            sql = "select distinct(Receipt_number) as [PAYMENT#],Value_date as [DATE], s.NAME,E_ID,Mobile,Address,MOF,Account_Balance from Supplier_payment_Details p, Suppliers S where S.id=p.S_ID and value_date between @From_Date and @To_Date"
        End If
        cmd = New SqlCommand(sql, con)
        ' All three parameters are added whatever query was chosen; the SQL text only refers to
        ' the ones it needs.
        cmd.Parameters.AddWithValue("@Receipt_Number", T_Payment_Number.Text)
        ' Date drops the time of day from the pickers, so the BETWEEN range runs from midnight to
        ' midnight on the two chosen days.
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To_Date", DTP_To.Value.Date)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        Try
            ' The select runs here and then again inside Fill; only Fill's result reaches the
            ' grid.
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt
        ' Columns are hidden by position, so reordering the query's select list changes which
        ' columns disappear.
        DG.Columns(5).Visible = False
        DG.Columns(6).Visible = False
        DG.Columns(7).Visible = False
    End Sub

    Private Sub T_Receipt_Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Payment_Number.KeyPress
        ' Backspace passes through untouched. Otherwise only characters that Char.IsNumber accepts
        ' are allowed, and every other key is swallowed.
        If Not e.KeyChar = ControlChars.Back Then
            If Char.IsNumber(e.KeyChar) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' The handler uses the first selected row rather than the clicked cell's row, and skips
        ' the grid's last row. It reads cells 1 to 8, mapping them to the query's eight columns in
        ' order.
        If Not DG.SelectedRows(0).Index = (DG.RowCount - 1) Then

            If receiver = "PRINT" Then
                Frm_Accounts_Supplier_Payment.RECEIVER = "PRINT"

                Frm_Accounts_Supplier_Payment.T_Receipt_Number.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.DTP_Entry_Date.Text = Format(DG.Item(2, DG.SelectedRows(0).Index).Value, "d")
                Frm_Accounts_Supplier_Payment.T_NAME.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                ' In print mode the E_ID cell goes to E_ID, T_S_ID is forced to "0", and
                ' Account_Balance also becomes Balance_Before.
                Frm_Accounts_Supplier_Payment.E_ID = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.T_S_ID.Text = "0"
                Frm_Accounts_Supplier_Payment.T_Mobile.Text = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.T_Address.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.T_MOF.Text = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.T_Account.Text = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.Balance_Before = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.Show()
                Me.Close()
            ElseIf receiver = "UPDATE" Then
                Frm_Accounts_Supplier_Payment.RECEIVER = "UPDATE"

                Frm_Accounts_Supplier_Payment.T_Receipt_Number.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.DTP_Entry_Date.Text = Format(DG.Item(2, DG.SelectedRows(0).Index).Value, "d")
                Frm_Accounts_Supplier_Payment.T_NAME.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                ' In update mode the E_ID cell fills T_S_ID instead.
                Frm_Accounts_Supplier_Payment.T_S_ID.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.T_Mobile.Text = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.T_Address.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.T_MOF.Text = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Supplier_Payment.T_Account.Text = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString

                Frm_Accounts_Supplier_Payment.Show()
                Me.Close()
            End If

        End If
    End Sub

End Class

' Searches payments joined to their clients, either by one receipt number or by a date range, and
' shows the matching receipts in the grid. The connection is built on form load, so a search only
' works after Load has run. When `receiver` is "PRINT", clicking a result copies that receipt's
' client details into `Frm_Accounts_Client_Payment`, shows that form and closes this one.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Lookup_Receipt
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    ''' <summary>
    ''' Set by the caller before showing the form. Only the value "PRINT" makes a grid click hand
    ''' the row on.
    ''' </summary>
    Public receiver As String

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' A non-empty receipt number takes priority, and the date pickers are then ignored.
        If T_Receipt_Number.Text <> "" Then
            sql = "select distinct(Receipt_number) as [RECEIPT#],O_date as [DATE], Name as [NAME],C.ID, c.mobile,c.address,c.Account_Balance,C.Email from Payment_Details p, Clients C where  P.c_iD=C.ID AND Receipt_Number = @Receipt_Number"
        Else
            sql = "select distinct(Receipt_number) as [RECEIPT#],O_date as [DATE], Name as [NAME],C.ID, c.mobile,c.address,c.Account_Balance,C.Email from Payment_Details p, Clients C where P.c_iD=C.ID AND O_date between @From_Date and @To_Date"
        End If

        cmd = New SqlCommand(sql, con)
        If T_Receipt_Number.Text <> "" Then
            cmd.Parameters.AddWithValue("@Receipt_Number", T_Receipt_Number.Text)
        Else
            cmd.Parameters.Add("@From_Date", SqlDbType.DateTime).Value = DTP_From.Value.Date
            ' Moves the end bound to 23:59:59 of the chosen day so that day's payments count. For
            ' example, To = 5th covers up to 5th 23:59:59, while From starts at midnight.
            cmd.Parameters.Add("@To_Date", SqlDbType.DateTime).Value = DTP_To.Value.Date.Add(New TimeSpan(23, 59, 59))
        End If
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        ' The connection is opened by hand, so the `Finally` block must close it even if the query
        ' fails.
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt
        ' Columns 4–7 are hidden by position. Email is also hidden by name, whatever its index.
        DG.Columns(4).Visible = False
        DG.Columns(5).Visible = False
        DG.Columns(6).Visible = False
        DG.Columns(7).Visible = False
        DG.Columns("Email").Visible = False
    End Sub

    Private Sub Frm_Lookup_Receipt_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Takes the first appSettings entry by position, so the order of entries in the config
        ' file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub T_Receipt_Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Receipt_Number.KeyPress
        ' Backspace always passes; otherwise only characters `Char.IsNumber` accepts reach the
        ' box.
        If e.KeyChar <> ChrW(Keys.Back) Then
            If Char.IsNumber(e.KeyChar) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Close()
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Reads the selected row, not the clicked cell's row, and ignores the grid's last row.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            If receiver = "PRINT" Then
                Frm_Accounts_Client_Payment.RECEIVER = "PRINT"
                Frm_Accounts_Client_Payment.T_Receipt_Number.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                ' Formats the date as a short date string for the target's date picker.
                Frm_Accounts_Client_Payment.DTP_Entry_Date.Text = Format(DG.Item(2, DG.SelectedRows(0).Index).Value, "d")
                Frm_Accounts_Client_Payment.T_Client_NAME.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Client_Payment.T_C_ID.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Client_Payment.T_Mobile.Text = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Client_Payment.T_Address.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Client_Payment.T_Account.Text = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Client_Payment.Email = DG.Item("Email", DG.SelectedRows(0).Index).Value.ToString
                Frm_Accounts_Client_Payment.Show()
                Me.Close()
            End If
        End If
    End Sub
End Class

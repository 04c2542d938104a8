' Lets the user find saved quotations by number or by date range, then send the chosen one either
' to a new order or to a reprint screen. The Load handler prepares the connection, B_Search_Click
' fills the grid, and DG_CellContentClick hands the clicked row to another form. The public
' receiver field must be set by the opening form before the user clicks a row, because it alone
' chooses where the row goes. Once a row is handed on, this form closes.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Lookup_Reprint_Quotations
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    ''' <summary>
    ''' Set by the calling form. "Move" and "Print" are the only values that act on a click; any
    ''' other value leaves the click doing nothing.
    ''' </summary>
    Public receiver As String
    Private Sub Frm_Lookup_Reprint_Quotations_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        '----------------------------------------------------------------------------------------------------------------------- 
        ControlCustomizer.LayoutConfigFromMain(Me)
        '-----------------------------------------------------------------------------------------------------------------------
        con = New SqlConnection

        ' Takes the first appSettings entry as the connection string. The connection is only
        ' created here; each search opens and closes it.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' An empty number box means search by date range. Any typed number means an exact match on
        ' I_ID, and the dates are then ignored.
        If T_Invoice_Number.Text = "" Then
            sql = " select I_ID as [Quotation#],O_Date as [DATE],c.Name as [CLIENT],C.id,C.Mobile,C.address,account_balance,Subtotal,Discount,Total,Email,o.O_ID,o.Operation_Day,o.Operation_Day_Order_Id,O.shift_Id,Prefix from Clients c, Quotation_Main O where  C.ID = o.C_ID and O_Date between @FromDate and @ToDate order by  I_ID Desc"
        Else
            sql = " select I_ID as [Quotation#],O_Date as [DATE],c.Name as [CLIENT],C.id,C.Mobile,C.address,account_balance,Subtotal,Discount,Total,Email,o.O_ID,o.Operation_Day,o.Operation_Day_Order_Id,O.shift_Id,Prefix from Clients c, Quotation_Main O where  C.ID = o.C_ID and I_ID=@I_ID "
        End If
        cmd = New SqlCommand(sql, con)
        ' All three parameters are added whichever query was chosen. The query simply leaves the
        ' unused ones unreferenced.
        cmd.Parameters.AddWithValue("@FromDate", DTP_From.Value.Date)
        ' Stretches the end date to its last second, so that whole day is included; for example,
        ' picking the 5th searches up to the 5th at 23:59:59.
        cmd.Parameters.AddWithValue("@ToDate", DTP_To.Value.Date.Add(New TimeSpan(23, 59, 59)))
        cmd.Parameters.AddWithValue("@I_ID", T_Invoice_Number.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            ' Runs even when the query throws, so a failed search does not leave the shared
            ' connection open for the next one.
            con.Close()
        End Try
        DG.DataSource = dt

        ' Hides grid positions 4 through 15. These hidden cells still hold the values that
        ' DG_CellContentClick copies into other forms.
        DG.Columns(4).Visible = False
        DG.Columns(5).Visible = False
        DG.Columns(6).Visible = False
        DG.Columns(7).Visible = False
        DG.Columns(8).Visible = False
        DG.Columns(9).Visible = False
        DG.Columns(10).Visible = False
        DG.Columns(11).Visible = False
        DG.Columns(12).Visible = False
        DG.Columns(13).Visible = False
        DG.Columns(14).Visible = False
        DG.Columns(15).Visible = False
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Ignores a click on the grid's last row. Reading SelectedRows(0) requires at least one
        ' row to be selected.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            If receiver = "Move" Then
                ' Row positions 1 to 16 are read here, while the query returns 16 columns. This
                ' assumes one grid column comes before the query's columns, so the quotation
                ' number sits at 1 and the client id at 4.
                Frm_Operations_New.Q_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                Frm_Operations_New.T_Client_Name.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString

                Frm_Operations_New.C_ID = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
                Frm_Operations_New.Source = "Quote"
                Frm_Operations_New.receiver = "New Order"
                Frm_Operations_New.Show()
                Me.Close()
            ElseIf receiver = "Print" Then
                Frm_Operation_Close_Quotation_Order.Receiver = "Report"
                Frm_Operation_Close_Quotation_Order.T_I_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                Frm_Operation_Close_Quotation_Order.T_Entry_Date.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
                Frm_Operation_Close_Quotation_Order.Client = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
                Frm_Operation_Close_Quotation_Order.C_ID = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString


                Frm_Operation_Close_Quotation_Order.T_Discount.Text = DG.Item(9, DG.SelectedRows(0).Index).Value.ToString
                Frm_Operation_Close_Quotation_Order.T_Total.Text = DG.Item(10, DG.SelectedRows(0).Index).Value.ToString

                Frm_Operation_Close_Quotation_Order.T_O_ID.Text = DG.Item(12, DG.SelectedRows(0).Index).Value.ToString
                Frm_Operation_Close_Quotation_Order.T_Operation_Day.Text = DG.Item(13, DG.SelectedRows(0).Index).Value.ToString
                Frm_Operation_Close_Quotation_Order.T_Operation_Day_Order_ID.Text = DG.Item(14, DG.SelectedRows(0).Index).Value.ToString
                Frm_Operation_Close_Quotation_Order.T_Shift_ID.Text = DG.Item(15, DG.SelectedRows(0).Index).Value.ToString
                Frm_Operation_Close_Quotation_Order.Prefix = DG.Item(16, DG.SelectedRows(0).Index).Value.ToString
                ' Hides the manager panel and relabels the save button on the target form before
                ' showing it.
                Frm_Operation_Close_Quotation_Order.P_Manager.Visible = False
                Frm_Operation_Close_Quotation_Order.B_Save_And_Close.Text = "RePrint Quotation"
                Frm_Operation_Close_Quotation_Order.Show()
                Me.Close()
            End If
        End If
    End Sub

    Private Sub T_Invoice_Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Invoice_Number.KeyPress
        ' to accept only numbers(0-9) and backspace in a textbox

        If (Asc(e.KeyChar) <> 8) Then
            If Char.IsNumber(e.KeyChar) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the lookup without passing any value back to the caller.
    ''' </summary>
    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class

' A lookup form that searches consignment orders and shows them in a grid. It searches by invoice
' number, or by a stock barcode within a date range and client filter, or by the date range and
' client filter alone. Pressing Enter in any of the three search boxes runs the same search as the
' button. The connection is built on load and opened only while a search runs. When receiver is
' "PRINT", clicking a row copies its values into Frm_Operations_Close_Consignment_Order, switches
' that form to report mode, shows it and closes this lookup.
Imports System.Data.SqlClient

Public Class Frm_Lookup_Consignment
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    ''' <summary>
    ''' Set by the caller before the form is used; only the value "PRINT" makes a grid click do
    ''' anything.
    ''' </summary>
    Public receiver As String

    Private Sub Frm_Lookup_Consignment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        Call LayoutConfigFromMain(Me)
        con = New SqlConnection()
        ' Takes the first appSettings entry by position, so reordering the config entries changes
        ' the database used. This must run before any search, because Button1_Click uses con.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' The grid's last row is ignored. The row copied is the selected one, not e.RowIndex, and
        ' SelectedRows(0) expects a selected row.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then Exit Sub
        If receiver = "PRINT" Then

            Frm_Operations_Close_Consignment_Order.Receiver = "Report"
            ' Cells are read by position, each one above the field's place in the SELECT list; for
            ' example, Discount is position 8 in the query and is read at 9. Adding or reordering
            ' query or grid columns shifts every value copied here.
            Frm_Operations_Close_Consignment_Order.T_I_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Close_Consignment_Order.T_Entry_Date.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Close_Consignment_Order.Client = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Close_Consignment_Order.C_ID = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString

            Frm_Operations_Close_Consignment_Order.T_Discount.Text = DG.Item(9, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Close_Consignment_Order.T_Total.Text = DG.Item(10, DG.SelectedRows(0).Index).Value.ToString

            Frm_Operations_Close_Consignment_Order.T_O_ID.Text = DG.Item(12, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Close_Consignment_Order.T_Operation_Day.Text = DG.Item(13, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Close_Consignment_Order.T_Operation_Day_Order_ID.Text = DG.Item(14, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Close_Consignment_Order.T_Shift_ID.Text = DG.Item(15, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Close_Consignment_Order.Prefix = DG.Item(16, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Close_Consignment_Order.P_Manager.Visible = False

            ' All fields are filled before the target form is shown, and then this lookup closes.
            Frm_Operations_Close_Consignment_Order.Show()

            Close()
        End If


    End Sub

    Private Sub T_Invoice_Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Invoice_Number.KeyPress
        Try
            ' Backspace passes and any other key that is not a digit is swallowed. Enter is also
            ' swallowed as text but still triggers the search below.
            If e.KeyChar <> Chr(8) Then
                If Char.IsNumber(e.KeyChar) = True Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            End If

            ' Keys.Enter is 13, the carriage-return code typed by the Enter key.
            If Asc(e.KeyChar) = Keys.Enter Then
                Button1_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs)
        Me.Close()

    End Sub

    Private Sub T_Invoice_Number_TextChanged(sender As Object, e As EventArgs) Handles T_Invoice_Number.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BP_Button1.Click
        ' The invoice number wins over the barcode, and the date and client filter apply only when
        ' both are empty. The invoice query ignores both dates and the client filter.
        If T_Invoice_Number.Text <> "" Then
            sql = " select I_ID as [INVOICE#],O_Date as [DATE],c.Name as [CLIENT],C.id,C.Mobile,C.address,account_balance,Subtotal,Discount,Total,Email,o.O_ID,o.Operation_Day,o.Operation_Day_Order_Id,O.shift_Id,Prefix from Clients c, Consignment_Order_Main O where  C.ID = o.C_ID and I_ID=@Invoice "
        ElseIf T_Barcode.Text <> "" Then
            ' Matches detail lines that are STOCK items and not deleted, joined to their order by
            ' equal O_Date. The date range is tested on the detail line's date.
            sql = " select I_ID as [INVOICE#],OD.O_Date as [DATE],c.Name as [CLIENT],C.id,C.Mobile,C.address,account_balance,Subtotal,Discount,Total,Email,o.O_ID,o.Operation_Day,o.Operation_Day_Order_Id,O.shift_Id,Prefix from Clients c, Consignment_Order_Main O, Consignment_Order_Details OD, Stock S where S.id=od.Item_id and Barcode =@Barcode and od.Type='STOCK'  and C.ID = o.C_ID and od.O_Date=o.O_Date and (c.name like @Filter or c.mobile like @Filter ) and od.O_Date between @From and @To and od.delete_flag='0' order by  I_ID Desc"
        Else
            sql = " select I_ID as [INVOICE#],O_Date as [DATE],c.Name as [CLIENT],C.id,C.Mobile,C.address,account_balance,Subtotal,Discount,Total,Email,o.O_ID,o.Operation_Day,o.Operation_Day_Order_Id,O.shift_Id,Prefix from Clients c, Consignment_Order_Main O where  C.ID = o.C_ID and O_Date between @From and @To and (c.name like @Filter or c.mobile like @Filter ) order by  I_ID Desc"
        End If

        cmd = New SqlCommand(sql, con)
        ' All five parameters are added whatever query was chosen; those the query text does not
        ' name are sent but unused.
        cmd.Parameters.AddWithValue("@Invoice", T_Invoice_Number.Text)
        cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
        ' Typing "ali" gives "%ali%", which matches any client whose name or mobile contains it.
        cmd.Parameters.AddWithValue("@Filter", "%" & T_Client_Filter.Text & "%")
        ' Using the day's first and last second makes the range cover whole days, so From and
        ' To on the same date return that day's orders.
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_To.Value.Date.Add(New TimeSpan(23, 59, 59)))
        adp = New SqlDataAdapter(cmd)
        Dim DT_rtv As New DataTable
        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_rtv)
        Finally
            ' The connection closes even if the query fails. The error then reaches the caller,
            ' and only the invoice box's key handler catches it.
            con.Close()
        End Try
        DG.DataSource = DT_rtv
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

    Private Sub B_Close1_Click(sender As Object, e As EventArgs)
        Me.Close()

    End Sub

    Private Sub T_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Barcode.KeyPress

        ' An apostrophe cannot be typed here; the text still reaches SQL only as a parameter.
        If e.KeyChar = "'"c Then
            e.Handled = True
        Else
            e.Handled = False
        End If

        If Asc(e.KeyChar) = Keys.Enter Then
            Button1_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub T_Barcode_TextChanged(sender As Object, e As EventArgs) Handles T_Barcode.TextChanged

    End Sub

    Private Sub T_Client_Filter_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Client_Filter.KeyPress
        If e.KeyChar = "'"c Then
            e.Handled = True
        Else
            e.Handled = False
        End If

        If Asc(e.KeyChar) = Keys.Enter Then
            Button1_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()


    End Sub

End Class

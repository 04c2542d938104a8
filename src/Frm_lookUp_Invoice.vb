' An invoice lookup form that searches orders and hands the chosen invoice to another form. Load
' sets up the connection that Button2's search reuses, so Load must run first. Button2 picks one
' of three queries and binds the result to DG. Clicking a row then acts on the public receiver
' field, which the caller sets before the user clicks. PRINT fills Frm_Operation_Close_Order for a
' reprint, RETURN fills Frm_Operations_Return, UPDATE just closes the form, and any other value
' does nothing.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_lookUp_Invoice
    Dim sql As String

    ''' <summary>
    ''' Created in Load and opened and closed only around the fill in Button2_Click, so it stays
    ''' closed between searches.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    ''' <summary>
    ''' Expected to be "UPDATE", "PRINT" or "RETURN". The comparison is exact and case-sensitive.
    ''' </summary>
    Public receiver As String
    Private Sub Frm_lookUp_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' Takes the first appSettings entry by position as the connection string, so reordering
        ' the config entries changes which value is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        ' A missing key gives Nothing, which is not equal to "True", so the button is hidden. A
        ' value of "true" in lowercase also hides it.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Cloud Item Return") = "True" Then
            B_Return_From_Branch.Visible = True
        Else
            B_Return_From_Branch.Visible = False
        End If

    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick


        ' The row at index RowCount - 1 is ignored. With 5 rows, clicking row 4 does nothing.
        ' There must be a selected row for SelectedRows(0) to exist.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            If receiver = "UPDATE" Then

                Me.Close()
            ElseIf receiver = "PRINT" Then

                Frm_Operation_Close_Order.Receiver = "Report"

                ' Grid index n here matches SELECT position n - 1: INVOICE# is read from 1 and
                ' Prefix from 16. Reordering either the SELECT list or the grid's columns shifts
                ' every value passed on.
                Frm_Operation_Close_Order.T_I_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operation_Close_Order.T_Entry_Date.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operation_Close_Order.Client = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operation_Close_Order.C_ID = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString()

                Frm_Operation_Close_Order.T_Discount.Text = DG.Item(9, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operation_Close_Order.T_Total.Text = DG.Item(10, DG.SelectedRows(0).Index).Value.ToString()

                Frm_Operation_Close_Order.T_O_ID.Text = DG.Item(12, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operation_Close_Order.T_Operation_Day.Text = DG.Item(13, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operation_Close_Order.T_Operation_Day_Order_ID.Text = DG.Item(14, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operation_Close_Order.T_Shift_ID.Text = DG.Item(15, DG.SelectedRows(0).Index).Value.ToString()

                Frm_Operation_Close_Order.Prefix = DG.Item(16, DG.SelectedRows(0).Index).Value.ToString()

                ' Hiding the credit and manager controls and renaming the save button, together
                ' with Receiver "Report", put the target form into reprint use rather than closing
                ' a new order.
                Frm_Operation_Close_Order.B_Credit_Invoice.Visible = False
                Frm_Operation_Close_Order.P_Manager.Visible = False
                Frm_Operation_Close_Order.B_Save_And_Close.Text = "RePrint Invoice"
                Frm_Operation_Close_Order.Show()
                Me.Close()

            ElseIf receiver = "RETURN" Then
                ' Only client, contact, balance, discount and email values go to the return form.
                ' Total and the order id columns are not passed.
                Frm_Operations_Return.T_Invoice_Number.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Return.O_Date = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Return.T_Client.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Return.T_C_ID.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Return.T_Mobile.Text = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Return.T_Address.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Return.T_Balance_Before.Text = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Return.T_Discount.Text = DG.Item(9, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Return.Email = DG.Item(11, DG.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Return.Receiver = "NEW"
                Frm_Operations_Return.Show()
                Me.Close()
            End If

        End If

    End Sub

    Private Sub T_Invoice_Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Invoice_Number.KeyPress
        ' Character 8 is backspace and is always let through. Other keys pass only if
        ' Char.IsNumber accepts them, which includes non-ASCII digits. Pasted text does not raise
        ' KeyPress and is not filtered.
        If AscW(e.KeyChar) <> 8 Then
            If Char.IsNumber(e.KeyChar) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If

    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub T_Invoice_Number_TextChanged(sender As Object, e As EventArgs) Handles T_Invoice_Number.TextChanged

    End Sub

    Private Sub T_Barcode_TextChanged(sender As Object, e As EventArgs) Handles T_Barcode.TextChanged

    End Sub

    Private Sub T_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Barcode.KeyPress

        ' Character 39, the single quote, is blocked. Every other key passes.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub


    Private Sub T_Client_Filter_TextChanged(sender As Object, e As EventArgs) Handles T_Client_Filter.TextChanged

    End Sub

    Private Sub T_Client_Filter_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Client_Filter.KeyPress

        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub

    Private Sub B_Close1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' An invoice number takes precedence over a barcode, and a barcode takes precedence over
        ' the date and client search. The invoice branch ignores the date and client filters and
        ' has no ORDER BY.
        If T_Invoice_Number.Text <> "" Then

            sql = " select I_ID as [INVOICE#],O_Date as [DATE],c.Name as [CLIENT],C.id,C.Mobile,C.address,account_balance,Subtotal,Discount,Total,Email,o.O_ID,o.Operation_Day,o.Operation_Day_Order_Id,O.shift_Id,Prefix" &
                   " from Clients c, Order_Main O where  C.ID = o.C_ID and I_ID=@Invoice and I_ID<>'0' "

        ElseIf T_Barcode.Text <> "" Then

            ' Links details to orders by equal O_Date and keeps only undeleted STOCK lines of the
            ' scanned item. An order with several matching lines can appear more than once.
            sql = " select I_ID as [INVOICE#],OD.O_Date as [DATE],c.Name as [CLIENT],C.id,C.Mobile,C.address,account_balance,Subtotal,Discount,Total,Email,o.O_ID,o.Operation_Day,o.Operation_Day_Order_Id,O.shift_Id,Prefix" &
                   " from Clients c, Order_Main O, Order_Details OD, Stock S" &
                   " where S.id=od.Item_id and s.Barcode =@Barcode and od.Type='STOCK' " &
                   " and C.ID = o.C_ID and od.O_Date=o.O_Date and (c.name like '%' + @Client + '%' or c.mobile like '%' + @Client + '%' )" &
                   " and od.O_Date between @From and @To and od.delete_flag='0' " &
                   " and I_ID<>'0' order by  o.I_ID Desc"

        Else
            sql = " select I_ID as [INVOICE#],O_Date as [DATE],c.Name as [CLIENT],C.id,C.Mobile,C.address,account_balance,Subtotal,Discount,Total,Email,o.O_ID,o.Operation_Day,o.Operation_Day_Order_Id,O.shift_Id,Prefix" &
                    " from Clients c, Order_Main O where  C.ID = o.C_ID and O_Date between @From and @To and (c.name like '%' + @Client + '%' or c.mobile like '%' + @Client + '%' )" &
                    " and I_ID<>'0' order by  I_ID Desc"
        End If

        cmd = New SqlCommand(sql, con)
        ' Every parameter is added whatever the branch, so each query text can use any of them.
        cmd.Parameters.AddWithValue("@Invoice", T_Invoice_Number.Text)
        cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
        cmd.Parameters.AddWithValue("@Client", T_Client_Filter.Text)
        ' Appending the start and end times makes the range cover both whole days inclusively. The
        ' strings are converted by SQL Server, so the DTP text format must be one it can parse.
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_To.Text & " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)

        Dim Tbl As New DataTable
        ' Fill leaves an already open connection open, so the Finally block is what closes it,
        ' even when the query fails.
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Tbl)
        Finally
            con.Close()
        End Try

        DG.DataSource = Tbl

        ' Needs at least 16 result columns, which all three SELECT lists supply. Only indexes 0 to
        ' 3 stay visible.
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

    Private Sub B_Return_From_Branch_Click(sender As Object, e As EventArgs) Handles B_Return_From_Branch.Click
        ' Opens the other form without passing any value from this one.
        Frm_Operations_Cloud_Return_From_Other_Branch.Show()

    End Sub
End Class

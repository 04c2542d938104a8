' Lets the user find stored order returns, either by a date range or by the number typed in
' T_Invoice_Number, and lists them in the grid. The Load handler prepares the connection, and each
' search opens and closes it around one query. Clicking a result cell copies that row's client and
' amount values into Frm_Operations_Return, sets its Receiver to PRINT, shows it and closes this
' lookup.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Lookup_Invoice_Return

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter


    Dim sender As Integer
    Public receiver As String


#Region "Load"

    Private Sub Frm_Lookup_Invoice_Return_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        'connect database
        con = New SqlConnection
        ' The first appSettings entry is the connection string, and the connection stays closed
        ' until a search opens it.
        con.ConnectionString = ConfigurationManager.AppSettings.Item(0)

    End Sub

#End Region

#Region "Search"

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click


        ' An empty box selects the date-range query. Any text switches to an exact match on
        ' Return_Number instead.
        If T_Invoice_Number.Text = "" Then


            sql = " select Invoice_Number as [INVOICE#],Entry_Date as [DATE],c.name as [CLIENT],C.id,C.Mobile,C.address,account_balance,Total,Currency,Subtotal,Discount,Total,Return_Number as [RETURN#],Email from Clients c, Order_Return O where  C.ID = o.C_ID and Entry_Date between @From_Date and @To_Date "


        Else

            sql = " select Invoice_Number as [INVOICE#],Entry_Date as [DATE],c.name as [CLIENT],C.id,C.Mobile,C.address,account_balance,Total,Currency,Subtotal,Discount,Total,Return_Number as [RETURN#],Email from Clients c, Order_Return O where  C.ID = o.C_ID and Return_Number=@Return_Number "
        End If


        cmd = New SqlCommand(sql, con)
        If T_Invoice_Number.Text = "" Then
            cmd.Parameters.Add("@From_Date", SqlDbType.DateTime).Value = DTP_From.Value.Date
            ' The end bound is moved to the last second of the chosen day. For example, choosing
            ' the 5th gives the 5th at 23:59:59, so all of that day's returns are included, while
            ' From_Date starts at midnight.
            cmd.Parameters.Add("@To_Date", SqlDbType.DateTime).Value = DTP_To.Value.Date.AddDays(1).AddSeconds(-1)
        Else
            cmd.Parameters.AddWithValue("@Return_Number", T_Invoice_Number.Text)
        End If
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt


        ' Only the first few grid columns stay visible. The hidden ones still hold values that the
        ' click handler copies into the return form.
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

    End Sub

#End Region

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        ' A click while the grid's last row is selected does nothing.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            Exit Sub
        End If

        ' Any exception while copying cells is swallowed. This lookup then stays open and the
        ' return form is not shown.
        Try


            Frm_Operations_Return.Receiver = "PRINT"


            ' Every value is taken from the selected row rather than the clicked cell's row. Each
            ' cell index must match the grid's column order, or the wrong field lands in each box.
            Frm_Operations_Return.T_Invoice_Number.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString





            Frm_Operations_Return.T_Entry_Date.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Return.T_Client.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Return.T_C_ID.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Return.T_Mobile.Text = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Return.T_Address.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Return.T_Balance_Before.Text = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString

            Frm_Operations_Return.Currency = DG.Item(9, DG.SelectedRows(0).Index).Value.ToString

            Frm_Operations_Return.T_Subtotal.Text = DG.Item(10, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Return.T_Discount.Text = DG.Item(11, DG.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Return.T_Total.Text = DG.Item(12, DG.SelectedRows(0).Index).Value.ToString


            Frm_Operations_Return.T_Return_Number.Text = DG.Item(13, DG.SelectedRows(0).Index).Value.ToString

            Frm_Operations_Return.Email = DG.Item(14, DG.SelectedRows(0).Index).Value.ToString

            ' The return form is shown before this lookup closes, and it is filled only from the
            ' values copied above.
            Frm_Operations_Return.Show()
            Me.Close()


        Catch
        End Try
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click

        Me.Close()

    End Sub
End Class

' Lists purchase orders in a chosen date range that are neither moved to stock nor deleted, and
' hands a clicked order to another form. The load handler prepares the connection. The report
' button queries and binds the rows to the grid. A cell click reads the selected row's columns by
' position and passes them on according to Receiver, which the caller must set to "Update" or
' "Move"; any other value makes a click do nothing.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Lookup_PO
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim PO_Directory As String
    Dim Selling_Price_LBP As String
    Dim Selling_Price_USD As String
    Dim Selling_Price_EUR As String
    Dim Barcode As String
    Dim Description As String
    ''' <summary>
    ''' Set by the opening form to choose which form receives the clicked order.
    ''' </summary>
    Public Receiver As String
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub
    Private Sub Frm_Lookup_PO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, My.Forms.Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get("Connectionstring")
    End Sub
    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicks on the grid's last row are ignored.
        If Not (DG.SelectedRows.Item(0).Index = DG.RowCount - 1) Then
            If Receiver = "Update" Then
                My.Forms.Frm_Operations_Purchase_Order.Receiver = "Existing"
                ' Cells are read by column index, so the grid's column order must match these
                ' positions.
                My.Forms.Frm_Operations_Purchase_Order.T_PO_ID.Text = DG.Item(1, DG.SelectedRows.Item(0).Index).Value.ToString
                My.Forms.Frm_Operations_Purchase_Order.T_Supplier_Name.Text = DG.Item(4, DG.SelectedRows.Item(0).Index).Value.ToString
                My.Forms.Frm_Operations_Purchase_Order.S_ID = DG.Item(6, DG.SelectedRows.Item(0).Index).Value.ToString
                My.Forms.Frm_Operations_Purchase_Order.Show()
            ElseIf Receiver = "Move" Then
                My.Forms.Frm_Operations_Move_PO_To_Stock.T_PO_ID.Text = DG.Item(1, DG.SelectedRows.Item(0).Index).Value.ToString
                My.Forms.Frm_Operations_Move_PO_To_Stock.S_ID = DG.Item(6, DG.SelectedRows.Item(0).Index).Value.ToString
                My.Forms.Frm_Operations_Move_PO_To_Stock.Show()
            End If
        End If
    End Sub
    Public Sub B_Load_Report_Click(sender As Object, e As EventArgs) Handles B_Load_Report.Click
        ' Newest orders come first because the rows are sorted by id descending.
        sql = "Select PO_ID, Entry_Date, Total_Cost_Price, S.Name,  Modified_By,S_ID " &
" From Purchase_Order po, Suppliers S where po.S_ID = S.ID and po.Move_Flag <>'1' And po.Entry_Date between @From_Date and @To_Date " &
" and  po.delete_flag='0' order by po.id desc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Value.Date)
        ' The end date is pushed to 23:59:59 so that orders entered during the final day are
        ' included, for example any time up to one second before midnight.
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        ' The connection is opened here and closed in Finally, so it is released even when the
        ' query throws.
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt
    End Sub
End Class

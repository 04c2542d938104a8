' Soft-deletes blank consignment orders for the current counter, then lists the open orders
' matching the operation day, order ID and shift shown on the main form. Clicking a listed row
' copies its values into the consignment order form, opens that form in "Open Existing" mode and
' closes this one. The New button opens the same form in "New Order" mode instead.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Imports CrystalDecisions.CrystalReports.Engine

Public Class Frm_Lookup_Consignement_Orders

    ''' <summary>
    ''' The Load handler reuses these for both of its queries, replacing the command before each
    ''' one.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public receiver As String
    Public Operation_Day As String
    Public Operation_Day_Order_ID As String
    Public Shift_ID As String
    Private Sub B_CLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Frm_Lookup_Consignement_Orders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        Dim dt As DataTable
        con = New SqlClient.SqlConnection
        ' The connection string is read from the first appSettings entry, by position rather than
        ' by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        Shift_ID = Frm_Main.T_Shift_ID.Text
        ' Matching orders have no client, status '0' and total '0'. They are flagged as deleted,
        ' stamped with the current time and attributed to SYSADMIN.
        sql = "update Consignment_Order_Main  set delete_flag ='1', delete_date=@delete_date, delete_by= 'SYSADMIN' where C_ID is null and O_Status ='0' and total ='0' and counter =@counter"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@delete_date", Now())
        ' Appending "" turns a Nothing counter into an empty string, so the parameter value is
        ' never null.
        cmd.Parameters.AddWithValue("@counter", Frm_Main.Counter & "")
        Try
            con.Open()
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try

        ' The join condition in the WHERE clause keeps only orders whose C_ID matches a client, so
        ' orders without a client never appear.
        sql = " Select O_ID as [Order#],OM.O_Date as [Date], C.Name,C.ID,C.Fidelity_Discount,C.Account_Balance,C.Room,om.A_ID,om.Col_ID from Consignment_Order_Main om, Clients C where C.ID=om.C_ID and om.delete_flag='0' and Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID and O_Status='0' "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", Operation_Day & "")
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Operation_Day_Order_ID & "")
        cmd.Parameters.AddWithValue("@Shift_ID", Shift_ID & "")
        adp = New SqlDataAdapter(cmd)
        dt = New DataTable
        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG_Open_Orders.DataSource = dt
        ' The indices are one past the query's column order, as the click handler shows by reading
        ' Order# at index 1. Hiding 4 through 9 leaves only the order number, date and name
        ' visible.
        DG_Open_Orders.Columns.Item(4).Visible = False
        DG_Open_Orders.Columns.Item(5).Visible = False
        DG_Open_Orders.Columns.Item(6).Visible = False
        DG_Open_Orders.Columns.Item(7).Visible = False
        DG_Open_Orders.Columns.Item(8).Visible = False
        DG_Open_Orders.Columns.Item(9).Visible = False
        ' This clears the initial selection. When the grid has no rows, indexing fails and the
        ' empty Catch ignores it.
        Try
            DG_Open_Orders.SelectedRows(0).Selected = False
        Catch
        End Try
    End Sub

    Private Sub DG_Open_Orders_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Open_Orders.CellContentClick
        Try
            ' The last grid row is ignored. Any failure, such as having no selected row or a null
            ' cell, is swallowed by the empty Catch, so the click does nothing.
            If Not DG_Open_Orders.SelectedRows(0).Index = DG_Open_Orders.RowCount - 1 Then
                Frm_Operations_Consignment_Order.O_ID = DG_Open_Orders.Item(1, Me.DG_Open_Orders.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Consignment_Order.Entry_date = DG_Open_Orders.Item(2, Me.DG_Open_Orders.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Consignment_Order.T_Client_Name.Text = DG_Open_Orders.Item(3, Me.DG_Open_Orders.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Consignment_Order.C_ID = DG_Open_Orders.Item(4, Me.DG_Open_Orders.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Consignment_Order.Client_Discount = DG_Open_Orders.Item(5, Me.DG_Open_Orders.SelectedRows(0).Index).Value.ToString()
                Frm_Operations_Consignment_Order.Balance_Before = DG_Open_Orders.Item(6, Me.DG_Open_Orders.SelectedRows(0).Index).Value.ToString()
                ' A_ID and Col_ID are copied only when column 8 is non-empty. Otherwise the target
                ' form keeps whatever values it already held.
                If DG_Open_Orders.Item(8, Me.DG_Open_Orders.SelectedRows(0).Index).Value.ToString() <> "" Then
                    Frm_Operations_Consignment_Order.A_ID = DG_Open_Orders.Item(8, Me.DG_Open_Orders.SelectedRows(0).Index).Value.ToString()
                    Frm_Operations_Consignment_Order.Col_ID = DG_Open_Orders.Item(9, Me.DG_Open_Orders.SelectedRows(0).Index).Value.ToString()
                End If

                ' The receiver string tells the target form to load the chosen order rather than
                ' start a new one.
                Frm_Operations_Consignment_Order.receiver = "Open Existing"
                Frm_Operations_Consignment_Order.Show()
                Me.Close()
            End If
        Catch

        End Try

    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Close()

    End Sub

    Private Sub B_New_Click(sender As Object, e As EventArgs) Handles BP_New.Click
        Frm_Operations_Consignment_Order.receiver = "New Order"
        Frm_Operations_Consignment_Order.Show()
        Me.Close()
    End Sub

    Private Sub B_Close1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class

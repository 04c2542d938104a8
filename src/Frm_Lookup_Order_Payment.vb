' Lists unpaid orders for the main form's current operation day, day order and shift, and hands
' the chosen one to the payment form. On load it reads the filter values from Frm_Main, queries
' Order_Main joined to Clients, and binds the rows to a grid with the ID columns hidden. Clicking
' a cell copies that row's fields into Frm_Operations_Order_Payment, shows it and closes this
' lookup.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Lookup_Order_Payment
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public receiver As String
    Public Operation_Day As String
    Public Operation_Day_Order_ID As String
    Public Shift_ID As String
    Private Sub Frm_Lookup_Order_Payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry, taken by position rather than by
        ' key.
        con.ConnectionString = ConfigurationManager.AppSettings.Item(0)
        ' The filters are copied from the main form's text boxes at each load, so the list follows
        ' whatever day, order and shift the main form shows then.
        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        Shift_ID = Frm_Main.T_Shift_ID.Text
        ' An order appears only if its O_Status is '1', its Payment_Flag is '0' and
        ' total_after_tax is set; the result is sorted by O_ID ascending.
        sql = " Select O_ID as [Order#],OM.O_Date as [Date], C.Name,C.ID,C.Room,OM.I_ID,
        om.A_ID,om.Col_Id 
        from Order_Main om, Clients C where C.ID=om.C_ID and 
        Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  
        and Shift_ID=@Shift_ID and O_Status='1' and Payment_Flag='0'
        and total_after_tax is not null order by O_ID asc "

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", Operation_Day)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Operation_Day_Order_ID)
        cmd.Parameters.AddWithValue("@Shift_ID", Shift_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dts As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dts)
        con.Close()
        DG_Open_Orders.DataSource = dts
        ' Hiding grid columns 4 to 8 matches the indexes the click handler reads, so reordering
        ' the select list means changing both places.
        DG_Open_Orders.Columns(4).Visible = False
        DG_Open_Orders.Columns(5).Visible = False
        DG_Open_Orders.Columns(6).Visible = False
        DG_Open_Orders.Columns(7).Visible = False
        DG_Open_Orders.Columns(8).Visible = False

    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub DG_Open_Orders_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Open_Orders.CellContentClick
        ' A click on the grid's last row does nothing.
        If DG_Open_Orders.SelectedRows(0).Index = DG_Open_Orders.RowCount - 1 Then
            Exit Sub
        End If
        Frm_Operations_Order_Payment.T_O_ID.Text = DG_Open_Orders.Item(1, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
        Frm_Operations_Order_Payment.C_ID = DG_Open_Orders.Item(4, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
        Frm_Operations_Order_Payment.Client_Room = DG_Open_Orders.Item(5, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
        Frm_Operations_Order_Payment.I_ID = DG_Open_Orders.Item(6, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
        ' A_ID and Col_ID are assigned only when column 7 is non-empty; otherwise the payment form
        ' keeps the values it already had.
        If DG_Open_Orders.Item(7, DG_Open_Orders.SelectedRows(0).Index).Value.ToString <> "" Then
            Frm_Operations_Order_Payment.A_ID = DG_Open_Orders.Item(7, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
            Frm_Operations_Order_Payment.Col_ID = DG_Open_Orders.Item(8, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
        End If

        Frm_Operations_Order_Payment.Show()
        Me.Close()
    End Sub

End Class

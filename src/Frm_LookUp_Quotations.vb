''' <summary>
''' Lists the open quotations for the current operation day, day order and shift, and hands a chosen
''' one, or a new one, to Frm_Operations_Quotation_New. On load it first marks this counter's
''' client-less, zero-total quotations with status '0' as deleted, and then fills the grid. A cell
''' click copies the row's values into the quotation form's public fields, and the New button sets
''' only its receiver mode. In both cases that form is shown and this one closes.
''' </summary>
Public Class Frm_LookUp_Quotations
    Dim sql As String
    Dim con As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim adp As SqlClient.SqlDataAdapter
    Public receiver As String
    ''' <summary>
    ''' Copied from Frm_Main's text boxes on load and used as the filter values for the open-orders
    ''' query.
    ''' </summary>
    Public Operation_Day, Operation_Day_Order_ID, Shift_ID As String
    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        Frm_Operations_Quotation_New.receiver = "New Order" 'Definition de nouvelle transaction

        Frm_Operations_Quotation_New.Show()
        Me.Close()
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Frm_LookUp_Quotations_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language) ' Set language

        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlClient.SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        Shift_ID = Frm_Main.T_Shift_ID.Text

        ' Deletion here only sets delete_flag, stamps the current time and records 'SYSADMIN'.
        ' Rows with a client or a nonzero total are left untouched.
        sql = "update Quotation_Main  set delete_flag ='1', delete_date=@Delete_Date, delete_by= 'SYSADMIN' where C_ID is null and O_Status ='0' and total ='0' and counter = @Counter"

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Counter", Frm_Main.Counter)
        cmd.Parameters.AddWithValue("@Delete_Date", Now())
        Try
            con.Open()
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try

        sql = " Select O_ID as [Order#]," &
              "OM.O_Date as [Date]," &
              " C.Name,C.ID,C.Fidelity_Discount,C.Account_Balance,C.Room,om.A_ID,om.Col_ID from Quotation_Main om," &
              " Clients C" &
              " where C.ID=om.C_ID" &
              " and om.delete_flag='0'" &
              " and Operation_Day = @Operation_Day" &
              " and Operation_Day_Order_Id= @Operation_Day_Order_ID " &
              " and Shift_ID= @Shift_ID" &
              " and O_Status='0' "

        ' The inner join on Clients limits the list to quotations that have a client. The filters
        ' keep only undeleted rows with O_Status '0' for the current day, day order and shift.
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", Operation_Day)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Operation_Day_Order_ID)
        cmd.Parameters.AddWithValue("@Shift_ID", Shift_ID)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim tabp As New DataTable
        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(tabp)
        Finally
            con.Close()
        End Try
        DG_Open_Orders.DataSource = tabp

        ' Columns are hidden by position, so the select list's order fixes which fields stay
        ' visible.
        DG_Open_Orders.Columns(4).Visible = False
        DG_Open_Orders.Columns(5).Visible = False
        DG_Open_Orders.Columns(6).Visible = False
        DG_Open_Orders.Columns(7).Visible = False
        DG_Open_Orders.Columns(8).Visible = False
        DG_Open_Orders.Columns(9).Visible = False

    End Sub

    Private Sub DG_Open_Orders_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Open_Orders.CellContentClick

        Try
            ' Clicks on the grid's last row are ignored. If no row is selected, SelectedRows(0)
            ' throws, the empty Catch swallows it, and nothing opens.
            If DG_Open_Orders.SelectedRows(0).Index <> DG_Open_Orders.RowCount - 1 Then
                Frm_Operations_Quotation_New.O_ID = DG_Open_Orders.Item(1, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                Frm_Operations_Quotation_New.Entry_date = DG_Open_Orders.Item(2, DG_Open_Orders.SelectedRows(0).Index).Value.ToString

                Frm_Operations_Quotation_New.T_Client_Name.Text = DG_Open_Orders.Item(3, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                Frm_Operations_Quotation_New.C_ID = DG_Open_Orders.Item(4, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                Frm_Operations_Quotation_New.Client_Discount = DG_Open_Orders.Item(5, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                Frm_Operations_Quotation_New.Balance_Before = DG_Open_Orders.Item(6, DG_Open_Orders.SelectedRows(0).Index).Value.ToString

                ' A null A_ID converts to an empty string, so A_ID and Col_ID are assigned only
                ' when a value exists. Otherwise the quotation form keeps whatever those fields
                ' already held.
                If DG_Open_Orders.Item(8, DG_Open_Orders.SelectedRows(0).Index).Value.ToString <> "" Then
                    Frm_Operations_Quotation_New.A_ID = DG_Open_Orders.Item(8, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                    Frm_Operations_Quotation_New.Col_ID = DG_Open_Orders.Item(9, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                End If


                ' This mode tells the quotation form to load the existing order from the fields
                ' set above, instead of starting a new one.
                Frm_Operations_Quotation_New.receiver = "Open Existing"

                Frm_Operations_Quotation_New.Show()
                Me.Close()

            End If

        Catch

        End Try

    End Sub
End Class

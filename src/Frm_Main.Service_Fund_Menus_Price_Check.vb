' Handles the main window's menu items and buttons, most of which pass a form's default instance
' to CheckMinimized and then call Show, sometimes first setting a receiver value that tells the
' target form its mode. A few handlers run SQL directly through the shared sql, cmd and con
' fields, opening and closing the connection around each statement: restoring deleted orders,
' resetting inventory validation, and flagging the license record before an update is launched.
' Appointment and therapist-schedule entries choose between a new and an old form by the
' "Appointment Module New" app setting. The price check starts at B_Check_Price, which expands
' panel P6 and focuses T_Barcode. Pressing Enter there looks up the stock row and fills T_Weight
' and T_Price from Gold_Ounce, or from LBP_RATE_SELL and the "Currency Control" setting.
Imports System.Data.SqlClient
Imports System.Configuration
Imports Microsoft.Win32

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads the layout configuration for the chosen template, but only once Load_Form_Finished
    ''' is "1"; before that, selection changes are ignored. VB's And evaluates both sides, so the
    ''' "ID" lookup runs even while loading. Any exception, such as no selected item or an item
    ''' without an "ID" field, is swallowed, and Layout_Template_ID then keeps its previous value.
    ''' </summary>
    Private Sub CB_Template_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Template.SelectedIndexChanged
        Try
            If CB_Template.SelectedItem("ID").ToString <> "" And Load_Form_Finished = "1" Then
                ' Layout_Template_ID must be set before Load_TJS_Layout_Config runs, because that
                ' call takes no argument and reads the shared value.
                Layout_Template_ID = CB_Template.SelectedItem("ID").ToString
                Load_TJS_Layout_Config()
            End If
        Catch
        End Try
    End Sub

    Private Sub P3_Paint(sender As Object, e As PaintEventArgs) Handles P3.Paint

    End Sub

    Private Sub P2_Paint(sender As Object, e As PaintEventArgs) Handles P2.Paint

    End Sub

    Private Sub T_Date_Time_TextChanged(sender As Object, e As EventArgs) Handles T_Date_Time.TextChanged

    End Sub

    Private Sub AdminLayoutCustomizationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdminLayoutCustomizationToolStripMenuItem.Click
        Frm_Admin_Layout_Customization.Show()
    End Sub

    Private Sub MI_Setup_Funds_Click(sender As Object, e As EventArgs) Handles MI_Setup_Funds.Click
        ' Handlers of this shape work on the form's default instance, so repeated clicks reuse the
        ' same form object while it is open instead of creating a new window each time.
        CheckMinimized(Frm_Setup_Funds)
        Frm_Setup_Funds.Show()
    End Sub

    Private Sub MI_Accounts_Bank_Accounts_Click(sender As Object, e As EventArgs) Handles MI_Accounts_Bank_Accounts.Click
        CheckMinimized(Frm_Accounts_Banks)
        Frm_Accounts_Banks.Show()
    End Sub

    Private Sub MI_Reports_MR_Funds_Click(sender As Object, e As EventArgs) Handles MI_Reports_MR_Funds.Click
        CheckMinimized(Frm_Reports_Fund_Statement)
        Frm_Reports_Fund_Statement.Show()

    End Sub

    Private Sub BP_Dashboard_Click(sender As Object, e As EventArgs) Handles BP_Dashboard.Click
        Frm_Dashboard.Show()

    End Sub

    Private Sub MI_Reports_MR_BankStatement_Click(sender As Object, e As EventArgs) Handles MI_Reports_MR_BankStatement.Click
        CheckMinimized(Frm_Reports_Bank_Account_History)
        Frm_Reports_Bank_Account_History.Show()

    End Sub

    Private Sub ClientsConsumptionStatsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientsConsumptionStatsToolStripMenuItem.Click
        CheckMinimized(Frm_Reports_Clients_Consumption_Stats)
        Frm_Reports_Clients_Consumption_Stats.Show()
    End Sub

    ''' <summary>
    ''' Does exactly what ClientsConsumptionStatsToolStripMenuItem_Click does, so both menu entries
    ''' lead to the same form instance.
    ''' </summary>
    Private Sub ClientsConsumptionStatsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ClientsConsumptionStatsToolStripMenuItem1.Click
        CheckMinimized(Frm_Reports_Clients_Consumption_Stats)
        Frm_Reports_Clients_Consumption_Stats.Show()
    End Sub

    Private Sub MI_Daily_Stock_Sumary_Report_Click(sender As Object, e As EventArgs) Handles MI_Daily_Stock_Sumary_Report.Click
        CheckMinimized(Frm_Reports_Stock_Summary_Validation)
        Frm_Reports_Stock_Summary_Validation.Show()
    End Sub

    Private Sub MI_Reports_Accounting_Sales_Report_Click(sender As Object, e As EventArgs) Handles MI_Reports_Accounting_Sales_Report.Click
        CheckMinimized(Frm_Reports_Sales_Export_Accounting)
        Frm_Reports_Sales_Export_Accounting.Show()
    End Sub

    Private Sub SalesSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesSummaryToolStripMenuItem.Click
        CheckMinimized(Frm_Reports_Sales_Summary)
        Frm_Reports_Sales_Summary.Show()
    End Sub

    Private Sub NewServiceManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewServiceManagementToolStripMenuItem.Click
        CheckMinimized(Frm_Setup_Services)
        Frm_Setup_Services.Show()
    End Sub

    Private Sub ListOfServicesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListOfServicesToolStripMenuItem.Click
        CheckMinimized(Frm_Setup_Services_List_Of_Services)
        Frm_Setup_Services_List_Of_Services.Show()
    End Sub

    Private Sub NewTaskToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewTaskToolStripMenuItem.Click
        CheckMinimized(Frm_Operations_Scheduled_Tasks_New)
        Frm_Operations_Scheduled_Tasks_New.Show()
    End Sub

    Private Sub ManageTasksToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManageTasksToolStripMenuItem.Click
        CheckMinimized(Frm_Operations_Scheduled_Tasks_Management)
        Frm_Operations_Scheduled_Tasks_Management.Show()
    End Sub

    Private Sub B_New_Appointment_Click(sender As Object, e As EventArgs) Handles B_New_Appointment.Click

        ' The setting is compared as the exact, case-sensitive text "True". A missing key returns
        ' Nothing, which does not equal "True", so a missing or differently cased value always
        ' opens the old appointment form.
        If ConfigurationManager.AppSettings.Get("Appointment Module New") = "True" Then
            CheckMinimized(Frm_Appointments_Manager)
            Frm_Appointments_Manager.Show()
        Else
            CheckMinimized(Frm_Appointment_Load)
            Frm_Appointment_Load.Show()
        End If

    End Sub

    Private Sub ClientPVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientPVToolStripMenuItem.Click
        CheckMinimized(Frm_LookUp)
        ' The receiver text is set before Show, so it is already in place when the lookup form
        ' opens; the lookup form uses it to tell which caller opened it.
        Frm_LookUp.T_Receiver.Text = "Client PV"
        Frm_LookUp.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click_1(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        CheckMinimized(Frm_Compress_Images)
        Frm_Compress_Images.Show()
    End Sub

    Private Sub LicenseRenewalsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LicenseRenewalsToolStripMenuItem.Click
        CheckMinimized(Frm_Reports_Licenses_Alert)
        Frm_Reports_Licenses_Alert.Show()
    End Sub

    Private Sub RetrieveDeletedOrdersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RetrieveDeletedOrdersToolStripMenuItem.Click
        ' Clears the delete flag on every flagged order whose Total is not '0', so deleted
        ' zero-total orders stay deleted. It runs without a prompt and shows the success message
        ' once ExecuteNonQuery returns, whatever the number of rows affected.
        sql = " Update Order_Main Set Delete_Flag='0' where delete_Flag='1' and Total <> '0' "
        cmd = New SqlCommand(sql, con)
        con.Open()


        cmd.ExecuteNonQuery()
        con.Close()
        MsgBox("Executed Successfully")
    End Sub

    Private Sub L_Open_Orders_Click(sender As Object, e As EventArgs) Handles L_Open_Orders.Click

    End Sub

    Private Sub ServiceColumnsManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServiceColumnsManagementToolStripMenuItem.Click
        CheckMinimized(Frm_Setup_Services_Columns_Management)
        Frm_Setup_Services_Columns_Management.Show()
    End Sub

    Private Sub L_Unpaid_Orders_Click(sender As Object, e As EventArgs) Handles L_Unpaid_Orders.Click

    End Sub

    Private Sub MI_Operations_Helpers_Services_Click(sender As Object, e As EventArgs) Handles MI_Operations_Helpers_Services.Click
        CheckMinimized(Frm_Operations_Helper_Services)
        Frm_Operations_Helper_Services.Show()
    End Sub

    Private Sub L_Pending_SMS_Click(sender As Object, e As EventArgs) Handles L_Pending_SMS.Click

    End Sub

    Private Sub SMSRemindersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SMSRemindersToolStripMenuItem.Click
        CheckMinimized(Frm_Setup_Helpers_Reminders)
        Frm_Setup_Helpers_Reminders.Show()
    End Sub

    Private Sub MI_Admin_Portal_Click(sender As Object, e As EventArgs) Handles MI_Admin_Portal.Click
        Frm_Admin_Portal.Show()
    End Sub

    Private Sub InventoryValidationToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InventoryValidationToolStripMenuItem1.Click
        Frm_Inventory_Validation_New.Show()
    End Sub

    Private Sub SalesArchiveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesArchiveToolStripMenuItem.Click
        Frm_Reports_Sales_Archive.Show()
    End Sub

    Private Sub TherapistScheduleToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles TherapistScheduleToolStripMenuItem.Click
        If ConfigurationManager.AppSettings.Get("Appointment Module New") = "True" Then
            CheckMinimized(Frm_Appointments_Therapists_Schedule)
            Frm_Appointments_Therapists_Schedule.Show()
        Else
            CheckMinimized(Frm_Appointments_Therapists_Schedule_Old)
            Frm_Appointments_Therapists_Schedule_Old.Show()
        End If

    End Sub

    Private Sub CheckRemainingItemsReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckRemainingItemsReportToolStripMenuItem.Click
        Frm_Inventory_Validation_Report.Show()
    End Sub

    Private Sub SalesSourceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesSourceToolStripMenuItem.Click
        Frm_Setup_Source.Show()
    End Sub

    Private Sub StartNewValidationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartNewValidationToolStripMenuItem.Click
        ' Only a Yes answer runs the reset; No leaves stock and validation data untouched.
        If MessageBox.Show("Are you Sure you want to proceed with Reset?", " Confirmation", MessageBoxButtons.YesNo) = DialogResult.Yes Then

            Try
                ' Copies Qty into Qty_Inv on every stock row, so the next validation starts from
                ' the current quantities.
                sql = "Update Stock set Qty_Inv = Qty"
                cmd = New SqlCommand(sql, con)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                ' Marks all existing validation records as deleted. The two statements run
                ' separately, so if this one fails, the Qty_Inv copy above is already saved and
                ' the success message is not shown.
                sql = "Update Inventory_Validation set Delete_Flag = '1' "
                cmd = New SqlCommand(sql, con)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                MsgBox("Inventory Validation Reset Successfully done.")
            Finally
                ' Closing an already closed SqlConnection does nothing, so this close is harmless
                ' after a normal run. It releases the connection when either statement throws, and
                ' the exception still goes up to the caller.
                con.Close()
            End Try
        End If

    End Sub

    Private Sub WarehouseFundsStatementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WarehouseFundsStatementToolStripMenuItem.Click
        Frm_Reports_Warehouses_Funds.Show()
    End Sub

    Private Sub L_Bday_Click(sender As Object, e As EventArgs) Handles L_General_1.Click

    End Sub

    Private Sub ApplySaleDiscountByBulkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApplySaleDiscountByBulkToolStripMenuItem.Click
        Frm_Operations_Sale_Discount_Bulk.Show()
    End Sub

    Private Sub DownloadLatestVersionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadLatestVersionToolStripMenuItem.Click
        If MessageBox.Show("Are you Sure you want to Perform the Installation Now?", "Confirmaiton", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' Sets Install_Update to '0' on every License row and records the user from the login
            ' form and the current time as text. The time text takes the format of the current
            ' culture.
            sql = " Update License Set Install_Update ='0', Modified_By =@Modified_By
                            , Last_Modified =@Last_Modified

                "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text)
            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' This check comes after the database update, so the license flag is already written
            ' even when no update location is configured.
            If Application_Update_Location = "" Then
                MsgBox("Option Not Configured, Contact Support")
                Exit Sub
            End If
            ' A failure to launch the update location is reported, and the stop message below
            ' is then not shown.
            Try
                ' Process.Start opens the configured path or address with its default handler. It
                ' does not wait for that process, so the stop message follows at once.
                Process.Start(Application_Update_Location)
            Catch ex As Exception
                MsgBox("Unable to start the update: " & ex.Message)
                Exit Sub
            End Try

            MsgBox("System will stop in while to perform the update !")
        End If

    End Sub

    Private Sub WarehouseTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WarehouseTransferToolStripMenuItem.Click
        CheckMinimized(Frm_Operations_Stock_Transfer)
        Frm_Operations_Stock_Transfer.Show()
    End Sub

    Private Sub OverrideLoyaltyProgramSessionForClientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OverrideLoyaltyProgramSessionForClientToolStripMenuItem.Click
        Frm_Operation_Override_Loyalty_Program_Counter.Show()
    End Sub

    Private Sub StockTransferToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StockTransferToolStripMenuItem1.Click
        CheckMinimized(Frm_LookUp_Transfers)
        Frm_LookUp_Transfers.Show()
    End Sub

    Private Sub B_Refresh_Click(sender As Object, e As EventArgs) Handles BP_Refresh.Click
        ' Counters are refreshed first. The registry writes after it only affect the current
        ' user's date formats, and any failure there, such as missing access rights, is ignored.
        Load_All_Counters()
        Try
            ' Registry.SetValue creates the key if it is absent. The new short date shows the day,
            ' the abbreviated month name and a four-digit year.
            Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd MMM yyyy")
            Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "slongdate", "dd,MMMM yyyy")
        Catch
        End Try

    End Sub

    Private Sub PayablesReportsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        CheckMinimized(Frm_Reports_Payables_Date_Range)
        Frm_Reports_Payables_Date_Range.Show()
    End Sub

    Private Sub L_Reminders_Click(sender As Object, e As EventArgs) Handles L_General_2.Click

    End Sub

    Private Sub WarehousesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WarehousesToolStripMenuItem.Click
        CheckMinimized(Frm_Setup_Inventory_Warehouses)
        Frm_Setup_Inventory_Warehouses.Show()
    End Sub

    Private Sub StockTransferToolStripMenuItem_Click(sender As Object, e As EventArgs)
        CheckMinimized(Frm_LookUp_Transfers)
        Frm_LookUp_Transfers.Show()
    End Sub

    Private Sub StockExpiryLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockExpiryLogToolStripMenuItem.Click
        CheckMinimized(Frm_Reports_Stock_Expiry_Log)
        Frm_Reports_Stock_Expiry_Log.Show()
    End Sub

    Private Sub TherpistsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TherpistsToolStripMenuItem.Click
        CheckMinimized(Frm_Setup_Therapist)
        Frm_Setup_Therapist.Show()
    End Sub

    Private Sub TherapistsServicesMappingToolStripMenuItem_Click(sender As Object, e As EventArgs)

        CheckMinimized(Frm_Setup_Therapists_Services_Mapping)
        Frm_Setup_Therapists_Services_Mapping.Show()
    End Sub

    Private Sub B_O_Close_Click(sender As Object, e As EventArgs) Handles B_O_Close.Click
        P_Order.Visible = False
    End Sub

    Private Sub T_O_Number_TextChanged(sender As Object, e As EventArgs) Handles T_O_Number.TextChanged

    End Sub

    ''' <summary>
    ''' Uses the same setting switch as the other two therapist-schedule handlers, so all three menu
    ''' entries open the same form for a given configuration.
    ''' </summary>
    Private Sub TherapistsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TherapistsToolStripMenuItem.Click
        ' ================== Load Therapist Schedule
        If ConfigurationManager.AppSettings.Get("Appointment Module New") = "True" Then
            CheckMinimized(Frm_Appointments_Therapists_Schedule)
            Frm_Appointments_Therapists_Schedule.Show()
        Else
            CheckMinimized(Frm_Appointments_Therapists_Schedule_Old)
            Frm_Appointments_Therapists_Schedule_Old.Show()
        End If


    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        CheckMinimized(Frm_Setup_Gym_Membership)
        Frm_Setup_Gym_Membership.Show()
    End Sub

    Private Sub LockersToolStripMenuItem_Click(sender As Object, e As EventArgs)
        CheckMinimized(Frm_Setup_Lockers)
        Frm_Setup_Lockers.show()
    End Sub

    Private Sub CancelledAppointmentsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MI_Reports_Cancelled_Appointments.Click
        CheckMinimized(Frm_Reports_Cancelled_Appointments)
        Frm_Reports_Cancelled_Appointments.Show()

    End Sub

    Private Sub ClientDetailsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ClientDetailsToolStripMenuItem1.Click
        CheckMinimized(Frm_LookUp)
        Frm_LookUp.T_Receiver.Text = "Client Details"
        Frm_LookUp.Show()

    End Sub

    Private Sub LockerManagementToolStripMenuItem_Click(sender As Object, e As EventArgs)
        CheckMinimized(Frm_Setup_Lockers)
        Frm_Setup_Lockers.Show()
    End Sub

    Private Sub ReProcessPendingSMSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReProcessPendingSMSToolStripMenuItem.Click
        CheckMinimized(Frm_Bulk_SMS_Reprocess_Pending)
        Frm_Bulk_SMS_Reprocess_Pending.Show()
    End Sub

    Private Sub ReceivablesReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceivablesReportToolStripMenuItem.Click
        CheckMinimized(Frm_Reports_Receivables_Date_Range)
        Frm_Reports_Receivables_Date_Range.Show()
    End Sub

    Private Sub ReprintToolStripMenuItem_Click(sender As Object, e As EventArgs)
        CheckMinimized(Frm_Lookup_Payment)
        Frm_Lookup_Payment.receiver = "PRINT"
        Frm_Lookup_Payment.Show()
    End Sub


    Private Sub EmailManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmailManagementToolStripMenuItem.Click
        CheckMinimized(Frm_Setup_Email_Library)
        Frm_Setup_Email_Library.Show()
    End Sub

    Private Sub TherapistScheduleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MI_Daily_Management_Therapist_Schedule.Click
        If ConfigurationManager.AppSettings.Get("Appointment Module New") = "True" Then
            CheckMinimized(Frm_Appointments_Therapists_Schedule)
            Frm_Appointments_Therapists_Schedule.Show()
        Else
            CheckMinimized(Frm_Appointments_Therapists_Schedule_Old)
            Frm_Appointments_Therapists_Schedule_Old.Show()
        End If

    End Sub

    Private Sub SalesReportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SalesReportToolStripMenuItem1.Click
        CheckMinimized(Frm_Reports_Sales)
        Frm_Reports_Sales.Show()

    End Sub

    Private Sub ExpensesReportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExpensesReportToolStripMenuItem1.Click
        CheckMinimized(Frm_Reports_Expenses)
        Frm_Reports_Expenses.Show()
    End Sub

    Private Sub StatisticsReportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StatisticsReportToolStripMenuItem1.Click
        CheckMinimized(Frm_Dashboard)
        Frm_Dashboard.Show()
        ' The date pickers are disabled after Show, on the same default instance. Once the
        ' dashboard is open, they stay disabled even if it is later reached through BP_Dashboard.
        Frm_Dashboard.DTP_From.Enabled = False
        Frm_Dashboard.DTP_TO.Enabled = False
    End Sub

    Private Sub AccountExpenseNewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MI_NewExpenseEntryToolStripMenuItem.Click
        CheckMinimized(Frm_Operations_Expenses_New)
        ' "NEW" is set before Show, so the expense form opens in new-entry mode.
        Frm_Operations_Expenses_New.Receiver = "NEW"
        Frm_Operations_Expenses_New.Show()
    End Sub

    Private Sub B_Sales_New_Click(sender As Object, e As EventArgs) Handles B_Sales_New.Click
        Try
            ' An open order form is maximized before the blocking checks. It is still maximized
            ' even when one of the checks below then stops the handler.
            If Application.OpenForms().OfType(Of Frm_Operations_New).Any() = True Then
                Frm_Operations_New.WindowState = FormWindowState.Maximized
            End If
            ' A new order is refused while the order-payment or close-order form is open. The user
            ' is told which one to close, and nothing else happens.
            If Application.OpenForms().OfType(Of Frm_Operations_Order_Payment).Any() = True Then
                MsgBox("Please Close the Order Payment first")
                Exit Sub
            End If
            If Application.OpenForms().OfType(Of Frm_Operation_Close_Order).Any() = True Then
                MsgBox("Please Close the Close Order first")
                Exit Sub
            End If


            ' The receiver text is set before Show, so the order form starts as a new order. Any
            ' exception in this handler is swallowed, and then no message appears.
            Frm_Operations_New.receiver = "New Order"
            Frm_Operations_New.Show()
        Catch
        End Try


    End Sub

    Private Sub B_Sales_Open_Orders_Click(sender As Object, e As EventArgs) Handles B_Sales_Open_Orders.Click
        CheckMinimized(Frm_LookUp_Orders)
        Frm_LookUp_Orders.Show()
    End Sub

    Private Sub B_Sales_Return_Click(sender As Object, e As EventArgs) Handles B_Sales_Return.Click
        CheckMinimized(Frm_lookUp_Invoice)
        ' "RETURN" sends the invoice lookup into return mode before it is shown.
        Frm_lookUp_Invoice.receiver = "RETURN"
        Frm_lookUp_Invoice.Show()
    End Sub

    Private Sub B_Consignment_New_Click(sender As Object, e As EventArgs) Handles B_Consignment_New.Click
        CheckMinimized(Frm_Operations_Consignment_Order)
        ' Uses the same "New Order" receiver text as B_Sales_New, but on the consignment order
        ' form.
        Frm_Operations_Consignment_Order.receiver = "New Order"
        Frm_Operations_Consignment_Order.Show()
    End Sub

    Private Sub B_Consignment_Open_Click(sender As Object, e As EventArgs) Handles B_Consignment_Open.Click
        CheckMinimized(Frm_Lookup_Consignement_Orders)
        Frm_Lookup_Consignement_Orders.Show()
    End Sub

    Private Sub B_Consignment_Actions_Click(sender As Object, e As EventArgs) Handles B_Consignment_Actions.Click
        CheckMinimized(Frm_Operations_Consignment_Orders_Actions)
        Frm_Operations_Consignment_Orders_Actions.Show()
    End Sub
    ''' <summary>
    ''' Ignores the single-quote character typed in T_Barcode. On Enter, it queries the stock row
    ''' for the barcode and fills T_Weight and T_Price. Grid columns follow the SELECT order: 0
    ''' Weight, 1 Selling_Labor, 2 Selling_Price_LBP, 3 Selling_Price_USD, 4 Gold_Flag.
    ''' </summary>
    Private Sub T_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Barcode.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

        ' Only Enter (code 13) triggers the lookup; every other key just edits the text.
        If Asc(e.KeyChar) = 13 Then

            ' The barcode is passed as a parameter, and only rows with Delete_Flag '0' can match.
            sql = "select Weight,Selling_Labor,Selling_Price_LBP, Selling_Price_USD,Gold_Flag from stock  where barcode=@Barcode and delete_Flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            Try
                con.Open()
                ' The connection is opened explicitly, so Fill leaves it open; the Finally block
                ' closes it even when the query fails.
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
            Finally
                con.Close()
            End Try
            ' The results are bound to DG_Temp, and the values below are read back from that grid.
            DG_Temp.DataSource = dt
            ' A row count of 1 is treated as no match, so the grid is expected to show one blank
            ' row after any data rows. In that case the message is shown and T_Weight and T_Price
            ' keep their old values.
            If DG_Temp.RowCount = 1 Then
                MsgBox("Item doens't exist")
                Exit Sub
            End If
            ' When more than one row matches, only the first is used. Gold_Flag "1" selects the
            ' gold formula; any other value uses the currency formula.
            If DG_Temp.Item(4, 0).Value.ToString.Trim = "1" Then
                T_Weight.Text = DG_Temp.Item(0, 0).Value.ToString
                ' The gold rate per unit is derived from Gold_Ounce. For example, a Gold_Ounce of
                ' 2000 gives 2000 * 31.99 * 750 / 995000 ≈ 48.226. Because it is stored as a
                ' String, CDbl converts it back below.
                Dim k_Gold_Tola_Grams As String = Gold_Ounce * 31.99 * 750 / (995 * 1000)
                ' The price is weight times the sum of labor and gold rate, rounded to 2 decimals.
                ' For example, weight 10 and labor 5 with the rate above give 10 * (5 + 48.226) ≈
                ' 532.26.
                T_Price.Text = Math.Round(CDbl(T_Weight.Text) * (CDbl(DG_Temp.Item(1, 0).Value.ToString) + CDbl(k_Gold_Tola_Grams)), 2)
            Else
                T_Weight.Text = DG_Temp.Item(0, 0).Value.ToString
                ' With "Multiply", the USD price is scaled by LBP_RATE_SELL and the LBP price is
                ' added. With "Divide", the LBP price is divided by the rate and the USD price is
                ' added. With any other value, T_Price keeps its earlier text, and that text is
                ' rounded below.
                If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                    ' For example, USD 10, LBP 150000 and a rate of 15000 give 10 * 15000 + 150000
                    ' = 300000.
                    T_Price.Text = CDbl(DG_Temp.Item(3, 0).Value.ToString) * LBP_RATE_SELL + CDbl(DG_Temp.Item(2, 0).Value.ToString)
                ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                    ' With the same figures, 150000 / 15000 + 10 = 20. A rate of 0 would make the
                    ' division produce Infinity, and rounding passes that through unchanged.
                    T_Price.Text = CDbl(DG_Temp.Item(2, 0).Value.ToString) / LBP_RATE_SELL + CDbl(DG_Temp.Item(3, 0).Value.ToString)
                End If
                ' Math.Round uses banker's rounding by default, so a value exactly halfway between
                ' two cents goes to the even cent.
                T_Price.Text = Math.Round(CDbl(T_Price.Text), 2)
            End If
        End If

    End Sub

    Private Sub B_Check_Price_Click(sender As Object, e As EventArgs) Handles B_Check_Price.Click
        ' The height acts as a toggle. If P6 is collapsed at 45, it opens to 282 and P1 to P5 and
        ' P7 all collapse to 45, so only the price-check panel is open. Any other P6 height
        ' collapses P6 alone.
        If P6.Height = 45 Then
            P6.Height = 282
            P1.Height = 45
            P2.Height = 45
            P3.Height = 45
            P4.Height = 45
            P5.Height = 45
            P7.Height = 45
        Else

            P6.Height = 45
        End If
        ' T_Barcode gets the focus after either toggle, so a scan or typed barcode followed by
        ' Enter goes straight to the lookup handler.
        T_Barcode.Focus()

    End Sub

End Class

' Event handlers behind the main form's menu items and side-panel buttons, most of which open
' another form after passing it to Cls_Common.CheckMinimized and then calling Show. Several
' entries share one target form and differ only in a mode string written to it before Show, either
' into Frm_LookUp.T_Receiver.Text or into a receiver or Receiver member of the target form. The
' panels P1 to P7 behave as an accordion: a height of 45 means collapsed, and opening one panel
' collapses the others. Some buttons read AppSettings flags at click time to choose which form to
' open. One handler writes delivery details for an order straight to the Product table through a
' parameterized SqlCommand on the connection con.
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Frm_LookUp serves many entries in this file, and the only difference between them is the
    ''' string written into T_Receiver before Show. "Client Details" is also used by
    ''' ClientDetailsToolStripMenuItem2, so those two entries behave the same.
    ''' </summary>
    Private Sub ClientDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientDetailsToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_LookUp)
        Frm_LookUp.T_Receiver.Text = "Client Details"
        Frm_LookUp.Show()
    End Sub

    Private Sub DeleteExpenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Delete_Expense.Click
        Cls_Common.CheckMinimized(Frm_Operation_Delete_Expense)
        Frm_Operation_Delete_Expense.Show()
    End Sub

    Private Sub AppointmentColumnsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppointmentColumnsToolStripMenuItem1.Click
        Cls_Common.CheckMinimized(Frm_Setup_Appointment_Headers)
        Frm_Setup_Appointment_Headers.Show()
    End Sub

    Private Sub RoomsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoomsToolStripMenuItem1.Click
        Cls_Common.CheckMinimized(Frm_Setup_Rooms)
        Frm_Setup_Rooms.Show()
    End Sub

    Private Sub HeaderOfServicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeaderOfServicesToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Setup_Header)
        Frm_Setup_Header.Show()
    End Sub

    Private Sub NewPurchaseOrderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewPurchaseOrderToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Operations_PO_New)
        Frm_Operations_PO_New.Show()
    End Sub

    ''' <summary>
    ''' CategoryToolStripMenuItem1 opens Frm_Setup_Category, while CategoryToolStripMenuItem further
    ''' down opens Frm_Setup_Reservation_Category. Check the Handles clause rather than the similar
    ''' names before changing either one.
    ''' </summary>
    Private Sub CategoryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryToolStripMenuItem1.Click
        Cls_Common.CheckMinimized(Frm_Setup_Category)
        Frm_Setup_Category.Show()
    End Sub

    ''' <summary>
    ''' The method name says Color, but the Handles clause wires it to MI_Stock_General1 and it
    ''' opens Frm_Setup_General1. The Handles clause, not the method name, decides which control
    ''' triggers a handler.
    ''' </summary>
    Private Sub ColorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Stock_General1.Click
        Cls_Common.CheckMinimized(Frm_Setup_General1)
        Frm_Setup_General1.Show()
    End Sub

    ''' <summary>
    ''' The method is named for Size but is wired to MI_Stock_General2 and opens Frm_Setup_General2.
    ''' </summary>
    Private Sub SizeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Stock_General2.Click
        Cls_Common.CheckMinimized(Frm_Setup_General2)
        Frm_Setup_General2.Show()
    End Sub

    ''' <summary>
    ''' The method is named for Choice and is wired to MI_Stock_Choice1, which opens
    ''' Frm_Setup_Choice.
    ''' </summary>
    Private Sub ChoiceToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Stock_Choice1.Click
        Cls_Common.CheckMinimized(Frm_Setup_Choice)
        Frm_Setup_Choice.Show()
    End Sub

    Private Sub BrandToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrandToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Setup_Brands)
        Frm_Setup_Brands.Show()
    End Sub

    Private Sub StockUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockUpdateToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Operations_Stock_Update)
        Frm_Operations_Stock_Update.Show()
    End Sub

    ''' <summary>
    ''' Puts the supplier form into new-record mode before it is shown: the ID label is hidden and
    ''' only Save stays enabled, with Update and Delete off. The title and button states are set
    ''' again on every click, so they override whatever state the form last had.
    ''' </summary>
    Private Sub NewSupplierToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewSupplierToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Accounts_Supplier_New)
        Frm_Accounts_Supplier_New.Text = "Accounts -> New"
        Frm_Accounts_Supplier_New.L_Supplier_ID.Visible = False
        Frm_Accounts_Supplier_New.B_Update.Enabled = False
        Frm_Accounts_Supplier_New.B_Delete.Enabled = False
        Frm_Accounts_Supplier_New.B_Save.Enabled = True
        Frm_Accounts_Supplier_New.Show()
    End Sub

    ''' <summary>
    ''' Same lookup form as the client entries, but the "SUPPLIER PROFILE" string switches it to
    ''' supplier profile mode. These mode strings are upper case for suppliers and mixed case for
    ''' clients, so copy them exactly.
    ''' </summary>
    Private Sub UpdateAccountInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateAccountInformationToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_LookUp)
        Frm_LookUp.T_Receiver.Text = "SUPPLIER PROFILE"
        Frm_LookUp.Show()
    End Sub

    ''' <summary>
    ''' "SUPPLIER PMT" is also written by the B_Account_Payment_Voucher panel button, so the menu
    ''' item and the button open the lookup in the same mode.
    ''' </summary>
    Private Sub NewPaymentVoucherToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewPaymentVoucherToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_LookUp)
        Frm_LookUp.T_Receiver.Text = "SUPPLIER PMT"
        Frm_LookUp.Show()
    End Sub

    ''' <summary>
    ''' Frm_Lookup_Payment takes its mode through a receiver member rather than a text box. The
    ''' value is set before Show, so the form already holds "PRINT" when it appears.
    ''' </summary>
    Private Sub ReprintPaymentVoucherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReprintPaymentVoucherToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Lookup_Payment)
        Frm_Lookup_Payment.receiver = "PRINT"
        Frm_Lookup_Payment.Show()
    End Sub

    Private Sub AccountListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountListToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Reports_Suppliers)
        Frm_Reports_Suppliers.Show()
    End Sub

    ''' <summary>
    ''' A third supplier mode for the shared lookup form, set the same way as the other T_Receiver
    ''' strings.
    ''' </summary>
    Private Sub AccountStatementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountStatementToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_LookUp)
        Frm_LookUp.T_Receiver.Text = "SUPPLIER STATEMENT"
        Frm_LookUp.Show()
    End Sub


    ''' <summary>
    ''' Identical to the B_Order_Payment button handler; both open Frm_Lookup_Order_Payment with no
    ''' mode string.
    ''' </summary>
    Private Sub OrderPaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderPaymentToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Lookup_Order_Payment)
        Frm_Lookup_Order_Payment.Show()
    End Sub

    Private Sub B_Send_SMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Send_SMS.Click
        Cls_Common.CheckMinimized(Frm_Bulk_SMS_Main)
        Frm_Bulk_SMS_Main.Show()
    End Sub

    ''' <summary>
    ''' Despite the name Button1_Click, this is wired to B_SMS_REPORT and opens the bulk SMS report
    ''' form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SMS_REPORT.Click
        Cls_Common.CheckMinimized(Frm_Reports_Bulk_SMS_Report)
        Frm_Reports_Bulk_SMS_Report.Show()
    End Sub


    Private Sub StatisticsReportFullToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatisticsReportFullToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Reports_Statistics_Full)
        Frm_Reports_Statistics_Full.Show()
    End Sub


    Private Sub CategoryToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Setup_Reservation_Category)
        Frm_Setup_Reservation_Category.Show()
    End Sub

    Private Sub ItemsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemsToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Setup_Reservation_Item)
        Frm_Setup_Reservation_Item.Show()
    End Sub

    Private Sub MI_Quotation_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Quotation_New.Click
        ' Any exception while preparing or showing the quotation form is reported to the user
        ' in a message.
        Try
            Cls_Common.CheckMinimized(Frm_Operations_Quotation_New)
            ' The "New Order" string goes into the quotation form's receiver member before Show.
            ' The same literal is used for the consignment order form further down, and each form
            ' receives its own copy.
            Frm_Operations_Quotation_New.receiver = "New Order"
            Frm_Operations_Quotation_New.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MI_Quotation_Management_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Quotation_Management.Click
        Cls_Common.CheckMinimized(Frm_LookUp_Quotations)
        Frm_LookUp_Quotations.Show()
    End Sub

    Private Sub MI_Stock_General3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Stock_General3.Click
        Cls_Common.CheckMinimized(Frm_Setup_General3)
        Frm_Setup_General3.Show()
    End Sub

    Private Sub MI_Stock_General4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Stock_General4.Click
        Cls_Common.CheckMinimized(Frm_Setup_General4)
        Frm_Setup_General4.Show()
    End Sub

    Private Sub InvoiceDisplayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceDisplayToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Setup_Display)
        Frm_Setup_Display.Show()
    End Sub

    Private Sub MI_Reports_Transfered_Items_Branch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Reports_Transfered_Items_Branch.Click
        Cls_Common.CheckMinimized(Frm_Reports_Transferred_Items)
        Frm_Reports_Transferred_Items.Show()
    End Sub

    Private Sub MI_Account_Credit_Note_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Account_Credit_Note.Click
        Cls_Common.CheckMinimized(Frm_Operations_Supplier_Credit_Note)
        Frm_Operations_Supplier_Credit_Note.Show()
    End Sub

    Private Sub PurchaseOrderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseOrderToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Reports_Purchase_Orders)
        Frm_Reports_Purchase_Orders.Show()
    End Sub

    Private Sub SoldItemsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Sold_Items.Click
        Cls_Common.CheckMinimized(Frm_Reports_Stock_Items_Sold)
        Frm_Reports_Stock_Items_Sold.Show()
    End Sub

    Private Sub MI_Import_Data_From_Backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Import_Data_From_Backup.Click
        ' Unlike most handlers here, this one shows the import form without calling
        ' Cls_Common.CheckMinimized first.
        Frm_Import_Data_From_Backup.Show()
    End Sub

    Private Sub ManageVouchersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageVouchersToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Operations_Gift_Voucher_Management)
        Frm_Operations_Gift_Voucher_Management.Show()
    End Sub

    Private Sub MI_Import_Stock_CSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Import_Stock_CSV.Click
        ' The CSV stock import form is also shown directly, without the CheckMinimized call.
        Frm_Import_Excel.Show()
    End Sub

    Private Sub ReceivablesReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceivablesReportToolStripMenuItem1.Click
        Cls_Common.CheckMinimized(Frm_Reports_Receivables_Date_Range)
        Frm_Reports_Receivables_Date_Range.Show()
    End Sub

    ''' <summary>
    ''' The method name mentions Other Accounts, and the handler is wired to
    ''' MI_Accounts_Other_Accounts, which opens Frm_Other_Contacts.
    ''' </summary>
    Private Sub OtherAccountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Accounts_Other_Accounts.Click
        Cls_Common.CheckMinimized(Frm_Other_Contacts)
        Frm_Other_Contacts.Show()
    End Sub

    Private Sub BarcodePrefixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarcodePrefixToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Setup_Barcode_Prefix)
        Frm_Setup_Barcode_Prefix.Show()
    End Sub

    Private Sub ImportOtherContactsFromCSVFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportOtherContactsFromCSVFileToolStripMenuItem.Click
        ' The contacts CSV import form is shown without CheckMinimized, the same way as the other
        ' import entries.
        Frm_Import_Contacts_csv.Show()
    End Sub

    Private Sub PackageManagementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PackageManagementToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Operations_Package_Management)
        Frm_Operations_Package_Management.Show()
    End Sub

    Private Sub B_Finger_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Cls_Common.CheckMinimized(Frm_Operations_Attendance_Log)
        Frm_Operations_Attendance_Log.Show()
    End Sub

    Private Sub AttendanceReportPerUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttendanceReportPerUserToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Reports_Attendance_Log)
        Frm_Reports_Attendance_Log.Show()
    End Sub

    Private Sub StockReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockReportToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Reports_Stock)
        Frm_Reports_Stock.Show()
    End Sub

    ''' <summary>
    ''' "Client Payment" is another T_Receiver mode string for the shared lookup form. It is mixed
    ''' case, unlike the upper-case supplier strings.
    ''' </summary>
    Private Sub B_Client_Receipt_Voucher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Client_Receipt_Voucher.Click
        Cls_Common.CheckMinimized(Frm_LookUp)
        Frm_LookUp.T_Receiver.Text = "Client Payment"
        Frm_LookUp.Show()
    End Sub

    Private Sub B_Account_Payment_Voucher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Account_Payment_Voucher.Click
        Cls_Common.CheckMinimized(Frm_LookUp)
        Frm_LookUp.T_Receiver.Text = "SUPPLIER PMT"
        Frm_LookUp.Show()
    End Sub

    Private Sub B_Order_Payment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Order_Payment.Click
        Cls_Common.CheckMinimized(Frm_Lookup_Order_Payment)
        Frm_Lookup_Order_Payment.Show()
    End Sub

    ''' <summary>
    ''' Button3_Click is wired to B_New_Expense. It sets the expense form's Receiver to "NEW" before
    ''' showing it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_New_Expense.Click
        Cls_Common.CheckMinimized(Frm_Operations_Expenses_New)
        Frm_Operations_Expenses_New.Receiver = "NEW"
        Frm_Operations_Expenses_New.Show()
    End Sub

    ''' <summary>
    ''' Mirrors the new-supplier menu handler for clients: it sets the title, hides L_Client_ID,
    ''' disables Update and Delete, and enables Save before Show.
    ''' </summary>
    Private Sub B_New_Client_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_New_Client.Click
        Cls_Common.CheckMinimized(Frm_Accounts_Client_New)
        Frm_Accounts_Client_New.Text = "Accounts -> Client -> New"
        Frm_Accounts_Client_New.L_Client_ID.Visible = False
        Frm_Accounts_Client_New.B_Update.Enabled = False
        Frm_Accounts_Client_New.B_Delete.Enabled = False
        Frm_Accounts_Client_New.B_Save.Enabled = True
        Frm_Accounts_Client_New.Show()
    End Sub

    Private Sub StockTraceReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockTraceReportToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Reports_Stock_Trace)
        Frm_Reports_Stock_Trace.Show()
    End Sub

    Private Sub MI_Operations_Adjustment_CancelRVPV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Operations_Adjustment_CancelRVPV.Click
        Cls_Common.CheckMinimized(Frm_Operations_Adjustment_RV_PV)
        Frm_Operations_Adjustment_RV_PV.Show()
    End Sub

    ''' <summary>
    ''' Duplicates ClientDetailsToolStripMenuItem_Click: a second menu item opens the lookup in the
    ''' same "Client Details" mode.
    ''' </summary>
    Private Sub ClientDetailsToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientDetailsToolStripMenuItem2.Click
        Cls_Common.CheckMinimized(Frm_LookUp)
        Frm_LookUp.T_Receiver.Text = "Client Details"
        Frm_LookUp.Show()
    End Sub

    Private Sub StatisticsChartsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Charts.Click
        Cls_Common.CheckMinimized(Frm_Statistics_Sales)
        Frm_Statistics_Sales.Show()
    End Sub

    ''' <summary>
    ''' The reprint and move-to-order entries share Frm_Lookup_Reprint_Quotations. Only the receiver
    ''' value differs: "Print" here, "Move" in the next handler.
    ''' </summary>
    Private Sub MI_Quotation_Reprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Quotation_Reprint.Click
        Cls_Common.CheckMinimized(Frm_Lookup_Reprint_Quotations)
        Frm_Lookup_Reprint_Quotations.receiver = "Print"
        Frm_Lookup_Reprint_Quotations.Show()
    End Sub

    Private Sub MI_Quotation_Move_To_Order_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Quotation_Move_To_Order.Click
        Cls_Common.CheckMinimized(Frm_Lookup_Reprint_Quotations)
        Frm_Lookup_Reprint_Quotations.receiver = "Move"
        Frm_Lookup_Reprint_Quotations.Show()
    End Sub

    Private Sub TM_Reports_Reservations_Log_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TM_Reports_Reservations_Log.Click
        Cls_Common.CheckMinimized(Frm_Reports_Reservations_Log)
        Frm_Reports_Reservations_Log.Show()
    End Sub

    ''' <summary>
    ''' Toggles panel P1 in the side-panel accordion. A height of 45 counts as collapsed, and 282 is
    ''' P1's expanded height.
    ''' </summary>
    Private Sub B_Sales_Orders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Sales_Orders.Click
        ' Both branches of this setting check set exactly the same heights, so a Consignment value
        ' of "True" or anything else gives the same result.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Consignment") = "True" Then
            ' Example: with P1 at 45 and P3 open at 162, a click sets P1 to 282 and P3 back to 45,
            ' so only one panel is open at a time.
            If P1.Height = 45 Then
                P1.Height = 282
                P2.Height = 45
                P3.Height = 45
                P4.Height = 45
                P5.Height = 45
                P6.Height = 45
                P7.Height = 45
            Else
                ' A second click collapses only P1. The other panels are already at 45 from the
                ' expanding branch, unless another handler reopened one in between.
                P1.Height = 45
            End If
        Else
            If P1.Height = 45 Then
                P1.Height = 282
                P2.Height = 45
                P3.Height = 45
                P4.Height = 45
                P5.Height = 45
                P6.Height = 45
                P7.Height = 45
            Else
                P1.Height = 45
            End If
        End If

    End Sub


    ''' <summary>
    ''' Button1_Click_1 is wired to B_Cash_Management. It follows the same accordion rule as P1, but
    ''' P3 expands to 162.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Cash_Management.Click
        If P3.Height = 45 Then
            P3.Height = 162
            P1.Height = 45
            P2.Height = 45
            P4.Height = 45
            P5.Height = 45
            P6.Height = 45
            P7.Height = 45
        Else
            P3.Height = 45
        End If

    End Sub


    Private Sub B_Repair_Order_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Repair_Order.Click
        Cls_Common.CheckMinimized(Frm_Operations_Repair_Order)
        Frm_Operations_Repair_Order.Show()
    End Sub

    Private Sub ProductsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Setup_Products)
        Frm_Setup_Products.Show()
    End Sub

    Private Sub ServicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServicesToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Setup_Type_Service)
        Frm_Setup_Type_Service.Show()
    End Sub

    Private Sub B_Reservations_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Reservations.Click
        ' The settings are checked in a fixed order: Reservations, then Helper Module, then Item
        ' Search. The first one equal to "True" decides which form opens. If none equals "True",
        ' including when a key is absent and Get returns Nothing, the click does nothing.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Reservations") = "True" Then
            Cls_Common.CheckMinimized(Frm_Operations_Reservation_Management)
            Frm_Operations_Reservation_Management.Show()
        ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Helper Module") = "True" Then
            Cls_Common.CheckMinimized(Frm_Operations_Helper_Services)
            Frm_Operations_Helper_Services.Show()
        ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Item Search") = "True" Then
            Cls_Common.CheckMinimized(Frm_Report_Items_Search)
            Frm_Report_Items_Search.Show()
        End If
    End Sub
    ''' <summary>
    ''' Opens the order-status panel in a reset state. The result labels and the delivery panel are
    ''' hidden so that values from an earlier check are not shown, and focus moves to T_O_Number for
    ''' the next order number.
    ''' </summary>
    Private Sub B_Check_Order_Status_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Check_Order_Status.Click
        P_Order.Visible = True
        L_O_Status.Visible = False
        L_O_Client.Visible = False
        L_O_Balance.Visible = False
        L_O_Type.Visible = False
        L_O_Total.Visible = False
        L_O_Delivery_Status.Visible = False
        P_O_Delivery.Visible = False
        T_O_Number.Focus()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Delivered To is the only field checked. When it is empty the handler stops before any
        ' SQL is built and the panel stays open.
        If T_O_D_Delivered_To.Text = "" Then
            MsgBox("Delivered To is mandatory")
            Exit Sub
        End If

        ' Both branches build the same UPDATE text. They differ only in how Order_ID is taken from
        ' Temp_ID.
        Dim Order_ID As String
        ' Example: a Temp_ID of "400123" or "600123" has its three-character prefix removed,
        ' giving "123". "400" on its own fails the length test, so it reaches the Else branch and
        ' is used unchanged. Because Or evaluates both StartsWith calls, Temp_ID must not be
        ' Nothing here.
        If (Temp_ID.StartsWith("400") Or Temp_ID.StartsWith("600")) And Len(Temp_ID) > 3 Then
            sql = "Update Product set Delivery_Status='Finished',Delivered_To=@Delivered_To,Delivered_By=@Delivered_By,Delivered_Time=@Delivered_Time,Delivery_Notes=@Delivery_Notes " & _
               " where ID =@ID  "
            Order_ID = Temp_ID.Substring(3).ToString()
        Else
            sql = "Update Product set Delivery_Status='Finished',Delivered_To=@Delivered_To,Delivered_By=@Delivered_By,Delivered_Time=@Delivered_Time,Delivery_Notes=@Delivery_Notes " & _
                " where ID =@ID  "
            Order_ID = Temp_ID
        End If
        ' sql, cmd and con are not local to this method. They are reassigned on each call, and con
        ' is opened and closed here around a single statement.
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Delivered_To", T_O_D_Delivered_To.Text)
        ' The delivering user is read from the login form's user text box and upper-cased before
        ' it is stored.
        cmd.Parameters.AddWithValue("@Delivered_By", Frm_Login.T_USER.Text.ToUpper())
        ' Now is converted with CStr, so Delivered_Time is sent as a string formatted by the
        ' current culture, not as a typed date.
        cmd.Parameters.AddWithValue("@Delivered_Time", CStr(Now))
        cmd.Parameters.AddWithValue("@Delivery_Notes", T_O_D_Notes.Text)
        ' The order ID is bound as a string parameter, whichever branch produced it.
        cmd.Parameters.AddWithValue("@ID", Order_ID)
        ' The Finally block closes con whether or not ExecuteNonQuery throws. If it throws, the
        ' exception propagates, the next assignment is skipped and P_Order stays visible.
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        ' The order panel is hidden only after a successful update.
        P_Order.Visible = False
    End Sub

    Private Sub T_Barcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Barcode.TextChanged

    End Sub
    Private Sub MI_Reports_Repair_Orders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Reports_Repair_Orders.Click
        ' The target form's name is used exactly as it is spelled.
        Cls_Common.CheckMinimized(Frm_Reports_Maintenance_Sepcial_Orders)
        Frm_Reports_Maintenance_Sepcial_Orders.Show()
    End Sub


    Private Sub B_OMT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Money_Transfer.Click
        ' The Sessions Counter Feature setting takes precedence over the money-transfer settings.
        ' When it is "True", this button opens the client session counter form, the same form the
        ' MI_Packages_Client_Sessions menu item opens.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Sessions Counter Feature") = "True" Then
            Frm_Operations_Client_Session_Counter.Show()
        Else
            ' Only the exact value "Complex" selects Frm_Operations_Money_Tranfer. Any other
            ' value, or a missing key, falls through to the IN/OUT form. None of these branches
            ' calls CheckMinimized.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Money Transfer Type") = "Complex" Then
                Frm_Operations_Money_Tranfer.Show()
            Else
                Frm_Operations_OMT_IN_OUT.Show()
            End If

        End If
    End Sub

    Private Sub OMTTransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Reports_OMT.Click
        ' The transactions report is shown directly, without the CheckMinimized step.
        Frm_Reports_OMT_Transactions.Show()
    End Sub

    Private Sub MI_Setup_Services_Dynamic_Pricing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Setup_Services_Dynamic_Pricing.Click
        Cls_Common.CheckMinimized(Frm_Setup_Customized_Customized_Description)
        Frm_Setup_Customized_Customized_Description.Show()
    End Sub

    Private Sub SwitchUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchUserToolStripMenuItem.Click
        ' The flag is set before Close, so it already equals 1 while this form's closing events
        ' run.
        Switch_User_Flag = 1
        ' The login form's user, password and code fields are cleared, so they are empty the next
        ' time that form is displayed.
        Frm_Login.T_USER.Text = ""
        Frm_Login.t_password.Text = ""
        Frm_Login.T_Code.Text = ""
        Me.Close()
    End Sub

    Private Sub MI_Clients_White_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Clients_White_list.Click
        Cls_Common.CheckMinimized(Setup_Add_White_List)
        Setup_Add_White_List.Show()
    End Sub

    Private Sub ManagementReportingSMSEmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManagementReportingSMSEmailToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_End_Day_Management)
        Frm_End_Day_Management.Show()
    End Sub

    Private Sub ClientSessionsManagementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Packages_Client_Sessions.Click
        Cls_Common.CheckMinimized(Frm_Operations_Client_Session_Counter)
        Frm_Operations_Client_Session_Counter.Show()
    End Sub

    Private Sub NewOrderToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewOrderToolStripMenuItem1.Click
        Cls_Common.CheckMinimized(Frm_Operations_Consignment_Order)
        ' The consignment order form takes the same "New Order" receiver value as the quotation
        ' form, set before Show.
        Frm_Operations_Consignment_Order.receiver = "New Order"
        Frm_Operations_Consignment_Order.Show()
    End Sub

    Private Sub RePrintOrderToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RePrintOrderToolStripMenuItem1.Click
        Cls_Common.CheckMinimized(Frm_Lookup_Consignment)
        ' The consignment lookup uses upper-case "PRINT", while the quotation lookup uses "Print".
        ' Each target form gets its own literal, so copy the exact value for the form being
        ' changed.
        Frm_Lookup_Consignment.receiver = "PRINT"
        Frm_Lookup_Consignment.Show()
    End Sub

    Private Sub OrderManagementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderManagementToolStripMenuItem.Click
        ' Frm_Lookup_Consignement_Orders is a different form from Frm_Lookup_Consignment used just
        ' above, despite the similar names.
        Cls_Common.CheckMinimized(Frm_Lookup_Consignement_Orders)
        Frm_Lookup_Consignement_Orders.Show()
    End Sub

    Private Sub ConsignmentActionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsignmentActionsToolStripMenuItem1.Click
        Cls_Common.CheckMinimized(Frm_Operations_Consignment_Orders_Actions)
        Frm_Operations_Consignment_Orders_Actions.Show()
    End Sub

    Private Sub MI_Reports_Clients_sessions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Reports_Clients_sessions.Click
        Cls_Common.CheckMinimized(Frm_Reports_Client_Sessions)
        Frm_Reports_Client_Sessions.Show()
    End Sub

    Private Sub NewPurchaseOrderToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewPurchaseOrderToolStripMenuItem1.Click
        Cls_Common.CheckMinimized(Frm_Operations_Purchase_Order)
        Frm_Operations_Purchase_Order.Show()
    End Sub

    Private Sub UpdatePurchaseOrderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatePurchaseOrderToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Lookup_PO)
        ' Frm_Lookup_PO serves two entries: "Update" here, and "Move" in the move-to-stock
        ' handler.
        Frm_Lookup_PO.Receiver = "Update"
        Frm_Lookup_PO.Show()
    End Sub

    Private Sub MovePOToStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MovePOToStockToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Lookup_PO)
        ' The same PO lookup form is opened with Receiver set to "Move", which is the only
        ' difference from the update entry.
        Frm_Lookup_PO.Receiver = "Move"
        Frm_Lookup_PO.Show()
    End Sub

    Private Sub BundleServicesManagementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Service_Bundling.Click
        Cls_Common.CheckMinimized(Frm_Setup_Bundle_Management)
        Frm_Setup_Bundle_Management.Show()
    End Sub

    Private Sub MI_Services_Accounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Services_Accounts.Click
        Cls_Common.CheckMinimized(Frm_Accounts_Services)
        Frm_Accounts_Services.Show()
    End Sub

    Private Sub SMSRemindersToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMSRemindersToolStripMenuItem1.Click
        Cls_Common.CheckMinimized(Frm_Reports_Helpers_Reminders)
        Frm_Reports_Helpers_Reminders.Show()
    End Sub

    Private Sub B_Reprocess_Pending_SMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Cls_Common.CheckMinimized(Frm_Bulk_SMS_Reprocess_Pending)
        Frm_Bulk_SMS_Reprocess_Pending.Show()
    End Sub


    ''' <summary>
    ''' The handler is named for the menu text but is wired to MI_Setup_Money_Transfer_Type.
    ''' </summary>
    Private Sub MoneyTransferTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Setup_Money_Transfer_Type.Click
        Cls_Common.CheckMinimized(Frm_Setup_Money_Transfer_Type)
        Frm_Setup_Money_Transfer_Type.Show()
    End Sub

    Private Sub MoneyTransferConfigurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoneyTransferConfigurationToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Setup_Money_Transfer_Configuration)
        Frm_Setup_Money_Transfer_Configuration.Show()
    End Sub

    Private Sub ClientStatementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientStatementToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_LookUp)
        ' "Client Statement" is the last mode string for the shared lookup form. Like the other
        ' client strings, it is mixed case.
        Frm_LookUp.T_Receiver.Text = "Client Statement"
        Frm_LookUp.Show()
    End Sub

End Class

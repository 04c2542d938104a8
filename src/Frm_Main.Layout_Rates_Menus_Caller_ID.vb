' Handles the main form's startup data, menu commands and caller ID. Style settings are read from
' TJS_Layout_Config, or built-in defaults are used, and ControlCustomizer then applies them.
' Exchange rates are read into shared fields, and a pending update can start the updater. Menu
' handlers open other forms, often setting a mode string first. Starting a day inserts day and
' shift rows. Timer2 polls the serial port com1, pulls out the number after "NMBR", looks up the
' client and logs the call. All queries reuse the sql, cmd, adp and con fields and the scratch
' grid DG_Temp, so they must not overlap.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.Data.OleDb


Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the layout style fields from the row whose ID equals Layout_Template_ID. With no row
    ''' it uses defaults: Arial size 8, not bold or italic, and colours as six-digit hex strings
    ''' without a leading '#'. Any exception closes the connection and leaves the fields unchanged.
    ''' </summary>
    Sub Load_TJS_Layout_Config()
        Try


            sql = " Select  
                    Bts_CB_Font, Bts_CB_Bold, Bts_CB_Italic, Bts_CB_Font_Size, Bts_CB_ForeColor, Bts_CB_BackColor,
                    L_RB_Font, L_RB_Bold, L_RB_Italic, L_RB_Font_Size, L_RB_ForeColor, L_RB_BackColor,
                    T_Font, T_Bold, T_Italic, T_Font_Size, T_ForeColor, T_BackColor,
                    M_Font, M_Bold, M_Italic, M_Font_Size, M_ForeColor, M_BackColor,Frm_BackColor,ID,Template_Name
                    FROM     TJS_Layout_Config
                       Where ID =@ID
                         "
            cmd = New SqlCommand(sql, con)
            ' Concatenating with "" passes the ID as a string, so a Nothing value is sent as "".
            cmd.Parameters.AddWithValue("@ID", Layout_Template_ID & "")
            adp = New SqlDataAdapter(cmd)
            Dim DT As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT)
            con.Close()
            ' In this branch CB_Template keeps its current text, because only a found row supplies
            ' a template name.
            If DT.Rows.Count = 0 Then
                Bts_CB_Bold = "0"
                Bts_CB_Italic = "0"
                Bts_CB_Font = "Arial"
                Bts_CB_Font_Size = "8"
                Bts_CB_ForeColor = "FFF8F8"
                Bts_CB_BackColor = "ABABAB"

                L_RB_Bold = "0"
                L_RB_Italic = "0"
                L_RB_Font = "Arial"
                L_RB_Font_Size = "8"
                L_RB_ForeColor = "000000"
                L_RB_BackColor = "FFF8F8"

                T_Bold = "0"
                T_Italic = "0"
                T_Font = "Arial"
                T_Font_Size = "8"
                T_ForeColor = "000000"
                T_BackColor = "FFF8F8"

                M_Bold = "0"
                M_Italic = "0"
                M_Font = "Arial"
                M_Font_Size = "8"
                M_ForeColor = "000000"
                M_BackColor = "FFF8F8"

                Frm_BackColor = "FFF8F8"

            Else
                ' Each column goes through ToString.Trim, so a DBNull value becomes "" rather than
                ' raising an error.
                Bts_CB_Font = DT.Rows(0).Item("Bts_CB_Font").ToString.Trim
                Bts_CB_Bold = DT.Rows(0).Item("Bts_CB_Bold").ToString.Trim
                Bts_CB_Italic = DT.Rows(0).Item("Bts_CB_Italic").ToString.Trim
                Bts_CB_Font_Size = DT.Rows(0).Item("Bts_CB_Font_Size").ToString.Trim
                Bts_CB_ForeColor = DT.Rows(0).Item("Bts_CB_ForeColor").ToString.Trim
                Bts_CB_BackColor = DT.Rows(0).Item("Bts_CB_BackColor").ToString.Trim


                L_RB_Font = DT.Rows(0).Item("L_RB_Font").ToString.Trim
                L_RB_Bold = DT.Rows(0).Item("L_RB_Bold").ToString.Trim
                L_RB_Italic = DT.Rows(0).Item("L_RB_Italic").ToString.Trim
                L_RB_Font_Size = DT.Rows(0).Item("L_RB_Font_Size").ToString.Trim
                L_RB_ForeColor = DT.Rows(0).Item("L_RB_ForeColor").ToString.Trim
                L_RB_BackColor = DT.Rows(0).Item("L_RB_BackColor").ToString.Trim


                T_Font = DT.Rows(0).Item("T_Font").ToString.Trim
                T_Bold = DT.Rows(0).Item("T_Bold").ToString.Trim
                T_Italic = DT.Rows(0).Item("T_Italic").ToString.Trim
                T_Font_Size = DT.Rows(0).Item("T_Font_Size").ToString.Trim
                T_ForeColor = DT.Rows(0).Item("T_ForeColor").ToString.Trim
                T_BackColor = DT.Rows(0).Item("T_BackColor").ToString.Trim


                M_Font = DT.Rows(0).Item("M_Font").ToString.Trim
                M_Bold = DT.Rows(0).Item("M_Bold").ToString.Trim
                M_Italic = DT.Rows(0).Item("M_Italic").ToString.Trim
                M_Font_Size = DT.Rows(0).Item("M_Font_Size").ToString.Trim
                M_ForeColor = DT.Rows(0).Item("M_ForeColor").ToString.Trim
                M_BackColor = DT.Rows(0).Item("M_BackColor").ToString.Trim

                Frm_BackColor = DT.Rows(0).Item("Frm_BackColor").ToString.Trim

                CB_Template.Text = DT.Rows(0).Item("Template_Name").ToString.Trim


            End If

        Catch

            ' The inner Try keeps a failing Close from escaping, so the method still reaches the
            ' styling call below.
            Try
                con.Close()
            Catch


            End Try

        End Try

        ' This runs after both the success and the failure path, so controls are styled with
        ' whatever values the fields hold at that point.
        ControlCustomizer.LayoutConfigFromMain(Me)

    End Sub

    ''' <summary>
    ''' Because it is Shared, other forms can restyle the main window without holding a reference;
    ''' it goes through the POS.Frm_Main default instance.
    ''' </summary>
    Public Shared Sub Refresh_Layout()

        ControlCustomizer.LayoutConfigFromMain(POS.Frm_Main)

    End Sub

    ''' <summary>
    ''' Reads Install_Update for this licence's Counter. The value "0" is the only one that offers
    ''' the update. Rows(0) is read with no count check, so a License row for Counter must exist.
    ''' </summary>
    Public Sub Check_For_Latest_Version()

        sql = "Select Install_Update from License where Counter =@Counter "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Counter", Counter & "")
        adp = New SqlDataAdapter(cmd)
        Dim Dt_temp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt_temp)
        con.Close()

        If Dt_temp.Rows(0).Item("Install_Update").ToString.Trim = "0" Then

            ' Nothing is started unless the user answers Yes.
            If MessageBox.Show("Update is ready to be installed, Press Yes to Continue?", " Confirmation", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Try
                    ' The notice below is shown only when the updater starts.
                    Process.Start(Application_Update_Location)
                    MsgBox("Once the Download is finished, the system will be stopped automatically. In the meantime do not work on the system.")
                Catch ex As Exception
                    ' If the updater path cannot be started, the exception text is shown as a
                    ' critical message and the informational notice is skipped.
                    MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, " ")
                End Try

            End If

        End If

    End Sub

    ''' <summary>
    ''' Reads the first Exchange_Rate row, binds it to DG_Temp and copies cells into the shared rate
    ''' fields. The table must hold at least one row.
    ''' </summary>
    Sub Load_Currency_Changes()


        sql = " Select LBP_Rate_Sell,LBP_Rate_Buy,EUR_Rate_Sell,Eur_Rate_Buy,Gold_Ounce from Exchange_Rate"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)

        Dim DT_Temp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Temp)
        con.Close()

        DG_Temp.DataSource = DT_Temp

        ' DG_Temp.Item takes (column, row), and the column indexes follow the SELECT order. For
        ' example, Item(2, 0) is EUR_Rate_Sell. Reordering the SELECT list would swap the rates.
        LBP_RATE_SELL = (DG_Temp.Item(0, 0).Value)

        LBP_RATE_Buy = (DG_Temp.Item(1, 0).Value)

        EURO_RATE_SELL = (DG_Temp.Item(2, 0).Value)

        EURO_RATE_BUY = (DG_Temp.Item(3, 0).Value)

        Gold_Ounce = (DG_Temp.Item(4, 0).Value)


    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangePasswordToolStripMenuItem.Click

        Cls_Common.CheckMinimized(Frm_Password_Change)
        Frm_Password_Change.Show()

    End Sub

    Private Sub LogOutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogOutToolStripMenuItem.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Both clock boxes get the same current time, converted to text in the current culture's date
    ''' format.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        T_CLOCK.Text = Date.Now

        T_Clock_Temp.Text = Date.Now

    End Sub

    ''' <summary>
    ''' A bare program name is resolved through the system search path.
    ''' </summary>
    Private Sub CalculatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("calc")
    End Sub

    Private Sub NotePadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NotePadToolStripMenuItem.Click
        Process.Start("Notepad")
    End Sub

    Private Sub NewUserToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MI_New_User.Click
        ' Receiver is set before Show, so the form already holds "New" when it opens.
        Frm_New_User.Receiver = "New"
        Frm_New_User.Show()
    End Sub

    Private Sub UserMaintenanceToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MI_User_Maintenance.Click
        Cls_Common.CheckMinimized(Frm_User_Maintenance)
        Frm_User_Maintenance.Show()
    End Sub

    Private Sub ExchangeRatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MI_Setup_Exchange_Rate.Click
        Cls_Common.CheckMinimized(Frm_Setup_Exchange_Rate)
        Frm_Setup_Exchange_Rate.Show()
    End Sub

    Private Sub BanksToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BanksToolStripMenuItem.Click
        Frm_Setup_Banks.Show()
    End Sub

    Private Sub CreditCardsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MI_Setup_Credit_Cards.Click
        Frm_Setup_Cards_Type.Show()
    End Sub

    Private Sub ExpenseTypesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExpenseTypesToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Setup_Expenses)

        Frm_Setup_Expenses.Show()
    End Sub

    ''' <summary>
    ''' Acts as a toggle on DAY_FLAG. When a day is open (1), the end-of-day form is shown.
    ''' Otherwise a new operation day and its first shift are created.
    ''' </summary>
    Private Sub StartDatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MI_Start_Day.Click

        If DAY_FLAG = 1 Then
            Cls_Common.CheckMinimized(Frm_End_Of_Day)
            Frm_End_Of_Day.Show()

        Else

            ' Today is stored as culture-formatted text, and that same text is the date value
            ' written to both tables.
            T_Operation_Day.Text = Today

            ' Finds the highest order_ID among closed days (status '1') for today. With no such
            ' day, MAX returns NULL, the grid cell reads as "", and the order becomes 1.
            sql = " select max(order_ID)FROM operation_day where status='1' and operation_day=@Operation_Day  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
            adp = New SqlDataAdapter(cmd)
            Dim Dt_order = New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Dt_order)
            con.Close()
            DG_Temp.DataSource = Dt_order
            If DG_Temp.Item(0, 0).Value.ToString = "" Then
                T_Operation_Day_Order_ID.Text = "1"
            Else
                T_Operation_Day_Order_ID.Text = DG_Temp.Item(0, 0).Value.ToString
                ' Worked example: a stored maximum of 2 passes through CInt, becomes 3, and is
                ' written back as text.
                T_Operation_Day_Order_ID.Text = CInt(T_Operation_Day_Order_ID.Text) + 1
            End If
            ''''''''''''''''''''''''''''' Insert the operation day '''''''''''''''''''''''''''''''''''''''''''
            sql = " insert into operation_day (operation_day,status,order_id) values ( @Operation_Day,'0',@Order_ID)"
            ' The new day is inserted with status '0', which keeps it out of the closed-day MAX
            ' above until its status changes.
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@Order_ID", T_Operation_Day_Order_ID.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ''''''''''''''''''''''''''''' Insert the operation Shift '''''''''''''''''''''''''''''''''''''''''''
            T_Shift_ID.Text = "1"

            ' The first shift reuses the day's date and order ID, with shift 1, the fixed counter
            ' "A" and the logged-in user name in upper case.
            sql = " insert into operation_Shift (operation_day,status,order_id,Shift_id,counter,employee) values ( @Operation_Day,'0',@Order_ID,@Shift_ID,'" & "A" & "', @Employee)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text.ToString.ToUpper)
            cmd.Parameters.AddWithValue("@Order_ID", T_Operation_Day_Order_ID.Text.ToString.ToUpper)
            cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text.ToString.ToUpper)
            cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text.ToUpper)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("Start DAY Successfully Done!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, " ")
            ' Renaming the item and setting DAY_FLAG to 1 makes the next click take the end-of-day
            ' branch.
            MI_Start_Day.Text = "End Of Day"

            ' The sales, return and operations menus and panels P1 to P7 are enabled only once a
            ' day row has been created.
            MI_Order_Management.Enabled = True
            MI_Order_Return.Enabled = True
            MI_Operations.Enabled = True
            SalesOrderToolStripMenuItem.Enabled = True
            P1.Enabled = True
            P2.Enabled = True
            P3.Enabled = True
            P4.Enabled = True
            P5.Enabled = True
            P6.Enabled = True
            P7.Enabled = True

            FLAG = 1
            DAY_FLAG = 1
        End If

    End Sub

    ''' <summary>
    ''' If an instance is already open it is only maximized, so its entries are kept. Otherwise it
    ''' is put in new-record mode: ID label hidden, Update and Delete disabled, Save enabled.
    ''' </summary>
    Private Sub NewSupplierToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If Application.OpenForms().OfType(Of Frm_Accounts_Supplier_New).Any Then
            Frm_Accounts_Supplier_New.WindowState = FormWindowState.Maximized
        Else
            Frm_Accounts_Supplier_New.Text = "Accounts -> Supplier -> New"
            Frm_Accounts_Supplier_New.L_Supplier_ID.Visible = False
            Frm_Accounts_Supplier_New.B_Update.Enabled = False
            Frm_Accounts_Supplier_New.B_Delete.Enabled = False
            Frm_Accounts_Supplier_New.B_Save.Enabled = True
            Frm_Accounts_Supplier_New.Show()
        End If

    End Sub

    ''' <summary>
    ''' Unlike the supplier handler, this one resets the form to new-record mode even when it is
    ''' already open.
    ''' </summary>
    Private Sub NewClientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewClientToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Accounts_Client_New)

        Frm_Accounts_Client_New.Text = "Accounts -> Client -> New"
        Frm_Accounts_Client_New.L_Client_ID.Visible = False
        Frm_Accounts_Client_New.B_Update.Enabled = False
        Frm_Accounts_Client_New.B_Delete.Enabled = False
        Frm_Accounts_Client_New.B_Save.Enabled = True
        Frm_Accounts_Client_New.Show()

    End Sub

    ''' <summary>
    ''' Frm_LookUp serves many purposes, and the T_Receiver text picks which one. The strings in
    ''' these handlers differ in case, for example "Client Profile" versus "SUPPLIER PROFILE", and
    ''' are passed exactly as written.
    ''' </summary>
    Private Sub UpdateClientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateClientToolStripMenuItem.Click


        Cls_Common.CheckMinimized(Frm_LookUp)
        Frm_LookUp.T_Receiver.Text = "Client Profile"
        Frm_LookUp.Show()

    End Sub

    Private Sub UpdateSupplierToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Cls_Common.CheckMinimized(Frm_LookUp)
        Frm_LookUp.T_Receiver.Text = "SUPPLIER PROFILE"
        Frm_LookUp.Show()
    End Sub

    Private Sub NewSalesOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MI_Order_Management.Click
        Cls_Common.CheckMinimized(Frm_LookUp_Orders)
        Frm_LookUp_Orders.Show()
    End Sub

    Private Sub UpdateInvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Cls_Common.CheckMinimized(Frm_lookUp_Invoice)
        ' The same invoice lookup form is reused, with receiver set to "UPDATE" here and "PRINT"
        ' in the reprint handler.
        Frm_lookUp_Invoice.receiver = "UPDATE"
        Frm_lookUp_Invoice.Show()

    End Sub

    Private Sub RePrintInvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RePrintInvoiceToolStripMenuItem.Click

        Cls_Common.CheckMinimized(Frm_lookUp_Invoice)
        Frm_lookUp_Invoice.receiver = "PRINT"
        Frm_lookUp_Invoice.Show()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click

        Cls_Common.CheckMinimized(About)
        About.Show()

    End Sub

    Private Sub ListOfClientsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListOfClientsToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Reports_Clients)
        Frm_Reports_Clients.Show()
    End Sub

    ''' <summary>
    ''' The shifts lookup is given a Receiver of "Receivables" here and "Payments" in the payments
    ''' report handler.
    ''' </summary>
    Private Sub ReceivablesPerShiftToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Cls_Common.CheckMinimized(Frm_lookUp_Shifts)
        Frm_lookUp_Shifts.Receiver = "Receivables"
        Frm_lookUp_Shifts.Show()

    End Sub

    Private Sub ShiftReceivablesToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Generate_Shift_Receivables()

    End Sub

    ''' <summary>
    ''' Copies the current employee, day, order ID and shift from this form's text boxes into the
    ''' report before it is shown. Before a day is started these boxes may hold no current values.
    ''' </summary>
    Sub Generate_Shift_Receivables()

        Frm_Reports_Receivables_Shift.T_Employee.Text = T_Employee.Text
        Frm_Reports_Receivables_Shift.T_Operation_Day.Text = T_Operation_Day.Text
        Frm_Reports_Receivables_Shift.T_Operation_Day_Order_ID.Text = T_Operation_Day_Order_ID.Text
        Frm_Reports_Receivables_Shift.T_Shift_ID.Text = T_Shift_ID.Text
        Frm_Reports_Receivables_Shift.Show()

    End Sub

    Private Sub SalesReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesReportToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Reports_Sales)
        Frm_Reports_Sales.Show()
    End Sub

    Private Sub NewPaymentVoucherToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Cls_Common.CheckMinimized(Frm_LookUp)
        Frm_LookUp.T_Receiver.Text = "SUPPLIER PMT"
        Frm_LookUp.Show()
    End Sub

    Private Sub NewReceiptVoucherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewReceiptVoucherToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_LookUp)

        Frm_LookUp.T_Receiver.Text = "Client Payment"
        Frm_LookUp.Show()
    End Sub

    Private Sub ClientStatementToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ClientStatementToolStripMenuItem1.Click
        Cls_Common.CheckMinimized(Frm_LookUp)

        Frm_LookUp.T_Receiver.Text = "Client Statement"
        Frm_LookUp.Show()
    End Sub

    Private Sub SupplierStatementToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Cls_Common.CheckMinimized(Frm_LookUp)

        Frm_LookUp.T_Receiver.Text = "SUPPLIER STATEMENT"
        Frm_LookUp.Show()
    End Sub

    Private Sub RePrintReceiptVoucherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RePrintReceiptVoucherToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Lookup_Receipt)
        Frm_Lookup_Receipt.receiver = "PRINT"
        Frm_Lookup_Receipt.Show()
    End Sub

    Private Sub UpdateReceiptVoucherToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Cls_Common.CheckMinimized(Frm_Lookup_Receipt)
        ' The receipt lookup is opened in "DELETE" mode; the reprint handler uses "PRINT" on the
        ' same form.
        Frm_Lookup_Receipt.receiver = "DELETE"
        Frm_Lookup_Receipt.Show()
    End Sub

    Private Sub RePrintPaymentVoucherToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ListOfSuppliersToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Cls_Common.CheckMinimized(Frm_Reports_Suppliers)
        Frm_Reports_Suppliers.Show()
    End Sub

    Private Sub ExpensesReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExpensesReportToolStripMenuItem.Click

        Cls_Common.CheckMinimized(Frm_Reports_Expenses)
        Frm_Reports_Expenses.Show()

    End Sub

    Private Sub ShiftPaymentsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Cls_Common.CheckMinimized(Frm_Reports_Payments)

        Frm_Reports_Payments.T_Employee.Text = T_Employee.Text
        ' On the payments report the operation day goes into T_Entry_D, not into a box named
        ' T_Operation_Day.
        Frm_Reports_Payments.T_Entry_D.Text = T_Operation_Day.Text
        Frm_Reports_Payments.T_Operation_Day_Order_ID.Text = T_Operation_Day_Order_ID.Text
        Frm_Reports_Payments.T_Shift_ID.Text = T_Shift_ID.Text
        Frm_Reports_Payments.Show()

    End Sub

    Private Sub PaymentsReportToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Cls_Common.CheckMinimized(Frm_lookUp_Shifts)
        Frm_lookUp_Shifts.Receiver = "Payments"
        Frm_lookUp_Shifts.Show()


    End Sub

    Private Sub InvoiceReturnsReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InvoiceReturnsReportToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Reports_Invoice_Returns)
        Frm_Reports_Invoice_Returns.Show()

    End Sub

    Private Sub AdjustmentNewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdjustmentNewToolStripMenuItem.Click

        Cls_Common.CheckMinimized(Frm_Operations_Adjustments_New)
        Frm_Operations_Adjustments_New.Show()

    End Sub

    Private Sub AdjustmentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdjustmentToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Reports_Adjustments)
        Frm_Reports_Adjustments.Show()
    End Sub

    Private Sub StatisticsReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MI_Stats_Report_Half.Click
        Cls_Common.CheckMinimized(Frm_Reports_Statistics)
        Frm_Reports_Statistics.Show()
    End Sub

    Private Sub MI_Maintenance_Click(sender As Object, e As EventArgs) Handles MI_Maintenance.Click
        DRASATEC_Maintenance.Show()
    End Sub

    Private Sub PrintersConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintersConfigurationToolStripMenuItem.Click

        Cls_Common.CheckMinimized(Frm_Setup_Configure_Printers)
        Frm_Setup_Configure_Printers.Show()

    End Sub

    Private Sub ComparisonReportToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Cls_Common.CheckMinimized(Frm_Reports_Sales_Comparison)
        Frm_Reports_Sales_Comparison.Show()

    End Sub

    Private Sub GroupsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GroupsToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Setup_Group)
        Frm_Setup_Group.Show()

    End Sub

    Private Sub CustomizedDescriptionToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Cls_Common.CheckMinimized(Frm_Setup_Customized_Customized_Description)
        Frm_Setup_Customized_Customized_Description.Show()

    End Sub

    ''' <summary>
    ''' Any exception from polling is discarded, so a bad read or a short buffer is simply tried
    ''' again on the next tick.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try
            Load_Tel_Connection()


        Catch


        End Try

    End Sub

    ''' <summary>
    ''' Appends whatever com1 has buffered to ss, which persists across ticks. Once the text holds
    ''' "NMBR", a fixed-length number is cut out after it. Nothing happens when com1 is Nothing.
    ''' </summary>
    Sub Load_Tel_Connection()

        If com1 Is Nothing Then Exit Sub

        ss += com1.ReadExisting

        ' Without the marker, only the last 3 characters read are kept, so a marker split across
        ' two reads is still found on the next tick.
        If ss.Contains("NMBR") Then

            ' The Country app setting picks the number length: 12 for Lebanon and for any other
            ' value, 15 for Iraq1 and 16 for Iraq2. The +5 skips the four marker characters plus
            ' one more.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Country") = "Lebanon" Then
                ' If fewer characters than the length have arrived after the marker, Substring
                ' throws. Timer2_Tick discards the error, ss is not cleared, and the next tick
                ' retries with more data.
                T_NUM.Text = ss.Substring((ss.IndexOf("NMBR") + 5), 12)
            ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Country") = "Iraq1" Then
                T_NUM.Text = ss.Substring((ss.IndexOf("NMBR") + 5), 15)
            ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Country") = "Iraq2" Then
                T_NUM.Text = ss.Substring((ss.IndexOf("NMBR") + 5), 16)
            Else
                T_NUM.Text = ss.Substring((ss.IndexOf("NMBR") + 5), 12)
            End If

            ' Removes '=', '?' and space characters that fall inside the fixed-length window.
            T_NUM.Text = Replace(T_NUM.Text, "=", "")
            T_NUM.Text = Replace(T_NUM.Text, " ", "")
            T_NUM.Text = Replace(T_NUM.Text, "?", "")
            T_NUM.Text = Replace(T_NUM.Text, " ", "")
            T_NUM.Text = Replace(T_NUM.Text, " ", "")
            T_NUM.Text = Replace(T_NUM.Text, " ", "")

            ' The lookup runs before ss is cleared. If it throws, the same marker is processed
            ' again on the next tick.
            Retreive_Name()
            ss = ""
        Else
            ' Worked example: "ABCDEFG" becomes "EFG", while "AB" stays "AB" because Math.Max
            ' keeps the start index at 0.
            ss = ss.Substring(Math.Max(0, ss.Length - 3))
        End If

        ' Timer2 is switched on again after every pass.
        Timer2.Enabled = True
        buffer = ""

    End Sub

    ''' <summary>
    ''' Looks up the caller's name by matching the number against both Mobile and Mobile2 and takes
    ''' the first row's Name. Every call is then logged to tap_log, whether or not a name was found.
    ''' </summary>
    Sub Retreive_Name()

        sql = " Select Name from Clients where mobile=@Mobile or Mobile2 =@Mobile"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Mobile", T_NUM.Text.Trim)
        adp = New SqlDataAdapter(cmd)
        Dim DT_temp As New DataTable
        con.Open()
        ' Finally closes the connection even when the query fails. The exception still propagates
        ' to Load_Tel_Connection, which skips clearing ss.
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_temp)
        Finally
            con.Close()
        End Try

        DG_Temp.DataSource = DT_temp

        Try
            ' With no matching row, DG_Temp has no cell at (0, 0), so the Catch shows "NOT
            ' AVAILABLE!". An empty Name gets the same text through the check below.
            T_Name.Text = DG_Temp.Item(0, 0).Value.ToString

            If DG_Temp.Item(0, 0).Value.ToString = "" Then
                T_Name.Text = "NOT AVAILABLE!"
            End If
        Catch
            T_Name.Text = "NOT AVAILABLE!"
        End Try

        ' The time is stored as culture-formatted text, and that text is the Entry_Date value
        ' logged below.
        T_Date_Time.Text = Now()

        Try

            ' A failed insert only closes the connection. The name already shown stays on screen,
            ' and no error reaches the caller.
            sql = " Insert into tap_log (Entry_date,Mobile,Name) values(@Entry_Date,@Mobile,@Name)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Entry_Date", T_Date_Time.Text)
            cmd.Parameters.AddWithValue("@Mobile", T_NUM.Text.Trim)
            cmd.Parameters.AddWithValue("@Name", T_Name.Text.ToUpper)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch
            con.Close()
        End Try

    End Sub

    Private Sub TIMER_Orders_Counter_Tick(sender As Object, e As EventArgs) Handles TIMER_Orders_Counter.Tick

    End Sub
End Class

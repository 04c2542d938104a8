' Prepares the main window when it loads, from three sources: application settings, the signed-in
' user on the login form, and setup tables in the local database. Settings supply connection
' strings, counter, port and folder values, and the on/off switches that show or hide most menu
' items and buttons. The access-right code on the login form picks which management items are
' hidden. A single shared connection is opened and closed around each query, and the results land
' in shared globals (printers, taxes, license and configuration flags, report layouts). Some
' controls are set by more than one block, so later blocks decide the final visible state or
' label.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms

Imports System.Data.SqlClient
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form


    Private Sub Frm_Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty language falls back to "en" before the form is translated, so SwitchLanguage
        ' always gets a code.
        If Default_Language = "" Then Default_Language = "en"
        Cls_Other_Functions.SwitchLanguage(Me, Default_Language)
        loadTemplatecombo()
        ' This shared connection is reused by every query below; each query opens it just before
        ' filling and closes it right after.
        con = New SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get("Connectionstring")
        ' The cloud connection string is only assembled and stored here, not opened. Its user ID
        ' and password settings are stored encrypted and passed through Security1.decryptString,
        ' while server and catalog are used as they stand.
        Connection_String_Cloud = "Server=" & Configuration.ConfigurationManager.AppSettings.Get("Cloud_Server") + ";Initial Catalog=" + Configuration.ConfigurationManager.AppSettings.Get("Cloud_Catalog") + ";Persist Security Info=False;User ID=" + Security1.decryptString(Configuration.ConfigurationManager.AppSettings.Get("Cloud_ID")) + ";Password=" + Security1.decryptString(Configuration.ConfigurationManager.AppSettings.Get("Cloud_Password")) + ";MultipleActiveResultSets=False;Encrypt=True;TrustServerCertificate=True;Connection Timeout=30"
        ' Hiding the login form does not close it, so its T_Access_Right and T_USER text boxes can
        ' still be read further down this method.
        Frm_Login.Visible = False
        Frm_Login.Stop_Capture()
        Main_Currency_Label = System.Configuration.ConfigurationManager.AppSettings.Get("Main Currency Label")
        Secondary_Currency_Label = System.Configuration.ConfigurationManager.AppSettings.Get("Secondary Currency Label")
        ' A secondary currency label of "-" hides the exchange-rate setup. No branch below sets it
        ' back to visible, so this hide stays in force.
        If Secondary_Currency_Label = "-" Then MI_Setup_Exchange_Rate.Visible = False


        ' Both counters start at zero on every load.
        GIVE_ACCESS = 0
        Print_Jobs_Count = 0

        ' AppSettings.Get returns Nothing for a missing key. Counter is therefore wrapped with
        ' If(Counter, "") wherever it becomes a query parameter.
        Counter = Configuration.ConfigurationManager.AppSettings.Get("Counter")
        Com_Port = Configuration.ConfigurationManager.AppSettings.Get("COM_PORT")
        Crystal_Report = Configuration.ConfigurationManager.AppSettings.Get("Crystal Report Directory")
        Tenant = Configuration.ConfigurationManager.AppSettings.Get("Tenant")
        Print_Jobs_Limit = Configuration.ConfigurationManager.AppSettings.Get("Print Jobs Limit")
        Application_Location = Configuration.ConfigurationManager.AppSettings.Get("Application Location")
        ' AutoScroll is switched off, the horizontal bar is disabled, hidden and given a zero
        ' maximum, and then AutoScroll is switched back on. This order keeps vertical scrolling
        ' while suppressing the horizontal bar; the horizontal settings only hold when they are
        ' set with AutoScroll off.
        P_Main.AutoScroll = False
        P_Main.HorizontalScroll.Enabled = False
        P_Main.HorizontalScroll.Visible = False
        P_Main.HorizontalScroll.Maximum = 0
        P_Main.AutoScroll = True
        ' An empty or missing setting keeps the designer height. Otherwise the text is converted
        ' implicitly to a number, so it must hold a valid integer such as "700".
        If Configuration.ConfigurationManager.AppSettings.Get("Main Panel Height") <> "" Then P_Main.Height = Configuration.ConfigurationManager.AppSettings.Get("Main Panel Height") 'For seeing big screen on small monitors
        ' Feature switches throughout this method test for the literal text "True". Any other
        ' value, or a missing key (which compares as ""), takes the hiding branch.
        If Configuration.ConfigurationManager.AppSettings.Get("License Service") = "True" Then
            L_General_3.Visible = True
            LicenseRenewalsToolStripMenuItem.Visible = True
        Else
            L_General_3.Visible = False
            LicenseRenewalsToolStripMenuItem.Visible = False
        End If
        ' Collapses the side panels to a 45-pixel header height on load.
        P1.Height = 45
        P3.Height = 45
        P3.Height = 45
        P4.Height = 45
        P5.Height = 45
        P6.Height = 45
        P7.Height = 45

        Load_Currency_Changes()
        ' The access-right code is matched as text. "0" and "10" hide the most, and "10" also
        ' hides Operations; "3", "1", "4" and "5" each hide smaller sets. Any other value,
        ' including "2" or an empty box, falls to the Else branch and gets the full management
        ' menu.
        If Frm_Login.T_Access_Right.Text = "0" Then 'Call Center
            MI_Manager_Report.Visible = False
            MI_New_User.Visible = False
            MI_User_Maintenance.Visible = False
            MI_Reports.Visible = False
            MI_Setup.Visible = False
            MI_Adjustment.Visible = False
            B_Send_SMS.Enabled = False
            MI_Delete_Expense.Visible = False
            BP_Dashboard.Visible = False
            MI_Admin_Portal.Visible = False
        ElseIf Frm_Login.T_Access_Right.Text = "10" Then
            MI_Manager_Report.Visible = False
            MI_New_User.Visible = False
            MI_User_Maintenance.Visible = False
            MI_Reports.Visible = False
            MI_Setup.Visible = False
            MI_Adjustment.Visible = False
            B_Send_SMS.Enabled = False
            MI_Delete_Expense.Visible = False
            BP_Dashboard.Visible = False
            MI_Operations.Visible = False
            MI_Admin_Portal.Visible = False
        ElseIf Frm_Login.T_Access_Right.Text = "3" Then
            B_New_Appointment.Visible = False
            BP_Dashboard.Visible = False
            MI_Admin_Portal.Visible = False
        ElseIf Frm_Login.T_Access_Right.Text = "1" Then
            MI_New_User.Visible = False
            MI_User_Maintenance.Visible = False
            BP_Dashboard.Visible = False
            MI_Admin_Portal.Visible = False
        ElseIf Frm_Login.T_Access_Right.Text = "4" Then
            MI_New_User.Visible = False
            MI_User_Maintenance.Visible = False
            MI_Reports.Visible = False
            BP_Dashboard.Visible = False
            MI_Admin_Portal.Visible = False
        ElseIf Frm_Login.T_Access_Right.Text = "5" Then
            MI_Operations.Visible = False
            MI_New_User.Visible = False
            MI_User_Maintenance.Visible = False
            MI_Setup_Exchange_Rate.Visible = False
            MI_Reports.Visible = False
            BP_Dashboard.Visible = False
            MI_Admin_Portal.Visible = False
        Else
            ' Only this branch sets these items to visible. The restricted branches hide some of
            ' them and leave the rest at their designer state.
            MI_Delete_Expense.Visible = True
            MI_Manager_Report.Visible = True
            MI_New_User.Visible = True
            MI_Start_Day.Visible = True
            BP_Dashboard.Visible = True
            MI_Admin_Portal.Visible = True
            MI_User_Maintenance.Visible = True
            ' The loyalty-override item depends on the appointment-loyalty setting, and only for
            ' users who reach this branch.
            If Configuration.ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Feature") = "True" Then
                OverrideLoyaltyProgramSessionForClientToolStripMenuItem.Visible = True
            Else
                OverrideLoyaltyProgramSessionForClientToolStripMenuItem.Visible = False
            End If
        End If


        ' The maintenance menu appears only when the typed user name is exactly "SUPPORT". It is
        ' compared as typed, not upper-cased as it is in the title bar.
        If Frm_Login.T_USER.Text = "SUPPORT" Then
            MI_Maintenance.Visible = True
        Else
            MI_Maintenance.Visible = False
        End If

        If Configuration.ConfigurationManager.AppSettings.Get("Export Accounting") = "True" Then
            MI_Reports_Accounting_Sales_Report.Visible = True
        Else
            MI_Reports_Accounting_Sales_Report.Visible = False
        End If

        '--Set Printers
        sql = " select orders_1,orders_2,Cashier FROM Setup_Printers where counter=@Counter "
        ' Printer names are looked up for this workstation's counter; a missing counter is sent as
        ' "".
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' The result is bound to DG_Temp and read back through Item(column, row). For example,
        ' Item(1, 0) is orders_2 of the first row.
        DG_Temp.DataSource = dt
        ' With no matching row the first cell read throws, the empty Catch swallows it, and the
        ' three printer globals keep their previous values.
        Try
            Printer_Orders_1 = DG_Temp.Item(0, 0).Value.ToString()
            Printer_Orders_2 = DG_Temp.Item(1, 0).Value.ToString()
            Printer_Cashier = DG_Temp.Item(2, 0).Value.ToString()
        Catch
        End Try
        '---Set Printers

        '--Set Taxes
        sql = " select State_Tax,Excise_Tax,Additional_Tax FROM Setup_Taxes order by ID Desc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_Temp.DataSource = dt1
        ' A NULL tax column reads back from the grid as "" because the cell value's ToString is
        ' used. With no row at all, the read throws and the tax globals keep their previous
        ' values.
        Try
            State_Tax = DG_Temp.Item(0, 0).Value.ToString()
            Excise_Tax = DG_Temp.Item(1, 0).Value.ToString()
            Additional_Tax = DG_Temp.Item(2, 0).Value.ToString()
        Catch
        End Try
        '---Set Taxes

        If Not Com_Port = "" Then
            Try
                ' The port is opened at 9600 baud with DTR raised. A run of AT lines wakes the
                ' modem, and AT+VCID=1 asks it to report caller ID.
                com1 = My.Computer.Ports.OpenSerialPort(Com_Port, 9600)
                com1.DtrEnable = True
                com1.Write("AT" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf)
                com1.Write("AT+VCID=1" & vbCrLf)
                ' ReadExisting returns only what is already buffered and does not wait, so ss may
                ' be empty at this point. Any failure in opening or writing is swallowed, and the
                ' rest of the load continues.
                ss = com1.ReadExisting()
            Catch

            End Try
        End If
        ' The title shows the assembly version and the user name upper-cased.
        Me.Text = ("ShopSoft By DRASATEC Development - " & (String.Format("Version {0}", My.Application.Info.Version.ToString))) + " - Welcome -> " + Frm_Login.T_USER.Text.ToUpper


        Sender_ID = System.Configuration.ConfigurationManager.AppSettings.Get("Sender_ID")

        ' Stock is tested again further down for MI_Stock. This block covers only the stock menu
        ' item and the stock report.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Stock") = "True" Then
            StockToolStripMenuItem.Visible = True
            MI_Reports_Stock_Report.Visible = True
        Else
            StockToolStripMenuItem.Visible = False
            MI_Reports_Stock_Report.Visible = False
        End If

        ' Get returns Nothing for a missing key, and calling ToUpper on it throws outside any Try.
        ' So Choice1, Choice2 and General1 to General4 must exist in the settings for the load to
        ' finish.
        Choice1 = System.Configuration.ConfigurationManager.AppSettings.Get("Choice1").ToUpper
        Choice2 = System.Configuration.ConfigurationManager.AppSettings.Get("Choice2").ToUpper
        MI_Stock_Choice1.Text = System.Configuration.ConfigurationManager.AppSettings.Get("Choice1").ToUpper

        General1 = System.Configuration.ConfigurationManager.AppSettings.Get("General1").ToUpper
        General2 = System.Configuration.ConfigurationManager.AppSettings.Get("General2").ToUpper
        General3 = System.Configuration.ConfigurationManager.AppSettings.Get("General3").ToUpper
        General4 = System.Configuration.ConfigurationManager.AppSettings.Get("General4").ToUpper
        MI_Stock_General1.Text = System.Configuration.ConfigurationManager.AppSettings.Get("General1").ToUpper
        MI_Stock_General2.Text = System.Configuration.ConfigurationManager.AppSettings.Get("General2").ToUpper
        MI_Stock_General3.Text = System.Configuration.ConfigurationManager.AppSettings.Get("General3").ToUpper
        MI_Stock_General4.Text = System.Configuration.ConfigurationManager.AppSettings.Get("General4").ToUpper

        If System.Configuration.ConfigurationManager.AppSettings.Get("Account Credit Note") = "True" Then
            MI_Account_Credit_Note.Visible = True
        Else
            MI_Account_Credit_Note.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Retrieve Deleted Orders") = "True" Then
            RetrieveDeletedOrdersToolStripMenuItem.Visible = True
        Else
            RetrieveDeletedOrdersToolStripMenuItem.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Stock Pre Order") = "True" Then
            MI_Purchase_Order.Visible = True
        Else
            MI_Purchase_Order.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Daily Stock Summary Report") = "True" Then
            MI_Daily_Stock_Sumary_Report.Visible = True
        Else
            MI_Daily_Stock_Sumary_Report.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Import Data From Backup") = "True" Then
            MI_Import_Data_From_Backup.Visible = True
        Else
            MI_Import_Data_From_Backup.Visible = False
        End If

        ' When money transfer is on, the report, the button and the transfer-type setup item are
        ' shown. The Else branch hides the report, the button and MI_Setup_Money_Transfer.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Money Transfer Module") = "True" Then
            MI_Reports_OMT.Visible = True
            B_Money_Transfer.Visible = True
            MI_Setup_Money_Transfer_Type.Visible = True
        Else
            MI_Reports_OMT.Visible = False
            B_Money_Transfer.Visible = False
            MI_Setup_Money_Transfer.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Service Bundling") = "True" Then
            MI_Service_Bundling.Visible = True
        Else
            MI_Service_Bundling.Visible = False
        End If

        ' The sessions feature reuses B_Money_Transfer and relabels it. Because it runs after the
        ' money-transfer block, it shows that button even when money transfer is off.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Sessions Counter Feature") = "True" Then
            B_Money_Transfer.Visible = True
            B_Money_Transfer.Text = "Client Sessions Management"
            MI_Packages_Client_Sessions.Visible = True
            MI_Reports_Clients_sessions.Visible = True
        Else
            MI_Packages_Client_Sessions.Visible = False
            MI_Reports_Clients_sessions.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Sold Items") = "True" Then
            MI_Sold_Items.Visible = True
        Else
            MI_Sold_Items.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Import Stock CSV") = "True" Then
            MI_Import_Stock_CSV.Visible = True
        Else
            MI_Import_Stock_CSV.Visible = False
        End If

        'Appointment
        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            B_New_Appointment.Enabled = True
            P_Appt.Visible = True
            MI_Reports_Cancelled_Appointments.Visible = True
            MI_Setup_Appointments.Visible = True
            DG_Therapist_Summary.Visible = True
        Else
            B_New_Appointment.Enabled = False
            P_Appt.Visible = False
            MI_Reports_Cancelled_Appointments.Visible = False
            MI_Setup_Appointments.Visible = False
            DG_Therapist_Summary.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("New Sales Order") = "True" Then
            B_Sales_New.Visible = True
        Else
            B_Sales_New.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Charts") = "True" Then
            MI_Charts.Visible = True
        Else
            MI_Charts.Visible = False
        End If

        'Services
        If System.Configuration.ConfigurationManager.AppSettings.Get("Services") = "True" Then
            MI_Setup_Services.Visible = True
        Else
            MI_Setup_Services.Visible = False
        End If

        'Repairs
        If System.Configuration.ConfigurationManager.AppSettings.Get("Repairs") = "True" Then
            B_Repair_Order.Visible = True
            B_Check_Order_Status.Visible = True
            MI_Repairs.Visible = True
            MI_Reports_Repair_Orders.Visible = True
        Else
            B_Repair_Order.Visible = False
            B_Check_Order_Status.Visible = False
            MI_Repairs.Visible = False
            MI_Reports_Repair_Orders.Visible = False
        End If
        'Stock
        If System.Configuration.ConfigurationManager.AppSettings.Get("Stock") = "True" Then
            MI_Stock.Visible = True
        Else
            MI_Stock.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Consignment") = "True" Then
            TB_Consignment.Visible = True
            B_Consignment_Actions.Visible = True
            B_Consignment_New.Visible = True
            B_Consignment_Open.Visible = True
        Else
            TB_Consignment.Visible = False
            B_Consignment_Actions.Visible = False
            B_Consignment_New.Visible = False
            B_Consignment_Open.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("DailyManagementReport") = "True" Then
            MI_Daily_Management_Report.Visible = True
            MI_Daily_Management_Therapist_Schedule.Visible = True
        Else
            MI_Daily_Management_Report.Visible = False
            MI_Daily_Management_Therapist_Schedule.Visible = False
        End If


        ' Any failure here hides the image panel instead of stopping the load. That covers a
        ' missing or unreadable file and size or position settings that are not numbers.
        Try
            If System.Configuration.ConfigurationManager.AppSettings.Get("Main Image") <> "" Then
                P_Main_Image.Visible = True
                P_Main_Image.BackgroundImage = Image.FromFile(System.Configuration.ConfigurationManager.AppSettings.Get("Main Image"))
                ' Width, height and X/Y settings are converted implicitly to integers for the
                ' panel's size and position.
                P_Main_Image.Size = New Size(System.Configuration.ConfigurationManager.AppSettings.Get("Main Image Width"), System.Configuration.ConfigurationManager.AppSettings.Get("Main Image Height"))
                P_Main_Image.Location = New Point(System.Configuration.ConfigurationManager.AppSettings.Get("Main Image Location X"), System.Configuration.ConfigurationManager.AppSettings.Get("Main Image Location Y"))
            Else
                P_Main_Image.Visible = False
            End If
        Catch ex As Exception
            P_Main_Image.Visible = False
        End Try

        ' Only the exact value "1024x768" moves and narrows these controls to fixed coordinates.
        ' Any other value keeps the designer layout.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Screen Resolution") = "1024x768" Then
            B_New_Appointment.Width = 330
            B_Reservations.Width = 330
            B_Sales_Orders.Width = 330
            B_Cash_Management.Width = 330
            B_New_Client.Width = 330
            B_New_Expense.Width = 330
            B_Check_Price.Width = 330

            T_CLOCK.Location = New Point(700, 245)
            P_Appt.Location = New Point(660, 417)
            P_Orders.Location = New Point(660, 225)
            B_Send_SMS.Location = New Point(660, 596)
            B_SMS_REPORT.Location = New Point(838, 596)
            PB_DRASATEC.Location = New Point(738, 161)
        End If

        ' With Reservations off, B_Reservations is reused for another module. The later assignment
        ' wins, so if both Item Search and Helper Module are "True", the button reads "HELPERS
        ' OPERATIONS".
        If System.Configuration.ConfigurationManager.AppSettings.Get("Reservations") = "True" Then
            B_Reservations.Visible = True
            TM_Setup_Reservations.Visible = True
        Else
            B_Reservations.Visible = False
            TM_Setup_Reservations.Visible = False
            If System.Configuration.ConfigurationManager.AppSettings.Get("Item Search") = "True" Then
                B_Reservations.Visible = True
                B_Reservations.Text = "Item Search".ToUpper
            End If

            If System.Configuration.ConfigurationManager.AppSettings.Get("Helper Module") = "True" Then
                B_Reservations.Visible = True
                B_Reservations.Text = "Helpers Operations".ToUpper
                MI_Operations_Helpers_Services.Visible = True
                MI_Reports_Helpers_Report.Visible = True
                MI_Setup_Helpers.Visible = True
            ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Generic Services Module") = "True" Then
                B_Reservations.Text = "Generic Services".ToUpper
                B_Reservations.Visible = True
                MI_Operations_Helpers_Services.Visible = False
                MI_Reports_Helpers_Report.Visible = False
                MI_Setup_Helpers.Visible = False
            Else
                MI_Operations_Helpers_Services.Visible = False
                MI_Reports_Helpers_Report.Visible = False
                MI_Setup_Helpers.Visible = False
            End If
        End If

        ' The price-check button is shown for every user and configuration.
        B_Check_Price.Visible = True

        ' Only the exact value "False" hides the client payment voucher entries, and then only for
        ' access rights other than "1" and "2". A missing key leaves them as designed.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Client PV Access") = "False" Then
            If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" Then

                B_Account_Payment_Voucher.Visible = False
                NewPaymentVoucherToolStripMenuItem.Visible = False

            End If
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Quotation") = "True" Then
            MI_Quotation.Visible = True
        Else
            MI_Quotation.Visible = False
        End If
        If System.Configuration.ConfigurationManager.AppSettings.Get("Predefined Packages") = "True" Then
            MI_Packages.Visible = True
        Else
            MI_Packages.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Attendance Management") = "True" Then
            MI_Attendance.Visible = True
        Else
            MI_Attendance.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Client White List") = "True" Then
            MI_Clients_White_list.Visible = True
        Else
            MI_Clients_White_list.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Services Link To Account") = "True" Then
            MI_Services_Accounts.Visible = True
        Else
            MI_Services_Accounts.Visible = False
        End If

        ' The Funds switch shows or hides the fund, bank, credit-card and fund/bank-statement
        ' items together.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Funds") = "True" Then
            MI_Setup_Funds.Visible = True
            MI_Accounts_Bank_Accounts.Visible = True
            MI_Setup_Credit_Cards.Visible = True
            MI_Reports_MR_Funds.Visible = True
            MI_Reports_MR_BankStatement.Visible = True
        Else
            MI_Setup_Funds.Visible = False
            MI_Accounts_Bank_Accounts.Visible = False
            MI_Setup_Credit_Cards.Visible = False
            MI_Reports_MR_Funds.Visible = False
            MI_Reports_MR_BankStatement.Visible = False
        End If

        Load_Operation_Day()
        Load_All_Counters()
        '--Get Multiple_Select_Inventory
        sql = "Select Multiple_Select_Inventory from License where Counter = @Counter "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt_License As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_License)
        con.Close()
        ' "0" is set before the read, so a counter with no License row ends up with "0" rather
        ' than a value from an earlier load.
        Multiple_Select_Inventory = "0"
        Try
            Multiple_Select_Inventory = dt_License.Rows(0)("Multiple_Select_Inventory")
        Catch
        End Try
        '--Get Multiple_Select_Inventory

        sql = "Select Allow_Discount_Per_Item,Return_Order_Access,Prices_TTC_Flag,
            Move_CheckIN_Appt,Application_Update_Location,
            Dynamic_Print_Layouts,Default_Sales_Source,Extra_Therapist, Disable_Appointment_Service_List,Sales_Archive_Query,
            Invoice_Print_Count,Service_Print_Count
            
            from TJS_Config  "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt_TJS_Config As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_TJS_Config)
        con.Close()
        ' These four defaults are set before the read. They therefore apply when TJS_Config is
        ' empty, or when the Try stops before reaching them.
        Allow_Discount_Per_Item = "1"
        Return_Order_Access = "1"
        Prices_TTC_Flag = "1"
        Move_CheckIN_Appt = "0"
        Try
            ' Each value is trimmed late-bound, so a NULL column throws here and the Catch skips
            ' every assignment after it. A NULL early in the list leaves the later settings at
            ' their previous values; a NULL update location reads as "" (not configured). The
            ' query has no WHERE, so only the first row of TJS_Config counts.
            Allow_Discount_Per_Item = dt_TJS_Config.Rows(0)("Allow_Discount_Per_Item").trim
            Return_Order_Access = dt_TJS_Config.Rows(0)("Return_Order_Access").trim
            Prices_TTC_Flag = dt_TJS_Config.Rows(0)("Prices_TTC_Flag").trim
            Move_CheckIN_Appt = dt_TJS_Config.Rows(0)("Move_CheckIN_Appt").trim
            Application_Update_Location = dt_TJS_Config.Rows(0)("Application_Update_Location").ToString.Trim
            Dynamic_Print_Layouts = dt_TJS_Config.Rows(0)("Dynamic_Print_Layouts").trim
            Default_Sales_Source = dt_TJS_Config.Rows(0)("Default_Sales_Source").trim
            Extra_Therapist = dt_TJS_Config.Rows(0)("Extra_Therapist").trim
            Disable_Appointment_Service_List = dt_TJS_Config.Rows(0)("Disable_Appointment_Service_List").trim
            Sales_Archive_Query = dt_TJS_Config.Rows(0)("Sales_Archive_Query").trim
            Invoice_Print_Count = dt_TJS_Config.Rows(0)("Invoice_Print_Count").trim
            Service_Print_Count = dt_TJS_Config.Rows(0)("Service_Print_Count").trim
        Catch
        End Try

        '------------------TJS_Layout_Config----------------------------
        Load_TJS_Layout_Config()
        '------------------TJS_Layout_Config----------------------------


        '-----------------RETURN-OVERRIDE----------------------------------------
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Return_Order_Access.Trim = 0 Then
            B_Sales_Return.Visible = False
            MI_Order_Return.Visible = False

        Else
            B_Sales_Return.Visible = True
            MI_Order_Return.Visible = True
        End If
        '-----------------RETURN-OVERRIDE----------------------------------------

        '=========================================================
        ds_CrystalReports.Clear()
        sql = "select Location, Invoice, Certificate, Certificate2, Client_RV_995, Client_RV, Gift_Voucher, Supplier_PV, Client_PV, Client_Details, Expense_PV, Inventory_Catalog, Inventory_Catalog_Images, Inventory_Catalog_WS, 
                  Inventory_Catalog_NO_Price, Inventory_Catalog_Customs, Inventory_Catalog_Lite, Inventory, Gems_Inventory, Gems_Catalog, Clients, Client_Statement, Client_Statement_995, Supplier_Statement, Suppliers, Consignment_Inventory, 
                  Consignment, PO_Gold, PO_Gems, PO_Diamonds, WholeSale, WholeSales_Detailed_Report, Transfer_To_Branch, Transfer_To_Branch_Gems, Sales_Report, Expense_Report, Quotation, Production_Order, Gold_Purchase, Return_Order, 
                  Item_Data_Sheet, Manufacturing_Giving_Slip, MO, SO, Other_Accounts, Payroll, Services_Report, Adjustments, Funds_Statement, Cash_Report, Bank_History
FROM     Setup_Crystal_Reports Where Counter =@Counter"
        ' Fetches the report file names configured for this counter into ds_CrystalReports. A
        ' counter with no setup row leaves the filled table empty.
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
        adp = New SqlDataAdapter(cmd)
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(ds_CrystalReports)
        con.Close()


        '=========================================================
        Load_Form_Finished = "1"
    End Sub


End Class

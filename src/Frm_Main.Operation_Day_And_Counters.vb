' Checks whether an operation day is open and refreshes the main form's dashboard counters from
' the database. Load_All_Counters calls Load_Operation_Day first, so the day, order-ID and shift
' text boxes are filled before Load_Orders_Counter reads them as query parameters; it then loads
' appointment counts, the reminder counts gated by settings, the three general labels and the
' therapist summary grid. Every query reuses the form-level sql, cmd, adp and con, opening and
' closing con around each fill, and most single values are read back through the scratch grid
' DG_Temp. The two menu handlers open invoice lookup forms with a receiver mode string.
Imports System.Web

Imports Newtonsoft.Json
Imports System.Threading
Imports System.Web.UI.WebControls
Imports System.Configuration

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.ServiceProcess
Imports DevExpress.XtraEditors.Repository
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    Public Sub Load_Operation_Day()
        ' Groups the open days (status '0') and takes the largest order_ID for each one; the
        ' result is bound to DG_Temp, where column 0 is the day and column 1 is that order ID.
        sql = " select operation_day,max(order_ID)FROM operation_day where status='0' group by operation_day"
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        ' Exactly one row in DG_Temp selects the not-started branch: the day fields are cleared,
        ' the flags are zeroed, the order menus and panels P1 to P7 are disabled, and the menu
        ' item offers Start Day.
        If DG_Temp.RowCount = 1 Then
            MsgBox(" Start Day is not Executed Yet", MsgBoxStyle.Exclamation, "")
            T_Operation_Day.Text = ""
            T_Operation_Day_Order_ID.Text = ""
            DAY_FLAG = 0
            FLAG = 0
            MI_Order_Management.Enabled = False
            MI_Operations.Enabled = False
            MI_Order_Return.Enabled = False


            P1.Enabled = False
            P2.Enabled = False
            P3.Enabled = False
            P4.Enabled = False
            P5.Enabled = False
            P6.Enabled = False
            P7.Enabled = False
            MI_Start_Day.Text = "Start Day"

        Else
            ' Otherwise the first displayed row supplies the day and order ID. When several days
            ' have status '0', the query returns one row per day and only the first row is used.
            T_Operation_Day.Text = DG_Temp.Item(0, 0).Value.ToString
            T_Operation_Day_Order_ID.Text = DG_Temp.Item(1, 0).Value.ToString
            ' DAY_FLAG and FLAG are set to 1 only on this branch. The other branch resets them
            ' to 0.
            DAY_FLAG = 1
            ' The same menu item shows End Day while a day is open. Its caption mirrors the branch
            ' taken here.
            MI_Start_Day.Text = "End Day"

            MI_Order_Management.Enabled = True
            MI_Operations.Enabled = True
            MI_Order_Return.Enabled = True


            P1.Enabled = True
            P2.Enabled = True
            P3.Enabled = True
            P4.Enabled = True
            P5.Enabled = True
            P6.Enabled = True
            P7.Enabled = True
            FLAG = 1
            ' The shift ID is fixed at 1 and the employee is the login form's user name in upper
            ' case. Load_Orders_Counter filters its order counts by the shift ID.
            T_Shift_ID.Text = 1
            T_Employee.Text = Frm_Login.T_USER.Text.ToUpper
        End If

    End Sub
    ''' <summary>
    ''' Refreshes every dashboard value. Load_Operation_Day must run before Load_Orders_Counter,
    ''' whose parameters come from the day text boxes. Each reminder block caches its text in a
    ''' form-level field, and the General labels near the end read those fields.
    ''' </summary>
    Public Sub Load_All_Counters()
        Call Load_Operation_Day()
        Call Load_Orders_Counter()

        Call Load_Appointment_Counters()
        ' Settings are compared with the exact string "True", so any other spelling turns the
        ' block off. CInt(days) is evaluated inside the Try; a missing or non-numeric setting is
        ' caught, and License_Renewal then keeps its earlier value.
        If ConfigurationManager.AppSettings.Get("License Service") = "True" Then
            Dim days As String
            days = ConfigurationManager.AppSettings.Get("License Renewal Notification Days")
            Try
                ' BETWEEN includes both ends. For example, with the setting at 7, licences
                ' expiring today through seven days from today are counted. Both dates are
                ' inserted as text in the current culture's date format.
                sql = "Select count(id) from license_details where
        Delete_Flag='0'  and expiry_date between '" & Today.AddDays(0) & "' and '" & Today.AddDays(CInt(days)) & "'"

                cmd = New SqlClient.SqlCommand(sql, con)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt2 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt2)
                con.Close()
                DG_Temp.DataSource = dt2
                License_Renewal = "Reminders :" & DG_Temp.Item(0, 0).Value.ToString
            Catch ex As Exception
                con.Close()

            End Try
        End If
        Try
            ' UNION ALL returns two count rows, the first from Clients and the second from
            ' Clients_List. Ids 0, 1 and -1 are excluded, and only month and day are matched, so
            ' the birth year never matters.
            sql = " select Count(Mobile) from Clients where delete_Flag='0' and  id not in (0,1,-1) and Month(Bday_Date) = '" & Today.Month & "' and  Day(Bday_Date)= '" & Today.Day & "' and bday_Flag='1' " & _
             " Union all select count(Mobile) from Clients_List where delete_Flag='0' and  id not in (0,1,-1) and Month(Bday_Date) = '" & Today.Month & "' and  Day(Bday_Date)= '" & Today.Day & "' and bday_Flag='1' "

            cmd = New SqlClient.SqlCommand(sql, con)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt2)
            con.Close()
            DG_Temp.DataSource = dt2
            ' In VB, + binds tighter than &, so the two counts are added before the text is
            ' joined. For example, counts of 3 and 2 give "Birthday: 5". A failure anywhere in
            ' this block leaves Birthday_Reminder unchanged.
            Birthday_Reminder = "Birthday: " & CInt(DG_Temp.Item(0, 0).Value.ToString) + CInt(DG_Temp.Item(0, 1).Value.ToString)
        Catch ex As Exception
            con.Close()

        End Try


        Try
            ' A Min_Qty of 0 means no minimum is set, so such items are never counted as low
            ' stock.
            sql = " select Count(ID) from Stock where delete_Flag='0' and QTY < Min_Qty and Min_Qty <> 0 "

            cmd = New SqlClient.SqlCommand(sql, con)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt_STOCK As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_STOCK)
            con.Close()
            ' Reads the count from the DataTable itself and not from DG_Temp, so DG_Temp keeps the
            ' previous result set here.
            Minimum_Qty = "Minimum Qty: " & dt_STOCK.Rows(0).ItemArray(0).ToString
        Catch ex As Exception
            ' The inner Try ignores any exception raised by Close itself, so the method goes on to
            ' the next counter.
            Try
                con.Close()

            Catch

            End Try

        End Try
        ' A failed query here closes the connection and leaves Helper_Reminders at its previous
        ' value.
        If ConfigurationManager.AppSettings.Get("Helper Module") = "True" Then
            Try

            sql = "select count(ID) FROM Helpers_Reminders where Delete_Flag='0' and Reminder_Date <= '" & Today.AddDays(1) & "'  "


            cmd = New SqlClient.SqlCommand(sql, con)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt5 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt5)
            con.Close()
            DG_Temp.DataSource = dt5
            ' Reminder_Date <= tomorrow counts overdue reminders as well as those for today and
            ' tomorrow.
            Helper_Reminders = "Reminders: " & DG_Temp.Item(0, 0).Value.ToString
            Catch ex As Exception
                con.Close()

            End Try
        End If
        ' This block is not wrapped in a Try, so any exception from it propagates to the caller
        ' and the remaining counters in this method are not loaded.
        If ConfigurationManager.AppSettings.Get("STOCK") = "True" Then

            ' Expiry_Date <= today plus 10 also includes lots that have already expired. Only lots
            ' with a positive Balance_After qualify, and DISTINCT collapses several lots of one
            ' barcode into one row.
            sql = "select Distinct (barcode)  FROM Stock_Expiry_Trace 
            where Balance_After >0 and Expiry_Date <= '" & Today.AddDays(10) & "'  "


            cmd = New SqlClient.SqlCommand(sql, con)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt5 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt5)
            con.Close()
            DG_Temp.DataSource = dt5
            ' The counter is the number of distinct barcodes returned, not a count column. For
            ' example, two lots of one barcode plus one lot of another give "Stock Expiry: 2".
            Stock_Expiry = "Stock Expiry: " & dt5.Rows.Count.ToString
        End If

        If ConfigurationManager.AppSettings.Get("Scheduled Tasks") = "True" Then
            Try

                ' The "Scheduled Tasks Days" setting is a string passed to AddDays and converted
                ' implicitly. A non-numeric value throws inside the Try, and Scheduled_Tasks then
                ' keeps its earlier value.
                sql = "select count(ID) FROM Scheduled_Tasks where Status='Active'  and Next_Date between '" & Today & "' and  '" & Today.AddDays(ConfigurationManager.AppSettings.Get("Scheduled Tasks Days")) & "'  and delete_flag='0'"


                cmd = New SqlClient.SqlCommand(sql, con)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt15 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt15)
                con.Close()
                DG_Temp.DataSource = dt15
                Scheduled_Tasks = "Pending Tasks: " & DG_Temp.Item(0, 0).Value.ToString
            Catch
                con.Close()

            End Try
        End If
        ' The setting names which cached counter this label shows. A disabled module skips its
        ' query, so its field holds whatever was last assigned. A name that matches no branch
        ' leaves the label visible with its previous text. The stock match uses "Minimum QTY",
        ' with a space, unlike the other names.
        If ConfigurationManager.AppSettings.Get("Main Screen Counter General1") <> "" Then
            L_General_1.Visible = True
            If ConfigurationManager.AppSettings.Get("Main Screen Counter General1") = "Birthday_Reminder" Then
                L_General_1.Text = Birthday_Reminder

            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General1") = "Helper_Reminders" Then
                L_General_1.Text = Helper_Reminders
            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General1") = "Stock_Expiry" Then
                L_General_1.Text = Stock_Expiry
            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General1") = "Scheduled_Tasks" Then
                L_General_1.Text = Scheduled_Tasks
            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General1") = "License_Renewal" Then
                L_General_1.Text = License_Renewal
            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General1") = "Minimum QTY" Then
                L_General_1.Text = Minimum_Qty

            End If
        Else
            L_General_1.Visible = False
        End If
        ' Same mapping as General1, applied to the second label slot.
        If ConfigurationManager.AppSettings.Get("Main Screen Counter General2") <> "" Then
            L_General_2.Visible = True
            If ConfigurationManager.AppSettings.Get("Main Screen Counter General2") = "Birthday_Reminder" Then
                L_General_2.Text = Birthday_Reminder

            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General2") = "Helper_Reminders" Then
                L_General_2.Text = Helper_Reminders
            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General2") = "Stock_Expiry" Then
                L_General_2.Text = Stock_Expiry
            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General2") = "Scheduled_Tasks" Then
                L_General_2.Text = Scheduled_Tasks
            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General2") = "License_Renewal" Then
                L_General_2.Text = License_Renewal
            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General2") = "Minimum QTY" Then
                L_General_2.Text = Minimum_Qty

            End If
        Else
            L_General_2.Visible = False
        End If
        ' Same mapping again for the third slot. The settings are independent, so two slots may
        ' show the same counter.
        If ConfigurationManager.AppSettings.Get("Main Screen Counter General3") <> "" Then
            L_General_3.Visible = True
            If ConfigurationManager.AppSettings.Get("Main Screen Counter General3") = "Birthday_Reminder" Then
                L_General_3.Text = Birthday_Reminder

            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General3") = "Helper_Reminders" Then
                L_General_3.Text = Helper_Reminders
            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General3") = "Stock_Expiry" Then
                L_General_3.Text = Stock_Expiry
            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General3") = "Scheduled_Tasks" Then
                L_General_3.Text = Scheduled_Tasks

            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General3") = "License_Renewal" Then
                L_General_3.Text = License_Renewal
            ElseIf ConfigurationManager.AppSettings.Get("Main Screen Counter General3") = "Minimum QTY" Then
                L_General_3.Text = Minimum_Qty
            End If
        Else
            L_General_3.Visible = False
        End If

        ' Counts today's sessions per therapist. Each order line today counts one and each return
        ' line entered today counts one more, matched through its order detail and through the
        ' invoice number. The two parts are summed per therapist and sorted high to low. For
        ' example, 4 order lines plus 1 return line gives 5. The day bounds are text with
        ' "00:00:00 AM" and "11:59:59 PM" appended to Today.
        sql = " Select Temp.Therapist, Sum(Total_Sessions) as [Total Sessions] from 
                (
                select  Therapist,Count(O.ID) as [Total_Sessions]
            from Order_Main O, Order_Details OD, Setup_Therapists ST 
                where ST.id=od.Therapist_Id  and  OD.O_Date=o.O_Date and OD.O_ID=o.O_ID  and od.delete_flag ='0'  and o.delete_flag='0' and Od.O_Date between '" & Today & " 00:00:00 AM' and '" & Today & " 11:59:59 PM'  group by st.Therapist " & _
                " union all select  Therapist,Count(SC.ID)
            from  Order_return_details sd,Order_return SC, Setup_Therapists SR, Order_Main om , Order_Details od
                where od.ID=sd.OD_ID and od.O_Date=om.O_Date and om.I_ID=SC.Invoice_Number and
           SR.id=Od.Therapist_Id and sd.delete_flag='0' and sc.return_number = sd.return_number 
           and od.delete_Flag='0' 
           and sd.Entry_Date between '" & Today & " 00:00:00 AM' and '" & Today & " 11:59:59 PM'  
            group by sr.Therapist 
            ) as temp
            Group by Therapist
            Order by Sum(Total_Sessions) desc
                "

        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt12 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt12)
        con.Close()
        ' This query has no Try either, so a failure here reaches the caller.
        DG_Therapist_Summary.DataSource = dt12
    End Sub
    ''' <summary>
    ''' Fills three labels: pending SMS failures, open orders and unpaid orders. The two order
    ''' counts are restricted to the day, order ID and shift taken from the text boxes.
    ''' </summary>
    Public Sub Load_Orders_Counter()
        Try

            ' Counts Bulk_SMS_Failure rows with status 'R0' entered up to and including tomorrow's
            ' date.
            sql = "select count(ID) FROM Bulk_SMS_Failure where Status='R0' and entry_Date <= '" & Today.AddDays(1) & "'  "


            cmd = New SqlClient.SqlCommand(sql, con)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Temp.DataSource = dt
            L_Pending_SMS.Text = "Pending SMS: " & DG_Temp.Item(0, 0).Value.ToString

        Catch ex As Exception
            Try
                con.Close()

            Catch

            End Try
        End Try

        Try


            ' The inner join to Clients means an order whose C_ID matches no client is not
            ' counted. O_Status '0' together with the day, day order ID and shift filters defines
            ' an open order.
            sql = "select count(om.ID) 
              From Order_Main om, Clients C
             where C.ID=om.C_ID 
             and om.delete_flag='0' 
             and O_Status='0' 
             and om.operation_day =@operation_day 
             and  om.Operation_Day_order_Id =@operation_day_order_id 
             and om.shift_id=@shift_id  "
            cmd = New SqlClient.SqlCommand(sql, con)
            ' The parameters come from the text boxes set by Load_Operation_Day. If no day is
            ' open, those boxes are empty.
            cmd.Parameters.AddWithValue("@operation_day", T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@operation_day_order_id", T_Operation_Day_Order_ID.Text)
            cmd.Parameters.AddWithValue("@shift_id", T_Shift_ID.Text)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt2)
            con.Close()
            DG_Temp.DataSource = dt2
            ' Orders_Open keeps the count as text. The label shows the same value with a prefix.
            Orders_Open = DG_Temp.Item(0, 0).Value.ToString
            L_Open_Orders.Text = "Open Orders: " & DG_Temp.Item(0, 0).Value.ToString
        Catch ex As Exception
            Try
                con.Close()

            Catch

            End Try
        End Try

        Try
            ' Orders with a null total_after_tax are excluded, so an order only counts as unpaid
            ' once it has a total. Unlike the open-order count, this query does not join Clients.
            sql = "select count(ID) FROM Order_Main where Payment_Flag='0' 
                and operation_day =@operation_day 
                and  Operation_Day_order_Id =@operation_day_order_id 
                and shift_id=@shift_id and delete_flag='0' 
                and total_after_tax is not null  "


            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@operation_day", T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@operation_day_order_id", T_Operation_Day_Order_ID.Text)
            cmd.Parameters.AddWithValue("@shift_id", T_Shift_ID.Text)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Temp.DataSource = dt
            ' Orders_Unpaid is stored as text, just as Orders_Open is.
            Orders_Unpaid = DG_Temp.Item(0, 0).Value.ToString
            L_Unpaid_Orders.Text = "Unpaid Orders: " & DG_Temp.Item(0, 0).Value.ToString
        Catch ex As Exception
            Try
                con.Close()

            Catch

            End Try
        End Try

    End Sub
    ''' <summary>
    ''' Chooses between two schemes with the "Appointment Module New" setting. The new scheme counts
    ''' by StatusId over today's full time range; the other uses the Yes/No columns Confirmed,
    ''' Checked_In and Checked_out. Each of the four counts has its own Try, so one failure leaves
    ''' only its own label unchanged.
    ''' </summary>
    Public Sub Load_Appointment_Counters()
        If ConfigurationManager.AppSettings.Get("Appointment Module New") = "True" Then
            Try

                ' The total excludes StatusId 5. The later counts use 2, 3 and 4 for the
                ' confirmed, checked-in and checked-out labels.
                sql = "select count(ID) FROM Appointment where App_Date 
                between '" & Today & " 00:00:00 AM' and '" & Today & " 11:59:59 PM' 
                and delete_flag='0' and Statusid<>5"


                cmd = New SqlClient.SqlCommand(sql, con)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                ' In this branch, results are read straight from the DataTable and DG_Temp is not
                ' touched.
                L_Appt_All.Text = "Today's Appts: " & dt.Rows(0).ItemArray(0).ToString
            Catch
                con.Close()

            End Try

            Try

                sql = "select count(ID) FROM Appointment where 
                App_Date     between '" & Today & " 00:00:00 AM' and '" & Today & " 11:59:59 PM' 
                and delete_flag='0' and Statusid=2 "


                cmd = New SqlClient.SqlCommand(sql, con)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                L_Appt_Confirmed.Text = "Confirmed Appts: " & dt.Rows(0).ItemArray(0).ToString
            Catch
                con.Close()

            End Try
            Try

                sql = "select count(ID) FROM Appointment where App_Date    
                between '" & Today & " 00:00:00 AM' and '" & Today & " 11:59:59 PM'  
                 and delete_flag='0'
                and StatusId=3 "


                cmd = New SqlClient.SqlCommand(sql, con)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                L_Appt_Checked_In.Text = "Appts Checked-In: " & dt.Rows(0).ItemArray(0).ToString
            Catch
                con.Close()

            End Try
            Try

                sql = "select count(ID) FROM Appointment where 
                App_Date  between '" & Today & " 00:00:00 AM' and '" & Today & " 11:59:59 PM' 
                and delete_flag='0' and StatusID=4"


                cmd = New SqlClient.SqlCommand(sql, con)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                L_Appt_Checked_Out.Text = "Appts Checked-Out: " & dt.Rows(0).ItemArray(0).ToString
            Catch
                con.Close()

            End Try
        Else
            Try

                ' The total uses today's full time range, but the next three counts compare
                ' App_Date for equality with Today's text instead of that range.
                sql = "select count(ID) FROM Appointment 
            where App_Date  between '" & Today & " 00:00:00 AM' and '" & Today & " 11:59:59 PM'  
            and delete_flag='0' "


                cmd = New SqlClient.SqlCommand(sql, con)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                ' This branch routes its values through DG_Temp, overwriting whatever the grid
                ' held before.
                DG_Temp.DataSource = dt
                L_Appt_All.Text = "Today's Appts: " & DG_Temp.Item(0, 0).Value.ToString
            Catch
                con.Close()

            End Try
            Try

                sql = "select count(ID) FROM Appointment where App_Date ='" & Today & "' and delete_flag='0' and Confirmed='Yes' "


                cmd = New SqlClient.SqlCommand(sql, con)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                DG_Temp.DataSource = dt
                L_Appt_Confirmed.Text = "Confirmed Appts: " & DG_Temp.Item(0, 0).Value.ToString
            Catch
                con.Close()

            End Try
            Try

                sql = "select count(ID) FROM Appointment where App_Date ='" & Today & "' 
              and delete_flag='0' and Checked_In='Yes' "


                cmd = New SqlClient.SqlCommand(sql, con)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                DG_Temp.DataSource = dt
                L_Appt_Checked_In.Text = "Appts Checked-In: " & DG_Temp.Item(0, 0).Value.ToString
            Catch
                con.Close()

            End Try
            Try

                sql = "select count(ID) FROM Appointment where App_Date ='" & Today & "' 
                and delete_flag='0' and Checked_out='Yes' "


                cmd = New SqlClient.SqlCommand(sql, con)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                DG_Temp.DataSource = dt
                L_Appt_Checked_Out.Text = "Appts Checked-Out: " & DG_Temp.Item(0, 0).Value.ToString
            Catch
                con.Close()

            End Try

        End If

    End Sub


    ''' <summary>
    ''' The receiver string "RETURN" is assigned before Show, so the lookup form already has it when
    ''' it opens. Cls_Common.CheckMinimized is called on the form first.
    ''' </summary>
    Private Sub OrderReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MI_Order_Return.Click
        Cls_Common.CheckMinimized(Frm_lookUp_Invoice)

        Frm_lookUp_Invoice.receiver = "RETURN"
        Frm_lookUp_Invoice.Show()
    End Sub

    ''' <summary>
    ''' Same pattern as the return menu, with the return lookup form given the receiver "PRINT".
    ''' </summary>
    Private Sub RePrintOrderReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RePrintOrderReturnToolStripMenuItem.Click
        Cls_Common.CheckMinimized(Frm_Lookup_Invoice_Return)

        Frm_Lookup_Invoice_Return.receiver = "PRINT"
        Frm_Lookup_Invoice_Return.Show()
    End Sub

    Private Sub StockMaintenanceToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub
End Class

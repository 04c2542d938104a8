' Prepares the sales order screen when it opens: it applies language and layout, shows or hides
' controls from appSettings flags, user access rights and the currency settings on Frm_Main, and
' fills the category, source, description, therapist, room and warehouse lists from the database.
' It then either creates a new empty Order_Main row with the next order number for the current
' operation day, order-day ID and shift, or loads the items of an existing order, depending on the
' form's receiver value. When the Cash flag is "1", the order is marked with status 1 and its
' details are passed to Frm_Operation_Close_Order, which is shown before this form closes. The
' grid-loading, appointment, scale and quote routines it calls share the form's con connection and
' its sql, cmd, adp and DG_Temp fields, so each query overwrites the last one's command and
' temporary grid data.
Imports System.Configuration

Partial Class Frm_Operations_New
    Inherits System.Windows.Forms.Form

    Private Sub Frm_Operations_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '----- Change UI to other language
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        '--- Change Layout Customized
        ControlCustomizer.LayoutConfigFromMain(Me)

        ' Resets the license state each time the form loads.
        License_Flag = 0
        License_Date = Today

        Dim Chosen_Payment_Method As String = Payment_Currency

        '------ Chnage UI Language

        L_Choice2.Text = Frm_Main.Choice2.ToUpper      ' Choice 2 : Tells the System which item to Display on the Grid
        ' AppSettings returns strings, and here and in the later size and location settings they
        ' are converted to integers on assignment, so those keys must hold numeric text.
        DG_Main.RowTemplate.Height = ConfigurationManager.AppSettings.Get("Row Template Height")

        '------- if images stored in database then remove the images column from the grid view 
        If ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then DG_Main.Columns.RemoveAt(1)

        '=========== Allow/Block Discount Item Price by Direct Click Buttons 
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Main.Allow_Discount_Per_Item.Trim = 0 Then
            ' The per-item price button is hidden only when the user's access right is neither "1"
            ' nor "2" and per-item discount is switched off (0) on the main form. Access rights 1
            ' and 2 always see it.
            B_Set_Price.Visible = False
        Else
            B_Set_Price.Visible = True
        End If

        '------------- Open Connection
        con = New SqlClient.SqlConnection
        ' The main connection string is the first entry in appSettings, read by position, so that
        ' entry's order in the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        ' A second connection is created only when "Secondary DB" is exactly "True". In any other
        ' case con2 is left as it was.
        If ConfigurationManager.AppSettings.Get("Secondary DB") = "True" Then
            con2 = New SqlClient.SqlConnection
            con2.ConnectionString = ConfigurationManager.AppSettings.Get("Connectionstring2")
        End If

        '--------------------- Settings---------------------------------------------------------------------

        B_Cash_1.Text = "CASH " & Frm_Main.Main_Currency_Label.ToUpper        ' MAIN CURRENCY LABEL automically Changed  (Cash USD, Eur, OMR)
        ' A secondary currency label of "-" means there is no second currency, so its cash button
        ' and paid/remaining panel are hidden.
        If Frm_Main.Secondary_Currency_Label = "-" Then    'Check is there a secondary currency or not
            B_Cash_2.Visible = False
            P_Sec_Curr.Visible = False

            L_Paid_Main.Text = "Paid " & Frm_Main.Main_Currency_Label
            L_REMAINING_Main.Text = "Remaining " & Frm_Main.Main_Currency_Label
        Else          'if sec currency label is anything except ---
            B_Cash_2.Visible = True
            P_Sec_Curr.Visible = True

            B_Cash_2.Text = "CASH " & Frm_Main.Secondary_Currency_Label.ToUpper        ' MAIN CURRENCY LABEL automically Changed  (Cash USD, Eur, OMR)

            L_Paid_Main.Text = "Paid " & Frm_Main.Main_Currency_Label
            L_REMAINING_Main.Text = "Remaining " & Frm_Main.Main_Currency_Label

            L_Paid_Sec.Text = "Paid " & Frm_Main.Secondary_Currency_Label
            L_Remaining_Sec.Text = "Remaining " & Frm_Main.Secondary_Currency_Label
        End If

        '-------------------------------------------Categories------------------------------------------------------------------------------------------------------------------------------------

        Try
            ' Clearing first keeps a repeated load from duplicating categories. Only rows not
            ' flagged as deleted are listed, sorted by name.
            CB_Category.Items.Clear()

            sql = " select Item_category FROM Setup_Category Where Delete_Flag ='0' order by Item_Category ASC "

            cmd = New SqlClient.SqlCommand(sql, con)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)

            con.Close()
            ' Rows are read back through the DG_Temp grid rather than from dt directly, and the
            ' later list loads reuse DG_Temp in the same way.
            DG_Temp.DataSource = dt

            Try
                Dim p As Int16
                p = 0
                Do
                    ' Do...Loop Until runs the body at least once and stops when p reaches
                    ' Rows.Count - 1, so the last grid row is never read. For example, a count of
                    ' 4 adds rows 0, 1 and 2. Any exception, such as reading an empty cell,
                    ' quietly ends the fill and keeps the items already added.
                    CB_Category.Items.Add(DG_Temp.Item(0, p).Value.ToString)

                    p = p + 1
                Loop Until p = DG_Temp.Rows.Count - 1
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
        '-----------------------------CB_Source-----------------------------------------------------------------------------------------

        Try
            CB_Source.Items.Clear()

            sql = "Select Source
        FROM Setup_Source 
            Order by Source asc  "

            cmd = New SqlClient.SqlCommand(sql, con)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)

            con.Close()
            DG_Temp.DataSource = dt

            Try
                Dim p As Int16
                p = 0
                Do
                    CB_Source.Items.Add(DG_Temp.Item(0, p).Value.ToString)
                    p = p + 1
                Loop Until p = DG_Temp.Rows.Count - 1
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
        ' The default sales source from the main form is set after the list is filled. Text is set
        ' even if that value is not in the list.
        CB_Source.Text = Frm_Main.Default_Sales_Source

        '  Payment Cash or On Account
        If Order_Return_Flag = "1" Then  ' 0 Means No Reurn

            ' For a return order ("1"), all direct payment buttons are hidden.
            B_Cash_2.Visible = False
            B_Cash_1.Visible = False
            B_VISA.Visible = False

        Else

            ' When on-account sales are disabled in config, closing the order on account is hidden
            ' for users whose access right is neither "1" nor "2".
            If ConfigurationManager.AppSettings.Get("On Account Access") = "False" Then
                If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" Then
                    B_Close_Order.Visible = False

                End If

            End If
        End If

        '---------------------------------------------------------------------
        If ConfigurationManager.AppSettings.Get("Grid Sales Details Location Y") <> "" Then
            ' The details grid and the submit-order grid share one configured Y position and keep
            ' a fixed X of 5.
            DG_Details.Location = New Point(5, ConfigurationManager.AppSettings.Get("Grid Sales Details Location Y"))
            DG_Submit_Order.Location = New Point(5, ConfigurationManager.AppSettings.Get("Grid Sales Details Location Y"))
        End If

        ' The stock panel and the main grid get the same configured width. The 1024x768 override
        ' further down replaces DG_Main's width afterwards.
        P_Stock_Grid.Width = ConfigurationManager.AppSettings.Get("Grid Width")
        DG_Main.Width = ConfigurationManager.AppSettings.Get("Grid Width")
        DG_Main.Height = ConfigurationManager.AppSettings.Get("Grid Height")

        If ConfigurationManager.AppSettings.Get("Sales Before Discount Visible") = "True" Then
            L_Before_Discount.Visible = True
        Else
            L_Before_Discount.Visible = False
        End If

        If ConfigurationManager.AppSettings.Get("Stock") = "True" Then
            CB_Stock_Item.Visible = True
        Else
            CB_Stock_Item.Visible = False
        End If

        ' Stock Priority "1" pre-ticks the stock item box even when the "Stock" setting hides it.
        If ConfigurationManager.AppSettings.Get("Stock Priority") = "1" Then
            CB_Stock_Item.Checked = True 'Uses for uploading items to price list
        Else
            CB_Stock_Item.Checked = False
        End If

        If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            P_Therapist_Room.Visible = True

        Else
            P_Therapist_Room.Visible = False
        End If

        ' The "Services" flag controls the fast header grid, the set-price checkbox and the header
        ' selection further down.
        If ConfigurationManager.AppSettings.Get("Services") = "True" Then
            DG_FAST_HEADER.Visible = True
        Else
            DG_FAST_HEADER.Visible = False
        End If

        If ConfigurationManager.AppSettings.Get("Services") = "True" Then
            CB_Set_Price.Visible = True
        Else
            CB_Set_Price.Visible = False
        End If

        If ConfigurationManager.AppSettings.Get("Allow Update") = "True" Then
            ' allow_update holds "1" or "0" as text, not a Boolean.
            allow_update = "1"
        Else
            allow_update = "0"
        End If

        If ConfigurationManager.AppSettings.Get("Send SMS") = "True" Then
            CB_Send_SMS.Visible = True
        Else
            CB_Send_SMS.Visible = False
        End If

        If ConfigurationManager.AppSettings.Get("Send SMS Auto") = "True" Then
            CB_Send_SMS.Checked = True
        Else
            CB_Send_SMS.Checked = False
        End If

        If ConfigurationManager.AppSettings.Get("Gift Voucher Management") = "True" Then
            B_Add_Voucher.Visible = True
        Else
            B_Add_Voucher.Visible = False
        End If

        If ConfigurationManager.AppSettings.Get("Sales Grid Height") <> "" Then
            DG_Details.Height = ConfigurationManager.AppSettings.Get("Sales Grid Height")
            DG_Submit_Order.Height = ConfigurationManager.AppSettings.Get("Sales Grid Height")


        End If
        If ConfigurationManager.AppSettings.Get("Panel Details Height") <> "" Then
            P_Details.Height = ConfigurationManager.AppSettings.Get("Panel Details Height")
            ' The panel location is read only when a panel height is configured. Both X and Y keys
            ' must then be present and numeric.
            P_Details.Location = New Point(ConfigurationManager.AppSettings.Get("Panel Details Location X"), ConfigurationManager.AppSettings.Get("Panel Details Location Y"))

        End If

        If ConfigurationManager.AppSettings.Get("Grid Sales Details Width") <> "" Then
            DG_Details.Width = ConfigurationManager.AppSettings.Get("Grid Sales Details Width")

        End If


        P_Invoice_Closure.Location = New Point(ConfigurationManager.AppSettings.Get("Sales Invoice Totals Location X"), ConfigurationManager.AppSettings.Get("Sales Invoice Totals Location Y"))
        BP_Scroll_Up.Location = New Point(ConfigurationManager.AppSettings.Get("Scroll UP DOWN Location X"), ConfigurationManager.AppSettings.Get("Scroll UP DOWN Location Y"))
        ' The scroll-down button sits 80 pixels below the scroll-up button at the same X. For
        ' example, a configured Y of 300 puts it at 380.
        BP_Scroll_Down.Location = New Point(ConfigurationManager.AppSettings.Get("Scroll UP DOWN Location X"), ConfigurationManager.AppSettings.Get("Scroll UP DOWN Location Y") + 80)

        ' The operation day, order-day ID, shift and counter are copied from the main form's
        ' current session. They identify the new order row and are used to look up its number.
        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        Shift_ID = Frm_Main.T_Shift_ID.Text
        Counter = Frm_Main.Counter

        Load_Grid_H()   'Load header of Grid Sales
        If ConfigurationManager.AppSettings.Get("Services") = "True" Then
            ' In services mode, the first header cell is selected and highlighted before the main
            ' grid is loaded for that header.
            Header = 1
            Header_Row = 1
            DG_FAST_HEADER.Item(0, 0).Style.SelectionBackColor = Color.FromArgb(49, 109, 144)
            DG_FAST_HEADER.Item(0, 0).Style.SelectionForeColor = Color.White

            Load_Grid_Main()
            Load_Grid_Main()

        End If
        ' The scale is checked only when configured. Otherwise its connection label is hidden.
        If ConfigurationManager.AppSettings.Get("Scale Connection") = "True" Then
            Check_Scale_Connectivity()
        Else
            L_Connection.Visible = False
        End If

        ' The shared Temp field is reset to 0 before the order is set up.
        Temp = 0

        If receiver = "New Order" Then 'To Lookup for last order and then increment (New order)
            ' The next order number is the largest O_ID already stored for this operation day,
            ' order-day ID and shift, plus one.
            sql = " Select max(O_ID) from Order_Main 
                where Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  
                and Shift_ID=@Shift_ID "
            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", Operation_Day)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Operation_Day_Order_ID)
            cmd.Parameters.AddWithValue("@Shift_ID", Shift_ID)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable

            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)

            con.Close()
            DG_Temp.DataSource = dt
            Try
                ' With no matching orders, MAX returns NULL, which reads back as an empty string,
                ' so numbering starts at "1". For example, a stored maximum of 41 gives O_ID "42".
                ' Any read failure also falls back to "1".
                O_ID = DG_Temp.Item(0, 0).Value.ToString
                If O_ID = "" Or O_ID = "0" Then
                    O_ID = "1"
                Else
                    O_ID = CInt(O_ID) + 1
                End If
            Catch ex As Exception
                O_ID = "1"
            End Try

            ' O_ID_1 keeps a copy of the number first assigned to this order.
            O_ID_1 = O_ID
            L_Order_Number.Text = "Order#" & O_ID
            ' Entry_date is stored as O_Date, and the Cash update below matches the row on this
            ' same value, so it must not change between the insert and that update.
            Entry_date = Now
            If Col_ID = "" Then Col_ID = "0"
            If A_ID = "" Then A_ID = "0"
            ' The new order is inserted at once with status '0', zero subtotal, discount and
            ' total, and payment and delete flags of '0'. Empty collaborator and account IDs are
            ' stored as "0".
            sql = " Insert into Order_Main (Tenant,Col_Id,A_ID,O_Id,O_Date,O_Status,Subtotal,Discount,Total,Operation_Day,Operation_Day_Order_ID,Shift_ID,I_ID,Payment_Flag,Delete_Flag,Counter) " _
                & "values ( @Tenant,@Col_ID,@A_ID,@O_ID,@O_Date,'0','0','0','0',@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'0','0','0',@Counter)"
            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Tenant", Frm_Main.Tenant)
            cmd.Parameters.AddWithValue("@Col_ID", Col_ID)
            cmd.Parameters.AddWithValue("@A_ID", A_ID)
            cmd.Parameters.AddWithValue("@O_ID", O_ID)
            cmd.Parameters.AddWithValue("@O_Date", Entry_date)
            cmd.Parameters.AddWithValue("@Operation_Day", Operation_Day)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Operation_Day_Order_ID)
            cmd.Parameters.AddWithValue("@Shift_ID", Shift_ID)
            cmd.Parameters.AddWithValue("@Counter", Counter)
            con.Open()
            cmd.ExecuteNonQuery()

            con.Close()
        ElseIf receiver = "Open Existing" Then
            ' An existing order keeps the O_ID already set on the form and shows it as "ORDER#"
            ' followed by the number. Its items are then loaded.
            L_Order_Number.Text = "Order#".ToUpper & O_ID
            Call Load_Order_Items()

        End If

        '-----------------------------CB_Customized_Description-----------------------------------------------------------------------------------------
        sql = " select Customized_Description FROM Setup_Customized_Description "

        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt_desc As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_desc)

        con.Close()
        DG_Temp.DataSource = dt_desc

        Try
            Dim p As Int16
            p = 0
            Do
                ' The customized descriptions are not filtered by a delete flag and not sorted.
                ' The list is not cleared first either, unlike categories and sources.
                CB_Customized_Description.Items.Add(DG_Temp.Item(0, p).Value.ToString)

                p = p + 1
            Loop Until p = DG_Temp.Rows.Count - 1
        Catch ex As Exception
        End Try

        ' Therapists
        sql = "Select Therapist from Setup_Therapists where delete_flag='0'"
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt_therapist As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_therapist)
        con.Close()
        DG_Temp.DataSource = dt_therapist

        Try
            Dim p As Int16
            p = 0
            Do
                CB_Therapist.Items.Add(DG_Temp.Item(0, p).Value.ToString)
                p = p + 1
            Loop Until p = DG_Temp.Rows.Count - 1
        Catch ex As Exception
        End Try

        ' A grid row count of 2 means the loop above added exactly one therapist, so that one is
        ' selected by default. The room list below uses the same rule.
        If DG_Temp.RowCount = 2 Then
            CB_Therapist.Text = DG_Temp.Item(0, 0).Value.ToString
        End If

        ' Rooms
        sql = "Select Room from Setup_Rooms where delete_flag='0'"
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt_rooms As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_rooms)
        con.Close()
        DG_Temp.DataSource = dt_rooms

        Try
            Dim p As Int16
            p = 0
            Do
                CB_Room.Items.Add(DG_Temp.Item(0, p).Value.ToString)
                p = p + 1
            Loop Until p = DG_Temp.Rows.Count - 1

        Catch

        End Try
        If DG_Temp.RowCount = 2 Then

            CB_Room.Text = DG_Temp.Item(0, 0).Value.ToString
        End If

        '=========================Complet Scheduler Appointment Information=========================================================

        Check_Appointment_Details()

        Try
            ' Any open payment form is closed. A failure here is ignored.
            Frm_Operations_Order_Payment.Close()
        Catch

        End Try

        ' When Cash is "1", the order is moved from status 0 to 1 together with its account,
        ' collaborator and client IDs. Only a row still at status '0' with this O_ID and O_Date is
        ' updated, so a second run changes nothing.
        If Cash = "1" Then
            sql = " Update Order_Main set A_ID=@A_ID,Col_ID=@Col_ID,C_ID=@C_ID,O_status ='1' 
                where O_ID =@O_ID  and O_date=@O_Date and O_status='0'"

            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@A_ID", A_ID)
            cmd.Parameters.AddWithValue("@Col_ID", Col_ID)
            cmd.Parameters.AddWithValue("@C_ID", C_ID)
            cmd.Parameters.AddWithValue("@O_ID", O_ID)
            cmd.Parameters.AddWithValue("@O_Date", Entry_date)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' A non-empty, non-zero client discount puts a fidelity remark on the closing form.
            If Client_Discount <> "" And Client_Discount <> "0" Then
                Frm_Operation_Close_Order.T_Remarks.Text = "Fidelity Client Discount"
            End If
            If A_ID = "" Then A_ID = "0"
            ' A_ID is set to "0" again here because this path can run without the new-order branch
            ' having done so.
            Frm_Operation_Close_Order.A_ID = A_ID

            Frm_Operation_Close_Order.Col_Id = Col_ID
            Frm_Operation_Close_Order.T_O_ID.Text = O_ID
            Frm_Operation_Close_Order.T_Entry_Date.Text = Entry_date
            Frm_Operation_Close_Order.Client = T_Client_Name.Text
            Frm_Operation_Close_Order.Client_Room = Client_Room
            Frm_Operation_Close_Order.Payment_Currency = Payment_Currency
            Frm_Operation_Close_Order.T_Operation_Day.Text = Operation_Day
            Frm_Operation_Close_Order.T_Operation_Day_Order_ID.Text = Operation_Day_Order_ID
            Frm_Operation_Close_Order.T_Shift_ID.Text = Shift_ID
            Frm_Operation_Close_Order.C_ID = C_ID

            ' The closing form's Receiver is "VISA" or "CASH" only for those exact values. Any
            ' other payment method, including empty, is treated as "On Account".
            If Payment_Method = "VISA" Then
                Frm_Operation_Close_Order.Receiver = "VISA"

            ElseIf Payment_Method = "CASH" Then
                Frm_Operation_Close_Order.Receiver = "CASH"
            Else
                Frm_Operation_Close_Order.Receiver = "On Account"
            End If
            Frm_Operation_Close_Order.Discount = Discount


            ' The closing form is shown before this form closes, and the rest of this handler
            ' still runs after Close is requested.
            Frm_Operation_Close_Order.Show()
            Me.Close()

        End If

        If ConfigurationManager.AppSettings.Get("Screen Resolution") = "1024x768" Then
            ' On a 1024x768 screen, fixed widths override the configured grid width set earlier.
            DG_FAST_HEADER.Width = 750

            DG_Main.Width = 800
            DG_Menu.Width = 1000
        End If

        If Source = "Quote" Then

            ' Quote handling runs after the order row exists or after the existing order has been
            ' loaded.
            Call Move_Order_To_Quote()

        End If


        ' A default client is applied only to a plain new sale. Open existing orders, cash
        ' handoffs, single appointments, returns and quotes keep their client.
        If receiver <> "Open Existing" And Cash <> "1" And Receiver_Appt <> "One" And Order_Return_Flag <> "1" And Source <> "Quote" Then

            C_ID = ConfigurationManager.AppSettings.Get("Default Client ID")
            ' With no default client configured ("0" or empty), the client lookup is opened as if
            ' its button had been clicked.
            If C_ID = "0" Or C_ID = "" Then
                Call B_Load_Supplier_Click(Nothing, Nothing)
            Else
                ' The client name is looked up by the configured ID.
                sql = "Select Name from clients where id ='" & C_ID & "' "
                T_Client_Name.Text = Cls_Execute_Queries.Execute_By_Id(C_ID, sql)

            End If
        End If

        L_Main_Curr.Text = "Total ".ToUpper & Frm_Main.Main_Currency_Label.ToUpper
        ' Without a secondary currency, the equivalent total and its label are hidden. Otherwise
        ' the label shows the secondary currency in upper case.
        If Frm_Main.Secondary_Currency_Label = "-" Then
            L_Equivalent.Visible = False

            T_Equivalent_Total.Visible = False
        Else
            L_Equivalent.Text = "Eqv ".ToUpper & Frm_Main.Secondary_Currency_Label.ToUpper
        End If

        ' The configured default warehouse is shown before the list is filled. ToString is called
        ' on the setting, so the "Default Warehouse" key must be present.
        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True

        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False

        End If
        ' Only access rights "1", "2" and "4" may change the warehouse.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If

        'Fill the data sources 'Warehouse'
        CB_Warehouse.Items.Clear()

        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt_warehouse As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_warehouse)

        con.Close()

        Try
            Dim p As Int16
            p = 0
            Do
                ' Unlike the grid-based loops, this one reads every row of the table, for example
                ' rows 0 to 2 when there are 3. An empty table throws on row 0, and the error is
                ' caught with the list left empty.
                CB_Warehouse.Items.Add(dt_warehouse.Rows(p).ItemArray(0).ToString)
                p = p + 1
            Loop Until p = dt_warehouse.Rows.Count

        Catch
        End Try

        '+++++++++++++++++++++++++++++++++++++++++++++++ Multiple Selection of Rows in Inventory Grid  ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

        If Frm_Main.Multiple_Select_Inventory.Trim = "1" Then
            Try

                ' The first grid column is replaced by a "Select" checkbox column so that several
                ' inventory rows can be picked. This runs after any images column was removed at
                ' index 1, so index 0 is still the original first column.
                DG_Main.Columns.RemoveAt(0)

                Dim lCheckBox3 As New DataGridViewCheckBoxColumn()
                lCheckBox3.Name = "Select"
                lCheckBox3.HeaderText = "Select"
                DG_Main.Columns.Insert(0, lCheckBox3)

                B_Sell_Selected_Rows.Visible = True
            Catch

            End Try
        End If
    End Sub

End Class

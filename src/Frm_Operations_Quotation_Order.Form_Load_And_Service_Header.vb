' Sets up the quotation order screen when it opens. It reads app settings to show, hide, size and
' place controls, fills the category, description, therapist, room and warehouse lists from the
' database, and builds the service header grid through Load_Grid_H. Depending on receiver, it
' either reserves the next order number by inserting an empty Quotation_Main row, or shows an
' existing order and loads its items. When Cash is "1" it marks the order as status 1 and hands
' its values to the close-order form. Each query in this file opens and closes the shared con
' around its own call, and most list lookups reuse DG_Temp as a scratch grid.
Imports System.Data.SqlClient

Partial Public Class Frm_Operations_Quotation_Order
    Inherits System.Windows.Forms.Form

    Private Sub Frm_Operations_Quotation_Order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'SwitchLanguage
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        License_Flag = 0
        License_Date = Today
        Dim saveCurr = Payment_Currency
        con = New SqlConnection()
        ' The first entry in appSettings is read by position, so the main connection string must
        ' stay the first key in the config file.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        ' con2 is created only when "Secondary DB" is exactly "True"; otherwise it keeps whatever
        ' value it already had.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Secondary DB") = "True" Then
            con2 = New SqlConnection()
            con2.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get("Connectionstring2")
        End If

        Try
            CB_Category.Items.Clear()
            sql = " select Item_category FROM Setup_Category Where Delete_Flag ='0' order by Item_Category ASC "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim Ds As DataTable = New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Ds)
            con.Close()
            DG_Temp.DataSource = Ds
            ' Categories are copied from the scratch grid row by row. The loop stops at Rows.Count
            ' - 1, so the grid's last row is never read, and the empty Catch ends the loop
            ' silently on any exception.
            Try 'categories
                Dim a As Int16 = 0
                Do
                    CB_Category.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                    a = a + 1
                Loop Until a = DG_Temp.Rows.Count - 1
            Catch
            End Try

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' Return orders hide all three direct payment buttons. For other orders, Close Order is
        ' hidden only when "On Account Access" is "False" and the user's access right is neither 1
        ' nor 2.
        If Order_Return_Flag = "1" Then
            B_Cash_LBP.Visible = False
            B_Cash_USD.Visible = False
            B_VISA.Visible = False
        Else
            If System.Configuration.ConfigurationManager.AppSettings.Get("On Account Access") = "False" Then
                If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" Then
                    B_Close_Order.Visible = False
                End If
            End If
        End If

        ' These settings are strings that VB converts to Integer when it builds the Point; an
        ' empty value leaves the designer position unchanged.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Grid Sales Details Location Y") <> "" Then
            DG_Details.Location = New Point(5, System.Configuration.ConfigurationManager.AppSettings.Get("Grid Sales Details Location Y"))
            DG_Submit_Order.Location = New Point(5, System.Configuration.ConfigurationManager.AppSettings.Get("Grid Sales Details Location Y"))
        End If
        If System.Configuration.ConfigurationManager.AppSettings.Get("Panel Details Location Y") <> "" Then
            P_Details.Location = New Point(9, System.Configuration.ConfigurationManager.AppSettings.Get("Panel Details Location Y"))
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Sales Before Discount Visible") = "True" Then
            L_Before_Discount.Visible = True
        Else
            L_Before_Discount.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Stock") = "True" Then
            CB_Stock_Item.Visible = True
        Else
            CB_Stock_Item.Visible = False
        End If

        ' "Stock Priority" sets the default state of the stock checkbox, separately from whether
        ' "Stock" shows it.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Stock Priority") = "1" Then
            CB_Stock_Item.Checked = True
        Else
            CB_Stock_Item.Checked = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            P_Therapist_Room.Visible = True
        Else
            P_Therapist_Room.Visible = False
        End If

        ' The "Services" setting drives both the header grid and the set-price checkbox here, and
        ' it also decides below whether the header selection is set up and the main grid is
        ' loaded.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Services") = "True" Then
            DG_FAST_HEADER.Visible = True
        Else
            DG_FAST_HEADER.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Services") = "True" Then
            CB_Set_Price.Visible = True
        Else
            CB_Set_Price.Visible = False
        End If


        ' allow_update is kept as the string "1" or "0" rather than a Boolean.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Allow Update") = "True" Then
            allow_update = "1"
        Else
            allow_update = "0"
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Send SMS") = "True" Then
            CB_Send_SMS.Visible = True
        Else
            CB_Send_SMS.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Send SMS Auto") = "True" Then
            CB_Send_SMS.Checked = True
        Else
            CB_Send_SMS.Checked = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Gift Voucher Management") = "True" Then
            B_Add_Voucher.Visible = True
        Else
            B_Add_Voucher.Visible = False
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Sales Grid Height") <> "" Then
            DG_Details.Height = System.Configuration.ConfigurationManager.AppSettings.Get("Sales Grid Height")
            DG_Submit_Order.Height = System.Configuration.ConfigurationManager.AppSettings.Get("Sales Grid Height")
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Panel Details Height") <> "" Then
            P_Details.Height = System.Configuration.ConfigurationManager.AppSettings.Get("Panel Details Height")

            P_Details.Location = New Point(System.Configuration.ConfigurationManager.AppSettings.Get("Panel Details Location X"), System.Configuration.ConfigurationManager.AppSettings.Get("Panel Details Location Y"))
        End If

        BP_Scroll_Up.Location = New Point(System.Configuration.ConfigurationManager.AppSettings.Get("Scroll UP DOWN Location X"), System.Configuration.ConfigurationManager.AppSettings.Get("Scroll UP DOWN Location Y"))

        ' VB adds a numeric string and a number as numbers, so a Y setting of "300" puts the down
        ' button at 340, 40 pixels under the up button.
        BP_Scroll_Down.Location = New Point(System.Configuration.ConfigurationManager.AppSettings.Get("Scroll UP DOWN Location X"), System.Configuration.ConfigurationManager.AppSettings.Get("Scroll UP DOWN Location Y") + 40)

        ' Day, day-order, shift and counter are copied from the main form before any order query,
        ' because the order-number lookup and the insert below filter and store by them.
        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        Shift_ID = Frm_Main.T_Shift_ID.Text
        Counter = Frm_Main.Counter

        Load_Grid_H()

        ' Header and Header_Row both start at 1, and cell (0,0) of the header grid gets the
        ' highlight colours, marking the first header as selected before the main grid is loaded.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Services") = "True" Then
            Header = 1
            Header_Row = 1 'first row
            DG_FAST_HEADER.Item(0, 0).Style.SelectionBackColor = Color.FromArgb(49, 109, 144)
            DG_FAST_HEADER.Item(0, 0).Style.SelectionForeColor = Color.White
            Load_Grid_Main()
            Load_Grid_Main()
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Scale Connection") = "True" Then
            Check_Scale_Connectivity()
        Else
            L_Connection.Visible = False
        End If

        Temp = 0
        ' A new order number is the highest O_ID for the current day, day-order and shift, plus
        ' one. For example, a max of 7 gives "8", while a NULL or 0 max, or a failed read, gives
        ' "1".
        If receiver = "New Order" Then
            sql = " Select max(O_ID) from Quotation_Main where Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", If(Operation_Day, ""))
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", If(Operation_Day_Order_ID, ""))
            cmd.Parameters.AddWithValue("@Shift_ID", If(Shift_ID, ""))
            adp = New SqlDataAdapter(cmd)
            Dim Ds As DataTable = New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Ds)
            con.Close()
            DG_Temp.DataSource = Ds
            Try
                O_ID = DG_Temp.Item(0, 0).Value.ToString
                If O_ID = "" Or O_ID = "0" Then
                    O_ID = "1"
                Else
                    O_ID = CInt(O_ID) + 1
                End If
            Catch
                O_ID = "1"
            End Try
            O_ID_1 = O_ID 'assign same order number
            L_Order_Number.Text = "Order#" & O_ID
            Entry_date = Now


            ' Col_ID and A_ID default to "0" so the insert never stores an empty id. The If(x, "")
            ' calls only replace Nothing with an empty string.
            If Col_ID = "" Then
                Col_ID = "0"
            End If
            If A_ID = "" Then
                A_ID = "0"
            End If

            ' The new row reserves the number at once: status, totals, payment and delete flags
            ' all start at '0', and O_Date is stored so that later updates can match on O_ID
            ' together with O_Date.
            sql = " Insert into Quotation_Main (Tenant,Col_Id,A_ID,O_Id,O_Date,O_Status,Subtotal,Discount,Total,Operation_Day,Operation_Day_Order_ID,Shift_ID,I_ID,Payment_Flag,Delete_Flag,Counter) values ( @Tenant,@Col_ID,@A_ID,@O_ID,@O_Date,'0','0','0','0',@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'0','0','0',@Counter)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Tenant", Frm_Main.Tenant & "")
            cmd.Parameters.AddWithValue("@Col_ID", If(Col_ID, ""))
            cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
            cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
            cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
            cmd.Parameters.AddWithValue("@Operation_Day", If(Operation_Day, ""))
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", If(Operation_Day_Order_ID, ""))
            cmd.Parameters.AddWithValue("@Shift_ID", If(Shift_ID, ""))
            cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

        ElseIf receiver = "Open Existing" Then
            ' Opening an existing order uses O_ID as it stands when the form loads; no number is
            ' computed here.
            L_Order_Number.Text = "Order#" & O_ID
            Load_Order_Items()
        End If

        sql = " select Customized_Description FROM Setup_Customized_Description "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Ds2 As DataTable = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Ds2)
        con.Close()
        DG_Temp.DataSource = Ds2
        Try 'customized_description
            Dim a As Int16 = 0
            Do
                CB_Customized_Description.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                a = a + 1
            Loop Until a = DG_Temp.Rows.Count - 1
        Catch
        End Try

        sql = "Select Therapist from Setup_Therapists where delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Ds3 = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Ds3)
        con.Close()
        DG_Temp.DataSource = Ds3
        Try 'Therapist
            Dim a As Int16 = 0
            Do
                CB_Therapist.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                a = a + 1
            Loop Until a = DG_Temp.Rows.Count - 1
        Catch
        End Try
        ' A scratch grid of two rows holds one row besides the last row the loop skips, so a lone
        ' therapist is filled in automatically. The room check below works the same way.
        If DG_Temp.RowCount = 2 Then
            CB_Therapist.Text = DG_Temp.Item(0, 0).Value.ToString
        End If

        sql = "Select Room from Setup_Rooms where delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Ds4 = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Ds4)
        con.Close()
        DG_Temp.DataSource = Ds4
        Try 'Rooms
            Dim a As Int16 = 0
            Do
                CB_Room.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                a = a + 1
            Loop Until a = DG_Temp.Rows.Count - 1
        Catch
        End Try
        If DG_Temp.RowCount = 2 Then
            CB_Room.Text = DG_Temp.Item(0, 0).Value.ToString
        End If

        Try
            ' Any open payment form is closed, and the empty Catch ignores a failure to do so.
            Frm_Operations_Order_Payment.Close()
        Catch
        End Try

        ' In cash mode the order's account, collection and client ids are saved and its status
        ' goes from '0' to '1'. Because the WHERE clause needs O_status '0', a second run leaves
        ' an order that is already closed untouched.
        If Cash = "1" Then
            sql = " Update Quotation_Main set A_ID=@A_ID,Col_ID=@Col_ID,C_ID=@C_ID,O_status ='1' 
                where O_ID =@O_ID  and O_date=@O_date and O_status='0'"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
            cmd.Parameters.AddWithValue("@Col_ID", If(Col_ID, ""))
            cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
            cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
            cmd.Parameters.AddWithValue("@O_date", If(Entry_date, ""))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' A client discount other than "" or "0" pre-fills the close form's remarks.
            If Client_Discount <> "" And Client_Discount <> "0" Then
                Frm_Operation_Close_Quotation_Order.T_Remarks.Text = "Fidelity Client Discount"
            End If
            If A_ID = "" Then
                A_ID = "0"
            End If

            Frm_Operation_Close_Quotation_Order.A_ID = A_ID
            Frm_Operation_Close_Quotation_Order.Col_Id = Col_ID
            Frm_Operation_Close_Quotation_Order.T_O_ID.Text = O_ID
            Frm_Operation_Close_Quotation_Order.T_Entry_Date.Text = Entry_date
            Frm_Operation_Close_Quotation_Order.Client = T_Client_Name.Text
            Frm_Operation_Close_Quotation_Order.Client_Room = Client_Room
            Frm_Operation_Close_Quotation_Order.Payment_Currency = Payment_Currency

            Frm_Operation_Close_Quotation_Order.T_Operation_Day.Text = Operation_Day
            Frm_Operation_Close_Quotation_Order.T_Operation_Day_Order_ID.Text = Operation_Day_Order_ID
            Frm_Operation_Close_Quotation_Order.T_Shift_ID.Text = Shift_ID
            Frm_Operation_Close_Quotation_Order.C_ID = C_ID
            ' Payment_Method maps to the close form's Receiver: "VISA" and "CASH" pass through,
            ' and any other value, including empty, becomes "On Account".
            If Payment_Method = "VISA" Then
                Frm_Operation_Close_Quotation_Order.Receiver = "VISA"
            ElseIf Payment_Method = "CASH" Then
                Frm_Operation_Close_Quotation_Order.Receiver = "CASH"
            Else
                Frm_Operation_Close_Quotation_Order.Receiver = "On Account"
            End If
            Frm_Operation_Close_Quotation_Order.Discount = Discount

            Frm_Operation_Close_Quotation_Order.Show()

            Close()
        End If

        If System.Configuration.ConfigurationManager.AppSettings.Get("Screen Resolution") = "1024x768" Then
            DG_FAST_HEADER.Width = 750
            DG_Main.Width = 800
            DG_Menu.Width = 1000
        End If


        ' A default client is applied only to a fresh order that is not cash, not a
        ' single-appointment order and not a return. A Default Client ID of "0" or empty opens the
        ' client picker instead of a name lookup.
        If receiver <> "Open Existing" And Cash <> "1" And Receiver_Appt <> "One" And Order_Return_Flag <> "1" Then
            C_ID = System.Configuration.ConfigurationManager.AppSettings.Get("Default Client ID")
            If C_ID = "0" Or C_ID = "" Then
                Call B_Load_Supplier_Click(Nothing, Nothing)
            Else
                sql = "Select Name from clients where id ='" & C_ID & "' "
                T_Client_Name.Text = Cls_Execute_Queries.Execute_By_Id(C_ID, sql)
            End If

        End If


        L_Main_Curr.Text = "Total " & Frm_Main.Main_Currency_Label
        L_Equivalent.Text = "Eqv " & Frm_Main.Secondary_Currency_Label

        CB_Warehouse.Text = System.Configuration.ConfigurationManager.AppSettings.Get("Default Warehouse").ToString
        If System.Configuration.ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If

        ' Only access rights 1, 2 and 4 may change the warehouse; for others, the warehouse stays
        ' at the configured default.
        If Frm_Login.T_Access_Right.Text = "1" Or Frm_Login.T_Access_Right.Text = "2" Or Frm_Login.T_Access_Right.Text = "4" Then
            CB_Warehouse.Enabled = True
        Else
            CB_Warehouse.Enabled = False
        End If
        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Ds5 As DataTable = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Ds5)
        con.Close()
        ' Unlike the lists above, this loop reads the DataTable directly and runs until
        ' Rows.Count, so every warehouse is added. An empty table throws on Rows(0), and the empty
        ' Catch swallows it.
        Try
            Dim a As Int16 = 0
            Do
                CB_Warehouse.Items.Add(Ds5.Rows(a).ItemArray(0).ToString)
                a = a + 1
            Loop Until a = Ds5.Rows.Count
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Loads RT_HEADER ordered by its row column into the header grid, gives the first seven
    ''' columns a fixed width of 120 and hides the eighth. It then applies the configured font and
    ''' styles the first three rows white, black and centred, each 50 pixels high. The table must
    ''' therefore have at least eight columns, or the width lines throw. The Form Load handler calls
    ''' it before it selects cell (0,0).
    ''' </summary>
    Public Sub Load_Grid_H()
        sql = " SELECT * FROM RT_HEADER RT order by row "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Ds As DataTable = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Ds)
        con.Close()
        DG_FAST_HEADER.DataSource = Ds

        DG_FAST_HEADER.Columns(0).Width = 120
        DG_FAST_HEADER.Columns(1).Width = 120
        DG_FAST_HEADER.Columns(2).Width = 120
        DG_FAST_HEADER.Columns(3).Width = 120
        DG_FAST_HEADER.Columns(4).Width = 120
        DG_FAST_HEADER.Columns(5).Width = 120
        DG_FAST_HEADER.Columns(6).Width = 120
        DG_FAST_HEADER.Columns(7).Visible = False

        ' "Grid Cell Font" holds a point size, and an empty value keeps the default font. "Grid
        ' Cell Bold" = "True" adds bold; otherwise the size string is converted to Single
        ' implicitly.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font") <> "" Then
            If System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Bold") = "True" Then
                DG_FAST_HEADER.RowTemplate.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", CSng(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font")), FontStyle.Bold)
            Else
                DG_FAST_HEADER.RowTemplate.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font"))
            End If

        End If


        'Row Color
        Try
            ' Exactly rows 0 to 2 are styled. If the table has fewer rows, the exception ends the
            ' loop and the empty Catch hides it, leaving the rows already done styled.
            Dim a As Int16 = 0
            Do
                DG_FAST_HEADER.Rows(a).DefaultCellStyle.BackColor = Color.White
                DG_FAST_HEADER.Rows(a).Height = 50
                DG_FAST_HEADER.Rows(a).DefaultCellStyle.ForeColor = Color.Black
                DG_FAST_HEADER.Rows(a).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                a = a + 1
            Loop Until a = 3
        Catch
        End Try
    End Sub
End Class

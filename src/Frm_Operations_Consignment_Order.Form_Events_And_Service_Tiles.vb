' Opens a consignment order screen and drives its service-tile picker. On load it applies language
' and layout, reads app settings to show, hide or size controls, then creates a new order header
' row or shows an existing order, and fills the description, therapist and room lists. When Cash
' is "1" it instead marks the order as submitted, passes the order context to the close-order form
' and closes itself. Clicking a cell in the header grid selects a tile category, and the menu grid
' is then filled with that category's items and colours. Every method shares the class-level con,
' sql, cmd and adp objects, so each query opens and closes the one connection in turn.
Imports System.Data.SqlClient
Imports DevExpress.Utils.Drawing
Imports System.ComponentModel
Imports System.Drawing.Text
Imports System.Configuration

Partial Public Class Frm_Operations_Consignment_Order
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs its steps in a fixed order: the connection must exist before Load_Grid_H and the order
    ''' queries use it. Receiver, O_ID, Cash and the other context fields must be set by the caller
    ''' before the form loads.
    ''' </summary>
    Private Sub Frm_Operations_Consignment_Order_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        ' The connection string is read by position, as the first appSettings entry, so reordering
        ' the config file changes the database used.
        con = New SqlConnection()
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        If Order_Return_Flag = "1" Then

        End If

        ' Each setting is compared with the exact text "True". A missing key returns Nothing,
        ' which VB compares as an empty string, so that feature falls to its Else branch.
        If ConfigurationManager.AppSettings.Get("Sales Details Corner") = "True" Then
            DG_Details.Location = New System.Drawing.Point(9, 507)
            DG_Details.Width = 725
        End If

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

        ' This key is compared with "1", not "True", unlike its neighbours.
        If ConfigurationManager.AppSettings.Get("Stock Priority") = "1" Then
            CB_Stock_Item.Checked = True
        Else
            CB_Stock_Item.Checked = False
        End If

        If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            P_Therapist_Room.Visible = True
        Else
            P_Therapist_Room.Visible = False
        End If

        If ConfigurationManager.AppSettings.Get("Services") = "True" Then
            DG_FAST_HEADER.Visible = True
        Else
            DG_FAST_HEADER.Visible = False
        End If

        ' The same Services key also controls the set-price checkbox.
        If ConfigurationManager.AppSettings.Get("Services") = "True" Then
            CB_Set_Price.Visible = True
        Else
            CB_Set_Price.Visible = False
        End If

        ' The update permission is kept as the string flag "1" or "0", not as a Boolean.
        If ConfigurationManager.AppSettings.Get("Allow Update") = "True" Then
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

        If ConfigurationManager.AppSettings.Get("Send Email") = "True" Then
            CB_Send_Email.Visible = True
        Else
            CB_Send_Email.Visible = False
        End If

        If ConfigurationManager.AppSettings.Get("Gift Voucher Management") = "True" Then
            B_Add_Voucher.Visible = True
        Else
            B_Add_Voucher.Visible = False
        End If

        ' A missing key is Nothing, which equals "" in VB, so it leaves the heights unchanged. A
        ' present value is converted implicitly to an integer height, so it must be a whole
        ' number.
        If ConfigurationManager.AppSettings.Get("Sales Grid Height") <> "" Then
            DG_Details.Height = ConfigurationManager.AppSettings.Get("Sales Grid Height")
            DG_Submit_Order.Height = ConfigurationManager.AppSettings.Get("Sales Grid Height")
        End If

        ' The operation day, day-order ID and shift identify the order together with O_ID in every
        ' later query and in the delete on closing.
        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        Shift_ID = Frm_Main.T_Shift_ID.Text
        Counter = Frm_Main.Counter
        Call Load_Grid_H()
        Temp = 0

        If receiver = "New Order" Then

            ' The next order number is the largest O_ID within the same day, day-order and shift,
            ' plus one. For example, a maximum of 7 gives 8. With no matching rows MAX returns
            ' NULL, which reads back as "", so O_ID becomes "1".
            sql = " Select max(O_ID) from Consignment_Order_Main where Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", "" & Operation_Day)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", "" & Operation_Day_Order_ID)
            cmd.Parameters.AddWithValue("@Shift_ID", "" & Shift_ID)
            adp = New SqlDataAdapter(cmd)
            Dim get_order_id As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(get_order_id)
            con.Close()
            ' DG_Temp serves as a scratch grid for reading query results; Item(0, 0) is the first
            ' column of the first row.
            DG_Temp.DataSource = get_order_id
            ' Any failure in reading or converting the value, such as an empty grid or a
            ' non-numeric O_ID, also restarts numbering at "1".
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

            L_Order_Number.Text = "Order#" & O_ID

            ' get current date

            Entry_Date = Now

            ' Empty collection and account IDs are stored as "0" so the insert always receives a
            ' value.
            If Col_ID = "" Then
                Col_ID = "0"
            End If

            If A_ID = "" Then
                A_ID = "0"
            End If

            ' Creates the header with status '0', zero totals and all flags '0'. Entry_Date is
            ' saved as O_Date and is needed again to match this row in the Cash update below.
            sql = " Insert into Consignment_Order_Main (Tenant,Col_Id,A_ID,O_Id,O_Date,O_Status,Subtotal,Discount,Total,Operation_Day,Operation_Day_Order_ID,Shift_ID,I_ID,Payment_Flag,Delete_Flag,Counter) values ( @Tenant,@Col_ID,@A_ID,@O_ID,@O_Date,'0','0','0','0',@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'0','0','0',@Counter)"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Tenant", "" & Frm_Main.Tenant)
            cmd.Parameters.AddWithValue("@Col_ID", "" & Col_ID)
            cmd.Parameters.AddWithValue("@A_ID", "" & A_ID)
            cmd.Parameters.AddWithValue("@O_ID", "" & O_ID)
            cmd.Parameters.AddWithValue("@O_Date", "" & Entry_Date)
            cmd.Parameters.AddWithValue("@Operation_Day", "" & Operation_Day)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", "" & Operation_Day_Order_ID)
            cmd.Parameters.AddWithValue("@Shift_ID", "" & Shift_ID)
            cmd.Parameters.AddWithValue("@Counter", "" & Counter)

            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

        ElseIf receiver = "Open Existing" Then

            ' For an existing order, O_ID comes from the caller and no header row is inserted.
            L_Order_Number.Text = "Order#" & O_ID
            Call Load_Order_Items()

        End If

        sql = " select Customized_Description FROM Setup_Customized_Description "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim get_customized_description As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(get_customized_description)
        con.Close()
        DG_Temp.DataSource = get_customized_description
        ' The Do loop reads rows 0 to Rows.Count - 2, leaving out the grid's last row. For
        ' example, 4 grid rows add rows 0, 1 and 2, then stop at D = 3. If there are too few rows
        ' to read, the exception is swallowed and the list keeps whatever was added.
        Try
            Dim D As Short = 0
            Do

                CB_Customized_Description.Items.Add(DG_Temp.Item(0, D).Value.ToString)

                D += 1
            Loop Until D = DG_Temp.Rows.Count - 1

        Catch

        End Try

        '  bring therapist list
        sql = "Select Therapist from Setup_Therapists where delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim get_therapists As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(get_therapists)
        con.Close()
        DG_Temp.DataSource = get_therapists
        Try
            Dim D As Short = 0
            Do

                CB_Therapist.Items.Add(DG_Temp.Item(0, D).Value.ToString)

                D += 1
            Loop Until D = DG_Temp.Rows.Count - 1

        Catch

        End Try

        ' Exactly two grid rows means the loop above read just one therapist, so that therapist is
        ' preselected.
        If DG_Temp.RowCount = 2 Then
            CB_Therapist.Text = DG_Temp.Item(0, 0).Value.ToString
        End If

        ' bring room list 
        sql = "Select Room from Setup_Rooms where delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim get_rooms As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(get_rooms)
        con.Close()
        DG_Temp.DataSource = get_rooms
        Try
            Dim D As Short = 0
            Do

                CB_Room.Items.Add(DG_Temp.Item(0, D).Value.ToString)

                D += 1
            Loop Until D = DG_Temp.Rows.Count - 1

        Catch

        End Try

        ' As with therapists, a single room is preselected.
        If DG_Temp.RowCount = 2 Then
            CB_Room.Text = DG_Temp.Item(0, 0).Value.ToString
        End If

        Try

            ' Closes any open payment form; the error is ignored when none exists.
            Frm_Operations_Order_Payment.Close()

        Catch

        End Try

        If Cash = "1" Then

            ' Submits the order by setting status '1'. The O_status='0' condition means an order
            ' that is already submitted is left unchanged, and O_Date must match the Entry_Date
            ' set when the header was created.
            sql = " Update Consignment_Order_Main set A_ID=@A_ID,Col_ID=@Col_ID,C_ID=@C_ID,O_status ='1' where O_ID =@O_ID  and O_date=@O_Date and O_status='0'"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@A_ID", "" & A_ID)
            cmd.Parameters.AddWithValue("@Col_ID", "" & Col_ID)
            cmd.Parameters.AddWithValue("@C_ID", "" & C_ID)
            cmd.Parameters.AddWithValue("@O_ID", "" & O_ID)
            cmd.Parameters.AddWithValue("@O_Date", "" & Entry_Date)

            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' The discount remark is only text for the close form to show and print; the discount
            ' value is passed separately below.
            If Client_Discount <> "" And Client_Discount <> "0" Then

                'Remarks Text To Print Discount Value But Not Save It 
                Frm_Operations_Close_Consignment_Order.T_Remarks.Text = "Fidelity Client Discount"

            End If

            If A_ID = "" Then
                A_ID = "0"
            End If

            ' Hands the order identity, shift context and client details to the close-order form
            ' before it is shown, because that form reads them as it opens.
            Frm_Operations_Close_Consignment_Order.A_ID = A_ID
            Frm_Operations_Close_Consignment_Order.Col_Id = Col_ID
            Frm_Operations_Close_Consignment_Order.T_O_ID.Text = O_ID
            Frm_Operations_Close_Consignment_Order.T_Entry_Date.Text = Entry_Date
            Frm_Operations_Close_Consignment_Order.Client = T_Client_Name.Text
            Frm_Operations_Close_Consignment_Order.Client_Room = Client_Room
            Frm_Operations_Close_Consignment_Order.T_Operation_Day.Text = Operation_Day
            Frm_Operations_Close_Consignment_Order.T_Operation_Day_Order_ID.Text = Operation_Day_Order_ID
            Frm_Operations_Close_Consignment_Order.T_Shift_ID.Text = Shift_ID
            Frm_Operations_Close_Consignment_Order.C_ID = C_ID

            ' Any payment method other than exactly "VISA" is sent on as CASH.
            If Payment_Method = "VISA" Then
                Frm_Operations_Close_Consignment_Order.Receiver = "VISA"
            Else
                Frm_Operations_Close_Consignment_Order.Receiver = "CASH"
            End If

            Frm_Operations_Close_Consignment_Order.Discount = Discount
            Frm_Operations_Close_Consignment_Order.Show()
            Me.Close()

        End If

        If ConfigurationManager.AppSettings.Get("Screen Resolution") = "1024x768" Then
            DG_FAST_HEADER.Width = 750
            DG_Main.Width = 800
            DG_Menu.Width = 770
            P_Therapist_Room.Location = New System.Drawing.Point(780, 191)
        End If

        ' The supplier is loaded automatically only for a fresh order. Opening an existing order,
        ' the Cash handoff, the single-appointment path and returns all skip it.
        If receiver <> "Open Existing" And Cash <> "1" And Receiver_Appt <> "One" And Order_Return_Flag <> "1" Then
            'load supplier
            B_Load_Supplier_Click(Nothing, Nothing)
        End If


        '  LOAD Main Currency Label
        L_Main_Curr.Text = "Total " & Frm_Main.Main_Currency_Label
        ' Both labels use the main currency label from the main form.
        L_Equivalent.Text = "Eqv " & Frm_Main.Main_Currency_Label

    End Sub

    ''' <summary>
    ''' Guards closing and tidies up the order header. Rows still waiting in DG_Submit_Order cancel
    ''' the close; otherwise the header is deleted or updated depending on DG_Details.
    ''' </summary>
    Private Sub Frm_Operations_Consignment_Order_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' More than one row in the submit grid means items are still pending, so the close is
        ' cancelled.
        If DG_Submit_Order.RowCount > 1 Then

            Cls_Other_Functions.LocalizedMsgBox("You Have Pending Order for submission")

            e.Cancel = True

            Exit Sub

        End If

        ' Database errors here are swallowed, so the form still closes even if the delete or
        ' update fails.
        Try

            ' A single row in DG_Details means no order lines, so the empty header is deleted.
            ' Otherwise the current client ID is saved on the header.
            If DG_Details.RowCount = 1 Then

                sql = "Delete Consignment_Order_Main where O_ID =@O_ID and Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@O_ID", "" & O_ID)
                cmd.Parameters.AddWithValue("@Operation_Day", "" & Operation_Day)
                cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", "" & Operation_Day_Order_ID)
                cmd.Parameters.AddWithValue("@Shift_ID", "" & Shift_ID)

                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

            Else

                sql = "update Consignment_Order_Main set C_ID=@C_ID where O_ID =@O_ID and Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@C_ID", "" & C_ID)
                cmd.Parameters.AddWithValue("@O_ID", "" & O_ID)
                cmd.Parameters.AddWithValue("@Operation_Day", "" & Operation_Day)
                cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", "" & Operation_Day_Order_ID)
                cmd.Parameters.AddWithValue("@Shift_ID", "" & Shift_ID)

                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

            End If

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Fills the tile header grid from RT_HEADER in row order. The result must have at least eight
    ''' columns: seven are shown 120 wide and the eighth is hidden.
    ''' </summary>
    Sub Load_Grid_H()

        sql = " SELECT * FROM RT_HEADER RT order by row "

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_FAST_HEADER.DataSource = dt

        DG_FAST_HEADER.Columns(0).Width = 120
        DG_FAST_HEADER.Columns(1).Width = 120
        DG_FAST_HEADER.Columns(2).Width = 120
        DG_FAST_HEADER.Columns(3).Width = 120
        DG_FAST_HEADER.Columns(4).Width = 120
        DG_FAST_HEADER.Columns(5).Width = 120
        DG_FAST_HEADER.Columns(6).Width = 120
        DG_FAST_HEADER.Columns(7).Visible = False

        ' Only the first three rows are styled as tall, centred tiles; with fewer rows the
        ' indexing error is swallowed.
        Try

            For J As Short = 0 To 2
                DG_FAST_HEADER.Rows(J).DefaultCellStyle.BackColor = Color.White
                DG_FAST_HEADER.Rows(J).Height = 55
                DG_FAST_HEADER.Rows(J).DefaultCellStyle.ForeColor = Color.Black
                DG_FAST_HEADER.Rows(J).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Stores the clicked tile position as 1-based column (Header) and row (Header_Row), highlights
    ''' the cell and reloads the menu grid for that position.
    ''' </summary>
    Private Sub DG_FAST_HEADER_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_FAST_HEADER.CellClick

        Header = DG_FAST_HEADER.CurrentCell.ColumnIndex + 1
        Header_Row = DG_FAST_HEADER.CurrentCell.RowIndex + 1

        ' Highlights the clicked cell.
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionBackColor = Color.FromArgb(49, 109, 144)
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionForeColor = Color.White

        Call Load_Grid_Main()

    End Sub

    Sub Load_Grid_Main()

        Dim Row As Integer

        ' Turns the tile position into a category number, with seven tiles per row, matching the
        ' seven visible header columns. For example, column 3 of row 2 gives 3 + (2 - 1) * 7 = 10.
        Row = CInt(Header) + ((CInt(Header_Row) - 1) * 7)

        ' Each DA_FAST_SALES row of the given type holds six description IDs, c1 to c6, each
        ' joined to its own setup_description alias. A row with an ID that has no matching
        ' description drops out of the result. Columns 0 to 5 are descriptions, and columns 6 to
        ' 17 are fore/back colour pairs, two per description column.
        sql = " SELECT SD1.Description,SD2.Description,SD3.Description,SD4.Description,SD5.Description,SD6.Description,sd1.fore_Color,Sd1.Back_color,sd2.fore_Color,Sd2.Back_color,sd3.fore_Color,Sd3.Back_color,sd4.fore_Color,Sd4.Back_color,sd5.fore_Color,Sd5.Back_color,sd6.fore_Color,Sd6.Back_color   FROM DA_FAST_SALES DA, setup_description SD1, setup_description SD2, setup_description SD3, setup_description SD4, setup_description SD5, setup_description SD6 where type=@Type and sd1.id=c1 and sd2.id=c2 and sd3.id=c3 and sd4.id=c4 and sd5.id=c5 and sd6.id=c6  order by row asc "

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Type", CStr(Row))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        DG_Menu.DataSource = dt

        DG_Menu.Columns(0).Width = 150
        DG_Menu.Columns(1).Width = 150
        DG_Menu.Columns(2).Width = 150
        DG_Menu.Columns(4).Width = 150
        DG_Menu.Columns(5).Width = 150
        DG_Menu.Columns(3).Width = 150
        ' The colour columns are hidden because they are only used to style the six visible
        ' description cells.
        DG_Menu.Columns(6).Visible = False
        DG_Menu.Columns(7).Visible = False
        DG_Menu.Columns(8).Visible = False
        DG_Menu.Columns(9).Visible = False
        DG_Menu.Columns(10).Visible = False
        DG_Menu.Columns(11).Visible = False
        DG_Menu.Columns(12).Visible = False
        DG_Menu.Columns(13).Visible = False
        DG_Menu.Columns(14).Visible = False
        DG_Menu.Columns(15).Visible = False
        DG_Menu.Columns(16).Visible = False
        DG_Menu.Columns(17).Visible = False

        DG_Menu.SelectedCells(0).Selected = False

        Try

            ' Styles up to 11 rows. When J passes the last row, the inner Catch also fails on the
            ' missing row, so the outer Catch ends the loop; for example, with 5 rows the loop
            ' stops at J = 5.
            For J As Short = 0 To 10
                Try
                    ' Colours are stored as text and turned into colours by fn_Get_Color. A null
                    ' value or any conversion error gives black text on white.
                    DG_Menu.Item(0, J).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(6, J).Value.ToString)
                    DG_Menu.Item(0, J).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(7, J).Value.ToString)
                Catch
                    DG_Menu.Item(0, J).Style.ForeColor = Color.Black
                    DG_Menu.Item(0, J).Style.BackColor = Color.White
                End Try

                Try
                    DG_Menu.Item(1, J).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(8, J).Value.ToString)
                    DG_Menu.Item(1, J).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(9, J).Value.ToString)
                Catch
                    DG_Menu.Item(1, J).Style.ForeColor = Color.Black
                    DG_Menu.Item(1, J).Style.BackColor = Color.White
                End Try

                Try
                    DG_Menu.Item(2, J).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(10, J).Value.ToString)
                    DG_Menu.Item(2, J).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(11, J).Value.ToString)
                Catch
                    DG_Menu.Item(2, J).Style.ForeColor = Color.Black
                    DG_Menu.Item(2, J).Style.BackColor = Color.White
                End Try

                Try
                    DG_Menu.Item(3, J).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(12, J).Value.ToString)
                    DG_Menu.Item(3, J).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(13, J).Value.ToString)
                Catch
                    DG_Menu.Item(3, J).Style.ForeColor = Color.Black
                    DG_Menu.Item(3, J).Style.BackColor = Color.White
                End Try

                Try
                    DG_Menu.Item(4, J).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(14, J).Value.ToString)
                    DG_Menu.Item(4, J).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(15, J).Value.ToString)
                Catch
                    DG_Menu.Item(4, J).Style.ForeColor = Color.Black
                    DG_Menu.Item(4, J).Style.BackColor = Color.White
                End Try


                Try
                    DG_Menu.Item(5, J).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(16, J).Value.ToString)
                    DG_Menu.Item(5, J).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(17, J).Value.ToString)
                Catch
                    DG_Menu.Item(5, J).Style.ForeColor = Color.Black
                    DG_Menu.Item(5, J).Style.BackColor = Color.White
                End Try

                ' Rows are set to 48 pixels high so each cell can serve as a tile.
                DG_Menu.Rows(J).Height = 48

            Next

        Catch ex As Exception
            ' The outer Catch closes the shared connection; the query above has already closed it.
            con.Close()
        End Try


    End Sub

End Class

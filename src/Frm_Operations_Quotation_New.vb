' Builds and closes a quotation order. On load it either inserts a new Quotation_Main header with
' the next order number for the current operation day, day order and shift, or reopens an existing
' one. Items come from the fast-sales menu, from a stock search or as typed custom lines, and they
' are first staged in Order_Buffer under this counter and shown in DG_Submit_Order.
' B_Submit_Order_Click copies each staged row into Quotation_Details, also writes P1 and P2 lines
' to their buffer tables, and then empties the counter's staging rows. Load_Order_Items reloads
' the committed lines into DG_Details and sums the totals; there a line's discount and price can
' be edited or the line soft-deleted. The handlers share one connection, one command and many item
' fields such as Price and Total_Price, so each step fills those fields before the insert or
' update that reads them.
Imports System.Data.SqlClient
Imports System.Math
Public Class Frm_Operations_Quotation_New
    ''' <summary>
    ''' sql, cmd and adp hold only the query being run at the moment: each method sets sql, builds
    ''' cmd from it and then calls Add_Parameter, which adds to whatever cmd currently holds.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created in the Load handler from the first appSettings entry; every query opens it just
    ''' before executing and closes it right after.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Set to 0 whenever a line is staged in Order_Buffer and to 1 after B_Submit_Order_Click
    ''' commits the staged rows.
    ''' </summary>
    Dim Order_Buffer_Flag As Integer
    ''' <summary>
    ''' Keypad state for Number: 0, set by the Load handler, means the next digit replaces
    ''' T_Item_Qty, and 1 means digits are appended.
    ''' </summary>
    Dim Temp As Integer
    ''' <summary>
    ''' Discount_Flag of the chosen setup_description service; "0" keeps the client discount off
    ''' that line in Order_Grid.
    ''' </summary>
    Dim Discount_Flag As String
    ''' <summary>
    ''' "1" when the Allow Update setting is "True"; only then does clicking a committed line open
    ''' the price and discount panel.
    ''' </summary>
    Dim allow_update As String
    ''' <summary>
    ''' Quotation_Details ID of the line opened in P_Discount; B_Set_Price_Click updates exactly
    ''' that row.
    ''' </summary>
    Dim Sales_Charge_Details_ID As String
    ''' <summary>
    ''' Computed in B_Submit_Order_Click as Entry_date plus Duration minutes, and only when Duration
    ''' is not empty; otherwise whatever value it already holds is written to the P1 and P2 buffers.
    ''' </summary>
    Dim Due_Date As String
    ''' <summary>
    ''' Copied from Frm_Main.Counter at load. Order_Buffer rows carry it, so staging, reloading and
    ''' the final clean-up touch only this counter's rows.
    ''' </summary>
    Dim Counter As String
    Dim Item_Id As String
    Dim Qty As String
    ''' <summary>
    ''' Counts of lines written to the P1 and P2 buffer tables during the last submit; both are
    ''' reset to 0 at its start.
    ''' </summary>
    Dim P1 As String
    Dim P2 As String
    ''' <summary>
    ''' "1" lets a change in T_New_Price recompute T_Item_Discount; it is set by
    ''' T_New_Price_KeyPress.
    ''' </summary>
    Public Check_Trigger As String
    ''' <summary>
    ''' "0" lets a change in T_Item_Discount recompute T_New_Price, and "1" stops it. Typing a
    ''' discount digit sets "0" and typing in the price box sets "1", so the box being typed in
    ''' drives the other and the two TextChanged handlers do not keep rewriting each other.
    ''' </summary>
    Public Check_Stop_Discount As String
    Public Col_ID As String
    Public App_Date As String
    ''' <summary>
    ''' Set by the opener. "New Order" creates a header, "Open Existing" reloads one and "Report"
    ''' locks the menu; B_Close_Order_Click passes "Report" and "M" on to the closing form and
    ''' clears this field.
    ''' </summary>
    Public receiver As String
    ''' <summary>
    ''' "One" or "Many" picks which appointment details Check_Appointment_Details turns into order
    ''' lines.
    ''' </summary>
    Public Receiver_Appt As String
    ''' <summary>
    ''' Digit of the keypad button just pressed, consumed by Number.
    ''' </summary>
    Public x As String
    Public Operation_Day As String
    Public Operation_Day_Order_ID As String
    Public Shift_ID As String
    ''' <summary>
    ''' Order date as text. A new order sets it to Now converted to a string, and that same text is
    ''' sent as O_Date, so this order's header and buffer rows are found by the identical value.
    ''' </summary>
    Public Entry_date As String
    ''' <summary>
    ''' Header and Header_Row are the 1-based column and row of the last clicked DG_FAST_HEADER
    ''' cell; Load_Grid_Main and Order_Grid turn them into DA_FAST_SALES keys.
    ''' </summary>
    Public Header As String
    Public Header_Row As String
    Public A_ID As String
    Public Row As String
    Public Column As String
    ''' <summary>
    ''' Order number of the open quotation. Together with Operation_Day, Operation_Day_Order_ID and
    ''' Shift_ID, or with Entry_date as O_Date, it is the key the header, detail and buffer queries
    ''' filter on. For an "Open Existing" load it and Entry_date must be set before the form is
    ''' shown.
    ''' </summary>
    Public O_ID As String
    Public Service_ID As String
    Public Description As String
    Public Price As String
    Public Total_Price As String
    Public Category As String
    Public Item_Discount As String
    Public Final_Price As String
    Public Order_Return_Flag As String
    ''' <summary>
    ''' Minutes added to Entry_date to get Due_Date; when empty, Due_Date is left as it was.
    ''' </summary>
    Public Duration As String
    Public Payment_Method As String
    Public Client_Room As String
    Public Room As String
    Public Therapist As String
    Public Therapist_Id As String
    Public Room_ID As String
    ''' <summary>
    ''' Client of the order; while it is empty, menu items, custom lines and stock items are
    ''' refused.
    ''' </summary>
    Public C_ID As String
    Public Balance_Before As String
    Public Mobile As String
    Public Email As String
    Public Address As String
    ''' <summary>
    ''' Client discount as a percentage, so "10" takes 10% off a line; empty or "0" means none.
    ''' </summary>
    Public Client_Discount As String
    Public TYPE As String
    Public Cost_Price As String
    Public MOF As String
    Public Package_Flag As String
    ''' <summary>
    ''' "1" makes the Load handler close the order at once and open the closing form with a CASH or
    ''' VISA receiver.
    ''' </summary>
    Public Cash As String
    Public Discount As String
    Public D_ID As String
    ''' <summary>
    ''' Soft-deletes the selected committed line. The row stays in Quotation_Details with
    ''' Delete_Flag '1', and Load_Order_Items, which reads only delete_flag '0', drops it from the
    ''' grid and the totals.
    ''' </summary>
    Private Sub B_Delete_Item_Click(sender As Object, e As EventArgs) Handles B_Delete_Item.Click
        ' With an access right of "0" the button does nothing.
        If Frm_Login.T_Access_Right.Text <> "0" Then
            Dim message, title As String
            Dim buttons As Object
            Dim result As Object
            message = "Are you sure you want to Delete the Selected Entry ?"
            buttons = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
            title = "Confirm Delete !"
            result = Cls_Other_Functions.LocalizedMsgBox(message, buttons, title)
            If result = MsgBoxResult.Yes Then
                ' DG_Details has one column ahead of the query's columns, so ITEM is column 1,
                ' Final_Price 6, Category 7, the row ID 8, TYPE 9, Item_ID 10 and the line cost
                ' 11.
                Description = DG_Details.Item(1, DG_Details.SelectedRows(0).Index).Value.ToString()
                Price = DG_Details.Item(2, DG_Details.SelectedRows(0).Index).Value.ToString()
                Qty = DG_Details.Item(3, DG_Details.SelectedRows(0).Index).Value.ToString
                Total_Price = DG_Details.Item(4, DG_Details.SelectedRows(0).Index).Value.ToString
                Item_Discount = DG_Details.Item(5, DG_Details.SelectedRows(0).Index).Value.ToString
                Final_Price = DG_Details.Item(6, DG_Details.SelectedRows(0).Index).Value.ToString
                Category = DG_Details.Item(7, DG_Details.SelectedRows(0).Index).Value.ToString()
                TYPE = DG_Details.Item(9, DG_Details.SelectedRows(0).Index).Value.ToString()
                Service_ID = DG_Details.Item(10, DG_Details.SelectedRows(0).Index).Value.ToString()
                sql = " Update Quotation_Details set Delete_Flag='1',Delete_Date=@Delete_Date,Delete_User =@Delete_User where ID= @ID"
                cmd = New SqlCommand(sql, con)
                ' CStr(Now) sends the deletion time as text in the current culture's format.
                Add_Parameter("@Delete_Date", CStr(Now))
                Add_Parameter("@Delete_User", Frm_Login.T_USER.Text.ToUpper())
                Add_Parameter("@ID", DG_Details.Item(8, DG_Details.SelectedRows(0).Index).Value.ToString())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' Hides the edit panel, because the line it was showing may be the one just
                ' removed.
                P_Discount.Visible = False
                Load_Order_Items()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Backspace passes through untouched. Any other key is accepted only if it is a digit and the
    ''' text with that digit appended stays at or below 100: for "10", typing "0" gives 100 and is
    ''' kept, while typing "5" gives 105 and is rejected. The check assumes the caret is at the end,
    ''' and a decimal point is never accepted.
    ''' </summary>
    Private Sub T_Item_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Item_Discount.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) Then
            If Char.IsNumber(e.KeyChar) Then
                Dim finalString As String = T_Item_Discount.Text + e.KeyChar.ToString()
                If CDbl(finalString) <= 100 Then
                    e.Handled = False
                    ' Marks the discount box as the driver, so T_Item_Discount_TextChanged
                    ' recomputes the price.
                    Check_Stop_Discount = "0"
                Else
                    e.Handled = True
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Accepts digits and backspace only. Every accepted key sets Check_Stop_Discount and
    ''' Check_Trigger to "1", so the price being typed recomputes the discount and the resulting
    ''' discount change does not rewrite the price.
    ''' </summary>
    Private Sub T_New_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_New_Price.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            Check_Stop_Discount = "1"
            If Asc(e.KeyChar) = 46 Then
                Check_Trigger = "0"
            Else
                Check_Trigger = "1"
            End If

            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub T_Item_Discount_TextChanged(sender As Object, e As EventArgs) Handles T_Item_Discount.TextChanged
        Try
            If Check_Stop_Discount = "0" Then
                ' New price = total less total × 1% × discount. A total of 50 with a discount of
                ' 20 gives 50 − 10 = 40; Total_Price is the line total loaded when the line was
                ' opened.
                T_New_Price.Text = Total_Price - (Total_Price) * 0.01 * T_Item_Discount.Text
            End If
        Catch
            ' An empty or non-numeric discount, such as after backspacing it clear, lands here and
            ' shows the line's undiscounted total.
            T_New_Price.Text = Total_Price
        End Try
    End Sub

    Private Sub T_New_Price_TextChanged(sender As Object, e As EventArgs) Handles T_New_Price.TextChanged
        Try
            If Check_Trigger = "1" Then
                ' Works the discount back from the price as (total − new price) / (1% of total),
                ' rounded to two places. A total of 80 and a new price of 60 give 20 / 0.8 = 25.
                T_Item_Discount.Text = Math.Round((Total_Price - CDbl(T_New_Price.Text)) / (0.01 * Total_Price), 2)
            End If
        Catch
            ' A price box that is empty or not a number shows a discount of 0.
            T_Item_Discount.Text = "0"
        End Try
    End Sub

    ''' <summary>
    ''' Writes the panel's discount and price onto the line with ID Sales_Charge_Details_ID, then
    ''' reloads the committed lines so the totals follow.
    ''' </summary>
    Private Sub B_Set_Price_Click(sender As Object, e As EventArgs) Handles B_Set_Price.Click
        If T_Item_Discount.Text <> "" And T_New_Price.Text <> "" Then
            ' A new price typed as "0" or "0.00" is stored as final_price 0.01 rather than zero;
            ' the @Final_Price parameter is still added but that statement does not reference it.
            If T_New_Price.Text = "0" Or T_New_Price.Text = "0.00" Then
                sql = " Update Quotation_Details set Item_Discount =@Item_Discount, final_price =N'" & "0.01" & "' where ID = @ID"
            Else
                sql = " Update Quotation_Details set Item_Discount =@Item_Discount, final_price =@Final_Price where ID = @ID"
            End If

            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Item_Discount", T_Item_Discount.Text)
            Add_Parameter("@Final_Price", T_New_Price.Text)
            Add_Parameter("@ID", Sales_Charge_Details_ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Load_Order_Items()
            P_Discount.Visible = False
        Else
            Cls_Other_Functions.LocalizedMsgBox("New Price and Item Discounts are Mandatory")
        End If
    End Sub
    ''' <summary>
    ''' Opens the lookup form and tells it, through T_Receiver, which form asked.
    ''' </summary>
    Private Sub B_Load_Supplier_Click(sender As Object, e As EventArgs) Handles BP_Load_Supplier.Click
        Frm_LookUp.T_Receiver.Text = "Quotation New"
        Frm_LookUp.Show()
    End Sub
    ''' <summary>
    ''' Searches in-stock, not-deleted items. It matches the barcode exactly when T_Barcode has
    ''' text, and otherwise finds descriptions containing T_Description. The General and Choice
    ''' column headings come from Frm_Main and are spliced into the SQL as aliases. Both parameters
    ''' are added whichever query runs.
    ''' </summary>
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        If T_Barcode.Text <> "" Then
            sql = " select ID,Entry_Date,Barcode,Description,Category,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" &
                                 Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',QTY,Selling_Price_USd, Selling_Price_LBP,Selling_Price_Eur,Cost_Price_USD,Cost_Price_LBP,Cost_Price_EUR,Brand,Choice2 as  '" &
                                 Frm_Main.Choice2 & "',Image_File_Name,Image_File_Directory from stock where Barcode=@Barcode and delete_Flag='0' and QTY >0 order by category,Entry_Date,description asc"
        Else
            sql = " select ID,Entry_Date,Barcode,Description,Category,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" &
                Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',QTY,Selling_Price_USd, Selling_Price_LBP,Selling_Price_Eur,Cost_Price_USD,Cost_Price_LBP,Cost_Price_EUR,Brand,Choice2 as  '" &
                Frm_Main.Choice2 & "',Image_File_Name,Image_File_Directory from stock where Description like N'%' + @Description + N'%' and QTY >0 and delete_Flag='0' order by category,Entry_Date,description asc"
        End If
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Barcode", T_Barcode.Text)
        Add_Parameter("@Description", T_Description.Text.ToString())
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Main.DataSource = dt
        With DG_Main
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG_Main"
        End With
        ' DG_Main has two columns ahead of the query's, column 1 being the image column. So ID is
        ' column 2, Description 5, the USD, LBP and EUR selling prices 13 to 15, the cost prices
        ' 16 to 18 and Image_File_Directory 22; the ID and cost columns are hidden here.
        DG_Main.Columns(2).Visible = False
        DG_Main.Columns(16).Visible = False
        DG_Main.Columns(17).Visible = False
        DG_Main.Columns(18).Visible = False
        Try
            Dim i As Int16 = 0
            ' The loop stops at Rows.Count - 1 to leave out the trailing new row. The body always
            ' runs at least once. An image file that cannot be opened leaves only its own row
            ' without a picture; any other failure ends the loop through the Catch.
            Do

                ' The Image setting is read again for every row. When it is on, each row is 90
                ' pixels high to show its picture; when it is off, the image and file columns are
                ' hidden.
                If System.Configuration.ConfigurationManager.AppSettings.Get("Image") = "True" Then
                    DG_Main.Columns(1).Visible = True
                    DG_Main.Columns(21).Visible = True
                    DG_Main.Columns(22).Visible = True
                    ' Image_File_Directory (column 22) is used as the full path of the image file. It is read
                    ' through a managed stream: under Mono, FromFile hands the "\" in the path to GDI+ unmapped.
                    Try
                        DG_Main.Rows(i).Cells(1).Value = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DG_Main.Item(22, i).Value.ToString)))
                    Catch
                    End Try
                    DG_Main.Rows(i).Height = 90
                Else
                    DG_Main.Columns(1).Visible = False
                    DG_Main.Columns(21).Visible = False
                    DG_Main.Columns(22).Visible = False
                End If


                i += 1
            Loop Until i = DG_Main.Rows.Count - 1

        Catch
        End Try

        ' Requires column 1 to be a DataGridViewImageColumn; Stretch fits each picture to its
        ' cell.
        DirectCast(DG_Main.Columns(1), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
        ' Two rows means a single match plus the trailing new row, so that match is added to the
        ' order straight away as if it had been clicked.
        If DG_Main.RowCount = 2 Then
            DG_Main_CellContentClick(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Closes the order only when it has committed lines and nothing left in staging. A DG_Details
    ''' RowCount of 1 means only the new row, so there are no lines; more than one row in
    ''' DG_Submit_Order means staged rows not yet submitted.
    ''' </summary>
    Private Sub B_Close_Order_Click(sender As Object, e As EventArgs) Handles B_Close_Order.Click
        If DG_Details.RowCount = 1 Then
            Cls_Other_Functions.LocalizedMsgBox("You Can't Close and empty Order")
        Else
            If DG_Submit_Order.RowCount > 1 Then
                Cls_Other_Functions.LocalizedMsgBox("You Have Pending Order for submission")
            Else
                Dim message, title As String
                Dim buttons As Object
                Dim result As Object
                message = "Are you sure you want to Close Order #" + O_ID + " ?"
                buttons = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
                title = "Confirm Delete !"
                result = Cls_Other_Functions.LocalizedMsgBox(message, buttons, title)
                If result = MsgBoxResult.Yes Then
                    ' Marks the header closed and records A_ID, Col_ID and C_ID. The O_status '0'
                    ' condition keeps an already closed header from being rewritten.
                    sql = " Update Quotation_Main set A_ID=@A_ID,Col_ID=@Col_ID,C_ID=@C_ID,O_status ='1' where O_ID =@O_ID  and O_date=@O_Date and O_status='0'"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@A_ID", A_ID)
                    Add_Parameter("@Col_ID", Col_ID)
                    Add_Parameter("@C_ID", C_ID)
                    Add_Parameter("@O_ID", O_ID)
                    Add_Parameter("@O_Date", Entry_date)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    ' A client discount adds a fixed remark on the closing form.
                    If Client_Discount <> "" And Client_Discount <> "0" Then
                        Frm_Operation_Close_Quotation_Order.T_Remarks.Text = "Fidelity Client Discount"
                    End If
                    If A_ID = "" Then
                        A_ID = "0"
                    End If
                    ' Hands the order's keys, client, room and shift fields to the closing form
                    ' before it is shown.
                    Frm_Operation_Close_Quotation_Order.A_ID = A_ID
                    Frm_Operation_Close_Quotation_Order.Col_Id = Col_ID
                    Frm_Operation_Close_Quotation_Order.T_O_ID.Text = O_ID
                    Frm_Operation_Close_Quotation_Order.T_Entry_Date.Text = Entry_date
                    Frm_Operation_Close_Quotation_Order.Client = T_Client_Name.Text
                    Frm_Operation_Close_Quotation_Order.Client_Room = Client_Room
                    Frm_Operation_Close_Quotation_Order.T_Operation_Day.Text = Operation_Day
                    Frm_Operation_Close_Quotation_Order.T_Operation_Day_Order_ID.Text = Operation_Day_Order_ID
                    Frm_Operation_Close_Quotation_Order.T_Shift_ID.Text = Shift_ID
                    If CB_Send_SMS.Checked = True Then
                        Frm_Operation_Close_Quotation_Order.CB_Send_SMS.Checked = True
                    End If
                    If CB_Send_Email.Checked = True Then
                        Frm_Operation_Close_Quotation_Order.CB_Send_Email.Checked = True
                    End If

                    ' "Report" and "M" are passed on to the closing form and then cleared from
                    ' this form's receiver.
                    If receiver = "Report" Then
                        Frm_Operation_Close_Quotation_Order.Receiver = "Report"
                        receiver = ""
                    ElseIf receiver = "M" Then
                        Frm_Operation_Close_Quotation_Order.Receiver = "M"
                        Frm_Operation_Close_Quotation_Order.T_Operation_Day.Text = Operation_Day
                        Frm_Operation_Close_Quotation_Order.T_Operation_Day_Order_ID.Text = Operation_Day_Order_ID
                        Frm_Operation_Close_Quotation_Order.T_Shift_ID.Text = Shift_ID
                        receiver = ""
                    End If
                    Frm_Operation_Close_Quotation_Order.C_ID = C_ID
                    If receiver = "M" Then
                        Frm_Operation_Close_Quotation_Order.Receiver = "M"
                    End If
                    Frm_Operation_Close_Quotation_Order.Show()
                    ' Closing this form runs FormClosing, which finds committed lines and saves
                    ' C_ID on the header again.
                    Me.Close()
                End If
            End If
        End If
    End Sub
    Private Sub Frm_Operations_Quotation_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' AppSettings.Get(0) returns the first appSettings entry, so the connection string has to
        ' stay first in the configuration file.
        con.ConnectionString = (System.Configuration.ConfigurationManager.AppSettings.Get(0))
        ' Both start at "0" so that the room and therapist checks in DG_Menu_CellClick, which
        ' reject only empty values, pass unless something else sets them.
        Therapist_Id = "0"
        Room_ID = "0"

        If System.Configuration.ConfigurationManager.AppSettings.Get("Stock") = "True" Then
            CB_Stock_Item.Visible = True
        Else
            CB_Stock_Item.Visible = False
        End If
        ' Stock Priority "1" checks the stock box. A change of checked state runs
        ' CB_Stock_Item_CheckedChanged, which shows the stock search in place of the menu.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Stock Priority") = "1" Then
            CB_Stock_Item.Checked = True
        Else
            CB_Stock_Item.Checked = False
        End If

        ' The Services setting controls both the fast-sales header grid and the custom-price
        ' checkbox.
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
        ' Send SMS Auto pre-checks the SMS box even when Send SMS hides it; B_Close_Order_Click
        ' copies the checked state to the closing form.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Send SMS Auto") = "True" Then
            CB_Send_SMS.Checked = True
        Else
            CB_Send_SMS.Checked = False
        End If
        If System.Configuration.ConfigurationManager.AppSettings.Get("Send Email") = "True" Then
            CB_Send_Email.Visible = True
        Else
            CB_Send_Email.Visible = False
        End If

        ' The order belongs to the operation day, day order and shift shown on Frm_Main when this
        ' form loads.
        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        Shift_ID = Frm_Main.T_Shift_ID.Text
        Counter = Frm_Main.Counter
        Load_Grid_H()
        Temp = 0

        ' A new order takes the highest O_ID for this operation day, day order and shift, plus
        ' one. A maximum of 7 gives 8, while no rows (MAX returns NULL, read as empty) or a failed
        ' read gives 1.
        If receiver = "New Order" Then
            sql = " Select max(O_ID) from Quotation_Main where Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID "
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Operation_Day", Operation_Day)
            Add_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
            Add_Parameter("@Shift_ID", Shift_ID)
            adp = New SqlDataAdapter(cmd)
            Dim d = New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(d)
            con.Close()
            DG_Temp.DataSource = d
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
            L_Order_Number.Text = "Order#" + O_ID

            ' Now is stored as text. This exact string is written as O_Date here and used as
            ' O_Date for every buffer row and lookup of this order.
            Entry_date = Now
            If Col_ID = "" Then
                Col_ID = "0"
            End If
            If A_ID = "" Then
                A_ID = "0"
            End If
            ' Inserts the open header with status '0', a zero subtotal, discount and total, and
            ' this counter.
            sql = " Insert into Quotation_Main (Col_Id,A_ID,O_Id,O_Date,O_Status,Subtotal,Discount,Total,Operation_Day,Operation_Day_Order_ID,Shift_ID,I_ID,Payment_Flag,Delete_Flag,Counter) values ( @Col_ID,@A_ID,@O_ID,@O_Date,'" & "0" & "','" & "0" & "','" & "0" & "','" & "0" & "',@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'" & "0" & "','" & "0" & "','" & "0" & "',@Counter)"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Col_ID", Col_ID)
            Add_Parameter("@A_ID", A_ID)
            Add_Parameter("@O_ID", O_ID)
            Add_Parameter("@O_Date", Entry_date)
            Add_Parameter("@Operation_Day", Operation_Day)
            Add_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
            Add_Parameter("@Shift_ID", Shift_ID)
            Add_Parameter("@Counter", Counter)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        ElseIf receiver = "Open Existing" Then
            ' An existing order keeps the O_ID and Entry_date set by the opener and only reloads
            ' its committed lines.
            L_Order_Number.Text = "Order#" + O_ID
            Load_Order_Items()
        End If
        ' Fills the custom-description list. The loop stops before DG_Temp's last row, and any
        ' failure, such as on an empty result, ends it through the Catch.
        sql = " select Customized_Description FROM Setup_Customized_Description "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Try
            Dim i As Int16 = 0
            Do
                CB_Customized_Description.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                i += 1
            Loop Until i = DG_Temp.Rows.Count - 1
        Catch

        End Try
        ' This call may stage the appointment's services, submit them and close the form before
        ' the rest of Load runs.
        Check_Appointment_Details()
        Try
            ' Closes the payment form if it is open; errors from that call are ignored.
            Frm_Operations_Order_Payment.Close()
        Catch
        End Try
        ' With Cash "1" the order is closed immediately, as in B_Close_Order_Click but without the
        ' confirmation or the checks for lines. The payment method selects a VISA or CASH
        ' receiver, and Discount is passed along.
        If Cash = "1" Then
            sql = " Update Quotation_Main set A_ID=@A_ID,Col_ID=@Col_ID,C_ID=@C_ID,O_status ='1' where O_ID =@O_ID  and O_date=@O_Date and O_status='0'"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@A_ID", A_ID)
            Add_Parameter("@Col_ID", Col_ID)
            Add_Parameter("@C_ID", C_ID)
            Add_Parameter("@O_ID", O_ID)
            Add_Parameter("@O_Date", Entry_date)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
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
            Frm_Operation_Close_Quotation_Order.T_Operation_Day.Text = Operation_Day
            Frm_Operation_Close_Quotation_Order.T_Operation_Day_Order_ID.Text = Operation_Day_Order_ID
            Frm_Operation_Close_Quotation_Order.T_Shift_ID.Text = Shift_ID
            Frm_Operation_Close_Quotation_Order.C_ID = C_ID
            If Payment_Method = "VISA" Then
                Frm_Operation_Close_Quotation_Order.Receiver = "VISA"
            Else
                Frm_Operation_Close_Quotation_Order.Receiver = "CASH"
            End If
            Frm_Operation_Close_Quotation_Order.Discount = Discount
            Frm_Operation_Close_Quotation_Order.Show()
            Me.Close()
        End If
        ' At 1024x768 the three item grids are narrowed to fit.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Screen Resolution") = "1024x768" Then
            DG_FAST_HEADER.Width = 750
            DG_Main.Width = 800
            DG_Menu.Width = 770
        End If
        ' Sales Grid Height must be a whole number; it sets the height of both the committed-lines
        ' grid and the staging grid.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Sales Grid Height") <> "" Then

            DG_Details.Height = CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Sales Grid Height"))
            DG_Submit_Order.Height = CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Sales Grid Height"))
        End If


        ' The cost total is shown only when this setting is exactly "True".
        If System.Configuration.ConfigurationManager.AppSettings.Get("Quotation Total Cost Visible") <> "True" Then
            L_Total_Cost.Visible = False
            T_Total_Cost.Visible = False
        Else
            L_Total_Cost.Visible = True
            T_Total_Cost.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Blocks closing while staged rows wait for submission. Otherwise a header with committed
    ''' lines gets the current C_ID, and a header with none is deleted, so an abandoned new order
    ''' leaves no empty Quotation_Main row. Database errors here are swallowed, so the form still
    ''' closes.
    ''' </summary>
    Private Sub Frm_Operations_Quotation_New_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If DG_Submit_Order.RowCount > 1 Then
            Cls_Other_Functions.LocalizedMsgBox("You Have Pending Order for submission")
            e.Cancel = True
        Else
            Try
                If DG_Details.RowCount <> 1 Then
                    sql = "update Quotation_Main set C_ID=@C_ID where O_ID =@O_ID and Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@C_ID", C_ID)
                    Add_Parameter("@O_ID", O_ID)
                    Add_Parameter("@Operation_Day", Operation_Day)
                    Add_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
                    Add_Parameter("@Shift_ID", Shift_ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Else
                    sql = "Delete Quotation_Main where O_ID =@O_ID and Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@O_ID", O_ID)
                    Add_Parameter("@Operation_Day", Operation_Day)
                    Add_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
                    Add_Parameter("@Shift_ID", Shift_ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
            Catch
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Loads the fast-sales header grid from RT_HEADER with seven visible 120-pixel columns and the
    ''' eighth hidden. It styles the first three rows as 55-pixel white cells; fewer than three rows
    ''' end the styling loop through the Catch.
    ''' </summary>
    Sub Load_Grid_H()
        sql = " SELECT * FROM RT_HEADER RT order by row "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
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

        Try
            Dim i As Int16 = 0
            Do
                DG_FAST_HEADER.Rows(i).DefaultCellStyle.BackColor = Color.White
                DG_FAST_HEADER.Rows(i).Height = 55
                DG_FAST_HEADER.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DG_FAST_HEADER.Rows(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                i += 1
            Loop Until i = 3

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Turns a booked appointment into order lines and submits them at once. It runs only for a
    ''' non-empty, non-zero A_ID with Receiver_Appt "One" (the live details of that appointment) or
    ''' "Many" (the live details for client C_ID on App_Date).
    ''' </summary>
    Sub Check_Appointment_Details()
        If A_ID <> "" And A_ID <> "0" Then
            If Receiver_Appt = "One" Or Receiver_Appt = "Many" Then
                If Receiver_Appt = "One" Then
                    ' The query returns description, price, a literal quantity of '1', the price
                    ' again as line total, the service ID, category, therapist and room, in the
                    ' column order the loop below reads.
                    sql = "Select SD.Description,SD.Price,'1',SD.Price,SD.ID,sd.Category,AD.Therapist_ID,Ad.Room_Id from Setup_Description SD,Appointment_Details AD where SD.id=AD.Service_Id and AD.Delete_Flag='0' and Ad.A_ID =@A_ID"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@A_ID", A_ID)
                    adp = New SqlDataAdapter(cmd)
                    Dim dt13 = New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt13)
                    con.Close()
                    DG_Temp.DataSource = dt13
                ElseIf Receiver_Appt = "Many" Then

                    sql = "Select SD.Description,SD.Price,'1',SD.Price,SD.ID,sd.Category,AD.Therapist_ID,Ad.Room_Id  from Setup_Description SD,Appointment_Details AD where SD.id=AD.Service_Id and AD.Delete_Flag='0' and ad.App_Date =@App_Date and C_ID=@C_ID"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@App_Date", App_Date)
                    Add_Parameter("@C_ID", C_ID)
                    adp = New SqlDataAdapter(cmd)
                    Dim dt13 = New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt13)
                    con.Close()
                    DG_Temp.DataSource = dt13
                End If

                ' Each detail becomes a SERVICE buffer row with zero cost and zero discount, so
                ' its final price equals its total. The loop stops at RowCount − 1 to leave out
                ' DG_Temp's trailing row.
                Dim i = 0
                Do
                    Description = DG_Temp.Item(0, i).Value.ToString
                    Price = DG_Temp.Item(1, i).Value.ToString
                    Qty = DG_Temp.Item(2, i).Value.ToString
                    Total_Price = DG_Temp.Item(3, i).Value.ToString
                    Service_ID = DG_Temp.Item(4, i).Value.ToString
                    Category = DG_Temp.Item(5, i).Value.ToString
                    Therapist_Id = DG_Temp.Item(6, i).Value.ToString
                    Room_ID = DG_Temp.Item(7, i).Value.ToString
                    sql = " Insert into Order_Buffer (O_ID,O_Date,Item_ID,description,Cost_Price,Price,qty,Total_Price,Item_Discount,Final_Price,Category,Room_ID,Therapist_ID,Counter,TYPE) " & "values (@O_ID,@O_Date,@Item_ID,@Description,'" & "0" & "',@Price,@Qty,@Total_Price,'" & "0" & "',@Total_Price,@Category,@Room_ID,@Therapist_ID,@Counter,'" & "SERVICE" & "')"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@O_ID", O_ID)
                    Add_Parameter("@O_Date", Entry_date)
                    Add_Parameter("@Item_ID", Service_ID)
                    Add_Parameter("@Description", Description)
                    Add_Parameter("@Price", Price)
                    Add_Parameter("@Qty", Qty)
                    Add_Parameter("@Total_Price", Total_Price)
                    Add_Parameter("@Category", Category)
                    Add_Parameter("@Room_ID", Room_ID)
                    Add_Parameter("@Therapist_ID", Therapist_Id)
                    Add_Parameter("@Counter", Counter)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                    i += 1
                Loop Until i = DG_Temp.RowCount - 1

                ' Shows the staged rows, commits them through the submit handler, then closes the
                ' form, which runs FormClosing.
                Load_Order_Buffer()
                B_Submit_Order_Click(Nothing, Nothing)

                Close()


            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the clicked header cell as a 1-based column and row, highlights it and loads its
    ''' menu.
    ''' </summary>
    Private Sub DG_FAST_HEADER_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_FAST_HEADER.CellClick
        Header = DG_FAST_HEADER.CurrentCell.ColumnIndex + 1
        Header_Row = DG_FAST_HEADER.CurrentCell.RowIndex + 1

        DG_FAST_HEADER.[Item](DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionBackColor = Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(144, Byte), Integer))
        DG_FAST_HEADER.[Item](DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionForeColor = Color.White
        Load_Grid_Main()
    End Sub

    Sub Load_Grid_Main()
        Dim Row_Index As Integer
        ' Header cells are numbered row by row, seven per row. Column 3 of row 2 gives 3 + 1 × 7 =
        ' 10, so the menu shows the DA_FAST_SALES rows whose type is 10.
        Row_Index = CInt(Header) + (CInt(Header_Row) - 1) * 7
        ' Each DA_FAST_SALES row holds six service IDs, c1 to c6, and the query joins each one to
        ' setup_description for its name; a row with any ID missing from setup_description drops
        ' out.
        sql = " SELECT SD1.Description,SD2.Description,SD3.Description,SD4.Description,SD5.Description,SD6.Description " &
                " FROM DA_FAST_SALES DA, setup_description SD1, setup_description SD2, setup_description SD3, setup_description SD4, setup_description SD5, setup_description SD6 where type=@Type and sd1.id=c1 and sd2.id=c2 and sd3.id=c3 and sd4.id=c4 and sd5.id=c5 and sd6.id=c6  order by row asc "
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Type", CStr(Row_Index))
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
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
    End Sub

    ''' <summary>
    ''' Adding a menu item needs a client and, when the Appointment setting is "True", a room and a
    ''' therapist.
    ''' </summary>
    Private Sub DG_Menu_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_Menu.CellClick
        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Selection is Mandatory")
        ElseIf Room_ID = "" And System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            Cls_Other_Functions.LocalizedMsgBox("Room Selection is Mandatory")
        ElseIf Therapist_Id = "" And System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            Cls_Other_Functions.LocalizedMsgBox("Therapist Selection is Mandatory")
        Else
            ' Each header cell owns ten DA_FAST_SALES rows, so a click on menu row 11 would reach
            ' into the next cell's block and is ignored.
            If DG_Menu.CurrentCell.RowIndex + 1 <> 11 Then
                Order_Grid()
            End If
        End If
    End Sub

    Sub Order_Grid()
        Row = DG_Menu.CurrentCell.RowIndex + 1
        DG_Details.Visible = True
        Column = DG_Menu.CurrentCell.ColumnIndex + 1
        ' Maps the menu click back to its DA_FAST_SALES row: menu row, plus 10 per header column,
        ' plus 70 per header row. Menu row 4 under header column 3 of row 2 gives 4 + 20 + 70 =
        ' 94.
        Row = CInt(Row) + (CInt(Header) - 1) * 10 + (CInt(Header_Row) - 1) * 70
        ' The clicked menu column picks which of c1 to c6 holds the service ID.
        If Column = "1" Then
            sql = " select c1 from da_fast_sales where row =@Row "
        ElseIf Column = "2" Then
            sql = " select c2 from da_fast_sales where row =@Row"
        ElseIf Column = "3" Then
            sql = " select c3 from da_fast_sales where row =@Row"
        ElseIf Column = "4" Then
            sql = " select c4 from da_fast_sales where row =@Row"
        ElseIf Column = "5" Then
            sql = " select c5 from da_fast_sales where row =@Row"
        ElseIf Column = "6" Then
            sql = " select c6 from da_fast_sales where row =@Row"
        End If
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Row", Row)
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Service_ID = ""
        Try
            Service_ID = DG_Temp.Item(0, 0).Value.ToString.Trim
        Catch

        End Try
        ' An empty cell or an ID of "0" means there is no service there, and nothing is staged.
        If Service_ID <> "" And Service_ID <> "0" Then

            sql = " select description,Price,Category,Discount_Flag  from setup_description where id =@ID"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@ID", Service_ID)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 = New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            DG_Temp.DataSource = dt1
            Description = DG_Temp.Item(0, 0).Value.ToString
            Price = DG_Temp.Item(1, 0).Value.ToString
            Category = DG_Temp.Item(2, 0).Value.ToString
            Discount_Flag = DG_Temp.Item(3, 0).Value.ToString
            ' An empty quantity counts as one.
            If T_Item_Qty.Text = "" Then
                T_Item_Qty.Text = "1"
            End If

            ' Line total = price × quantity, so a price of 25 and a quantity of 3 give 75.
            Total_Price = DG_Temp.Item(1, 0).Value.ToString * T_Item_Qty.Text

            ' No reduction applies when the client has no discount or the item's Discount_Flag is
            ' "0". In both cases the line's copy is set to "0"; the client's discount is kept.
            Dim Line_Discount As String = Client_Discount
            If Line_Discount = "" Or Discount_Flag = "0" Then
                Line_Discount = "0"
            End If
            ' Final = total − total × 1% × discount. With a 10% client discount the 75 becomes 75
            ' − 7.5 = 67.5.
            Final_Price = (Total_Price) - ((Total_Price) * 0.01) * Line_Discount
            ' Without appointments, room and therapist are stored as 0.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "False" Then
                Room_ID = 0
                Therapist_Id = 0
            End If
            ' Staged as a SERVICE row with zero cost, the discount actually applied to this line,
            ' and the chosen room and therapist.
            sql = " Insert into Order_Buffer (O_ID,O_Date,Item_ID,description,Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Therapist_Id,Room_Id,Counter,TYPE) " &
        "values (@O_ID,@O_Date,@Item_ID,@Description,@Price,'" & "0" & "',@Qty,@Total_Price,@Item_Discount,@Final_Price,@Category,@Therapist_Id,@Room_Id,@Counter,'" & "SERVICE" & "')"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@O_ID", O_ID)
            Add_Parameter("@O_Date", Entry_date)
            Add_Parameter("@Item_ID", Service_ID)
            Add_Parameter("@Description", Description)
            Add_Parameter("@Price", Price)
            Add_Parameter("@Qty", T_Item_Qty.Text)
            Add_Parameter("@Total_Price", Total_Price)
            Add_Parameter("@Item_Discount", Line_Discount)
            Add_Parameter("@Final_Price", Final_Price)
            Add_Parameter("@Category", Category)
            Add_Parameter("@Therapist_Id", Therapist_Id)
            Add_Parameter("@Room_Id", Room_ID)
            Add_Parameter("@Counter", Counter)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' Category is cleared after the insert; B_Add_Click and stock clicks send the Category
            ' field as it stands.
            Category = ""
            Order_Buffer_Flag = 0
            Load_Order_Buffer()
            T_Item_Qty.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Shows this order's staged rows for this counter, matching O_Date against the Entry_date
    ''' text. DG_Submit_Order has one column ahead of the query's, so description is column 1,
    ''' Category 7, ID 8, Item_ID 9, TYPE 10, cost 11, therapist 12 and room 13, and columns 7 to 13
    ''' are hidden. The submit button and grid appear only when there is a row beyond the trailing
    ''' new row.
    ''' </summary>
    Sub Load_Order_Buffer()
        sql = " Select description,Price,qty,Total_Price,Item_Discount,Final_Price,Category,ID,Item_ID,TYPE,Cost_Price,Therapist_Id,Room_Id from Order_buffer where O_id=@O_ID and O_Date=@O_Date and counter=@Counter "
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@O_ID", O_ID)
        Add_Parameter("@O_Date", Entry_date)
        Add_Parameter("@Counter", Counter)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_Submit_Order.DataSource = dt1
        DG_Submit_Order.Columns(7).Visible = False
        DG_Submit_Order.Columns(8).Visible = False
        DG_Submit_Order.Columns(9).Visible = False
        DG_Submit_Order.Columns(10).Visible = False
        DG_Submit_Order.Columns(11).Visible = False
        DG_Submit_Order.Columns(12).Visible = False
        DG_Submit_Order.Columns(13).Visible = False
        If DG_Submit_Order.RowCount > 1 Then
            B_Submit_Order.Visible = True
            DG_Submit_Order.Visible = True
        Else
            B_Submit_Order.Visible = False
            DG_Submit_Order.Visible = False
        End If

    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicking a staged row other than the trailing new row offers to delete it from Order_Buffer
    ''' by the ID in column 8; the grid is reloaded whatever the answer.
    ''' </summary>
    Private Sub DG_Submit_Order_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Submit_Order.CellContentClick
        If DG_Submit_Order.SelectedRows(0).Index <> DG_Submit_Order.RowCount - 1 Then
            Dim message, title As String
            Dim buttons As Object
            Dim result As Object
            message = "Are you sure you want to Delete the Selected Entry ?"
            buttons = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
            title = "Confirm Delete !"
            result = Cls_Other_Functions.LocalizedMsgBox(message, buttons, title)
            If result = MsgBoxResult.Yes Then
                sql = " Delete Order_Buffer  where ID= @ID"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@ID", DG_Submit_Order.Item(8, DG_Submit_Order.SelectedRows(0).Index).Value.ToString())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
            Load_Order_Buffer()
        End If
    End Sub

    ''' <summary>
    ''' Commits the staged rows. Each becomes a Quotation_Details line, with qty_R equal to qty and
    ''' the login user as Employee. P1 and P2 lines are also written, with therapist and room names,
    ''' to the matching buffer table: the C1 pair when the Appointment setting is "True" and the C2
    ''' pair otherwise. Those two tables are emptied in full first, so they hold only this
    ''' submission.
    ''' </summary>
    Private Sub B_Submit_Order_Click(sender As Object, e As EventArgs) Handles B_Submit_Order.Click

        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            sql = "Delete Order_Buffer_P1_C1 "
        Else
            sql = "Delete Order_Buffer_P1_C2 "
        End If
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            sql = "Delete Order_Buffer_P2_C1 "
        Else
            sql = "Delete Order_Buffer_P2_C2 "
        End If
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Dim i As Int16 = 0
        P1 = 0
        P2 = 0
        Do
            ' Column positions follow Load_Order_Buffer's query, shifted by one.
            Description = DG_Submit_Order.Item(1, i).Value.ToString()
            Price = DG_Submit_Order.Item(2, i).Value.ToString()
            Qty = DG_Submit_Order.Item(3, i).Value.ToString()
            Total_Price = DG_Submit_Order.Item(4, i).Value.ToString()
            Item_Discount = DG_Submit_Order.Item(5, i).Value.ToString()
            Final_Price = DG_Submit_Order.Item(6, i).Value.ToString()
            Category = DG_Submit_Order.Item(7, i).Value.ToString()
            Item_Id = DG_Submit_Order.Item(9, i).Value.ToString()
            TYPE = DG_Submit_Order.Item(10, i).Value.ToString()
            Cost_Price = DG_Submit_Order.Item(11, i).Value.ToString()

            Therapist_Id = DG_Submit_Order.Item(12, i).Value.ToString()
            Room_ID = DG_Submit_Order.Item(13, i).Value.ToString()
            ' Empty room or therapist IDs become "0", which also skips the name lookups below.
            If Room_ID = "" Then
                Room_ID = "0"
            End If
            If Therapist_Id = "" Then
                Therapist_Id = "0"
            End If
            ' Due date = Entry_date + Duration minutes, so an order entered at 10:00 with a
            ' Duration of 45 is due at 10:45.
            If Duration <> "" Then
                Due_Date = CDate(Entry_date).AddMinutes(Duration)
            End If


            sql = " Insert into Quotation_Details (Employee,O_ID,Operation_day,Operation_Day_Order_id,Shift_ID,O_Date,Item_ID,description,Price,Cost_Price,qty,qty_R,Total_Price,Item_Discount,Final_Price,Category,Therapist_Id, Room_ID,delete_flag,Type) " &
                  "values (@Employee,@O_ID,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@O_Date,@Item_ID,@Description,@Price,@Cost_Price,@Qty,@Qty,@Total_Price" _
                  & ",@Item_Discount,@Final_Price,@Category,@Therapist_Id,@Room_ID,'" & "0" _
                  & "',@Type)"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Employee", Frm_Login.T_USER.Text.ToUpper)
            Add_Parameter("@O_ID", O_ID)
            Add_Parameter("@Operation_Day", Operation_Day)
            Add_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
            Add_Parameter("@Shift_ID", Shift_ID)
            Add_Parameter("@O_Date", Entry_date)
            Add_Parameter("@Item_ID", Item_Id)
            Add_Parameter("@Description", Description)
            Add_Parameter("@Price", Price)
            Add_Parameter("@Cost_Price", Cost_Price)
            Add_Parameter("@Qty", Qty)
            Add_Parameter("@Total_Price", Total_Price)
            Add_Parameter("@Item_Discount", Item_Discount)
            Add_Parameter("@Final_Price", Final_Price)
            Add_Parameter("@Category", Category)
            Add_Parameter("@Therapist_Id", Therapist_Id)
            Add_Parameter("@Room_ID", Room_ID)
            Add_Parameter("@Type", TYPE)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' Therapist and room names are looked up by ID for the buffer-table rows; an ID of "0"
            ' gives an empty name.
            If Therapist_Id = "0" Then
                Therapist = ""
            Else
                sql = "Select Therapist from Setup_Therapists where Id=@ID"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@ID", Therapist_Id)
                adp = New SqlDataAdapter(cmd)
                Dim dt16 = New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt16)
                con.Close()
                DG_Temp.DataSource = dt16
                Therapist = DG_Temp.Item(0, 0).Value.ToString
            End If

            If Room_ID = "0" Then
                Room = ""
            Else
                sql = "Select Room from Setup_Rooms where Id=@ID"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@ID", Room_ID)
                adp = New SqlDataAdapter(cmd)
                Dim dt13 = New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt13)
                con.Close()
                DG_Temp.DataSource = dt13
                Room = DG_Temp.Item(0, 0).Value.ToString
            End If

            ' Only P1 and P2 lines get a "New Service" row in a buffer table; other categories are
            ' stored in Quotation_Details alone.
            If Category = "P1" Then
                If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                    sql = " Insert into Order_Buffer_P1_C1 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " &
                    "values (@Due_Date,@O_ID,@O_Date,@Description,@Qty" _
                    & ",@Therapist,@Room,N'" & "New Service" & "')"
                Else
                    sql = " Insert into Order_Buffer_P1_C2 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " &
                    "values (@Due_Date,@O_ID,@O_Date,@Description,@Qty" _
                    & ",@Therapist,@Room,N'" & "New Service" & "')"
                End If

                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Due_Date", Due_Date)
                Add_Parameter("@O_ID", O_ID)
                Add_Parameter("@O_Date", Entry_date)
                Add_Parameter("@Description", Description)
                Add_Parameter("@Qty", Qty)
                Add_Parameter("@Therapist", Therapist)
                Add_Parameter("@Room", Room)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                P1 += 1
            ElseIf Category = "P2" Then
                If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                    sql = " Insert into Order_Buffer_P2_C1 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " &
                  "values (@Due_Date,@O_ID,@O_Date,@Description,@Qty" _
                  & ",@Therapist,@Room,N'" & "New Service" & "')"
                Else
                    sql = " Insert into Order_Buffer_P2_C2 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " &
           "values (@Due_Date,@O_ID,@O_Date,@Description,@Qty" _
           & ",@Therapist,@Room,N'" & "New Service" & "')"
                End If

                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Due_Date", Due_Date)
                Add_Parameter("@O_ID", O_ID)
                Add_Parameter("@O_Date", Entry_date)
                Add_Parameter("@Description", Description)
                Add_Parameter("@Qty", Qty)
                Add_Parameter("@Therapist", Therapist)
                Add_Parameter("@Room", Room)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                P2 += 1
            End If
            i += 1
        Loop Until i = DG_Submit_Order.Rows.Count - 1
        ' Deletes every Order_Buffer row of this counter, not only this order's. It then reloads
        ' both grids, so the committed lines show in DG_Details and the emptied staging grid is
        ' hidden.
        sql = "Delete Order_Buffer where counter=@Counter"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Counter", Counter)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Category = ""
        Load_Order_Items()
        Load_Order_Buffer()
        Order_Buffer_Flag = 1
    End Sub

    ''' <summary>
    ''' Reloads the order's live lines in ID order and sums three totals: Final_Price (column 6)
    ''' into T_Total, cost times quantity (column 11) into T_Total_Cost and quantity (column 3) into
    ''' T_PCs.
    ''' </summary>
    Sub Load_Order_Items()

        sql = " select Description as [ITEM],PRICE ,QTY,TOTAL_PRICE as [TOTAL PRICE],Item_Discount,Final_Price,Category,ID,TYPE,Item_ID,Cost_Price*Qty FROM Quotation_Details where O_ID= @O_ID  and Operation_Day =@Operation_Day and operation_day_order_id=@Operation_Day_Order_ID and Shift_Id=@Shift_ID and delete_flag='0'   order by ID asc"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@O_ID", O_ID)
        Add_Parameter("@Operation_Day", Operation_Day)
        Add_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
        Add_Parameter("@Shift_ID", Shift_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Details.DataSource = dt
        With DG_Details
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG1"
        End With
        DG_Details.Columns(1).Width = 320
        DG_Details.Columns(2).Width = 130
        DG_Details.Columns(3).Width = 100
        DG_Details.Columns(4).Width = 100
        DG_Details.Columns(7).Visible = False
        DG_Details.Columns(8).Visible = False
        DG_Details.Columns(9).Visible = False
        DG_Details.Columns(10).Visible = False

        If System.Configuration.ConfigurationManager.AppSettings.Get("Quotation Total Cost Visible") <> "True" Then
            DG_Details.Columns(11).Visible = False
        Else
            DG_Details.Columns(11).Visible = True
        End If
        T_Total.Text = "0"
        T_Total_Cost.Text = "0"
        T_PCs.Text = "0"
        ' The loop runs up to Rows.Count, so its last pass reaches the trailing new row; any
        ' failure there or earlier ends the loop through the Catch with the sums reached so far.
        Try
            Dim i As Int16 = 0
            Do
                T_Total.Text = CDbl(T_Total.Text) + CDbl(DG_Details.Item(6, i).Value.ToString)
                T_Total_Cost.Text = CDbl(T_Total_Cost.Text) + CDbl(DG_Details.Item(11, i).Value.ToString)
                T_PCs.Text = CDbl(T_PCs.Text) + CDbl(DG_Details.Item(3, i).Value.ToString)

                i += 1
            Loop Until i = DG_Details.Rows.Count

        Catch

        End Try

        ' In Report mode the order is view-only here: the menu is disabled and the first column is
        ' hidden.
        If receiver = "Report" Then
            DG_Menu.Enabled = False
            DG_Details.Columns(0).Visible = False
        End If
        ' The grid is shown only when there is at least one line beyond the trailing new row.
        If DG_Details.RowCount > 1 Then
            DG_Details.Visible = True
        Else
            DG_Details.Visible = False
        End If

    End Sub
    Private Sub DG_Menu_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Menu.CellContentClick

    End Sub
    ''' <summary>
    ''' Builds the quantity from keypad digits. The first digit after load replaces the text and
    ''' later ones append, so 3 then 5 gives 35. Temp is set back to 0 only in Load, so after CLR a
    ''' new value starts only because the box is empty.
    ''' </summary>
    Sub Number()
        If Temp = 0 Then
            T_Item_Qty.Text = x
        Else
            T_Item_Qty.Text = T_Item_Qty.Text + x

        End If
        Temp = 1
    End Sub

    Private Sub B_1_Click(sender As Object, e As EventArgs) Handles B_1.Click
        x = "1"
        Number()

    End Sub

    Private Sub B_2_Click(sender As Object, e As EventArgs) Handles B_2.Click
        x = "2"
        Number()
    End Sub

    Private Sub B_3_Click(sender As Object, e As EventArgs) Handles B_3.Click
        x = "3"
        Number()
    End Sub

    Private Sub B_4_Click(sender As Object, e As EventArgs) Handles B_4.Click
        x = "4"
        Number()
    End Sub

    Private Sub B_5_Click(sender As Object, e As EventArgs) Handles B_5.Click
        x = "5"
        Number()
    End Sub

    Private Sub B_6_Click(sender As Object, e As EventArgs) Handles B_6.Click
        x = "6"
        Number()
    End Sub

    Private Sub B_7_Click(sender As Object, e As EventArgs) Handles B_7.Click
        x = "7"
        Number()
    End Sub

    Private Sub B_8_Click(sender As Object, e As EventArgs) Handles B_8.Click
        x = "8"
        Number()
    End Sub

    Private Sub B_9_Click(sender As Object, e As EventArgs) Handles B_9.Click
        x = "9"
        Number()
    End Sub

    Private Sub B_0_Click(sender As Object, e As EventArgs) Handles B_0.Click
        x = "0"
        Number()
    End Sub

    ''' <summary>
    ''' Only digits and backspace can be typed into the quantity box.
    ''' </summary>
    Private Sub T_Item_Qty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Item_Qty.KeyPress
        If (Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' With updates allowed, a click on a committed line other than the new row opens P_Discount
    ''' with that line's values and keeps its ID for B_Set_Price_Click.
    ''' </summary>
    Private Sub DG_Details_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Details.CellContentClick
        If DG_Details.SelectedRows(0).Index <> DG_Details.RowCount - 1 Then
            If allow_update = "1" Then
                Try
                    P_Discount.Visible = True
                    Description = DG_Details.Item(1, DG_Details.SelectedRows(0).Index).Value.ToString()
                    Price = DG_Details.Item(2, DG_Details.SelectedRows(0).Index).Value.ToString()
                    Qty = DG_Details.Item(3, DG_Details.SelectedRows(0).Index).Value.ToString
                    ' Total_Price must be set before the two boxes below, because both TextChanged
                    ' handlers compute from it.
                    Total_Price = DG_Details.Item(4, DG_Details.SelectedRows(0).Index).Value.ToString
                    Item_Discount = DG_Details.Item(5, DG_Details.SelectedRows(0).Index).Value.ToString
                    Final_Price = DG_Details.Item(6, DG_Details.SelectedRows(0).Index).Value.ToString
                    ' The discount is set first and the price last, so any price that
                    ' T_Item_Discount_TextChanged derives is overwritten by the stored final
                    ' price. T_New_Price_TextChanged may then recompute the discount if
                    ' Check_Trigger is still "1" from earlier typing.
                    T_Item_Discount.Text = Item_Discount
                    T_New_Price.Text = Final_Price
                    Category = DG_Details.Item(7, DG_Details.SelectedRows(0).Index).Value.ToString()
                    Sales_Charge_Details_ID = DG_Details.Item(8, DG_Details.SelectedRows(0).Index).Value.ToString()
                    DG_Details.Columns(8).Visible = False
                    DG_Details.Columns(9).Visible = False
                    DG_Details.Columns(10).Visible = False
                Catch
                End Try
            End If
        End If
    End Sub

    Private Sub B_CLR_Click(sender As Object, e As EventArgs) Handles B_CLR.Click
        T_Item_Qty.Clear()
    End Sub

    Private Sub CB_Set_Price_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Set_Price.CheckedChanged
        If CB_Set_Price.Checked = True Then
            P_Customized.Visible = True
        Else
            P_Customized.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Stages a custom line typed by the user, with Item_ID 999999, zero cost and discount, a final
    ''' price equal to the total, and room and therapist set to 0.
    ''' </summary>
    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Selection is Mandatory")
        ElseIf CB_Customized_Description.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Description is Mandatory")
        ElseIf T_Customized_Price.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Price is Mandatory")
        Else
            If T_Item_Qty.Text = "" Then
                T_Item_Qty.Text = "1"
            End If
            Price = T_Customized_Price.Text
            Description = CB_Customized_Description.Text
            ' Total = price × quantity, so 12 × 3 = 36. Keystrokes in T_Customized_Price allow
            ' only digits, so the typed price is whole.
            Total_Price = Price * CInt(T_Item_Qty.Text)
            sql = " Insert into Order_Buffer (O_ID,O_Date,Item_ID,description,Price,cost_price,qty,Total_Price,Item_Discount,Final_Price,Category,Counter,TYPE,Room_ID,Therapist_ID) " &
                   "values (@O_ID,@O_Date,'" & "999999" & "',@Description" _
                   & ",@Price,'" & "0" & "',@Qty,@Total_Price,'" & "0" & "',@Total_Price,@Category,@Counter,'" & "CUTOMIZED SERVICE" & "','" & "0" & "','" & "0" & "')"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@O_ID", O_ID)
            Add_Parameter("@O_Date", Entry_date)
            Add_Parameter("@Description", Description)
            Add_Parameter("@Price", Price)
            Add_Parameter("@Qty", T_Item_Qty.Text)
            Add_Parameter("@Total_Price", Total_Price)
            Add_Parameter("@Category", Category)
            Add_Parameter("@Counter", Counter)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Order_Buffer_Flag = 0
            Load_Order_Buffer()
            T_Item_Qty.Clear()
            CB_Customized_Description.Text = ""
            T_Customized_Price.Clear()
            ' Unchecking CB_Set_Price also hides the panel through its CheckedChanged handler.
            CB_Set_Price.Checked = False
            P_Customized.Visible = False
        End If
    End Sub

    Private Sub T_Customized_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Customized_Price.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub T_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description.KeyPress

    End Sub

    ''' <summary>
    ''' Switches the item source between the stock search panels and the fast-sales menu.
    ''' </summary>
    Private Sub CB_Stock_Item_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Stock_Item.CheckedChanged
        If CB_Stock_Item.Checked = True Then
            P_Stock_Filter.Visible = True
            P_Stock_Grid.Visible = True
            DG_Menu.Visible = False
        Else
            P_Stock_Filter.Visible = False
            P_Stock_Grid.Visible = False
            DG_Menu.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Apostrophes are dropped from the barcode box, and Enter runs the search.
    ''' </summary>
    Private Sub T_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Barcode.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
        If Asc(e.KeyChar) = 13 Then
            B_Search_Click(Nothing, Nothing)
        End If

    End Sub
    ''' <summary>
    ''' Stages the clicked stock item with the typed quantity, or 1 if none is typed. It then
    ''' submits the item at once and clears the search.
    ''' </summary>
    Private Sub DG_Main_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Main.CellContentClick
        If DG_Main.SelectedRows(0).Index <> DG_Main.RowCount - 1 Then
            If C_ID = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Client Selection is Mandatory")
            Else
                If T_Item_Qty.Text = "" Then
                    T_Item_Qty.Text = "1"
                End If
                ' The stock row's ID becomes the line's Item_ID.
                D_ID = DG_Main.Item(2, DG_Main.SelectedRows(0).Index).Value.ToString()
                Description = DG_Main.Item(5, DG_Main.SelectedRows(0).Index).Value.ToString()
                ' "Multiply" computes USD × LBP rate + LBP + EUR × EUR rate, so 2 USD and 3000 LBP
                ' at an LBP rate of 1500 give 6000. "Divide" computes USD + LBP ÷ LBP rate + EUR ×
                ' EUR rate, so the same item gives 2 + 2 = 4. Cost is worked out the same way from
                ' the cost columns. Any other setting leaves Price, Total_Price and Cost_Price as
                ' they were.
                If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                    Price = (DG_Main.Item(13, DG_Main.SelectedRows(0).Index).Value.ToString() * Frm_Main.LBP_RATE_SELL) + DG_Main.Item(14, DG_Main.SelectedRows(0).Index).Value.ToString() + (DG_Main.Item(15, DG_Main.SelectedRows(0).Index).Value.ToString() * Frm_Main.EURO_RATE_SELL)


                    Total_Price = Price * CInt(T_Item_Qty.Text)
                    Cost_Price = (DG_Main.Item(16, DG_Main.SelectedRows(0).Index).Value.ToString() * Frm_Main.LBP_RATE_SELL) + DG_Main.Item(17, DG_Main.SelectedRows(0).Index).Value.ToString() + (DG_Main.Item(18, DG_Main.SelectedRows(0).Index).Value.ToString() * Frm_Main.EURO_RATE_SELL)
                ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                    Price = DG_Main.Item(13, DG_Main.SelectedRows(0).Index).Value.ToString() + (DG_Main.Item(14, DG_Main.SelectedRows(0).Index).Value.ToString() / Frm_Main.LBP_RATE_SELL) + (DG_Main.Item(15, DG_Main.SelectedRows(0).Index).Value.ToString() * Frm_Main.EURO_RATE_SELL)

                    Total_Price = Price * CInt(T_Item_Qty.Text)
                    Cost_Price = DG_Main.Item(16, DG_Main.SelectedRows(0).Index).Value.ToString() + (DG_Main.Item(17, DG_Main.SelectedRows(0).Index).Value.ToString() / Frm_Main.LBP_RATE_SELL) + (DG_Main.Item(18, DG_Main.SelectedRows(0).Index).Value.ToString() * Frm_Main.EURO_RATE_SELL)
                End If
                ' The client discount applies to stock only when Stock Fidelity Discount is
                ' "True"; an empty discount counts as 0.
                If System.Configuration.ConfigurationManager.AppSettings.Get("Stock Fidelity Discount") = "True" Then
                    Item_Discount = Client_Discount
                Else
                    Item_Discount = "0"
                End If
                If Item_Discount = "" Then
                    Item_Discount = "0"
                End If
                ' Final = total − total × 1% × discount, so a total of 200 with 10% gives 180.
                Final_Price = (Total_Price) - ((Total_Price) * 0.01) * Item_Discount
                sql = " Insert into Order_Buffer (O_ID,O_Date,Item_ID,description,Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Counter,Type) " &
                "values (@O_ID,@O_Date,@Item_ID,@Description" _
                & ",@Price,@Cost_Price,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Category,@Counter,'" & "STOCK" & "')"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@O_ID", O_ID)
                Add_Parameter("@O_Date", Entry_date)
                Add_Parameter("@Item_ID", D_ID)
                Add_Parameter("@Description", Description)
                Add_Parameter("@Price", Price)
                Add_Parameter("@Cost_Price", Cost_Price)
                Add_Parameter("@Qty", T_Item_Qty.Text)
                Add_Parameter("@Total_Price", Total_Price)
                Add_Parameter("@Item_Discount", Item_Discount)
                Add_Parameter("@Final_Price", Final_Price)
                Add_Parameter("@Category", Category)
                Add_Parameter("@Counter", Counter)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                T_Item_Qty.Clear()
                T_Barcode.Clear()
                T_Description.Clear()
                T_Barcode.Focus()
                Load_Order_Buffer()

                ' Replaces the search results with the rows whose ID is '0', using a shorter
                ' column list than B_Search_Click.
                sql = " select ID,Entry_Date,Barcode,Description,Category , Color, Size,Choice,QTY,Selling_Price_USd, Selling_Price_LBP,Selling_Price_Eur,Cost_Price_USD,Cost_Price_LBP,Cost_Price_EUR from stock where ID ='0'"
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim dt = New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                DG_Main.DataSource = dt
                ' Stock lines do not wait in staging; the submit handler commits them, together
                ' with any other staged rows, straight away.
                B_Submit_Order_Click(Nothing, Nothing)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Adds a text parameter to the current cmd and sends Nothing as an empty string. AddWithValue
    ''' with a string sends nvarchar, so numeric and date columns rely on SQL Server converting the
    ''' text; for dates, that depends on the format Now was turned into.
    ''' </summary>
    Private Sub Add_Parameter(ByVal name As String, ByVal value As String)
        cmd.Parameters.AddWithValue(name, If(value, ""))
    End Sub

End Class

' Connects the quotation/order form's detail grid, serial scale and filter boxes to state shared
' across the form. Double-clicking a detail row copies its cells into form fields and into
' Frm_Operation_Discount. The secondary-currency prices are found by multiplying or dividing by
' Frm_Main.LBP_RATE_SELL, depending on the "Currency Control" setting. Check_Scale_Connectivity
' opens comPort1, which Load_Balance_Connection then reads on each Timer_Scale tick, turning a
' scale frame into a number in T_Item_Qty. The category and description boxes query the database
' through the shared sql, cmd, adp and con fields, setting CT_ID and License_Flag.
Imports System.Data.SqlClient
Imports System.IO.File
Imports System.Web.HttpUtility
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Newtonsoft.Json
Imports System.Data.SqlClient.SqlParameter
Imports Newtonsoft.Json.Linq
Imports System.Math
Imports System.Configuration
Imports System.Threading
Imports System.Security.Cryptography
Imports Seagull.BarTender.Print

Partial Public Class Frm_Operations_Quotation_Order
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only when allow_update is "1" and the selected row index differs from RowCount.
    ''' SelectedRows(0) is read before the Try, so a row must be selected. Cells are read by fixed
    ''' position, so columns 1 to 8 and 12 must keep their order.
    ''' </summary>
    Private Sub DG_Details_DoubleClick(sender As Object, e As EventArgs) Handles DG_Details.DoubleClick
        If DG_Details.SelectedRows(0).Index <> DG_Details.RowCount And allow_update = "1" Then
            Try
                P_Discount.Visible = True
                ' These form fields keep the row's values for later use; any exception here, such
                ' as a null cell, is swallowed and the discount form stays unshown.
                Description = DG_Details.Item(1, DG_Details.SelectedRows(0).Index).Value.ToString
                Price = DG_Details.Item(2, DG_Details.SelectedRows(0).Index).Value.ToString
                Qty = DG_Details.Item(3, DG_Details.SelectedRows(0).Index).Value.ToString
                Total_Price = DG_Details.Item(4, DG_Details.SelectedRows(0).Index).Value.ToString
                Item_Discount = DG_Details.Item(5, DG_Details.SelectedRows(0).Index).Value.ToString
                Final_Price = DG_Details.Item(6, DG_Details.SelectedRows(0).Index).Value.ToString
                T_Item_Discount.Text = Item_Discount
                T_New_Price.Text = Final_Price
                Category = DG_Details.Item(7, DG_Details.SelectedRows(0).Index).Value.ToString
                Sales_Charge_Details_ID = DG_Details.Item(8, DG_Details.SelectedRows(0).Index).Value.ToString
                ' Columns 8 to 10 keep their data for lookups like the ID above but are hidden
                ' from view.
                DG_Details.Columns(8).Visible = False
                DG_Details.Columns(9).Visible = False
                DG_Details.Columns(10).Visible = False
                Frm_Operation_Discount.T_Description.Text = DG_Details.Item(1, DG_Details.SelectedRows(0).Index).Value.ToString
                Frm_Operation_Discount.T_Barcode.Text = DG_Details.Item(12, DG_Details.SelectedRows(0).Index).Value.ToString
                Frm_Operation_Discount.T_Item_Discount.Text = Item_Discount
                Frm_Operation_Discount.T_Price_Main.Text = Total_Price
                Frm_Operation_Discount.T_New_Price_Main.Text = Final_Price
                Frm_Operation_Discount.Sales_Charge_Details_ID = Sales_Charge_Details_ID
                Frm_Operation_Discount.Total_Price = Total_Price


                ' In "Divide" mode the equivalent is main price times the rate, e.g. Total_Price
                ' 10 at rate 90000 gives 900000. This relies on implicit conversion of the stored
                ' text to a number.
                If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                    Frm_Operation_Discount.T_Price_Main.Text = Total_Price
                    Frm_Operation_Discount.L_Price_Before_Discount_Main.Text = "Price Before Discount " + Frm_Main.Main_Currency_Label
                    Frm_Operation_Discount.T_Price_Equivalent.Text = Total_Price * Frm_Main.LBP_RATE_SELL
                    Frm_Operation_Discount.L_Price_Before_Discount_Equivalent.Text = "Price Before Discount " + Frm_Main.Secondary_Currency_Label
                    ' T_New_Price.Text was just set from Final_Price, so this converts the row's
                    ' discounted price.
                    Frm_Operation_Discount.T_New_Price_Equivalent.Text = T_New_Price.Text * Frm_Main.LBP_RATE_SELL
                    Frm_Operation_Discount.L_New_Price_Main.Text = "New Price " + Frm_Main.Main_Currency_Label
                    Frm_Operation_Discount.L_New_Price_Equivalent.Text = "Equiv Price " + Frm_Main.Secondary_Currency_Label
                Else
                Frm_Operation_Discount.L_Price_Before_Discount_Main.Text = "Price Before Discount " + Frm_Main.Main_Currency_Label
                ' The other mode divides and rounds to two decimals, e.g. 900000 / 90000 gives 10.
                Frm_Operation_Discount.T_Price_Equivalent.Text = Round(Total_Price / Frm_Main.LBP_RATE_SELL, 2)
                Frm_Operation_Discount.L_Price_Before_Discount_Equivalent.Text = "Price Before Discount " + Frm_Main.Secondary_Currency_Label
                Frm_Operation_Discount.T_New_Price_Equivalent.Text = Round(T_New_Price.Text / Frm_Main.LBP_RATE_SELL, 2)
                Frm_Operation_Discount.L_New_Price_Main.Text = "New Price " + Frm_Main.Main_Currency_Label
                Frm_Operation_Discount.L_New_Price_Equivalent.Text = "Equiv Price " + Frm_Main.Secondary_Currency_Label

                End If


                ' Shown only after every field is filled, so the form opens populated.
                Frm_Operation_Discount.Show()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the port named by the COM_PORT setting, then sets its serial parameters; ReadTimeout
    ''' 90000 is 90 seconds. The label shows "Scale Connected" only if opening and configuring
    ''' raised no exception.
    ''' </summary>
    Public Sub Check_Scale_Connectivity()
        Try
            comPort1 = My.Computer.Ports.OpenSerialPort(ConfigurationSettings.AppSettings.Get("COM_PORT"))
            blOpen_C1 = comPort1.IsOpen
            blRtsEnabled_C1 = comPort1.RtsEnable
            comPort1.ReadTimeout = 90000
            comPort1.BaudRate = 9600
            comPort1.DataBits = 8
            comPort1.Parity = IO.Ports.Parity.None
            comPort1.StopBits = IO.Ports.StopBits.One
            comPort1.Handshake = IO.Ports.Handshake.RequestToSend
            L_Connection.Text = "Scale Connected"
            L_Connection.Visible = True
        Catch ex As Exception
            L_Connection.Text = "Scale Not-Connected"
            L_Connection.Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' Any failure, for example comPort1 never having been opened, is swallowed so the tick does
    ''' nothing.
    ''' </summary>
    Private Sub Timer_Scale_Tick(sender As Object, e As EventArgs) Handles Timer_Scale.Tick
        Try
            Load_Balance_Connection()
        Catch ex As Exception
        End Try
    End Sub

    Delegate Sub FunctionCall()

    ''' <summary>
    ''' Reads whatever bytes have arrived since the last read. Only a buffer starting "ST,GS" and
    ''' containing ", g" updates T_Item_Qty. For "ST,GS    0.500, g", the first 17 characters are
    ''' kept. Stripping the label, "g", commas and spaces then leaves "0.500".
    ''' </summary>
    Public Sub Load_Balance_Connection()
        buffer = ""
        ' ReadExisting sits outside the Try blocks, so a port error propagates to the tick
        ' handler's catch.
        buffer &= (comPort1.ReadExisting)
        Try
            Try
                If buffer.Contains("g") Then
                    If buffer.StartsWith("ST,GS") = True And buffer.Contains(", g") Then
                        ' A matching buffer shorter than 17 characters makes Substring throw. That
                        ' is swallowed, and the previous quantity stays.
                        T_Item_Qty.Text = buffer.Substring(0, 17)
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace("ST,GS    ", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace("g", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace(",", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace("ST", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace("GS", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace("S", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace("G", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace("S", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace("T", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace(",", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace(",", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace(",", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace(" ", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace("  ", "")
                        T_Item_Qty.Text = (T_Item_Qty.Text).Replace("   ", "")
                    End If
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
        ' Re-enabled and cleared after every read, whether or not a frame matched.
        Timer_Scale.Enabled = True
        buffer = ""
    End Sub

    ''' <summary>
    ''' Header and Header_Row are one-based, e.g. clicking column 0 of row 2 gives Header 1 and
    ''' Header_Row 3, before Load_Grid_Main reloads the main grid.
    ''' </summary>
    Private Sub DG_FAST_HEADER_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_FAST_HEADER.CellClick
        Header = DG_FAST_HEADER.CurrentCell.ColumnIndex + 1
        Header_Row = DG_FAST_HEADER.CurrentCell.RowIndex + 1
        ' Highlights the clicked cell.
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionBackColor = Color.FromArgb(49, 109, 144)
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionForeColor = Color.White
        Load_Grid_Main()
    End Sub

    ''' <summary>
    ''' License_Flag becomes 1 only when the typed description exists and its License value,
    ''' trimmed, is "1". Empty text, no matching row or any error sets it to 0.
    ''' </summary>
    Private Sub CB_Customized_Description_TextChanged(sender As Object, e As EventArgs) Handles CB_Customized_Description.TextChanged
        Try
            If CB_Customized_Description.Text <> "" Then
                sql = "Select License from Setup_Customized_Description where 
                Customized_Description=@Customized_Description
                "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Customized_Description", CB_Customized_Description.Text)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                ' The command runs once here and again in Fill; only Fill's rows reach dt.
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()

                If dt.Rows.Count > 0 Then
                    If dt.Rows(0)("License").ToString.Trim = "1" Then
                        License_Flag = 1
                    Else
                        License_Flag = 0
                    End If
                Else
                    License_Flag = 0
                End If
            Else
                License_Flag = 0
            End If

        Catch ex As Exception
            License_Flag = 0
        End Try

    End Sub

    ''' <summary>
    ''' CT_ID receives the id of the first non-deleted category whose name matches the text. With no
    ''' match, Rows(0) throws and the catch resets CT_ID to an empty string.
    ''' </summary>
    Private Sub CB_Category_TextChanged(sender As Object, e As EventArgs) Handles CB_Category.TextChanged
        Try
            sql = "Select id from Setup_Category
            Where Item_Category =@Item_Category and delete_Flag='0'
                "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Item_Category", CB_Category.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            CT_ID = dt.Rows(0).ItemArray(0).ToString

        Catch ex As Exception
            CT_ID = ""
        End Try
    End Sub
    ''' <summary>
    ''' Apostrophe (character code 39) is refused as input, and Enter (code 13) runs the search with
    ''' no sender or event arguments.
    ''' </summary>
    Private Sub CB_Category_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Category.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else : e.Handled = False
        End If
        If Asc(e.KeyChar) = 13 Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Same key rules as the category box: apostrophes are blocked and Enter starts B_Search_Click.
    ''' </summary>
    Private Sub CB_Warehouse_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Warehouse.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else : e.Handled = False
        End If
        If Asc(e.KeyChar) = 13 Then
            B_Search_Click(Nothing, Nothing)
        End If

    End Sub

End Class

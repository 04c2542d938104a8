' Loads and edits the detail lines of one purchase order, chosen by T_PO_ID, along with a batch of
' multiple-quantity entries. Load_Grid fills DG from Purchase_Order_Details, optionally filtered,
' then computes the cost and quantity totals shown in text boxes. The delete handler soft-deletes
' a line and calls Load_Grid again, and B_Save1 writes the total back to the Purchase_Order
' header. Multiple-quantity rows are grouped by the Entry_Date_Multiple_Qty timestamp set when
' CB_Multiple_Qty is checked. All database steps share the form-level sql, cmd, adp and con fields
' and open and close con around each call, so con must be closed whenever a handler starts.
Imports System.Data.SqlClient

Partial Public Class Frm_Operations_Purchase_Order
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds DG for the current PO_ID, shows or hides image columns depending on the "Image" app
    ''' setting, then fills T_Total_Cost_Price, T_Total_Cost_Price_Equivalent and T_Total_Qty. Rows
    ''' with delete_flag '1' are excluded from all three queries.
    ''' </summary>
    Public Sub Load_Grid()
        If T_Filter.Text = "" Then
            ' Column captions come from Frm_Main's General1 to General4, Choice1 and Choice2
            ' labels, so the headers follow those settings rather than the table's column names.
            sql = " select   ID,Barcode, Description, General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',QTY, 
            UOM, Cost_Price_LBP, Cost_Price_USD, Selling_Price_LBP, Selling_Price_Usd,Cost_Price_EUR, Selling_Price_EUR,Category,Brand,General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "', Choice as  '" & Frm_Main.Choice1 & "', Choice2 as   '" & Frm_Main.Choice2 & "',  Image_File_Name, Image_File_Directory from Purchase_Order_Details  where PO_ID=@PO_ID and delete_flag='0'"

        Else
            ' The filter matches a substring of either Description or Choice2, so "red" matches
            ' "Dark red shirt" in either field.
            sql = " select   ID,Barcode, Description, General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',QTY, 
            UOM, Cost_Price_LBP, Cost_Price_USD, Selling_Price_LBP, Selling_Price_Usd,Cost_Price_EUR, Selling_Price_EUR,Category,
            Brand,General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "', Choice as  '" & Frm_Main.Choice1 & "', 
                Choice2 as   '" & Frm_Main.Choice2 & "',  Image_File_Name, Image_File_Directory from Purchase_Order_Details  where PO_ID=@PO_ID " &
                " and (Description like '%' + @Filter + '%' or Choice2 like '%' + @Filter + '%' ) 
        and delete_flag='0'"


        End If

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@PO_ID", T_PO_ID.Text)
        ' @Filter is added in both branches; the unfiltered query has no @Filter in its text, so
        ' the parameter is simply left unused there.
        cmd.Parameters.AddWithValue("@Filter", T_Filter.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt

        DG.Columns(0).Width = 120
        ' Column 2 is hidden, and it is the column the delete handler reads as the row ID.
        DG.Columns(2).Visible = False

        DG.Columns(1).Width = 150
        If Configuration.ConfigurationManager.AppSettings.Get("Image") = "True" Then
            DG.Columns(1).Visible = True
            ' Column 22 holds the image path read below and column 21 is shown alongside it;
            ' column 1 is cast to an image column further down.
            DG.Columns(22).Visible = True
            DG.Columns(21).Visible = True
            'LOAD IMAGES

            Try
                Dim I As Int16
                I = 0
                Do
                    Dim Item_image_File As String
                    Item_image_File = DG(21, I).Value.ToString
                    ' The file's bytes go into a MemoryStream before Image.FromStream, so the
                    ' image file itself is not held open afterwards.
                    DG.Rows.Item(I).Cells(1).Value = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DG(22, I).Value.ToString)))
                    DG.Rows.Item(I).Height = 90
                    I = I + 1
                Loop Until I = DG.Rows.Count - 1
            Catch
            End Try
            CType(DG.Columns(1), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
        Else
            DG.Columns(1).Visible = False
            DG.Columns(22).Visible = False
            DG.Columns(21).Visible = False

        End If

        ' The per-line cost is converted to one unit and then multiplied by Qty. In "Multiply"
        ' mode USD is multiplied by LBP_RATE_Buy. For example, with a rate of 1500, a line with
        ' LBP 0, USD 2, EUR 0 and Qty 3 gives (0 + 2*1500 + 0)*3 = 9000.
        If Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            sql = "Select sum((Cost_Price_LBP+Cost_Price_USD*" & Frm_Main.LBP_RATE_Buy & " + Cost_Price_EUR*" & Frm_Main.EURO_RATE_BUY & ") * Qty) from purchase_Order_Details where PO_ID=@PO_ID and delete_flag='0' "
        ElseIf Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            ' In "Divide" mode USD is the base and LBP is divided by the rate. With a rate of
            ' 1500, LBP 3000, USD 1 and Qty 2 give (1 + 3000/1500)*2 = 6. In both modes EUR is
            ' multiplied by EURO_RATE_BUY.
            sql = "Select sum((Cost_Price_USD+Cost_Price_LBP/" & Frm_Main.LBP_RATE_Buy & " + Cost_Price_EUR*" & Frm_Main.EURO_RATE_BUY & ") * Qty) from purchase_Order_Details where PO_ID=@PO_ID and delete_flag='0' "

        End If

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@PO_ID", T_PO_ID.Text)
        cmd.Parameters.AddWithValue("@Filter", T_Filter.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt_Temp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_Temp)
        con.Close()
        ' DG_Temp only holds the single-cell sum so that it can be read as DG_Temp(0, 0) below.
        DG_Temp.DataSource = dt_Temp

        Try
            If Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                ' The equivalent converts the total the opposite way using LBP_RATE_SELL and is
                ' rounded to a whole number. In Divide mode 6 at a rate of 1500 gives 9000; in
                ' Multiply mode 9000 gives 6.
                T_Total_Cost_Price.Text = Math.Round(CDbl(DG_Temp(0, 0).Value.ToString), 2)
                T_Total_Cost_Price_Equivalent.Text = Math.Round(CDbl(T_Total_Cost_Price.Text) * Frm_Main.LBP_RATE_SELL)
            Else
                T_Total_Cost_Price.Text = Math.Round(CDbl(DG_Temp(0, 0).Value.ToString), 2)
                T_Total_Cost_Price_Equivalent.Text = Math.Round(CDbl(T_Total_Cost_Price.Text) / Frm_Main.LBP_RATE_SELL)
            End If

        Catch
            ' When no lines remain, the SUM is NULL, so CDbl of an empty string throws and the
            ' total is set to "0". The equivalent box keeps its previous text.
            T_Total_Cost_Price.Text = "0"
        End Try
        sql = "Select sum(Qty) from purchase_Order_Details where PO_ID=@PO_ID and delete_flag='0' "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@PO_ID", T_PO_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt_Temp1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_Temp1)
        con.Close()

        ' With no lines, SUM(Qty) is DBNull and ToString gives an empty string, not "0".
        T_Total_Qty.Text = dt_Temp1.Rows(0).Item(0).ToString


    End Sub

    Private Sub CB_Choice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_Choice.KeyPress
        ' Character code 39 is the single quote. Setting Handled drops it, so this combo box never
        ' receives that character from typing.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub

    ''' <summary>
    ''' When UOM is "pc" or blank, only digits and backspace are accepted. Any other UOM also
    ''' accepts a period, but only if the box does not already contain one, so "2.5" can be typed
    ''' and "2.5." cannot.
    ''' </summary>
    Private Sub T_QTY_Box_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_QTY.KeyPress
        If CB_UOM.Text = "pc" Or CB_UOM.Text = "" Then
            If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        Else

            If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then

                If e.KeyChar = "." Then
                    If (T_QTY.Text.IndexOf(".") > -1) Then
                        e.Handled = True
                    End If
                End If

            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub T_Cost_Price_EUR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Cost_Price_EUR.KeyPress
        ' Accepts digits, backspace and a single period. A second period is rejected by checking
        ' the text already in the box.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then

            If e.KeyChar = "." Then
                If (T_Cost_Price_EUR.Text.IndexOf(".") > -1) Then
                    e.Handled = True
                End If
            End If

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub T_Selling_Price_EUR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Selling_Price_EUR.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then

            If e.KeyChar = "." Then
                If (T_Selling_Price_EUR.Text.IndexOf(".") > -1) Then
                    e.Handled = True
                End If
            End If

        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Works back from selling price to cost: cost = selling / (1 + pct/100). CInt rounds a
    ''' fractional percentage to a whole number first. The LBP result is rounded up to a multiple of
    ''' 500: 11000 at 20% gives 9166.67, and Ceiling(18.33)*500 = 9500. USD is rounded to 3 decimals
    ''' and EUR to 2.
    ''' </summary>
    Private Sub B_Calculate_Cost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Calculate_Cost.Click
        If T_Percentage_Inc.Text <> "" Then
            If T_Selling_Price_LBP.Text <> "" Then
                T_Cost_Price_LBP.Text = CDbl(T_Selling_Price_LBP.Text) / (1 + CInt(T_Percentage_Inc.Text) / 100)
                T_Cost_Price_LBP.Text = Math.Ceiling(CDbl(T_Cost_Price_LBP.Text) / 500) * 500
            End If

            If T_Selling_Price_USD.Text <> "" Then
                T_Cost_Price_Usd.Text = CDbl(T_Selling_Price_USD.Text) / (1 + CInt(T_Percentage_Inc.Text) / 100)
                T_Cost_Price_Usd.Text = Math.Round(CDbl(T_Cost_Price_Usd.Text), 3)
            End If

            If T_Selling_Price_EUR.Text <> "" Then
                T_Cost_Price_EUR.Text = CDbl(T_Selling_Price_EUR.Text) / (1 + CInt(T_Percentage_Inc.Text) / 100)
                T_Cost_Price_EUR.Text = Math.Round(CDbl(T_Cost_Price_EUR.Text), 2)
            End If

        End If


    End Sub

    ''' <summary>
    ''' Forward calculation: selling = cost * pct/100 + cost, so a cost of 10 at 20% gives 12.
    ''' Unlike the reverse calculation, no rounding is applied, and each currency is only calculated
    ''' when its cost box is not empty.
    ''' </summary>
    Private Sub B_Calculate_Selling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Calculate_Selling.Click
        If T_Percentage_Inc.Text <> "" Then
            If T_Cost_Price_LBP.Text <> "" Then
                T_Selling_Price_LBP.Text = CDbl(T_Cost_Price_LBP.Text) * (CInt(T_Percentage_Inc.Text) / 100) + CDbl(T_Cost_Price_LBP.Text)
            End If
            If T_Cost_Price_Usd.Text <> "" Then
                T_Selling_Price_USD.Text = CDbl(T_Cost_Price_Usd.Text) * (CInt(T_Percentage_Inc.Text) / 100) + CDbl(T_Cost_Price_Usd.Text)
            End If

            If T_Cost_Price_EUR.Text <> "" Then
                T_Selling_Price_EUR.Text = CDbl(T_Cost_Price_EUR.Text) * (CInt(T_Percentage_Inc.Text) / 100) + CDbl(T_Cost_Price_EUR.Text)
            End If

        End If

    End Sub



    Private Sub CB_Gender_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_General3.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub

    Private Sub CB_Season_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_General4.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub CB_Brand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_Brand.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Fires on a click on any cell's content, asks for confirmation with No as the default button,
    ''' and then marks the line deleted instead of removing it. Load_Grid's delete_flag='0' filter
    ''' then hides the line and recomputes the totals.
    ''' </summary>
    Private Sub DG_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellContentClick

        Dim A
        A = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Confirm Delete !")

        If A = vbYes Then
            sql = "Update Purchase_Order_Details set delete_flag='1', delete_date=@Delete_Date, 
            last_modified_by =@User 
            where ID =@ID "
            cmd = New SqlCommand(sql, con)
            ' A Nothing Entry_Date is stored as DBNull.
            cmd.Parameters.AddWithValue("@Delete_Date", If(Entry_Date, CObj(DBNull.Value)))
            cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
            ' The ID is read from column 2 of the first selected row, not from e.RowIndex, so a
            ' row must be selected when the click happens.
            cmd.Parameters.AddWithValue("@ID", DG(2, DG.SelectedRows(0).Index).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Cls_Other_Functions.LocalizedMsgBox("Deleted Successfully")
            Load_Grid()

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub B_Capture_Image_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BP_Capture_Image.Click
        Frm_Capture_Image.Receiver = "PO"
        Frm_Capture_Image.Show()

    End Sub

    ''' <summary>
    ''' Writes the consignment flag, supplier invoice, supplier ID and the total currently shown in
    ''' T_Total_Cost_Price to the header row. Load_Grid should therefore have run since the last
    ''' change to the lines. Save_Flag is set to "1" before the form closes.
    ''' </summary>
    Private Sub B_Save1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save1.Click
        Dim Consignment_flag As String
        If CB_Consignment.Checked = False Then
            Consignment_flag = "0"
        Else
            Consignment_flag = "1"
        End If

        sql = "Update Purchase_Order set Consignment_Flag=@Consignment_Flag, Supplier_Invoice=@Supplier_Invoice,
        S_ID=@S_ID, Total_Cost_Price=@Total_Cost_Price 
        where PO_ID =@PO_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Consignment_Flag", Consignment_flag)
        cmd.Parameters.AddWithValue("@Supplier_Invoice", T_Supplier_Invoice_Number.Text)
        ' An unset S_ID is saved as an empty string.
        cmd.Parameters.AddWithValue("@S_ID", If(S_ID, ""))
        cmd.Parameters.AddWithValue("@Total_Cost_Price", T_Total_Cost_Price.Text)
        cmd.Parameters.AddWithValue("@PO_ID", T_PO_ID.Text)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Save_Flag = "1"
        Cls_Other_Functions.LocalizedMsgBox("Purchase Order successfully saved")
        Me.Close()
    End Sub

    Private Sub T_QTY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_QTY.TextChanged

    End Sub

    ''' <summary>
    ''' General2 and Qty are required; General1 may be empty. The new row is stamped with the
    ''' current batch timestamp, so it shows up when Load_Multiple_Qty_Grid queries by that same
    ''' value.
    ''' </summary>
    Private Sub B_Add1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BP_Add1.Click
        If CB_General2_1.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox(Frm_Main.General2 & " is mandatory")
        ElseIf T_Qty1.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Qty is mandatory")
        Else
            sql = " Insert into Stock_Multiple_Qty (Entry_Date,  General1,General2,Qty,Delete_Flag,Modified_By) " &
           " Values (@Entry_Date,@General1,@General2,
                @Qty,'0',@User ) "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Entry_Date", If(Entry_Date_Multiple_Qty, ""))
            cmd.Parameters.AddWithValue("@General1", CB_General1_1.Text)
            cmd.Parameters.AddWithValue("@General2", CB_General2_1.Text)
            cmd.Parameters.AddWithValue("@Qty", T_Qty1.Text)
            cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            Load_Multiple_Qty_Grid()
        End If


    End Sub

    ''' <summary>
    ''' Lists only the rows whose entry_Date equals the current Entry_Date_Multiple_Qty exactly,
    ''' which means only the batch started by the latest check of CB_Multiple_Qty. Column 1 is
    ''' hidden, and it is the column the delete handler reads as the ID.
    ''' </summary>
    Public Sub Load_Multiple_Qty_Grid()
        sql = " Select ID, General1 as [Color] ,General2 as [Size] ,Qty from Stock_Multiple_Qty 
            where entry_Date =@Entry_Date and delete_Flag='0' "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Entry_Date", If(Entry_Date_Multiple_Qty, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Multiple_QTY.DataSource = dt

        DG_Multiple_QTY.Columns(1).Visible = False


    End Sub
    Private Sub CB_Multiple_Qty_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Multiple_Qty.CheckedChanged
        If CB_Multiple_Qty.Checked Then
            ' Checking the box starts a new batch stamped with Now. Unchecking and checking again
            ' gives a new timestamp, so rows added earlier stop appearing in the list although
            ' they stay in the table.
            Entry_Date_Multiple_Qty = Now
            P_Multiple_Qty.Visible = True
            Load_Multiple_Qty_Grid()
        Else
            P_Multiple_Qty.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Copies an existing Stock item's fields, found by barcode, into the entry controls. It also
    ''' keeps the stock costs, Qty and Stock_ID in form fields. Original_Barcode is set before the
    ''' lookup, whether or not a match is found.
    ''' </summary>
    Private Sub B_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Copy.Click
        If T_Barcode.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Barcode is manadatory")
        Else
            Original_Barcode = T_Barcode.Text
            sql = " select Description,Category, General1,General2,Cost_Price_Usd, Cost_Price_LBP, Cost_Price_EUR,Selling_Price_USd,
            Selling_Price_LBP,Selling_Price_EUR,QTY,choice, Brand,General3,General4,ID,Weight,Choice2,UOM 
            FROM Stock  where Barcode=@Barcode and delete_Flag='0'"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Temp.DataSource = dt

            ' If no Stock row matches, reading DG_Temp(0, 0) throws before anything is assigned
            ' and Item_Exist_Flag is left unchanged. The flag becomes "2" only after every field
            ' has been copied.
            Try
                T_Description.Text = DG_Temp(0, 0).Value.ToString
                CB_Category.Text = DG_Temp(1, 0).Value.ToString
                CB_General1.Text = DG_Temp(2, 0).Value.ToString
                CB_General2.Text = DG_Temp(3, 0).Value.ToString
                T_Cost_Price_Usd.Text = DG_Temp(4, 0).Value.ToString
                Cost_USD = DG_Temp(4, 0).Value.ToString
                T_Cost_Price_LBP.Text = DG_Temp(5, 0).Value.ToString
                Cost_LBP = DG_Temp(5, 0).Value.ToString
                T_Cost_Price_EUR.Text = DG_Temp(6, 0).Value.ToString
                Cost_EUR = DG_Temp(6, 0).Value.ToString
                T_Selling_Price_USD.Text = DG_Temp(7, 0).Value.ToString
                T_Selling_Price_LBP.Text = DG_Temp(8, 0).Value.ToString
                T_Selling_Price_EUR.Text = DG_Temp(9, 0).Value.ToString
                Qty = DG_Temp(10, 0).Value.ToString
                CB_Choice.Text = DG_Temp(11, 0).Value.ToString
                CB_Brand.Text = DG_Temp(12, 0).Value.ToString
                CB_General3.Text = DG_Temp(13, 0).Value.ToString
                CB_General4.Text = DG_Temp(14, 0).Value.ToString
                Stock_ID = DG_Temp(15, 0).Value.ToString
                T_Weight.Text = DG_Temp(16, 0).Value.ToString
                T_Choice2.Text = DG_Temp(17, 0).Value.ToString
                CB_UOM.Text = DG_Temp(18, 0).Value.ToString
                Item_Exist_Flag = "2"
            Catch
            End Try
        End If
    End Sub


    Private Sub DG_Multiple_QTY_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_Multiple_QTY.CellContentClick

        Dim A
        A = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Confirm Delete !")

        ' Soft-deletes the selected multiple-quantity row, recording the current time as text and
        ' the upper-cased user, then reloads the batch list.
        If A = vbYes Then
            sql = "Update Stock_Multiple_Qty set Delete_Flag='1',Delete_Date=@Delete_Date, 
            Delete_User=@User
            where id = @ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
            ' The ID is read from column 1 of the first selected row, so a row must be selected
            ' when the click happens.
            cmd.Parameters.AddWithValue("@ID", DG_Multiple_QTY(1, DG_Multiple_QTY.SelectedRows(0).Index).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Load_Multiple_Qty_Grid()
        End If


    End Sub


    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        load_drop_down_lists()
    End Sub

    Private Sub T_Cost_Price_Usd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Cost_Price_Usd.TextChanged

    End Sub


    ''' <summary>
    ''' Keeps the chosen file's full path in Directory and its bare name in File_Name, then previews
    ''' it. If loading the image fails, the empty Catch skips the preview, but the path and name
    ''' stay set.
    ''' </summary>
    Private Sub B_Upload_Image_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BP_Upload_Image.Click

        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            Directory = OpenFileDialog1.FileName
            File_Name = OpenFileDialog1.SafeFileName
            PB_Gallery1.BackgroundImage = Image.FromFile(Directory)
            PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
        Catch

        End Try
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub CB_UOM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_UOM.SelectedIndexChanged

    End Sub

    Private Sub T_Supplier_Invoice_Number_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Supplier_Invoice_Number.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If


    End Sub

    Private Sub B_Load_Supplier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BP_Load_Supplier.Click
        Frm_LookUp.T_Receiver.Text = "Purchase Order"
        Frm_LookUp.Show()
    End Sub

    ''' <summary>
    ''' When the "Choice Coding Cost" setting is true, USD cost is derived from the choice value as
    ''' value / 2 * 100, so a choice of 3 gives 150. A choice that is not a number sets the cost to
    ''' "0".
    ''' </summary>
    Private Sub CB_Choice_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Choice.SelectedIndexChanged
        If CBool(Configuration.ConfigurationManager.AppSettings.Get("Choice Coding Cost")) = True Then
            Try
                T_Cost_Price_Usd.Text = ((CDbl(CB_Choice.Text) / 2) * 100)
            Catch
                T_Cost_Price_Usd.Text = "0"
            End Try
        End If

    End Sub


End Class

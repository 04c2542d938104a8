' Drives a purchase-order entry form. On load it applies configuration-driven visibility, reads
' the barcode prefix, reserves a new PO number by inserting a header row right away, and fills the
' lookup combo boxes. Every query goes through the shared sql, cmd, adp and con fields, and each
' query opens and closes the connection around a single statement. The Add button validates the
' entry fields, fills blanks with defaults and clears Z_Barcode. It then calls Add_Stock_Item for
' the main barcode, for each extra barcode and for each multiple-quantity row. The closing handler
' keeps the form open while rows remain and Save_Flag is still zero.
Imports System.Data.SqlClient
Imports System.Configuration
Partial Public Class Frm_Operations_PO_New
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing is cancelled only when both conditions hold: the grid's row count is anything but
    ''' one, and Save_Flag still equals zero. Load sets Save_Flag to "0", so unless other code
    ''' changes it, a grid that has gained rows keeps the form open, while a grid left at one row
    ''' closes freely.
    ''' </summary>
    Private Sub Frm_Operations_PO_Gold_Monture_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If DG.RowCount <> 1 And Save_Flag = 0 Then
            Cls_Other_Functions.LocalizedMsgBox("You need to save before closing")
            e.Cancel = True
        End If
    End Sub

    Private Sub Frm_Operations_PO_Gold_Monture_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        ' A fresh connection is built on every load from the first appSettings entry by position,
        ' not by key, so reordering the config file changes which string is used; every later
        ' query in this file shares it.
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        L_Cost_Main.Text = "Cost Price ".ToUpper & Frm_Main.Main_Currency_Label.ToUpper
        L_Selling_Main.Text = "Selling Price ".ToUpper & Frm_Main.Main_Currency_Label.ToUpper
        ' Calls the expiry checkbox handler directly with Nothing for sender and args, so that
        ' handler must not depend on either; it runs here before any data is loaded.
        CB_Expiry_CheckedChanged(Nothing, Nothing)
        ' The setting string is converted implicitly to the row height; a missing or non-numeric
        ' value throws and aborts the rest of the load.
        DG.RowTemplate.Height = ConfigurationManager.AppSettings.Get("Row Template Height")
        If ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
            ' Removing column 1 shifts every later column one index left, so code reading DG by
            ' column index sees a different layout when images are stored in the database.
            DG.Columns.RemoveAt(1)
        End If
        ' A secondary currency label of "-" means none is configured, so every secondary price,
        ' rate and equivalent control is hidden; otherwise only the secondary labels are renamed.
        If Frm_Main.Secondary_Currency_Label = "-" Then
            L_Cost_Secondary.Visible = False
            T_Cost_Price_LBP.Visible = False
            L_Secondary_Selling.Visible = False
            T_Selling_Price_LBP.Visible = False
            L_buying_Exchange_Rate.Visible = False
            T_Buying_Exchange_Rate.Visible = False
            T_Total_Cost_Price_Equivalent.Visible = False
            L_Equivalent_Cost.Visible = False
        Else
            L_Cost_Secondary.Text = "Cost Price ".ToUpper & Frm_Main.Secondary_Currency_Label.ToUpper
            L_Secondary_Selling.Text = "Selling Price ".ToUpper & Frm_Main.Secondary_Currency_Label.ToUpper
        End If
        If ConfigurationManager.AppSettings.Get("Consignment") = "True" Then
            CB_Consignment.Visible = True
        Else
            CB_Consignment.Visible = False
        End If
        ' The default rate comes from the main form; Add still requires this box to be non-empty
        ' even when it is hidden.
        T_Buying_Exchange_Rate.Text = Frm_Main.LBP_RATE_Buy
        If ConfigurationManager.AppSettings.Get("PO Override Total Price Visible") = "True" Then
            L_Override_Price.Visible = True
            T_Override_Price.Visible = True
            L_Override_VAT.Visible = True
            T_VAT_Price_Override.Visible = True
        Else
            L_Override_Price.Visible = False
            T_Override_Price.Visible = False
            L_Override_VAT.Visible = False
            T_VAT_Price_Override.Visible = False
        End If
        ' This runs after the override-price block, so for users whose access right is not "2" it
        ' hides the override price again even when that setting showed it; the VAT override
        ' controls keep the state set above. The setting string is compared with True through
        ' implicit conversion.
        If ConfigurationManager.AppSettings.Get("Choice Coding Cost") = True And Frm_Login.T_Access_Right.Text <> "2" Then
            P_Cost.Visible = False
            L_Cost.Visible = False
            T_Total_Cost_Price.Visible = False
            T_Total_Cost_Price_Equivalent.Visible = False
            L_Equivalent_Cost.Visible = False
            L_Override_Price.Visible = False
            T_Override_Price.Visible = False
        Else
            P_Cost.Visible = True
        End If
        If ConfigurationManager.AppSettings.Get("Stock PO Multiple Qty") = "True" Then
            CB_Multiple_Qty.Visible = True
        Else
            CB_Multiple_Qty.Visible = False
        End If
        If ConfigurationManager.AppSettings.Get("PO Cost To Supplier Auto") = "True" Then
            CB_Add_Cost_Account.Checked = True
        Else
            CB_Add_Cost_Account.Checked = False
        End If
        If ConfigurationManager.AppSettings.Get("Secondary Tag") = "True" Then
            CB_Secondary_Tag.Visible = True
            CB_Secondary_Tag.Text = ConfigurationManager.AppSettings.Get("Secondary Tag Name")
        Else
            CB_Secondary_Tag.Visible = False
        End If
        If ConfigurationManager.AppSettings.Get("Image") = "True" Then
            P_Image.Visible = True
        Else
            P_Image.Visible = False
        End If
        L_Cost.Text = "Total Cost Price " & Frm_Main.Main_Currency_Label
        L_Equivalent_Cost.Text = "Equivalent Cost Price " & Frm_Main.Secondary_Currency_Label
        If ConfigurationManager.AppSettings.Get("Stock Optional Items") = "True" Then
            P_Optional_Fields.Visible = True
        Else
            P_Optional_Fields.Visible = False
        End If
        '*************Load Barcode Prefix one time Only in system variable******************
        sql = " select Prefix from Barcode_Prefix"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt10 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt10)
        con.Close()
        ' Rows(0) needs at least one row in Barcode_Prefix; an empty table throws here, outside
        ' any Try, and the remaining load steps are skipped. Only the first column of the first
        ' row is used, trimmed.
        Barcode_Prefix_System = dt10.Rows(0).ItemArray(0).ToString.Trim
        ' Entry_Date must be set before Load_PO_Number, which writes it into the new header row.
        Entry_Date = Now
        Save_Flag = "0"
        ' Opening the form already inserts a Purchase_Order row, so each load consumes a PO number
        ' whether or not anything is saved later.
        Load_PO_Number()
        Next_Barcode = "0"
        load_drop_down_lists()
        L_Choice1.Text = Frm_Main.Choice1.ToUpper
        L_Choice2.Text = Frm_Main.Choice2.ToUpper
        L_General1.Text = Frm_Main.General1.ToUpper
        L_General1_1.Text = Frm_Main.General1.ToUpper
        L_General2.Text = Frm_Main.General2.ToUpper
        L_General2_1.Text = Frm_Main.General2.ToUpper
        L_General3.Text = Frm_Main.General3.ToUpper
        L_General4.Text = Frm_Main.General4.ToUpper
        ' The default warehouse text is set before the list is cleared and refilled below.
        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If
        ' Only access rights "1", "2" and "4" may change the warehouse; every other user keeps the
        ' configured default.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If
        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt11 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt11)
        con.Close()
        Try
            Dim a11 As Int16 = 0
            ' Do...Loop Until tests only after the first pass, so with no warehouse rows Rows(0)
            ' throws at once and the empty Catch leaves the list empty; the Int16 counter also
            ' ends the loop by overflow past 32767 rows.
            Do
                CB_Warehouse.Items.Add(dt11.Rows(a11).ItemArray(0).ToString)
                a11 = a11 + 1
            Loop Until a11 = dt11.Rows.Count
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Picks the next PO number and immediately reserves it by inserting a header row. Example: if
    ''' the highest live PO_ID is 250, the textbox gets 251 and a row with 251 is inserted.
    ''' </summary>
    Sub Load_PO_Number()
        Try
            ' Only rows with delete_flag '0' count, so an ID held only by deleted orders above the
            ' highest live one can be issued again.
            sql = " select Max(PO_ID) FROM Purchase_Order where delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Temp.DataSource = dt
            ' With no live orders, MAX returns NULL, the cell text is empty and CInt fails, so the
            ' Catch falls back to 101.
            T_PO_ID.Text = CInt(DG_Temp.Item(0, 0).Value.ToString) + 1
        Catch ex As Exception
            T_PO_ID.Text = "101"
            ' Closes the connection in case the failure came after Open, so the insert below can
            ' reopen it.
            con.Close()
        End Try
        ' The header row is stamped 'Gold Monture' with Delete_Flag '0' and Move_Flag '2'. This
        ' insert is outside the Try, so a failure here propagates to the load handler.
        sql = "Insert into Purchase_Order (PO_ID,Entry_Date,PO_Type,Modified_By,Delete_Flag,Move_Flag) " &
            "Values (@PO_ID,@Entry_Date,'Gold Monture',@Modified_By,'0','2')"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@PO_ID", T_PO_ID.Text)
        cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
        cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub
    ''' <summary>
    ''' Refills each lookup combo from its setup table by binding the table to DG_Temp and reading
    ''' column 0 row by row. A query failure in one block jumps to the outer Catch and skips every
    ''' list after it.
    ''' </summary>
    Sub load_drop_down_lists()
        Try
            '*************************Load Category****************************************
            CB_Category.Items.Clear()
            sql = " select Item_category FROM Setup_Category Where Delete_Flag ='0' order by Item_Category ASC "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Temp.DataSource = dt
            ' Category and Choice stop when the index equals DG_Temp's row count; an empty result
            ' ends in the Catch on the first read, leaving that list empty.
            Try
                Dim a As Int16 = 0
                Do
                    CB_Category.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                    a = a + 1
                Loop Until a = DG_Temp.Rows.Count
            Catch

            End Try
            '*************************** Load Brand********************************
            CB_Brand.Items.Clear()
            sql = " select Brand FROM Setup_Brands order by Brand Asc "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            DG_Temp.DataSource = dt1
            Try
                ' The Brand and General loops stop one row short. With 5 rows in DG_Temp, indexes
                ' 0 to 3 are added and the last grid row is left out.
                Dim a As Int16 = 0
                Do
                    CB_Brand.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                    a = a + 1
                Loop Until a = DG_Temp.Rows.Count - 1
            Catch

            End Try
            '*************************************Load general 1****************************************
            CB_General1.Items.Clear()
            ' Both General1 combos receive the same values from one query; the same holds for the
            ' two General2 combos below.
            CB_General1_1.Items.Clear()
            sql = " select General FROM Setup_General1 order by General asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt2)
            con.Close()
            DG_Temp.DataSource = dt2
            Try
                Dim a As Int16 = 0
                Do
                    CB_General1.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                    CB_General1_1.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                    a = a + 1
                Loop Until a = DG_Temp.Rows.Count - 1
            Catch
            End Try
            '*************general2********************************
            CB_General2.Items.Clear()
            CB_General2_1.Items.Clear()
            sql = " select General FROM Setup_General2 order by General asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt3 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt3)
            con.Close()
            DG_Temp.DataSource = dt3
            Try
                Dim a As Int16 = 0
                Do
                    CB_General2.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                    CB_General2_1.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                    a = a + 1
                Loop Until a = DG_Temp.Rows.Count - 1
            Catch
            End Try
            '***************************Load General3***********************************
            CB_General3.Items.Clear()
            sql = " select General FROM Setup_General3 order by General asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt4 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt4)
            con.Close()
            DG_Temp.DataSource = dt4
            Try
                Dim a As Int16 = 0
                Do
                    CB_General3.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                    a = a + 1
                Loop Until a = DG_Temp.Rows.Count - 1
            Catch
            End Try
            '***********************************************************************
            CB_General4.Items.Clear()
            sql = " select General FROM Setup_General4 order by General asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt5 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt5)
            con.Close()
            DG_Temp.DataSource = dt5
            Try
                Dim a As Int16 = 0
                Do
                    CB_General4.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                    a = a + 1
                Loop Until a = DG_Temp.Rows.Count - 1
            Catch

            End Try
            '*********************************Load Choice*******************************
            CB_Choice.Items.Clear()
            sql = " select Choice FROM Setup_Choice order by Choice asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt6 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt6)
            con.Close()
            DG_Temp.DataSource = dt6
            Try
                Dim a As Int16 = 0
                Do
                    CB_Choice.Items.Add(DG_Temp.Item(0, a).Value.ToString)
                    a = a + 1
                Loop Until a = DG_Temp.Rows.Count
            Catch

            End Try
        Catch

        End Try
    End Sub

    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        '******************************************************************************
        If T_Barcode.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Barcode Is Mandatory")
            Exit Sub
        End If
        If CT_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Category Is Mandatory")
            Exit Sub
        End If
        If T_Description.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Description Is Mandatory")
            Exit Sub
        End If
        If T_QTY.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Qty Is Mandatory")
            Exit Sub
        End If
        ' At least one of the three cost-price currency fields must be filled, and likewise for
        ' selling price below; the blank ones are set to zero further down.
        If T_Cost_Price_LBP.Text = "" And T_Cost_Price_Usd.Text = "" And T_Cost_Price_EUR.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Cost Price Is Mandatory")
            Exit Sub
        End If
        If T_Selling_Price_LBP.Text = "" And T_Selling_Price_USD.Text = "" And T_Selling_Price_EUR.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Selling Price Is Mandatory")
            Exit Sub
        End If
        If S_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Supplier Is Mandatory")
            Exit Sub
        End If
        If T_Buying_Exchange_Rate.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Buying Exchange Rate is mandatory")
            Exit Sub
        End If
        ' Pack quantity is required only when the unit is "pack" or "box"; for any other unit it
        ' is overwritten from the quantity below.
        If T_Qty_Pack.Text = "" And (CB_UOM.Text = "pack" Or CB_UOM.Text = "box") Then
            Cls_Other_Functions.LocalizedMsgBox("Qty in Pack is mandatory ")
            Exit Sub
        End If
        If CB_Warehouse.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Warehouse is mandatory")
            Exit Sub
        End If
        '******************************************************************************
        If T_Supplier_Invoice_Discount.Text = "" Then T_Supplier_Invoice_Discount.Text = "0"
        ' A blank unit becomes "pc" before the pack rule below, so it takes its pack quantity from
        ' T_QTY.
        If CB_UOM.Text = "" Then CB_UOM.Text = "pc"
        If T_Cost_Price_Usd.Text = "" Then T_Cost_Price_Usd.Text = "0"
        If T_Cost_Price_LBP.Text = "" Then T_Cost_Price_LBP.Text = "0"
        If T_Selling_Price_USD.Text = "" Then T_Selling_Price_USD.Text = "0"
        If T_Selling_Price_LBP.Text = "" Then T_Selling_Price_LBP.Text = "0"
        If T_Selling_Price_EUR.Text = "" Then T_Selling_Price_EUR.Text = "0"
        If T_Cost_Price_EUR.Text = "" Then T_Cost_Price_EUR.Text = "0"
        If T_Weight.Text = "" Then T_Weight.Text = "0"
        If CB_Secondary_Tag.Checked Then
            Secondary_Flag = "1"
        Else
            Secondary_Flag = "0"
        End If
        ' For single units the pack quantity mirrors the item quantity; for example, a quantity of
        ' 12 in "pc" also sets the pack quantity to 12.
        If CB_UOM.Text <> "box" And CB_UOM.Text <> "pack" Then
            T_Qty_Pack.Text = T_QTY.Text
        End If
        ' The discount box was already set to "0" if blank above, so this always copies its text
        ' into Invoice_Discount.
        If T_Supplier_Invoice_Discount.Text = "" Then
            Invoice_Discount = "0"
        Else
            Invoice_Discount = T_Supplier_Invoice_Discount.Text
        End If
        '******************************************************************************
        If T_SALES_DISCOUNT.Text = "" Then
            T_SALES_DISCOUNT.Text = "0"
        End If
        If T_Minimum_Qty.Text = "" Then
            T_Minimum_Qty.Text = "0"
        End If
        '*************************************Clear the barcode table*********************************************
        Try
            ' Empties the whole Z_Barcode table before adding items; errors are swallowed, so
            ' adding continues even if this delete fails.
            sql = " delete Z_Barcode"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch

        End Try
        ' Both branches first add the item with the barcode as entered. Each extra barcode then
        ' replaces T_Barcode and Original_Barcode and adds another item, so afterwards the textbox
        ' holds the last extra barcode. With two extra barcodes, Add_Stock_Item runs three times.
        If dsMultiple_Barcodes.Rows.Count = 0 Then
            Add_Stock_Item()
        Else
            Add_Stock_Item()
            For a = 0 To dsMultiple_Barcodes.Rows.Count - 1
                Original_Barcode = dsMultiple_Barcodes.Rows(a)("Multiple_Barcode").ToString
                T_Barcode.Text = dsMultiple_Barcodes.Rows(a)("Multiple_Barcode").ToString
                Add_Stock_Item()
            Next
        End If
        ' Only the value Transaction_Failed holds after the last Add_Stock_Item call is checked,
        ' and the grid and next barcode are refreshed once for the whole batch.
        If Transaction_Failed = "0" Then
            Load_Grid()
            Load_Next_Barcode()
        End If
        ' Each row of DG_Multiple_QTY supplies General1, General2 and quantity from columns 2, 3
        ' and 4 and adds one more item, after the item already added with the form's own values.
        ' The loop ends at RowCount - 1, so with 4 grid rows, rows 0 to 2 are used.
        If CB_Multiple_Qty.Checked Then
            Dim b As Integer = 0
            Do
                CB_General1.Text = DG_Multiple_QTY.Item(2, b).Value.ToString
                CB_General2.Text = DG_Multiple_QTY.Item(3, b).Value.ToString
                T_QTY.Text = DG_Multiple_QTY.Item(4, b).Value.ToString
                Add_Stock_Item()
                If Transaction_Failed = "0" Then
                    Load_Grid()
                    Load_Next_Barcode()
                End If
                b = b + 1
            Loop Until b = DG_Multiple_QTY.RowCount - 1
        End If
        ' The label prompt defaults to No. Whatever the answer, a successful add ends with
        ' Clear_Fields, while a failed one leaves the fields as entered.
        If Transaction_Failed = "0" Then
            Dim Msg, Style, Title, Message, Response
            Msg = "Do you want to print a Label barcode ?"    ' Define message.
            Style = vbYesNo + vbQuestion + vbDefaultButton2    ' Define buttons.
            Title = "Press Yes to Print !"    ' Define title.

            '***********************************************************
            Response = MsgBox(Msg, Style, Title)
            If Response = vbYes Then    ' User chose Yes.
                ' No labels are printed when the quantity text is exactly "0". After the
                ' multiple-quantity loop, T_QTY holds the quantity from the last row it processed.
                If T_QTY.Text <> "0" Then
                    Print_Barcode()
                End If
            Else    ' User chose No.
            End If
            Clear_Fields()
        End If

    End Sub
End Class

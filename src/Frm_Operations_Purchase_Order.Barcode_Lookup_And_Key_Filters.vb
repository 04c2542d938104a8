' Looks up a barcode and fills the purchase order form with that item's data. It also builds new
' barcodes and filters keystrokes in the price, quantity and text boxes. The check button reads
' the newest non-deleted Stock row for the barcode into DG_Temp, then copies its cells into the
' controls and into shared fields such as Cost_USD, Qty, Stock_ID, Expiry_Flag and
' Item_Exist_Flag. If no Stock row is found, it searches Purchase_Order_Details the same way. The
' new-barcode button computes the next number from the largest Barcode_Num and then runs that same
' check.
Imports System.Data.SqlClient
Imports System.Configuration
Partial Public Class Frm_Operations_Purchase_Order
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to "1" only when the barcode was found in Stock, and to "0" when it came from
    ''' Purchase_Order_Details or was found nowhere.
    ''' </summary>
    Dim Item_Exist_Flag As Object

    Private Sub B_Check_Barcode_Click(sender As Object, e As EventArgs) Handles B_Check_Barcode.Click
        If T_Barcode.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Barcode is manadatory")
            Exit Sub
        End If
        ' Reading DG_Temp.Item(0, 0) on an empty result throws, and that exception is what
        ' switches the lookup over to the Purchase_Order_Details search in the Catch.
        Try
            sql = " select Description,Category, General1,General2,Cost_Price_Usd, Cost_Price_LBP, Cost_Price_EUR,Selling_Price_USd, Selling_Price_LBP,Selling_Price_EUR,QTY,choice, Brand,General3,General4,ID,Weight,Choice2,UOM,Warehouse,QTY_PACK,Expiry_Flag,Expiry_Date FROM Stock  
             where Barcode=@Barcode and delete_Flag='0' order by id desc"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            adp = New SqlDataAdapter(cmd)
            Dim tab1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(tab1)
            con.Close()
            ' Cells are read by position, so indexes 0 to 20 follow the select list order (0
            ' Description through 20 QTY_PACK). Reordering or inserting a column shifts every
            ' assignment below.
            DG_Temp.DataSource = tab1
            ' This is set before the row is read, so it holds the typed barcode even when the
            ' Stock search finds nothing.
            Original_Barcode = T_Barcode.Text
            T_Description.Text = DG_Temp.Item(0, 0).Value.ToString
            CB_Category.Text = DG_Temp.Item(1, 0).Value.ToString
            CB_General1.Text = DG_Temp.Item(2, 0).Value.ToString
            CB_General2.Text = DG_Temp.Item(3, 0).Value.ToString
            T_Cost_Price_Usd.Text = DG_Temp.Item(4, 0).Value.ToString
            Cost_USD = DG_Temp.Item(4, 0).Value.ToString
            T_Cost_Price_LBP.Text = DG_Temp.Item(5, 0).Value.ToString
            Cost_LBP = DG_Temp.Item(5, 0).Value.ToString
            T_Cost_Price_EUR.Text = DG_Temp.Item(6, 0).Value.ToString
            Cost_EUR = DG_Temp.Item(6, 0).Value.ToString
            T_Selling_Price_USD.Text = DG_Temp.Item(7, 0).Value.ToString
            T_Selling_Price_LBP.Text = DG_Temp.Item(8, 0).Value.ToString
            T_Selling_Price_EUR.Text = DG_Temp.Item(9, 0).Value.ToString
            Qty = DG_Temp.Item(10, 0).Value.ToString
            ' Setting CB_Choice raises CB_Choice_TextChanged when the text changes. With the
            ' cost-coding setting on, that replaces the T_Cost_Price_Usd text set above, while
            ' Cost_USD keeps the database value.
            CB_Choice.Text = DG_Temp.Item(11, 0).Value.ToString
            CB_Brand.Text = DG_Temp.Item(12, 0).Value.ToString
            CB_General3.Text = DG_Temp.Item(13, 0).Value.ToString
            CB_General4.Text = DG_Temp.Item(14, 0).Value.ToString
            ' Only a Stock row supplies Stock_ID. The fallback skips index 15 and leaves Stock_ID
            ' empty.
            Stock_ID = DG_Temp.Item(15, 0).Value.ToString
            T_Weight.Text = DG_Temp.Item(16, 0).Value.ToString
            T_Choice2.Text = DG_Temp.Item(17, 0).Value.ToString
            CB_UOM.Text = DG_Temp.Item(18, 0).Value.ToString
            CB_Warehouse.Text = DG_Temp.Item(19, 0).Value.ToString
            T_Qty_Pack.Text = DG_Temp.Item(20, 0).Value.ToString
            Item_Exist_Flag = "1"
            ' When the flag is not "1", DTP_Expiry_Date is left untouched and keeps whatever date
            ' it showed before.
            If tab1.Rows(0)("Expiry_Flag").ToString.Trim = "1" Then
                Expiry_Flag = "1"
                DTP_Expiry_Date.Value = tab1.Rows(0)("Expiry_Date")
            Else
                Expiry_Flag = "0"
            End If
        Catch
            Try
                ' The flags are reset before the fallback query, so a barcode found only in
                ' purchase order details, or nowhere, reads as not in stock.
                Stock_ID = ""
                Item_Exist_Flag = "0"
                sql = " select Description,Category, General1,General2,Cost_Price_Usd, Cost_Price_LBP, Cost_Price_EUR,Selling_Price_USd, Selling_Price_LBP,Selling_Price_EUR,QTY,choice, Brand,General3,General4,ID,Weight,Choice2,UOM,warehouse,QTY_Pack,Expiry_Flag,Expiry_Date FROM Purchase_Order_Details 
            where Barcode=@Barcode and delete_Flag='0' order by id desc"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
                adp = New SqlDataAdapter(cmd)
                Dim tab1 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(tab1)
                con.Close()
                DG_Temp.DataSource = tab1
                Original_Barcode = T_Barcode.Text
                T_Description.Text = DG_Temp.Item(0, 0).Value.ToString
                CB_Category.Text = DG_Temp.Item(1, 0).Value.ToString
                CB_General1.Text = DG_Temp.Item(2, 0).Value.ToString
                CB_General2.Text = DG_Temp.Item(3, 0).Value.ToString
                T_Cost_Price_Usd.Text = DG_Temp.Item(4, 0).Value.ToString
                Cost_USD = DG_Temp.Item(4, 0).Value.ToString
                T_Cost_Price_LBP.Text = DG_Temp.Item(5, 0).Value.ToString
                Cost_LBP = DG_Temp.Item(5, 0).Value.ToString
                T_Cost_Price_EUR.Text = DG_Temp.Item(6, 0).Value.ToString
                Cost_EUR = DG_Temp.Item(6, 0).Value.ToString
                T_Selling_Price_USD.Text = DG_Temp.Item(7, 0).Value.ToString
                T_Selling_Price_LBP.Text = DG_Temp.Item(8, 0).Value.ToString
                T_Selling_Price_EUR.Text = DG_Temp.Item(9, 0).Value.ToString
                Qty = DG_Temp.Item(10, 0).Value.ToString
                CB_Choice.Text = DG_Temp.Item(11, 0).Value.ToString
                CB_Brand.Text = DG_Temp.Item(12, 0).Value.ToString
                CB_General3.Text = DG_Temp.Item(13, 0).Value.ToString
                CB_General4.Text = DG_Temp.Item(14, 0).Value.ToString
                ' Index 15 (the detail row's ID) is skipped on purpose, so it never becomes
                ' Stock_ID.
                T_Weight.Text = DG_Temp.Item(16, 0).Value.ToString
                T_Choice2.Text = DG_Temp.Item(17, 0).Value.ToString
                CB_UOM.Text = DG_Temp.Item(18, 0).Value.ToString
                CB_Warehouse.Text = DG_Temp.Item(19, 0).Value.ToString
                T_Qty_Pack.Text = DG_Temp.Item(20, 0).Value.ToString
                If tab1.Rows(0)("Expiry_Flag").ToString.Trim = "1" Then
                    Expiry_Flag = "1"
                    DTP_Expiry_Date.Value = tab1.Rows(0)("Expiry_Date")
                Else
                    Expiry_Flag = "0"
                End If
            Catch
                ' When neither table has the barcode, the exception comes on the first cell read,
                ' so the form controls keep their previous contents.
                Item_Exist_Flag = "0"
                Stock_ID = ""
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Fills T_Barcode with the configured "Prefix" setting, then Barcode_Prefix_System, then the
    ''' next free number.
    ''' </summary>
    Sub Load_Next_Barcode()

        Dim New_Num As String = ConfigurationManager.AppSettings.Get("Prefix")
        New_Num = New_Num & Barcode_Prefix_System
        Try
            sql = " select Max(Barcode_Num) FROM Purchase_Order_Details"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim tab1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(tab1)
            con.Close()
            DG_Temp.DataSource = tab1
            ' MAX over an empty table comes back as NULL, which reads here as "", so numbering
            ' starts at 100.
            If DG_Temp.Item(0, 0).Value.ToString = "" Or DG_Temp.Item(0, 0).Value.ToString = "0" Then
                Next_Barcode = "100"
            Else
                ' For example, a largest Barcode_Num of 250 gives 251.
                Next_Barcode = CInt(DG_Temp.Item(0, 0).Value.ToString) + 1
            End If

        Catch
            ' Any failure, including a maximum that CInt cannot convert, falls back to 101. The
            ' connection is closed in case the error came while it was open.
            Next_Barcode = "101"
            con.Close()
        End Try
        ' With Prefix "A", system prefix "B" and next number 251, the text becomes "AB251".
        T_Barcode.Text = New_Num & Next_Barcode
    End Sub

    Private Sub B_New_Barcode_Click(sender As Object, e As EventArgs) Handles B_New_Barcode.Click
        Load_Next_Barcode()
        ' Running the check right away refreshes Stock_ID, Item_Exist_Flag and the fields for the
        ' new barcode.
        B_Check_Barcode_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Allows digits, backspace (8) and a period (46). A second period is rejected whenever the
    ''' text already contains one, even if that one is selected and about to be replaced.
    ''' </summary>
    Private Sub T_Weight_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Weight.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Weight.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Blocks the apostrophe (39) and lets every other key through.
    ''' </summary>
    Private Sub CB_General1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General1.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same apostrophe block as CB_General1.
    ''' </summary>
    Private Sub CB_General2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General2.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same apostrophe block as CB_General1.
    ''' </summary>
    Private Sub CB_Category_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Category.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same apostrophe block as CB_General1.
    ''' </summary>
    Private Sub CB_UOM_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_UOM.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same apostrophe block as CB_General1.
    ''' </summary>
    Private Sub CB_General2_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General2_1.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same apostrophe block as CB_General1.
    ''' </summary>
    Private Sub CB_General1_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General1_1.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same digits, backspace and single-period rule as T_Weight.
    ''' </summary>
    Private Sub T_Qty1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Qty1.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Qty1.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same numeric rule as T_Weight.
    ''' </summary>
    Private Sub T_Cost_Price_Usd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Cost_Price_Usd.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Cost_Price_Usd.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same numeric rule as T_Weight.
    ''' </summary>
    Private Sub T_Cost_Price_LBP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Cost_Price_LBP.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Cost_Price_LBP.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same numeric rule as T_Weight.
    ''' </summary>
    Private Sub T_Selling_Price_USD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Selling_Price_USD.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Selling_Price_USD.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same numeric rule as T_Weight.
    ''' </summary>
    Private Sub T_Selling_Price_LBP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Selling_Price_LBP.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Selling_Price_LBP.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The app setting is converted to a Boolean, and only a true value turns on cost derivation.
    ''' </summary>
    Private Sub CB_Choice_TextChanged(sender As Object, e As EventArgs) Handles CB_Choice.TextChanged
        If ConfigurationManager.AppSettings.Get("Choice Coding Cost") Then
            Try
                ' For example, a choice of "3" gives 3 / 2 * 100 = 150. Non-numeric text makes
                ' CDbl throw and the cost becomes "0".
                T_Cost_Price_Usd.Text = CDbl(CB_Choice.Text) / 2 * 100
            Catch
                T_Cost_Price_Usd.Text = "0"
            End Try
        End If
    End Sub

End Class

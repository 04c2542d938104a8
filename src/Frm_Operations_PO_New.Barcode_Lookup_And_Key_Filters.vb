' Looks up an item by barcode for the purchase order entry form, first in Stock and then in
' Purchase_Order_Details, and copies the newest matching row into the form's fields and form-level
' state such as Stock_ID, Item_Exist_Flag, Expiry_Flag and the cost variables. New barcodes are
' built from configured prefixes plus one more than the highest Barcode_Num in purchase order
' details, and are then run through the same lookup. All queries reuse the form's shared sql, cmd,
' adp and con members, and the barcode queries bind their results to DG_Temp, which serves as a
' scratch reader. The remaining handlers filter keystrokes, derive prices from the choice code,
' show or hide the pack quantity by unit, and fetch the VAT rate for the chosen category.
#Region "Imports"
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.ComponentModel
Imports System.IO
Imports System.Math
#End Region

Partial Public Class Frm_Operations_PO_New
    Inherits System.Windows.Forms.Form

#Region "Variables Declarations"

#End Region

    ''' <summary>
    ''' Runs up to two lookups in order: Stock first, and only if that fails,
    ''' Purchase_Order_Details. Triggered by the button, by Enter in T_Barcode and after a new
    ''' barcode is generated.
    ''' </summary>
    Public Sub B_Check_Barcode_Click(Sender As Object, e As EventArgs) Handles B_Check_Barcode.Click
        If T_Barcode.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Barcode is manadatory")
            Return
        Else
        End If
        ' Stock lookup. On success it returns at the end of this block. When no row matches,
        ' reading row 0 throws, and the Catch below lets control fall through to the purchase
        ' order lookup.
        Try
            ' Ordering by id descending makes row 0 the most recently added stock record when a
            ' barcode appears more than once.
            sql = " select Description,Category, General1,General2,Cost_Price_Usd, Cost_Price_LBP, Cost_Price_EUR,Selling_Price_USd, Selling_Price_LBP,Selling_Price_EUR,QTY,choice, Brand,General3,General4,ID,Weight,Choice2,UOM,Warehouse,QTY_PACK,Expiry_Flag,Expiry_Date,Image_DB FROM Stock  
             where Barcode=@Barcode and delete_Flag='0' order by id desc"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            adp = New SqlDataAdapter(cmd)
            Dim DT_Item = New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Item)
            con.Close()
            ' The cell indexes below follow the SELECT column order: 15 is ID, 21 and 22 are the
            ' expiry columns and 23 is Image_DB. Changing the column list means renumbering every
            ' index.
            DG_Temp.DataSource = DT_Item
            Original_Barcode = T_Barcode.Text
            T_Description.Text = DG_Temp.Rows(0).Cells(0).Value.ToString
            CB_Category.Text = DG_Temp.Rows(0).Cells(1).Value.ToString
            CB_General1.Text = DG_Temp.Rows(0).Cells(2).Value.ToString
            CB_General2.Text = DG_Temp.Rows(0).Cells(3).Value.ToString
            T_Cost_Price_Usd.Text = DG_Temp.Rows(0).Cells(4).Value.ToString
            ' Cost_USD, Cost_LBP and Cost_EUR keep the stored costs even if the text boxes are
            ' later overwritten, for example by CB_Choice_TextChanged.
            Cost_USD = DG_Temp.Rows(0).Cells(4).Value.ToString
            T_Cost_Price_LBP.Text = DG_Temp.Rows(0).Cells(5).Value.ToString
            Cost_LBP = DG_Temp.Rows(0).Cells(5).Value.ToString
            T_Cost_Price_EUR.Text = DG_Temp.Rows(0).Cells(6).Value.ToString
            Cost_EUR = DG_Temp.Rows(0).Cells(6).Value.ToString
            T_Selling_Price_USD.Text = DG_Temp.Rows(0).Cells(7).Value.ToString
            T_Selling_Price_LBP.Text = DG_Temp.Rows(0).Cells(8).Value.ToString
            T_Selling_Price_EUR.Text = DG_Temp.Rows(0).Cells(9).Value.ToString
            Qty = DG_Temp.Rows(0).Cells(10).Value.ToString
            ' When the choice text changes and the Choice Coding Cost setting is on, this
            ' assignment fires CB_Choice_TextChanged, which replaces the USD cost and selling
            ' prices just loaded with values derived from the choice.
            CB_Choice.Text = DG_Temp.Rows(0).Cells(11).Value.ToString
            CB_Brand.Text = DG_Temp.Rows(0).Cells(12).Value.ToString
            CB_General3.Text = DG_Temp.Rows(0).Cells(13).Value.ToString
            CB_General4.Text = DG_Temp.Rows(0).Cells(14).Value.ToString
            Stock_ID = DG_Temp.Rows(0).Cells(15).Value.ToString
            T_Weight.Text = DG_Temp.Rows(0).Cells(16).Value.ToString
            T_Choice2.Text = DG_Temp.Rows(0).Cells(17).Value.ToString
            CB_UOM.Text = DG_Temp.Rows(0).Cells(18).Value.ToString
            CB_Warehouse.Text = DG_Temp.Rows(0).Cells(19).Value.ToString
            ' CB_UOM was set first, and its handler may have copied T_QTY into T_Qty_Pack.
            ' Assigning T_Qty_Pack here afterwards restores the stored pack quantity.
            T_Qty_Pack.Text = DG_Temp.Rows(0).Cells(20).Value.ToString
            ' Only a Stock match sets Item_Exist_Flag to "1" and fills Stock_ID. The purchase
            ' order branch below leaves them as "0" and empty.
            Item_Exist_Flag = "1"
            Load_Multiple_Barcodes_Grid()
            CB_Multiple_Barcodes.Checked = True
            ' The date picker is set only when the flag is "1". Otherwise it keeps whatever date
            ' it already showed.
            If DT_Item.Rows(0).Item("Expiry_Flag").ToString.Trim = "1" Then
                Expiry_Flag = "1"
                DTP_Expiry_Date.Value = DT_Item.Rows(0).Item("Expiry_Date")
            Else
                Expiry_Flag = "0"
            End If
            'Image
            If ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
                Try
                    ' Reads the Image_DB bytes. A null or non-byte value makes the cast fail, and
                    ' the Catch clears the picture.
                    Dim ms As New System.IO.MemoryStream(DirectCast(DG_Temp.Rows(0).Cells(23).Value, Byte()))
                    PB_Gallery1.BackgroundImage = Image.FromStream(ms)
                    ms.Dispose()
                Catch
                    PB_Gallery1.BackgroundImage = Nothing
                End Try
            Else
                Try
                    ' Any failure to load this file falls back to a fixed placeholder image in the
                    ' gallery folder.
                    PB_Gallery1.BackgroundImage = System.Drawing.Bitmap.FromFile(Directory)
                    PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
                Catch
                    PB_Gallery1.BackgroundImage = System.Drawing.Bitmap.FromFile("C:\Backoffice\Gallery\Empty.jpg")
                    PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
                End Try
            End If

            T_QTY.Focus()
            Return
        Catch
            ' Reached when the Stock lookup finds nothing or fails part way. Fields already
            ' assigned keep their values, and execution continues into the purchase order lookup.
            CB_Category.Focus()
        End Try
        Try
            ' Both values are reset before querying, so an item found only in purchase order
            ' details is never treated as an existing stock item.
            Stock_ID = ""
            Item_Exist_Flag = "0"
            'If Item does exist in the purchase order details
            sql = " select Description,Category, General1,General2,Cost_Price_Usd,
Cost_Price_LBP, Cost_Price_EUR,Selling_Price_USd, Selling_Price_LBP,
Selling_Price_EUR,QTY,choice, Brand,General3,General4,ID,Weight,Choice2,UOM,warehouse,QTY_Pack,
            Expiry_Flag,Expiry_Date FROM Purchase_Order_Details 
            where Barcode=@Barcode and delete_Flag='0' order by id desc"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            adp = New SqlDataAdapter(cmd)
            Dim DT_Item = New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Item)
            con.Close()
            DG_Temp.DataSource = DT_Item
            Original_Barcode = T_Barcode.Text
            ' These assignments mirror the Stock branch, but cell 15 (ID) is skipped on purpose so
            ' that Stock_ID stays empty.
            T_Description.Text = DG_Temp.Rows(0).Cells(0).Value.ToString
            CB_Category.Text = DG_Temp.Rows(0).Cells(1).Value.ToString
            CB_General1.Text = DG_Temp.Rows(0).Cells(2).Value.ToString
            CB_General2.Text = DG_Temp.Rows(0).Cells(3).Value.ToString
            T_Cost_Price_Usd.Text = DG_Temp.Rows(0).Cells(4).Value.ToString
            Cost_USD = DG_Temp.Rows(0).Cells(4).Value.ToString
            T_Cost_Price_LBP.Text = DG_Temp.Rows(0).Cells(5).Value.ToString
            Cost_LBP = DG_Temp.Rows(0).Cells(5).Value.ToString
            T_Cost_Price_EUR.Text = DG_Temp.Rows(0).Cells(6).Value.ToString
            Cost_EUR = DG_Temp.Rows(0).Cells(6).Value.ToString
            T_Selling_Price_USD.Text = DG_Temp.Rows(0).Cells(7).Value.ToString
            T_Selling_Price_LBP.Text = DG_Temp.Rows(0).Cells(8).Value.ToString
            T_Selling_Price_EUR.Text = DG_Temp.Rows(0).Cells(9).Value.ToString
            Qty = DG_Temp.Rows(0).Cells(10).Value.ToString
            CB_Choice.Text = DG_Temp.Rows(0).Cells(11).Value.ToString
            CB_Brand.Text = DG_Temp.Rows(0).Cells(12).Value.ToString
            CB_General3.Text = DG_Temp.Rows(0).Cells(13).Value.ToString
            CB_General4.Text = DG_Temp.Rows(0).Cells(14).Value.ToString
            T_Weight.Text = DG_Temp.Rows(0).Cells(16).Value.ToString
            T_Choice2.Text = DG_Temp.Rows(0).Cells(17).Value.ToString
            CB_UOM.Text = DG_Temp.Rows(0).Cells(18).Value.ToString
            CB_Warehouse.Text = DG_Temp.Rows(0).Cells(19).Value.ToString
            T_Qty_Pack.Text = DG_Temp.Rows(0).Cells(20).Value.ToString
            If DT_Item.Rows(0).Item("Expiry_Flag").ToString.Trim = "1" Then
                Expiry_Flag = "1"
                DTP_Expiry_Date.Value = DT_Item.Rows(0).Item("Expiry_Date")
            Else
                Expiry_Flag = "0"
            End If
        Catch
            ' No match in either table. The flags mark the item as new, and any field text from
            ' earlier lookups is left as it was.
            Item_Exist_Flag = "0"
            Stock_ID = ""
        End Try

    End Sub
    ''' <summary>
    ''' Builds T_Barcode as the configured Prefix, then Barcode_Prefix_System, then a running
    ''' number. Only Purchase_Order_Details is consulted for the highest number, not Stock.
    ''' </summary>
    Sub Load_Next_Barcode()
        Dim Final_Barcode As String = ConfigurationManager.AppSettings.Get("Prefix")
        Final_Barcode = Final_Barcode + Barcode_Prefix_System
        Try
            sql = " select Max(Barcode_Num) FROM Purchase_Order_Details"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim DT_Barcode As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Barcode)
            con.Close()
            DG_Temp.DataSource = DT_Barcode
            ' MAX over an empty table returns NULL, which converts to "", so both "" and "0" start
            ' the sequence.
            If DG_Temp.Rows(0).Cells(0).Value.ToString = "" Or DG_Temp.Rows(0).Cells(0).Value.ToString = "0" Then
                Next_Barcode = "100" ' if you changed it to 101 below you have to change it to 100 here
            Else
                ' For example, with a highest Barcode_Num of 250, a Prefix of "P" and a system
                ' prefix of "1", the result is "P1251".
                Next_Barcode = CInt(DG_Temp.Rows(0).Cells(0).Value.ToString) + 1
            End If
        Catch
            ' Any query or conversion failure falls back to a fixed number. The connection is
            ' closed here in case the failure happened after it was opened.
            Next_Barcode = "101"
            con.Close()
        End Try
        T_Barcode.Text = Final_Barcode + Next_Barcode
    End Sub

    Private Sub B_New_Barcode_Click(sender As Object, e As EventArgs) Handles B_New_Barcode.Click
        ' The freshly built barcode is looked up at once. It normally matches nothing, so the
        ' flags end up as a new item.
        Call Load_Next_Barcode()
        Call B_Check_Barcode_Click(Nothing, Nothing)
    End Sub
    Private Sub T_Weight_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Weight.KeyPress
        ' Accepts digits, Backspace and Delete. Keys.Delete has the value 46, the same code as
        ' ".", so this test is what lets a decimal point through. The inner check then rejects a
        ' second point: typing "." into "12.5" is swallowed. The same filter is repeated for the
        ' quantity and price boxes below.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Delete Then
            If e.KeyChar = Char.Parse(".") Then
                If T_Weight.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub T_Weight_TextChanged(sender As Object, e As EventArgs) Handles T_Weight.TextChanged
    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click
    End Sub
    Private Sub CB_General1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General1.KeyPress
        ' Character code 39 is the apostrophe. It is blocked, and every other key passes. The same
        ' rule applies to the other combo and text boxes below.
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
    End Sub
    Private Sub CB_General2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General2.KeyPress
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
    End Sub
    Private Sub CB_Category_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Category.KeyPress
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
    End Sub
    Private Sub CB_UOM_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_UOM.KeyPress
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
    End Sub
    Private Sub CB_General2_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General2_1.KeyPress
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
    End Sub
    Private Sub CB_General1_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General1_1.KeyPress
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
    End Sub
    Private Sub T_Qty1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Qty1.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Delete Then
            If e.KeyChar = Char.Parse(".") Then
                If T_Qty1.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub T_Cost_Price_Usd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Cost_Price_Usd.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Delete Then
            If e.KeyChar = Char.Parse(".") Then
                If T_Cost_Price_Usd.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub T_Cost_Price_LBP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Cost_Price_LBP.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Delete Then
            If e.KeyChar = Char.Parse(".") Then
                If T_Cost_Price_LBP.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub T_Selling_Price_USD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Selling_Price_USD.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Delete Then
            If e.KeyChar = Char.Parse(".") Then
                If T_Selling_Price_USD.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub T_Selling_Price_LBP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Selling_Price_LBP.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Delete Then
            If e.KeyChar = Char.Parse(".") Then
                If T_Selling_Price_LBP.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub T_Override_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Override_Price.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Delete Then
            If e.KeyChar = Char.Parse(".") Then
                If T_Override_Price.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Does nothing for an empty description. Otherwise it passes the text to the popup's default
    ''' instance, refreshing it with Fetch_Description_Details if it is already open, or showing it
    ''' if not.
    ''' </summary>
    Public Sub Fetch_Barcode_From_Description()
        If T_Description.Text <> "" Then
            If Application.OpenForms().OfType(Of Frm_Popup_Stock_Description_Filter).Any Then
                Frm_Popup_Stock_Description_Filter.Description = T_Description.Text
                Frm_Popup_Stock_Description_Filter.Fetch_Description_Details()
            Else
                Frm_Popup_Stock_Description_Filter.Description = T_Description.Text
                Frm_Popup_Stock_Description_Filter.Show()
            End If

        End If
    End Sub
    Private Sub T_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description.KeyPress
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
        ' Enter sends the description to the popup, as double-clicking the box does.
        If Asc(e.KeyChar) = Keys.Enter Then Fetch_Barcode_From_Description()
    End Sub


    Private Sub CB_Choice_TextChanged(sender As Object, e As EventArgs) Handles CB_Choice.TextChanged
        'Coding the cost
        If ConfigurationManager.AppSettings.Get("Choice Coding Cost") = True Then
            Try
                ' Cost is the choice halved and times 100, and selling is three times cost. For
                ' example, a choice of "5" gives a cost of 250 and a selling price of 750. Empty
                ' or non-numeric text throws, and both prices become "0".
                T_Cost_Price_Usd.Text = (CB_Choice.Text / 2) * 100
                T_Selling_Price_USD.Text = T_Cost_Price_Usd.Text * 3
            Catch
                T_Cost_Price_Usd.Text = "0"
                T_Selling_Price_USD.Text = "0"
            End Try

        End If
    End Sub
    Private Sub CB_UOM_TextChanged(sender As Object, e As EventArgs) Handles CB_UOM.TextChanged
        ' The comparison is exact and case-sensitive. Only "box" and "pack" show the pack
        ' quantity. Any other unit hides it and sets the pack quantity equal to T_QTY.
        If CB_UOM.Text = "box" Or CB_UOM.Text = "pack" Then
            T_Qty_Pack.Visible = True
        Else
            T_Qty_Pack.Visible = False
            T_Qty_Pack.Text = T_QTY.Text
        End If
    End Sub

    ''' <summary>
    ''' Runs a query on every text change, storing the first matching category's id and VAT rate.
    ''' With no match, row 0 throws, and the Catch sets CT_ID to empty and VAT_Percentage to "0".
    ''' </summary>
    Private Sub CB_Category_TextChanged(sender As Object, e As EventArgs) Handles CB_Category.TextChanged
        Try
            sql = "Select id,VAT from Setup_Category
            Where Item_Category  =@Category and delete_Flag='0'
                "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
            adp = New SqlDataAdapter(cmd)
            Dim DT = New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT)
            con.Close()
            CT_ID = DT.Rows(0).ItemArray(0).ToString()
            VAT_Percentage = DT.Rows(0).ItemArray(1).ToString()
        Catch
            CT_ID = ""
            VAT_Percentage = "0"
        End Try

    End Sub

    Private Sub T_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Barcode.KeyPress
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
        ' Enter runs the same lookup as the Check Barcode button, passing Nothing for both sender
        ' and event arguments.
        If Asc(e.KeyChar) = Keys.Enter Then Call B_Check_Barcode_Click(Nothing, Nothing)
    End Sub

    Private Sub T_Description_DoubleClick(sender As Object, e As EventArgs) Handles T_Description.DoubleClick
        Call Fetch_Barcode_From_Description()
    End Sub

    Private Sub T_Multiple_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Multiple_Barcode.KeyPress
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
        ' Enter adds the typed barcode through the add button's handler, just as clicking the
        ' button does.
        If Asc(e.KeyChar) = Keys.Enter Then B_Add_Multiple_Barcode_Click(Nothing, Nothing)
    End Sub

End Class

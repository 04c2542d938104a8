' Searches in-stock items for a quotation order and lets the user close the order or leave the
' form. B_Search_Click builds a filtered Stock query, binds the result to DG_Main, lays out and
' styles the grid by column position, and can pass a single match straight to Quotation_Main_Grid.
' Close_Order marks the Quotation_Main row closed, copies the order's fields onto
' Frm_Operation_Close_Quotation_Order, shows that form and closes this one. Closing runs the
' FormClosing handler, which blocks while submissions are pending and otherwise saves the client
' or deletes an empty order header. The class-level sql, cmd, con and adp are reused by each of
' these steps.
Imports System.Data.SqlClient

Partial Public Class Frm_Operations_Quotation_Order
    Inherits System.Windows.Forms.Form


    Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        Try
            ' Only undeleted rows with a positive quantity are returned. The General, Choice and
            ' Choice2 columns are renamed with labels from Frm_Main, and doubling each single
            ' quote keeps a label containing an apostrophe valid inside the quoted alias. Every
            ' row also gets the literal 'Primary DB' as its DB column.
            sql = " select ID,Warehouse,Entry_Date,Barcode,Description,Category,
General1 as  '" & Replace(Frm_Main.General1, "'", "''") & "',General2 as  '" & Replace(Frm_Main.General2, "'", "''") & "',
General3 as  '" & Replace(Frm_Main.General3, "'", "''") & "', General4 as  '" & Replace(Frm_Main.General4, "'", "''") & "',
Choice as  '" & Replace(Frm_Main.Choice1, "'", "''") & "',
  QTY,Selling_Price_USd, Selling_Price_LBP,Selling_Price_Eur,Cost_Price_USD,
Cost_Price_LBP,Cost_Price_EUR,
Cost_Price_Additional,Brand,Choice2 as  '" & Replace(Frm_Main.Choice2, "'", "''") & "',
Image_File_Name,Image_File_Directory,
CT_ID,UOM,QTY_PACK,'Primary DB' as [DB]
From Stock
Where  delete_Flag='0' and QTY >0 "

            If T_Barcode.Text <> "" Then
                ' Matches either the item's own barcode or an alternate barcode listed for it in
                ' Stock_Multiple_Barcodes.
                sql = sql & " and ( Barcode=@Barcode or barcode in (select barcode from Stock_Multiple_Barcodes where Multiple_Barcode =@Barcode) ) "
            End If

            If CB_Category.Text <> "" Then
                ' The combo text only decides whether the filter applies; the value compared is
                ' the CT_ID field, which is sent as "" when it is Nothing.
                sql = sql & " and CT_ID = @CT_ID "
            End If

            If T_Description.Text <> "" Then
                ' The user's text is placed inside the LIKE pattern, so any % or _ typed in the
                ' box acts as a wildcard.
                sql = sql & " and Description like '%' + @Description + '%' "
            End If

            If CB_Warehouse.Text <> "" Then
                sql = sql & " and Warehouse=@Warehouse "
            End If

            ' Each appended filter ends with a space, which is why this clause can start without
            ' one.
            sql = sql & "order by category,Entry_Date,description asc"
            cmd = New SqlCommand(sql, con)
            ' All four parameters are always added; those whose filter was not appended are simply
            ' unused by the statement.
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            cmd.Parameters.AddWithValue("@CT_ID", If(CT_ID, ""))
            cmd.Parameters.AddWithValue("@Description", T_Description.Text)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            adp = New SqlDataAdapter(cmd)
            Dim t As New DataTable
            ' The Finally closes the shared connection even if the query fails, so the next Open
            ' on con does not throw because it is still open.
            con.Open()
            Try
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(t)
            Finally
                con.Close()
            End Try
            DG_Main.DataSource = t
            ' This is skipped when no row matched, so the layout still runs.
            If DG_Main.Rows.Count > 0 Then DG_Main.Rows(0).Selected = False

            ' Columns are addressed by position, so adding, removing or reordering a column in the
            ' select list or the grid shifts every index below.
            With DG_Main
                .EditMode = DataGridViewEditMode.EditOnEnter
                .Name = "DG_Main"
                DG_Main.Columns(0).Width = 60
                DG_Main.Columns(1).Width = 120
                DG_Main.Columns(2).Visible = False
                DG_Main.Columns(20).Visible = False
                DG_Main.Columns(17).Visible = False
                DG_Main.Columns(18).Visible = False
                DG_Main.Columns(19).Visible = False

                DG_Main.Columns(23).Visible = False
                DG_Main.Columns(24).Visible = False
                DG_Main.Columns(25).Visible = False

                ' Only the exact text "False" hides these extra columns; a missing key or any
                ' other value leaves them shown.
                If System.Configuration.ConfigurationManager.AppSettings.Get("Stock Optional Items") = "False" Then
                    DG_Main.Columns(4).Visible = False

                    DG_Main.Columns(8).Visible = False
                    DG_Main.Columns(9).Visible = False
                    DG_Main.Columns(10).Visible = False
                    DG_Main.Columns(11).Visible = False
                    DG_Main.Columns(12).Visible = False
                    DG_Main.Columns(20).Visible = False
                    DG_Main.Columns(22).Visible = False
                End If
                Dim i As Int16
                ' A missing or unreadable image file only skips that row's image; any other error
                ' in the row loop silently stops styling the remaining rows.
                Try
                    i = 0
                    ' With an empty result the first pass reads row 0, which fails and lands in
                    ' the empty Catch, so an empty grid gets no row styling. Because i is an
                    ' Int16, a result beyond 32767 rows overflows and also ends the loop there.
                    Do
                        ' Rows whose column 28 holds anything other than "Primary DB" are painted
                        ' yellow with black text.
                        If DG_Main.Item(28, i).Value.ToString <> "Primary DB" Then
                            DG_Main.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                            DG_Main.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                        End If

                        ' The setting is read again on every row; with "True" the image columns
                        ' are shown and each row grows to 90 pixels, otherwise column 1 is hidden.
                        If System.Configuration.ConfigurationManager.AppSettings.Get("Image") = "True" Then
                            DG_Main.Columns(1).Visible = True
                            DG_Main.Columns(24).Visible = True
                            DG_Main.Columns(23).Visible = True
                            Try
                                DG_Main.Rows(i).Cells(1).Value = Image.FromFile(DG_Main.Item(24, i).Value.ToString)
                            Catch
                            End Try
                            DG_Main.Rows(i).Height = 90
                        Else
                            DG_Main.Columns(1).Visible = False
                        End If
                        i += 1
                    Loop Until i = DG_Main.Rows.Count
                Catch

                End Try


            End With

            ' This cast needs column 1 to be a DataGridViewImageColumn; if it is not, the outer
            ' Catch shows the error and the focus and automatic add below are skipped.
            DirectCast(DG_Main.Columns(1), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch

            T_Item_Qty.Focus()
            ' An automatic add happens only when exactly one row matched and the setting is
            ' exactly "True". The single match is selected and goes to Quotation_Main_Grid without
            ' the user picking it.
            If t.Rows.Count = 1 And System.Configuration.ConfigurationManager.AppSettings.Get("Automatic Stock Order") = "True" Then
                DG_Main.Rows(0).Selected = True
                Quotation_Main_Grid()
                Exit Sub
            End If
        Catch ex As Exception
            Call Cls_Other_Functions.LocalizedMsgBox(ex.Message)
        End Try


    End Sub

    Private Sub B_Close_Order_Click(sender As Object, e As EventArgs) Handles B_Close_Order.Click
        ' Clearing Receiver on the close form first means a button-started close only passes on
        ' "Report" or "M" when this form's receiver field asks for it.
        Frm_Operation_Close_Quotation_Order.Receiver = ""
        Close_Order()
    End Sub

    Public Sub Close_Order()
        ' An empty order cannot be closed, and no order can be closed while DG_Submit_Order still
        ' holds rows; these two checks also ensure the Me.Close at the end is not cancelled by
        ' FormClosing.
        If DG_Details.RowCount = 0 Then
            Call Cls_Other_Functions.LocalizedMsgBox("You Can't Close and empty Order")
            Exit Sub
        End If

        If DG_Submit_Order.RowCount > 0 Then
            Call Cls_Other_Functions.LocalizedMsgBox("You Have Pending Order for submission")
            Exit Sub
        End If

        ' DefaultButton2 makes No the default, so pressing Enter does not close the order.
        Dim msgresult = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Close Order #" & O_ID & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm!")

        If msgresult = vbYes Then
            ' The O_status='0' condition means only an open order is switched to closed; the
            ' affected row count is not checked, so the close form still opens when nothing
            ' matched.
            sql = " Update Quotation_Main set Warehouse =@Warehouse, 
A_ID=@A_ID,Col_ID=@Col_ID,C_ID=@C_ID,
O_status ='1' where O_ID =@O_ID  and O_date=@O_date 
and O_status='0'"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
            cmd.Parameters.AddWithValue("@Col_ID", If(Col_ID, ""))
            cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
            cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
            cmd.Parameters.AddWithValue("@O_date", If(Entry_date, ""))
            con.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try

            ' An empty or "0" discount leaves the close form's remarks untouched.
            If Client_Discount <> "" And Client_Discount <> "0" Then
                Frm_Operation_Close_Quotation_Order.T_Remarks.Text = "Fidelity Client Discount"
            End If
            ' A_ID is replaced with "0" in this form as well as on the close form, so later code
            ' here sees "0" instead of an empty value.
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
            If CB_Send_SMS.Checked = True Then
                Frm_Operation_Close_Quotation_Order.CB_Send_SMS.Checked = True
            End If


            ' The receiver field is cleared once it is passed on, so a later close from this form
            ' starts without it.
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
            ' Me.Close raises FormClosing below; since DG_Details has rows, that handler writes
            ' C_ID back to the same order before the form goes away.
            Frm_Operation_Close_Quotation_Order.Show()
            Me.Close()
        End If
    End Sub

    Private Sub Frm_Operations_New_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling keeps the form open while pending submissions remain, whatever started the
        ' close.
        If DG_Submit_Order.Rows.Count > 0 Then
            Call Cls_Other_Functions.LocalizedMsgBox("You Have Pending Order for submission")
            e.Cancel = True
            Exit Sub
        End If


        Try
            ' An order with details keeps its header and has the current client saved; an order
            ' with no detail rows has its Quotation_Main header deleted so no empty order is left
            ' behind.
            If DG_Details.Rows.Count <> 0 Then
                sql = "update Quotation_Main set C_ID=@C_ID where O_ID =@O_ID and Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
                cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                cmd.Parameters.AddWithValue("@Operation_Day", If(Operation_Day, ""))
                cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", If(Operation_Day_Order_ID, ""))
                cmd.Parameters.AddWithValue("@Shift_ID", If(Shift_ID, ""))
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
                sql = "Delete Quotation_Main where O_ID =@O_ID and Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                cmd.Parameters.AddWithValue("@Operation_Day", If(Operation_Day, ""))
                cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", If(Operation_Day_Order_ID, ""))
                cmd.Parameters.AddWithValue("@Shift_ID", If(Shift_ID, ""))
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

        Catch ex As Exception
            ' The connection is closed here because the statements above open and close it without
            ' a Finally; the close itself is not cancelled, so the form still closes after the
            ' message.
            con.Close()
            Call Cls_Other_Functions.LocalizedMsgBox(ex.Message)
        End Try


    End Sub

End Class

' Moves a quantity of one barcoded item from one warehouse's Stock row to another's, and records
' both sides in Stock_Trace. Load creates the shared connection from the first appSettings entry
' and fills both warehouse lists. Pressing Enter in the barcode box looks up the item in the
' chosen source warehouse and keeps its row ID, quantity and barcode in form fields, which Submit
' then relies on. Submit either adds to an existing target row or clones the source row for the
' target warehouse. It then lowers the source quantity and writes a deduct entry and an add entry,
' each database step opening and closing the one connection separately.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Operations_Stock_Transfer
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public Currency As String
    Public Equivalent_LBP As String
    Public Receiver As String
    Public Email As String
    Public Cost_Price As String
    ''' <summary>
    ''' ID of the source Stock row, set by the Enter lookup. Submit uses it to lower the source
    ''' quantity, and as the row to copy when the target warehouse has no row for the barcode.
    ''' </summary>
    Public Stock_ID_Source As String
    ''' <summary>
    ''' ID of the existing target row found by Submit; left unchanged when a new row is cloned
    ''' instead.
    ''' </summary>
    Public Stock_ID_Target As String
    ''' <summary>
    ''' Receives the ID of the newly cloned target row.
    ''' </summary>
    Dim Stock_ID As Integer
    Dim save As Integer
    Dim Skip_Close_Confirmation As Integer
    Dim W_Qty_In_Stock As String
    Dim W_Stock_ID As String
    Dim W_Weight_In_Stock As String
    ''' <summary>
    ''' Barcode text at the moment of the last successful lookup, kept for Submit to compare against
    ''' the box.
    ''' </summary>
    Dim Barcode_Source As String
    ''' <summary>
    ''' Checks run in order and stop at the first failure. A target quantity that is not a number is
    ''' refused before CInt reads it.
    ''' </summary>
    Private Sub B_Submit_Click(sender As Object, e As EventArgs) Handles B_Submit.Click

        If CB_Warehouse_Source.Text = "" Or CB_Warehouse_Target.Text = "" Then
            LocalizedMsgBox("Warehouses are mandatory")
        ElseIf String.Equals(CB_Warehouse_Source.Text, CB_Warehouse_Target.Text, StringComparison.OrdinalIgnoreCase) Then
            LocalizedMsgBox("Error! Source and Target Warehouses should be different")
        Else
            If T_Qty_Target.Text = "" Then
                LocalizedMsgBox("Target Qty is mandatory")
            Else
                If Not IsNumeric(T_Qty_Target.Text) OrElse CInt(T_Qty_Target.Text) < 0 Then
                    LocalizedMsgBox("Error! Target Qty should be Positive ")
                Else
                    ' An empty source quantity means no lookup succeeded. A barcode edited after
                    ' Enter no longer matches the stored one, so the transfer is refused rather
                    ' than applied to the wrong item.
                    If T_Qty_Source.Text = "" OrElse T_Barcode.Text <> Barcode_Source Then
                        LocalizedMsgBox("Barcode Doesn't Exist")
                    ElseIf CInt(T_Qty_Target.Text) > CInt(T_Qty_Source.Text) Then
                        LocalizedMsgBox("Error! Target Qty > Source Qty ")
                    Else

                        ' Looks for a live row with the same barcode in the target warehouse.
                        ' Finding one means topping that row up; finding none means cloning the
                        ' source row.
                        sql = "Select ID from Stock where Barcode=@Barcode
            and Warehouse=@Warehouse and delete_Flag='0' "
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
                        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse_Target.Text)
                        adp = New SqlDataAdapter(cmd)
                        Dim dt As New DataTable
                        con.Open()
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(dt)
                        con.Close()
                        If dt.Rows.Count > 0 Then
                            Stock_ID_Target = dt.Rows(0).ItemArray(0)
                            sql = " Select Qty from  Stock where id=@ID  "
                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@ID", Stock_ID_Target)
                            adp = New SqlDataAdapter(cmd)
                            Dim dt4 As New DataTable
                            con.Open()
                            adp.SelectCommand.ExecuteNonQuery()
                            adp.Fill(dt4)
                            con.Close()

                            If dt4.Rows.Count > 0 Then
                                W_Qty_In_Stock = dt4.Rows(0).ItemArray(0)
                                ' Example: the target row holds 5 and 3 are moved, so Qty becomes
                                ' 8. The sum is kept as text in the field and passed as a string
                                ' parameter.
                                W_Qty_In_Stock = CInt(W_Qty_In_Stock) + CInt(T_Qty_Target.Text)
                                sql = " Update Stock set Qty = @Qty
                where ID = @ID"
                                cmd = New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@Qty", W_Qty_In_Stock)
                                cmd.Parameters.AddWithValue("@ID", Stock_ID_Target)
                                con.Open()
                                cmd.ExecuteNonQuery()
                                con.Close()

                                ' The source quantity is recomputed from the boxes and written
                                ' back into the box, so the form shows the new level and a second
                                ' submit starts from it; for example, 10 - 3 leaves 7.
                                T_Qty_Source.Text = CDbl(T_Qty_Source.Text) - CDbl(T_Qty_Target.Text)
                                sql = " Update Stock set Qty = @Qty
                where ID = @ID"
                                cmd = New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@Qty", T_Qty_Source.Text)
                                cmd.Parameters.AddWithValue("@ID", Stock_ID_Source)
                                con.Open()
                                cmd.ExecuteNonQuery()
                                con.Close()
                            End If
                        Else
                            ' Copies every listed column of the source row, including its QTY and
                            ' Warehouse, into a new row. SCOPE_IDENTITY in the same batch returns
                            ' the new row's ID for ExecuteScalar.
                            sql = "insert into Stock ( Sale_Discount,S_ID, Barcode, Description, Category, Color, Choice, Size, Cost_Price_LBP, Selling_Price_LBP, QTY, Delete_Flag, Entry_Date, Cost_Price_USD, Cost_Price_Additional, Selling_Price_Usd, Qty_Original, Qty_Ordered, 
                  Delivery_Date, P_ID, Last_Modified, Last_Modified_By, Delete_User, Delete_Date, Cost_Price_EUR, Selling_Price_EUR, gender, Brand, season, POD_ID, PO_ID, Barcode_Num, General1, General2, General3, General4, Image_File_Name, 
                  Image_File_Directory, Choice2, Selling_Labor, Gold_Flag, Secondary_Flag, Weight, UOM, Warehouse, Qty_Pack, Expiry_Flag, Expiry_Date, CT_ID,Image_DB )
                Select  Sale_Discount,S_ID, Barcode, Description, Category, Color, Choice, Size, Cost_Price_LBP, Selling_Price_LBP, QTY, Delete_Flag, Entry_Date, Cost_Price_USD, Cost_Price_Additional, Selling_Price_Usd, Qty_Original, Qty_Ordered, 
                  Delivery_Date, P_ID, Last_Modified, Last_Modified_By, Delete_User, Delete_Date, Cost_Price_EUR, Selling_Price_EUR, gender, Brand, season, POD_ID, PO_ID, Barcode_Num, General1, General2, General3, General4, Image_File_Name, 
                  Image_File_Directory, Choice2, Selling_Labor, Gold_Flag, Secondary_Flag, Weight, UOM, Warehouse, Qty_Pack, Expiry_Flag, Expiry_Date, CT_ID,Image_DB
                    from Stock where Id=@ID  ;SELECT SCOPE_IDENTITY() "
                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@ID", Stock_ID_Source)
                            con.Open()
                            Dim result As Integer
                            result = cmd.ExecuteScalar()
                            con.Close()
                            ' The copy still carries the source warehouse and quantity, so both
                            ' are overwritten here with the target warehouse and the moved
                            ' quantity.
                            sql = "Update Stock Set warehouse=@Warehouse,
            Qty = @Qty where ID = @ID"
                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse_Target.Text)
                            cmd.Parameters.AddWithValue("@Qty", T_Qty_Target.Text)
                            cmd.Parameters.AddWithValue("@ID", result)
                            con.Open()
                            cmd.ExecuteNonQuery()
                            con.Close()

                            ' Same source deduction as in the other branch, shown in the box and
                            ' then saved to the source row.
                            T_Qty_Source.Text = CDbl(T_Qty_Source.Text) - CDbl(T_Qty_Target.Text)
                            sql = " Update Stock set Qty = @Qty
            where ID = @ID"
                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Qty", T_Qty_Source.Text)
                            cmd.Parameters.AddWithValue("@ID", Stock_ID_Source)
                            con.Open()
                            cmd.ExecuteNonQuery()
                            con.Close()
                            Stock_ID = result
                        End If

                        ' Both trace rows are written whichever branch ran. The deduct entry is
                        ' logged against the source warehouse, with the moved quantity prefixed by
                        ' a minus sign, e.g. "-3".
                        sql = "Insert into Stock_Trace(Warehouse,Barcode,Description,
        QTY,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source) VALUES  (@Warehouse,@Barcode,
          @Description,@Qty,@Entry_Date,@Last_Modified,@Last_Modified_by ,'0','Stock Deduct (Transfer)')"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse_Source.Text)
                        cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
                        cmd.Parameters.AddWithValue("@Description", T_Description.Text)
                        cmd.Parameters.AddWithValue("@Qty", "-" & T_Qty_Target.Text)
                        ' Dates are stored as text in the current culture's format.
                        cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                        cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
                        ' The acting user is read from the login form's user box and upper-cased.
                        cmd.Parameters.AddWithValue("@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
                        con.Open()
                        cmd.ExecuteNonQuery()
                        con.Close()

                        ' Matching add entry, logged against the target warehouse with the plain
                        ' quantity.
                        sql = "Insert into Stock_Trace(Warehouse,Barcode,Description,
        QTY,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source) VALUES  (@Warehouse,@Barcode,
          @Description,@Qty,@Entry_Date,@Last_Modified,@Last_Modified_by ,'0','Stock Add (Transfer)')"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse_Target.Text)
                        cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
                        cmd.Parameters.AddWithValue("@Description", T_Description.Text)
                        cmd.Parameters.AddWithValue("@Qty", T_Qty_Target.Text)
                        cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                        cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
                        cmd.Parameters.AddWithValue("@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
                        con.Open()
                        cmd.ExecuteNonQuery()
                        con.Close()

                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Frm_Operations_Stock_Transfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        ' The connection is created here and reused by every handler, so the lookup and Submit
        ' work only after Load has run.
        con = New SqlConnection
        ' The first appSettings entry is taken as the connection string, so its position in the
        ' config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        CB_Warehouse_Source.Items.Clear()
        CB_Warehouse_Target.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' Query rows pass through the DG_DROP grid and are read back cell by cell, so both combo
        ' boxes get identical lists in warehouse order.
        DG_DROP.DataSource = dt
        Try
            Dim i As Int16 = 0
            ' The loop stops before the grid's last row index. Any exception, such as reading a
            ' row that is not there, ends the fill silently and keeps whatever was already added.
            Do
                CB_Warehouse_Source.Items.Add(DG_DROP.Item(0, i).Value.ToString)
                CB_Warehouse_Target.Items.Add(DG_DROP.Item(0, i).Value.ToString)
                i += 1
            Loop Until i = DG_DROP.Rows.Count - 1

        Catch ex As Exception

        End Try
        T_Barcode.Focus()
    End Sub

    Private Sub T_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Barcode.KeyPress

        ' The apostrophe key (ASCII 39) is swallowed so it never enters the barcode box; all other
        ' keys pass through.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
        ' Enter (ASCII 13) starts the lookup in the currently selected source warehouse, so the
        ' warehouse must be picked before scanning.
        If Asc(e.KeyChar) = 13 Then
            sql = "Select ID,Qty,Description from Stock
                where delete_Flag='0' and Barcode=@Barcode 
                and warehouse=@Warehouse "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse_Source.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()

            Try
                ' With no match, all item fields are cleared, so Submit's empty-quantity check
                ' refuses any transfer until a barcode is found.
                If dt.Rows.Count = 0 Then
                    LocalizedMsgBox("Barcode Doesn't Exist")
                    T_Description.Clear()
                    T_Barcode.Clear()
                    T_Barcode.Focus()
                    T_Qty_Source.Clear()
                    T_Qty_Target.Clear()
                    Exit Sub
                Else

                    ' Only the first match is used if several live rows share the same barcode and
                    ' warehouse.
                    Stock_ID_Source = dt.Rows(0)("ID").ToString

                    T_Qty_Source.Text = dt.Rows(0)("Qty").ToString
                    Barcode_Source = T_Barcode.Text
                    T_Description.Text = dt.Rows(0)("Description").ToString

                End If


            Catch
                ' Any error while reading the result is handled the same way as a missing barcode.
                LocalizedMsgBox("Barcode Doesn't Exist")
                T_Description.Clear()
                T_Barcode.Clear()
                T_Barcode.Focus()
                T_Qty_Source.Clear()
                T_Qty_Target.Clear()
            End Try

        End If
    End Sub
End Class

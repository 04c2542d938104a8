' Records stock checks: each checked barcode and quantity is deducted from the matching live Stock
' row in the chosen warehouse and logged in Inventory_Validation. A logged check can be returned,
' which adds its quantity back and logs the negative. Checks come from the barcode and quantity
' boxes on Enter, from the check button, or from a text file whose lines are fed one by one into
' the same check routine. B_Search_Click reloads the log grid and its quantity total after
' loading, after every check and after every return. All handlers share one connection, opened and
' closed around each query, and read query rows through the scratch grid DG_Temp.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Inventory_Validation_New
    ''' <summary>
    ''' Shared by every handler; each query replaces sql, cmd and adp, and opens and closes the one
    ''' connection around itself.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Qty and ID hold, as text, the stock row read by the latest check or return; Qty is then
    ''' overwritten with the new stock level before the update.
    ''' </summary>
    Dim Qty As String
    Dim ID As String
    ''' <summary>
    ''' Apostrophes are swallowed so a typed barcode carries no quote; Enter runs the check just as
    ''' the button does.
    ''' </summary>
    Private Sub T_S_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_S_Barcode.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
        If Asc(e.KeyChar) = 13 Then

            B_Check_Click(Nothing, Nothing)

        End If
    End Sub

    ''' <summary>
    ''' Any edit here moves focus to T_Barcode_Temp, whose own TextChanged copies its text back, so
    ''' later keystrokes land in the temp box and are mirrored into this one.
    ''' </summary>
    Private Sub T_S_Barcode_TextChanged(sender As Object, e As EventArgs) Handles T_S_Barcode.TextChanged
        T_Barcode_Temp.Focus()
    End Sub


    Private Sub Frm_Inventory_Validation_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        ' The connection is created once here and reused by every handler. Its string is the first
        ' appSettings entry by position, so the order of keys matters.
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        ' If the key is missing, Get returns Nothing and ToString throws, which stops the load.
        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

        ' Only the exact text "True" shows the warehouse picker. Any other value, "true" included,
        ' hides it, and checks then use the default warehouse unseen.
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True

        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If

        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' Rows pass through the scratch grid so the loop below can read them by cell position.
        DG_Temp.DataSource = dt

        ' Rows are read until w reaches the grid's row count less one. An error while reading a
        ' cell is swallowed, and loading goes on to the search.
        Try
            Dim w As Integer = 0
            Do
                CB_Warehouse.Items.Add(DG_Temp.Item(0, w).Value.ToString)
                w = w + 1
            Loop Until w = DG_Temp.Rows.Count - 1
        Catch

        End Try

        ' Fills the log grid and total for the current date range.
        B_Search_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' An empty quantity counts as 1, so a scanned barcode with no quantity deducts one unit.
    ''' </summary>
    Private Sub B_Check_Click(sender As Object, e As EventArgs) Handles B_Check.Click
        If T_QTY.Text = "" Then
            T_QTY.Text = "1"
        End If
        If CB_Warehouse.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Warehouse is mandatory")
            Exit Sub
        End If

        sql = " Select ID,Qty_inv  From Stock  where Barcode = @Barcode 
           and Warehouse=@Warehouse and delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Barcode", T_S_Barcode.Text)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        ' A missing stock row ends in the first Catch and is logged as not in stock. Any other
        ' failure only shows its message.
        Try
            ID = DG_Temp.Item(0, 0).Value.ToString
            Qty = DG_Temp.Item(1, 0).Value.ToString
            ' Both branches deduct and log in the same way; short stock only adds the warning
            ' first. Stock 5 checked with 7 leaves -2, and checked with 3 leaves 2. A negative
            ' quantity, which T_QTY allows, raises stock: -2 on 5 leaves 7.
            If CInt(Qty) < CInt(T_QTY.Text) Then
                Cls_Other_Functions.LocalizedMsgBox("Stock Qty check is > Stock Qty")
                Qty = CStr(CInt(Qty) - CInt(T_QTY.Text))

                ' The new level is written as text to the row found by ID. The log insert is a
                ' separate statement, so if the insert fails the deduction still stands.
                sql = "Update Stock set qty_inv = '" & Qty & "' where id ='" & ID & "' "
                cmd = New SqlCommand(sql, con)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                ' Entry_Date is Now turned into text in the current culture's format, so SQL
                ' Server must be able to read that format.
                sql = "Insert into Inventory_Validation (warehouse,Entry_Date,Barcode,Qty,Category,Delete_Flag) Values  (@Warehouse,'" & Now & "',@Barcode,@Qty,@Category,'0')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Barcode", T_S_Barcode.Text)
                cmd.Parameters.AddWithValue("@Qty", T_QTY.Text)
                cmd.Parameters.AddWithValue("@Category", T_Category.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()


            Else
                Qty = CStr(CInt(Qty) - CInt(T_QTY.Text))

                sql = "Update Stock set qty_inv = '" & Qty & "' where id ='" & ID & "' "
                cmd = New SqlCommand(sql, con)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                sql = "Insert into Inventory_Validation (warehouse,Entry_Date,Barcode,Qty,Category,Delete_Flag) Values  (@Warehouse,'" & Now & "',@Barcode,@Qty,@Category,'0')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Barcode", T_S_Barcode.Text)
                cmd.Parameters.AddWithValue("@Qty", T_QTY.Text)
                cmd.Parameters.AddWithValue("@Category", T_Category.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

            End If

        Catch When dt.Rows.Count = 0
            Cls_Other_Functions.LocalizedMsgBox(T_S_Barcode.Text & " Doesn't exist")

            ' The log row keeps the quantity but marks the category as not in stock, and the Stock
            ' table is left untouched.
            sql = "Insert into Inventory_Validation (warehouse,Entry_Date,Barcode,Qty,Category,Delete_Flag) Values  (@Warehouse,'" & Now & "',@Barcode,@Qty,'ERROR NOT IN STOCK','0')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@Barcode", T_S_Barcode.Text)
            cmd.Parameters.AddWithValue("@Qty", T_QTY.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            MessageBox.Show(ex.Message)
        End Try
        ' Clearing the barcode fires its TextChanged, which moves focus to the temp box, so focus
        ' is set back here for the next scan before the log reloads.
        T_QTY.Clear()
        T_S_Barcode.Clear()
        T_S_Barcode.Focus()
        B_Search_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Allows digits, backspace, and a minus sign only as the first character in an empty box.
    ''' Enter is kept out of the text but still runs the check.
    ''' </summary>
    Private Sub T_QTY_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_QTY.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then

                If T_QTY.Text = "" Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If

            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 13 Then

            B_Check_Click(Nothing, Nothing)

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

    ''' <summary>
    ''' Whole days from the From date to the To date are covered by adding times to the pickers'
    ''' text. Filter clauses are added only when their boxes are filled; both parameters are always
    ''' supplied, and the ones no clause uses are ignored.
    ''' </summary>
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        sql = " Select Entry_Date,Barcode,Qty,Category,warehouse from inventory_validation 
        where    Entry_Date between '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_To.Text & " 11:59:59 PM' and delete_flag='0' "

        If T_Category_Filter.Text <> "" Then
            sql = sql & " and CAtegory = @Category "
        End If

        If T_Barcode.Text <> "" Then
            sql = sql & " and Barcode = @Barcode "
        End If

        ' Newest entries come first, so the latest check or return sits at the top.
        sql = sql & "   order by  ID Desc "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Category", T_Category_Filter.Text)
        cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt

        Try
            ' Returns log the negated quantity, so a check of 4 and its return total 0. With no
            ' matching rows SUM is NULL and the total is shown empty.
            sql = " Select Sum(Qty) from inventory_validation 
            where  Entry_Date between '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_To.Text & " 11:59:59 PM' and delete_flag='0' "

            If T_Category_Filter.Text <> "" Then
                sql = sql & " and CAtegory = @Category "
            End If

            If T_Barcode.Text <> "" Then
                sql = sql & " and Barcode = @Barcode "
            End If

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Category", T_Category_Filter.Text)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            T_Total_Qty.Text = dt1.Rows(0).ItemArray(0).ToString
        Catch
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Lists log entries whose category contains the filter text and joins them to live Stock rows
    ''' by barcode to add the description. An entry whose barcode has live rows in two warehouses
    ''' appears twice. An empty filter matches every non-null category.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        sql = "Select  IV.Entry_Date,IV.Barcode,iv.Category, Description,i.warehouse  From Stock I, Inventory_Validation IV Where iv.CAtegory like '%' + @Category + '%' and iv.Entry_Date between @From_Date and @To_Date 
                and iv.delete_flag='0' and I.delete_flag='0' 
                and I.Barcode = IV.Barcode  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Category", T_Category_Filter.Text)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_To.Text & " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt

        Try

            ' The total sums the log alone, without the Stock join, so entries whose barcode has
            ' no live stock row still count.
            sql = " Select Sum(Qty) from inventory_validation where  CAtegory like '%' + @Category + '%' and Entry_Date between '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_To.Text & " 11:59:59 PM' and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Category", T_Category_Filter.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            T_Total_Qty.Text = dt1.Rows(0).ItemArray(0).ToString
        Catch
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' The filter is set after the dialog is shown, so it takes effect from the next opening. A
    ''' cancelled dialog copies whatever FileName already held.
    ''' </summary>
    Private Sub B_Browse_Click(sender As Object, e As EventArgs) Handles B_Browse.Click
        OpenFileDialog1.ShowDialog()
        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        T_Directory.Text = OpenFileDialog1.FileName
    End Sub
    Private OpenFileDialog1 As New OpenFileDialog
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If T_Directory.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("File Selection is mandatory")
        Else
            ' Only the last three letters are tested, ignoring case, so "list.TXT" passes.
            If Not T_Directory.Text.ToUpper.EndsWith("TXT") Then
                Cls_Other_Functions.LocalizedMsgBox("File Tye should be txt")
            Else
                ' Each line must read "barcode,qty" and runs a full check; "123456,3" sets barcode
                ' 123456 and quantity 3. A line without a comma throws and stops the import, and
                ' the lines before it stay applied. An empty file imports nothing.
                Dim dt As DataTable = Cls_Other_Functions.txt_to_data(T_Directory.Text, False, ";")
                Dim l As Integer
                ' Each line sets the two boxes and then runs the full check, which clears them and
                ' reloads the log before the next line.
                Do While dt IsNot Nothing AndAlso l < dt.Rows.Count
                    Dim mystring As String = dt.Rows(l).ItemArray(0).ToString()
                    Dim Arr() As String
                    Arr = mystring.Split(New String() {","}, StringSplitOptions.None)
                    T_S_Barcode.Text = Arr(0)
                    T_QTY.Text = Arr(1)
                    B_Check_Click(Nothing, Nothing)
                    l = l + 1
                Loop

            End If

        End If
    End Sub
    ''' <summary>
    ''' Mirrors scanned text back into the barcode box that the check reads.
    ''' </summary>
    Private Sub T_Barcode_Temp_TextChanged(sender As Object, e As EventArgs) Handles T_Barcode_Temp.TextChanged
        T_S_Barcode.Text = T_Barcode_Temp.Text
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Only clicks in column 0 of a data row start a return; header clicks have RowIndex -1.
        If e.RowIndex < 0 Or e.ColumnIndex <> 0 Then Exit Sub
        Dim result = MessageBox.Show("Are you Sure you want to Return the validated item?", "Proceed Confirmaiton", MessageBoxButtons.YesNo)
        If result = DialogResult.Yes Then
            ' Any failure shows its message; the stock update and the log insert share one transaction.
            Try
                ' The stock row is found by barcode in the warehouse the check was logged under.
                sql = " Select ID,Qty_inv  From Stock  where Barcode = @Barcode and Warehouse=@Warehouse and delete_flag='0'"
                cmd = New SqlCommand(sql, con)
                ' Cells 2 to 5 are read as barcode, quantity, category and warehouse, which is the
                ' B_Search column order shifted by one.
                cmd.Parameters.AddWithValue("@Barcode", DG.Item(2, e.RowIndex).Value.ToString)
                cmd.Parameters.AddWithValue("@Warehouse", DG.Item(5, e.RowIndex).Value.ToString)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                DG_Temp.DataSource = dt
                ID = DG_Temp.Item(0, 0).Value.ToString
                Qty = DG_Temp.Item(1, 0).Value.ToString
                ' The logged quantity is added back: stock 2 with a logged check of 3 becomes 5.
                ' If no stock row exists, reading the first cell fails before any write, so
                ' nothing changes.
                Qty = CStr(CInt(Qty) + CInt(DG.Item(3, e.RowIndex).Value.ToString))
                sql = "Update Stock set qty_inv = '" & Qty & "' where id ='" & ID & "' "
                con.Open()
                ' If a statement fails, the Catch closes the connection without Commit, which
                ' discards both statements together.
                Dim tr As SqlTransaction = con.BeginTransaction()
                cmd = New SqlCommand(sql, con, tr)
                cmd.ExecuteNonQuery()
                sql = "Insert into Inventory_Validation (Entry_Date,Barcode,Qty,Category, Delete_Flag) Values  ('" & Now & "',@Barcode,@Qty,@Category,'0' )"
                cmd = New SqlCommand(sql, con, tr)
                cmd.Parameters.AddWithValue("@Barcode", DG.Item(2, e.RowIndex).Value.ToString)
                cmd.Parameters.AddWithValue("@Qty", "-" & DG.Item(3, e.RowIndex).Value.ToString)
                cmd.Parameters.AddWithValue("@Category", DG.Item(4, e.RowIndex).Value.ToString)
                cmd.ExecuteNonQuery()
                tr.Commit()
                con.Close()
                Cls_Other_Functions.LocalizedMsgBox("Item Returned successfully")
                B_Search_Click(Nothing, Nothing)
            Catch ex As Exception
                If con.State = ConnectionState.Open Then con.Close()
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub
End Class

' Sets one sale-discount value on many Stock rows at once, chosen by supplier, description, brand,
' category, barcode, warehouse, entry-date range and quantity filters. The supplier and category
' handlers turn the chosen names into IDs, held in T_S_ID_S and CT_ID_S, which the filters then
' use. The preview button counts the matching rows and their total quantity. If the user confirms,
' it enables Apply and records a signature of every filter value. Apply refuses to run once that
' signature has changed; otherwise it builds an UPDATE from the same filter controls and closes
' the form. Every handler shares one connection, opened and closed around each query, and reuses
' the class-level sql, cmd and adp fields.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Web
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports System.Configuration

Public Class Frm_Operations_Sale_Discount_Bulk

    ''' <summary>
    ''' CT_ID_S holds the Setup_Category id resolved from CB_Category_S. It is set to an empty
    ''' string whenever the lookup finds no row or fails, and an empty value drops the category
    ''' filter.
    ''' </summary>
    Dim sql, CT_ID, CT_ID_S As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' The preview sets ItemsCount from COUNT(S.ID), and the Apply confirmation message repeats it.
    ''' </summary>
    Dim ItemsCount, Secondary_Flag, Entry_Date, Gold_Flag, Cost_Price_Additional As String
    Dim S_ID, P_ID As String
    Dim Qty_Ordered As String
    Dim Delivery_Date, Barcode, Description, Category, General1, General2, General3, General4 As String

    Dim Choice, QTY As String
    Dim Cost_Price_Usd, Cost_Price_LBP, Cost_Price_Eur, Selling_Price_USD, Selling_price_LBp, Selling_Price_Eur As String
    Dim Price As String
    Dim equivalent_Price As String


    Public Directory As String
    Public File_Name As String
    Public Inventory_ID As String
    Public Image_Directory As String
    Public PO_Directory As String
    Dim OpenFileDialog1 As New OpenFileDialog


    Dim Total_Cost, Qty_Deducted, Total_Amount, PRICE_LBP, Price_USD, Expiry_Flag, Stock_ID As String
    ''' <summary>
    ''' Stays empty until a preview is confirmed. Apply compares it with the current
    ''' Filter_Signature, so a confirmed preview must always come first.
    ''' </summary>
    Dim Previewed_Filters As String = ""


    ''' <summary>
    ''' Resolves the selected supplier name to the ID of its non-deleted Suppliers row, shown in
    ''' T_S_ID_S through the DG_Temp grid. When no row matches, reading the first cell throws and
    ''' the inner Catch keeps the previous ID.
    ''' </summary>
    Private Sub CB_Supplier_S_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Supplier_S.SelectedIndexChanged
        Try
            sql = " select ID FROM Suppliers where Name =@Name and delete_Flag='0'"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", CB_Supplier_S.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            DG_Temp.DataSource = dt1

            Try
                T_S_ID_S.Text = DG_Temp.Item(0, 0).Value.ToString
            Catch
            End Try
        Catch
            ' Closes the connection if the query failed after it was opened, so the next handler
            ' can open it again.
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Resolves the selected category name to its id. With no match, Rows(0) throws, and the Catch
    ''' clears CT_ID_S and closes the connection.
    ''' </summary>
    Private Sub CB_Category_S_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Category_S.SelectedIndexChanged
        Try
            sql = "Select id from Setup_Category
            Where Item_Category =@Item_Category and delete_Flag='0'
                "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Item_Category", CB_Category_S.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dti As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dti)
            con.Close()
            CT_ID_S = dti.Rows(0).ItemArray(0).ToString
        Catch
            CT_ID_S = ""
            con.Close()
        End Try
    End Sub

    Private Sub B_Apply_Click(sender As Object, e As EventArgs) Handles B_Apply.Click

        ' Any filter edit after the preview changes the signature. For example, previewing with
        ' brand "A" and then typing "B" makes the brand segment differ, so Apply is disabled again
        ' and a new preview is needed.
        If Filter_Signature() <> Previewed_Filters Then
            B_Apply.Enabled = False
            Cls_Other_Functions.LocalizedMsgBox("Filters changed, please check the impacted items again")
            Exit Sub
        End If

        Dim response As Object = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to apply the sale discount for " & ItemsCount & " items ?", 276, "Do you want to proceed? ")
        If response = vbYes Then
            Dim params As New List(Of SqlParameter)
            ' Only non-deleted stock rows whose S_ID exists in Suppliers are updated. The discount
            ' is sent as the raw text of T_DISCOUNT.
            sql = " Update Stock  
                    set Sale_Discount=@Sale_Discount Where 
            delete_Flag ='0' and S_ID in (select ID from Suppliers) "
            params.Add(New SqlParameter("@Sale_Discount", T_DISCOUNT.Text))



            ' The supplier filter needs both the resolved ID and a non-empty name. Clearing the
            ' name therefore drops the filter even if T_S_ID_S still holds an old ID.
            If T_S_ID_S.Text <> "" And CB_Supplier_S.Text <> "" Then
                sql &= " and s_id=@S_ID "
                params.Add(New SqlParameter("@S_ID", T_S_ID_S.Text))
            End If
            If T_Description_S.Text <> "" Then
                ' The parameter is wrapped in % wildcards, so any description containing the text
                ' matches.
                sql &= " And Description Like N'%' + @Description + N'%' "
                params.Add(New SqlParameter("@Description", T_Description_S.Text))
            End If
            If CB_Brand_S.Text <> "" Then
                sql &= " And Brand Like N'%' + @Brand + N'%' "
                params.Add(New SqlParameter("@Brand", CB_Brand_S.Text))
            End If

            ' Unlike the preview, this checks only CT_ID_S and not CB_Category_S.Text.
            If CT_ID_S <> "" Then
                sql &= " AND ct_id=@CT_ID "
                params.Add(New SqlParameter("@CT_ID", CT_ID_S))
            End If

            If T_Barcode.Text <> "" Then
                ' A barcode matches either the stock row's own barcode or any alternate barcode
                ' mapped to it in Stock_Multiple_Barcodes.
                sql &= " and ( Barcode=@Barcode or barcode in (select barcode from Stock_Multiple_Barcodes where Multiple_Barcode =@Barcode) ) "
                params.Add(New SqlParameter("@Barcode", T_Barcode.Text))
            End If

            If CB_Warehouse_S.Text <> "" Then
                sql &= "  And Warehouse = @Warehouse"
                params.Add(New SqlParameter("@Warehouse", CB_Warehouse_S.Text))
            End If
            If CB_ALL_DATES.Checked = False Then
                sql &= " and entry_date between @From_Date and @To_Date "
                ' The picker texts get start-of-day and end-of-day times so that both end dates
                ' are included whole. SQL Server converts these strings to dates.
                params.Add(New SqlParameter("@From_Date", DTP_From.Text & " 00:00:00 AM"))
                params.Add(New SqlParameter("@To_Date", DTP_TO.Text & " 11:59:59 PM"))
            End If
            ' With neither quantity option checked, no quantity condition is added.
            If RB_QTY_Greater_Zero.Checked Then
                sql &= " and qty >0 "
            ElseIf RB_QTY_Less_1.Checked Then
                ' Rows with qty up to T_NUM are included. The preview blocks an empty T_NUM, and
                ' the signature check carries that guarantee over to here.
                sql &= "  and qty <= @Num "
                params.Add(New SqlParameter("@Num", T_NUM.Text))
            End If
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddRange(params.ToArray)
            con.Open()
            ' Finally closes the connection even if the UPDATE throws. The exception itself is not
            ' caught here.
            Try
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try
            Cls_Other_Functions.LocalizedMsgBox("Sale Discount Successfully Applied!")
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Joins every filter input, including the derived IDs and the check states (rendered as
    ''' True/False), with "|". A change to any single field therefore yields a different string.
    ''' </summary>
    Private Function Filter_Signature() As String
        Return String.Join("|", T_S_ID_S.Text, CB_Supplier_S.Text, T_Description_S.Text, CB_Brand_S.Text, CT_ID_S, CB_Category_S.Text, T_Barcode.Text, CB_Warehouse_S.Text, CB_ALL_DATES.Checked, DTP_From.Text, DTP_TO.Text, RB_QTY_Greater_Zero.Checked, RB_QTY_Less_1.Checked, T_NUM.Text)
    End Function

    ''' <summary>
    ''' Preview: counts the stock rows the current filters would update and sums their qty, then
    ''' asks for confirmation.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If RB_QTY_Less_1.Checked And T_NUM.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("QTY is Mandatory")
            Exit Sub
        End If
        Dim params As New List(Of SqlParameter)
        ' The inner join to Suppliers keeps only stock rows whose supplier exists.
        sql = " select count(S.ID),Sum(qty)
            from stock S, Suppliers SS where SS.ID=S.S_ID and s.delete_Flag ='0' "
        If T_S_ID_S.Text <> "" And CB_Supplier_S.Text <> "" Then
            sql &= " and s.s_id=@S_ID "
            params.Add(New SqlParameter("@S_ID", T_S_ID_S.Text))
        End If
        If T_Description_S.Text <> "" Then
            sql &= " And s.Description Like N'%' + @Description + N'%' "
            params.Add(New SqlParameter("@Description", T_Description_S.Text))
        End If
        If CB_Brand_S.Text <> "" Then
            sql &= " And S.Brand Like N'%' + @Brand + N'%' "
            params.Add(New SqlParameter("@Brand", CB_Brand_S.Text))
        End If

        ' Here the category filter needs both the resolved id and a non-empty category text.
        If CT_ID_S <> "" And CB_Category_S.Text <> "" Then
            sql &= " AND S.ct_id=@CT_ID "
            params.Add(New SqlParameter("@CT_ID", CT_ID_S))
        End If

        If T_Barcode.Text <> "" Then
            sql &= " and ( s.Barcode=@Barcode or s.barcode in (select barcode from Stock_Multiple_Barcodes where Multiple_Barcode =@Barcode) ) "
            params.Add(New SqlParameter("@Barcode", T_Barcode.Text))
        End If

        If CB_Warehouse_S.Text <> "" Then
            sql &= "  And s.Warehouse = @Warehouse"
            params.Add(New SqlParameter("@Warehouse", CB_Warehouse_S.Text))
        End If
        If CB_ALL_DATES.Checked = False Then
            sql &= " and entry_date between @From_Date and @To_Date "
            params.Add(New SqlParameter("@From_Date", DTP_From.Text & " 00:00:00 AM"))
            params.Add(New SqlParameter("@To_Date", DTP_TO.Text & " 11:59:59 PM"))
        End If
        If RB_QTY_Greater_Zero.Checked Then
            sql &= " and qty >0 "
        ElseIf RB_QTY_Less_1.Checked Then
            sql &= "  and qty <= @Num "
            params.Add(New SqlParameter("@Num", T_NUM.Text))
        End If
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddRange(params.ToArray)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' An aggregate query without GROUP BY always returns one row, so Rows(0) exists even when
        ' nothing matches. The count is then 0 and the sum is NULL, which ToString turns into an
        ' empty string.
        ItemsCount = dt.Rows(0).ItemArray(0)
        ' Strips ".00" so that, for example, "15.00" shows as "15", while "15.50" stays unchanged.
        Dim Total_Qty = dt.Rows(0).ItemArray(1).ToString.Replace(".00", "")
        Dim response As Object = Cls_Other_Functions.LocalizedMsgBox("Number of Imapacted stock Items is " & ItemsCount & " Total Pieces: " & Total_Qty, 276, "Do you want to proceed? ")
        If response = vbYes Then
            ' Only a Yes answer enables Apply and records the signature. A No answer leaves any
            ' earlier enabled state and signature as they were.
            B_Apply.Enabled = True
            Previewed_Filters = Filter_Signature()
        End If


    End Sub


    ''' <summary>
    ''' Sets language and layout, builds the connection from the first appSettings entry, fills the
    ''' drop-down lists, then sets up the warehouse selector.
    ''' </summary>
    Private Sub Frm_Operations_Sale_Discount_Bulk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_drop_down_lists()
        ' The default warehouse is put into the combo text before the warehouse items are loaded
        ' further down.
        CB_Warehouse_S.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse_S.Visible = True
            L_Warehouse_S.Visible = True
        Else
            CB_Warehouse_S.Visible = False
            L_Warehouse_S.Visible = False
        End If
        ' Only access rights 1, 2 and 4 may change the warehouse. Other users keep the default
        ' from configuration.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse_S.Enabled = False
        Else
            CB_Warehouse_S.Enabled = True
        End If

        CB_Warehouse_S.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt7 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt7)
        con.Close()
        Try
            Dim i As Int16
            ' Any failure while adding items is swallowed, leaving the list partly filled.
            For i = 0 To dt7.Rows.Count - 1
                CB_Warehouse_S.Items.Add(dt7.Rows(i).ItemArray(0).ToString)
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fills the category, brand and supplier combos. Each query result is bound to DG_Temp and
    ''' read back cell by cell.
    ''' </summary>
    Sub load_drop_down_lists()


        CB_Category_S.Items.Clear()

        'LOAD CATEGORY
        sql = " select Item_category 
            FROM Setup_Category Where Delete_Flag ='0'
                order by Item_Category ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Try
            Dim i As Int16
            ' If DG_Temp shows a blank new-row line, its cell Value is Nothing and ToString
            ' throws. The empty Catch then ends the loop after the real rows.
            For i = 0 To DG_Temp.Rows.Count - 1
                CB_Category_S.Items.Add(DG_Temp.Item(0, i).Value.ToString)
            Next
        Catch
        End Try
        'LOAD BRANAD
        CB_Brand_S.Items.Clear()
        sql = " select Brand FROM Setup_Brands order by Brand Asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG_Temp.DataSource = dt2

        Try
            Dim i As Int16
            ' This loop stops one row earlier than the other lists do.
            For i = 0 To DG_Temp.Rows.Count - 2
                CB_Brand_S.Items.Add(DG_Temp.Item(0, i).Value.ToString)
            Next
        Catch
        End Try
        'LOAD CATEGORY
        CB_Category_S.Items.Clear()
        sql = " select Item_category FROM Setup_Category Where Delete_Flag ='0' order by Item_category Asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_Temp.DataSource = dt1
        Try
            Dim i As Int16
            For i = 0 To DG_Temp.Rows.Count - 1
                CB_Category_S.Items.Add(DG_Temp.Item(0, i).Value.ToString)
            Next
        Catch
        End Try
        'LOAD SUPPLIERS
        CB_Supplier_S.Items.Clear()
        ' Only non-deleted suppliers of type 'Stock' are offered.
        sql = " select Name FROM Suppliers where delete_Flag='0' and type ='Stock' order by Name asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt0 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt0)
        con.Close()
        DG_Temp.DataSource = dt0
        Try
            Dim i As Int16
            For i = 0 To DG_Temp.Rows.Count - 1
                CB_Supplier_S.Items.Add(DG_Temp.Item(0, i).Value.ToString)
            Next
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same lookup as the selection handler on every text change. Typed names resolve to
    ''' an id, and partial or unknown text clears CT_ID_S.
    ''' </summary>
    Private Sub CB_Category_S_TextChanged(sender As Object, e As EventArgs) Handles CB_Category_S.TextChanged
        Try
            sql = "Select id from Setup_Category
            Where Item_Category =@Item_Category and delete_Flag='0'
                "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Item_Category", CB_Category_S.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dti As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dti)
            con.Close()
            CT_ID_S = dti.Rows(0).ItemArray(0).ToString
        Catch
            CT_ID_S = ""
            con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Same lookup as the supplier selection handler, but a failed read clears T_S_ID_S. Text
    ''' matching no supplier therefore removes the supplier ID.
    ''' </summary>
    Private Sub CB_Supplier_S_TextChanged(sender As Object, e As EventArgs) Handles CB_Supplier_S.TextChanged
        Try
            sql = " select ID FROM Suppliers where Name =@Name and delete_Flag='0'"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", CB_Supplier_S.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            DG_Temp.DataSource = dt1

            Try
                T_S_ID_S.Text = DG_Temp.Item(0, 0).Value.ToString
            Catch
                T_S_ID_S.Text = ""
            End Try
        Catch
            con.Close()
        End Try
    End Sub
End Class

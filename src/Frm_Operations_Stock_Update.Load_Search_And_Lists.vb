' Loads and searches stock items for the stock update form. On load it fits labels, panels and the
' warehouse filter to app settings, the main and secondary currency labels and the user's access
' right, then fills the drop-downs from the setup tables. The search button builds one select over
' stock joined to suppliers, passes each filter as a parameter, binds the result to DG, then hides
' grid columns by position and totals quantities. The supplier box feeds T_S_ID_S through its
' change handler, and the search reads that ID. All queries share the form-level con, sql, cmd and
' adp, so each one opens and closes con around its own fill.
Imports System.Data.SqlClient
Imports System.Configuration

Partial Public Class Frm_Operations_Stock_Update
    Inherits System.Windows.Forms.Form


    Private Sub Frm_Operations_Stock_Update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Language and layout are applied before any label text is set below, so the currency and
        ' general labels set afterwards keep the values given here.
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        ' con must be created here before load_drop_down_lists and the warehouse query run,
        ' because every query in this class reuses it.
        con = New SqlConnection
        ' The connection string is taken positionally as the first appSettings entry, so that
        ' entry's place in the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        L_Cost_Main.Text = "Cost Price ".ToUpper + Frm_Main.Main_Currency_Label.ToUpper()
        L_Selling_Main.Text = "Selling Price ".ToUpper + Frm_Main.Main_Currency_Label.ToUpper()
        ' The setting is a string and is converted implicitly to the integer row height.
        DG.RowTemplate.Height = ConfigurationManager.AppSettings.Get("Row Template Height")
        If ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
            ' When images come from the database, the grid column at index 1 is removed before
            ' binding, and the search query then returns Image_DB as its first column.
            DG.Columns.RemoveAt(1)
        End If

        ' A secondary label of "-" means no secondary currency, so its cost and selling inputs are
        ' hidden rather than shown with a dash.
        If Frm_Main.Secondary_Currency_Label = "-" Then
            L_Cost_Secondary.Visible = False
            T_Cost_Price_LBP.Visible = False
            L_Secondary_Selling.Visible = False
            T_Selling_Price_LBP.Visible = False

        Else
            L_Cost_Secondary.Text = "Cost Price".ToUpper + Frm_Main.Secondary_Currency_Label.ToUpper()
            L_Secondary_Selling.Text = "Selling Price".ToUpper + Frm_Main.Secondary_Currency_Label.ToUpper()
        End If

        ' With coded cost enabled, only access right "2" sees the cost panel; the search applies
        ' the same rule to the grid's cost columns.
        If ConfigurationManager.AppSettings.Get("Choice Coding Cost") = True And Frm_Login.T_Access_Right.Text <> "2" Then
            P_Cost.Visible = False
        End If

        If ConfigurationManager.AppSettings.Get("Stock Optional Items") = "True" Then
            P_Optional_Fields.Visible = True
        Else
            P_Optional_Fields.Visible = False
        End If

        If ConfigurationManager.AppSettings.Get("Secondary Tag") = "True" Then
            CB_Secondary_Tag.Visible = True
            CB_Secondary_Tag.Text = ConfigurationManager.AppSettings.Get("Secondary Tag Name").ToUpper
        Else
            CB_Secondary_Tag.Visible = False
        End If

        If ConfigurationManager.AppSettings.Get("Image") = "True" Then
            P_Image.Visible = True
        Else
            P_Image.Visible = False
        End If
        L_Choice1.Text = Frm_Main.Choice1
        L_Choice2.Text = Frm_Main.Choice2
        L_S_Choice2.Text = Frm_Main.Choice2
        L_General1.Text = Frm_Main.General1
        L_General2.Text = Frm_Main.General2
        L_General3.Text = Frm_Main.General3
        L_General4.Text = Frm_Main.General4
        Call load_drop_down_lists()

        ' The default warehouse text is set before the list is filled, so users who cannot change
        ' it below are held to that warehouse in every search.
        CB_Warehouse_S.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse_S.Visible = True
            L_Warehouse_S.Visible = True
        Else
            CB_Warehouse_S.Visible = False
            L_Warehouse_S.Visible = False

        End If
        ' Only access rights "1", "2" and "4" may change the warehouse filter; any other value,
        ' including an empty one, locks it.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse_S.Enabled = False
        Else
            CB_Warehouse_S.Enabled = True
        End If

        CB_Warehouse_S.Items.Clear()
        CB_Warehouse.Items.Clear()

        sql = " select Warehouse FROM Setup_warehouses " &
             " Order by Warehouse asc "

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt12 As DataTable = New DataTable()
        con.Open()
        ' The fill below reads the rows; the adapter opens nothing itself here because con is
        ' already open.
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt12)
        con.Close()

        Try
            Dim I As Int16 = 0
            ' The loop body always runs once, so on an empty table Rows(0) throws and the Catch
            ' leaves both warehouse lists empty.
            Do
                CB_Warehouse.Items.Add(dt12.Rows(I).ItemArray(0).ToString)
                CB_Warehouse_S.Items.Add(dt12.Rows(I).ItemArray(0).ToString)
                I = I + 1
            Loop Until I = dt12.Rows.Count
        Catch
        End Try

    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' The "QTY less than" option compares against T_NUM, so it cannot run with that box empty.
        If (RB_QTY_Less_1.Checked = True And (T_NUM.Text = "")) Then
            Call Cls_Other_Functions.LocalizedMsgBox("QTY is Mandatory")
            Exit Sub
        End If
        ' CT_ID_S is expected to hold the ID matching the category text; category text with no ID
        ' stops the search instead of ignoring the category.
        If CT_ID_S = "" And CB_Category_S.Text <> "" Then
            Call Cls_Other_Functions.LocalizedMsgBox("Error in selected Category")
            Exit Sub
        End If

        ' The select list is built in a fixed order, and the column hiding, image loading and
        ' quantity totals below all address columns by position, so adding, removing or reordering
        ' a selected column shifts every one of those indices.
        sql = " select"
        Dim Search_Parameters As New List(Of SqlParameter)

        ' Image_DB comes first when images are in the database, taking the place of the grid
        ' column removed on load.
        If ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
            sql += " Image_DB,"
        End If

        ' Aliases take the configured names from Frm_Main, so the grid headers show those names;
        ' the names are joined into the SQL text, not passed as parameters.
        sql += "  Entry_Date,Barcode,Description,Category,General1 as  '" & Frm_Main.General1 & "'," &
            "
            General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', " &
            "
            General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "'," &
            "
            QTY,Cost_Price_Usd as [Cost_Price_" & Frm_Main.Main_Currency_Label & "]," &
            "
            Cost_Price_LBP as [Cost_Price_" & Frm_Main.Secondary_Currency_Label & "]," &
            "
            Cost_Price_Eur,Selling_Price_USd as [Selling_Price_" & Frm_Main.Main_Currency_Label & "], " &
            "
            Selling_Price_LBP as [Selling_Price_" & Frm_Main.Secondary_Currency_Label & "]," &
            "
            Selling_Price_Eur," &
            "
            ss.Name ,ss.id,S.Brand,S.weight , S.Choice2 as  '" & Frm_Main.Choice2 & "' ," &
            "
            Image_File_Name,Image_File_Directory" &
            "
            ,Secondary_Flag,UOM,Cost_Price_Additional,S.ID,s.Warehouse," &
            "
                QTY_PACK,Expiry_Flag,Expiry_Date,CT_ID,S.ID,S.Sale_Discount,Min_Qty" & "
            from stock S, Suppliers SS where SS.ID=S.S_ID and s.delete_Flag ='0' "

        ' T_S_ID_S is filled by the supplier change handler, so a typed supplier name filters only
        ' once it has been resolved to an ID.
        If T_S_ID_S.Text <> "" Then
            sql += " and s.s_id=@S_ID "
            Search_Parameters.Add(New SqlParameter("@S_ID", T_S_ID_S.Text))
        End If

        If T_Description_S.Text <> "" Then
            ' The N'%' wildcards make this a contains match, e.g. "pen" matches "Blue Pen Set".
            sql += " And s.Description Like N'%' + @Description + N'%' "
            Search_Parameters.Add(New SqlParameter("@Description", T_Description_S.Text))
        End If

        If T_S_Choice2.Text <> "" Then
            sql += " and Choice like '%' + @Choice2 + '%'"
            Search_Parameters.Add(New SqlParameter("@Choice2", T_S_Choice2.Text))
        End If

        If CB_Brand_S.Text <> "" Then
            sql += " And S.Brand Like N'%' + @Brand + N'%' "
            Search_Parameters.Add(New SqlParameter("@Brand", CB_Brand_S.Text))
        End If

        If CT_ID_S <> "" Then
            sql += " AND S.ct_id=@CT_ID "
            Search_Parameters.Add(New SqlParameter("@CT_ID", CT_ID_S))
        End If

        If T_Barcode.Text <> "" Then
            ' The barcode matches either the item's own barcode or any alternate listed for it in
            ' Stock_Multiple_Barcodes.
            sql += " and ( s.Barcode=@Barcode or s.barcode in (select barcode from Stock_Multiple_Barcodes where Multiple_Barcode =@Barcode) ) "
            Search_Parameters.Add(New SqlParameter("@Barcode", T_Barcode.Text))
        End If

        If CB_Warehouse_S.Text <> "" Then
            sql += "  And s.Warehouse = @Warehouse"
            Search_Parameters.Add(New SqlParameter("@Warehouse", CB_Warehouse_S.Text))
        End If

        ' Date bounds are sent as text and span whole days, e.g. From 01/05 and To 03/05 cover
        ' 01/05 00:00:00 to 03/05 23:59:59.
        If CB_ALL_DATES.Checked = False Then
            sql += " and entry_date between @From_Date and @To_Date "
            Search_Parameters.Add(New SqlParameter("@From_Date", DTP_From.Text & " 00:00:00 AM"))
            Search_Parameters.Add(New SqlParameter("@To_Date", DTP_TO.Text & " 11:59:59 PM"))
        End If

        ' "Greater than zero" and "QTY less than" are mutually exclusive; with neither checked,
        ' quantity is not filtered.
        If RB_QTY_Greater_Zero.Checked = True Then
            sql += " and qty >0 "
        ElseIf RB_QTY_Less_1.Checked = True Then
            sql += "  and qty <= @QTY "
            Search_Parameters.Add(New SqlParameter("@QTY", T_NUM.Text))
        End If

        ' Results are grouped by category, then oldest entry first, then by description.
        sql += "    order by s.category, s.Entry_Date, s.description asc "

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddRange(Search_Parameters.ToArray())
        adp = New SqlDataAdapter(cmd)
        Dim dt12fd As DataTable = New DataTable()
        con.Open()
        ' Finally closes con even when the fill throws, so the shared connection is not left open
        ' for the next query.
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt12fd)
        Finally
            con.Close()
        End Try

        DG.DataSource = (dt12fd)

        ' Columns are hidden by index after binding; the indices count from the grid's first
        ' column, not from the first selected field.
        DG.Columns(14).Visible = False
        ' Same coded-cost rule as the cost panel on load: the cost columns are hidden unless
        ' access right is "2".
        If ConfigurationManager.AppSettings.Get("Choice Coding Cost") = True And Frm_Login.T_Access_Right.Text <> "2" Then
            DG.Columns(12).Visible = False
            DG.Columns(13).Visible = False
        End If

        ' Mirrors the load step that hides the secondary-currency inputs when the label is "-".
        If Frm_Main.Secondary_Currency_Label = "-" Then
            DG.Columns(13).Visible = False
            DG.Columns(16).Visible = False
        End If

        DG.Columns(17).Visible = False

        DG.Columns(0).Width = 63
        DG.Columns(1).Width = 150
        ' The optional-field columns stay in the data but are hidden when the optional panel is
        ' turned off.
        If ConfigurationManager.AppSettings.Get("Stock Optional Items") = "False" Then
            DG.Columns(6).Visible = False
            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False
        End If

        ' Image columns follow the same Image setting that shows or hides P_Image on load.
        If ConfigurationManager.AppSettings.Get("Image") = "True" Then
            DG.Columns(1).Visible = True
            DG.Columns(23).Visible = True
            DG.Columns(24).Visible = True
        Else
            DG.Columns(1).Visible = False
            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False
        End If
        ' The loop runs its body at least once and stops one short of DG.Rows.Count; an empty
        ' result makes row 0 throw, and the outer Catch then keeps T_Count at "0".
        Try
            Dim I As Integer
            ' T_Count is reset first, so each search shows only its own total.
            T_Count.Text = "0"
            I = 0
            Do
                ' Pictures are loaded from disk only for local images with Show Image checked; in
                ' database mode the Image_DB column already holds them.
                If ConfigurationManager.AppSettings.Get("Image") = "True" Then
                    If ConfigurationManager.AppSettings.Get("Images Location") = "Local" Then
                        If CB_Show_Image.Checked = True Then
                            Try
                                ' The file is read fully into memory before decoding, so the image
                                ' does not hold the file open after it is read; column 24 holds
                                ' the path used here.
                                DG.Rows(I).Cells(1).Value = System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DG.Item(24, I).Value.ToString)))
                            Catch
                                ' If this fallback file is also missing, the line is left without a
                                ' picture and still counted.
                                Try
                                    DG.Rows(I).Cells(1).Value = System.Drawing.Bitmap.FromFile("C:\Backoffice\Gallery\Empty.jpg")
                                Catch
                                End Try
                            End Try
                        End If
                    End If
                End If

                ' Quantities are added as Double, e.g. 3 and 2.5 give "5.5". A null QTY is passed over.
                If Not IsDBNull(DG.Item(11, I).Value) Then T_Count.Text = CDbl(T_Count.Text) + CDbl(DG.Item(11, I).Value.ToString)
                I = I + 1
            Loop Until I = DG.Rows.Count - 1
        Catch

        End Try
        ' Stretch makes each picture fill its cell at the row height set on load.
        If ConfigurationManager.AppSettings.Get("Image") = "True" Then
            CType(DG.Columns(1), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
        End If

        ' The two gold-item columns are shown only when the Gold Item setting is "True".
        If ConfigurationManager.AppSettings.Get("Gold Item") = "True" Then
            DG.Columns(25).Visible = True
            DG.Columns(26).Visible = True
        Else
            DG.Columns(25).Visible = False
            DG.Columns(26).Visible = False
        End If

        DG.Columns(27).Visible = False

        ' A row count of 2 is the case where the counting loop above visits only row 0, so that
        ' one result is opened directly; the handler is called with Nothing for both arguments.
        If DG.RowCount = 2 Then
            Call DG_CellContentClick(Nothing, Nothing)

        End If


    End Sub

    ''' <summary>
    ''' Fills the entry and search drop-downs, one setup table at a time; each result is bound to
    ''' DG_Temp and read from its column 0, and con must already exist.
    ''' </summary>
    Sub load_drop_down_lists()

        CB_Brand.Items.Clear()
        CB_Brand_S.Items.Clear()
        sql = " select Brand FROM Setup_Brands order by Brand Asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt9 As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt9)
        con.Close()

        ' DG_Temp is only a reading buffer; it is rebound for each list below, so its contents
        ' belong to the last query run.
        DG_Temp.DataSource = (dt9)
        Try
            Dim I As Int16 = 0
            ' This loop stops one short of DG_Temp.Rows.Count; an empty table makes row 0 throw
            ' and the Catch leaves both brand lists empty.
            Do
                CB_Brand.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                CB_Brand_S.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Temp.Rows.Count - 1
        Catch
        End Try

        '*Category
        sql = " select Item_category FROM Setup_Category " & " Where Delete_Flag='0'
            order by Item_category Asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt5 As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt5)
        con.Close()

        DG_Temp.DataSource = (dt5)
        Try
            Dim I As Int16 = 0
            ' This loop runs up to DG_Temp.Rows.Count itself; reading past the data raises into
            ' the Catch, which ends the loop.
            Do

                CB_Category.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                CB_Category_S.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Temp.Rows.Count
        Catch
        End Try
        '*******Supplier ComboBox
        CB_Supplier_S.Items.Clear()
        CB_Supplier.Items.Clear()

        ' Only suppliers of type "Stock" that are not deleted are offered.
        sql = " select Name FROM Suppliers where delete_Flag='0' and type ='Stock' order by Name asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()

        DG_Temp.DataSource = (dt1)
        Try
            Dim I As Int16 = 0
            Do
                CB_Supplier_S.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                CB_Supplier.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Temp.Rows.Count
        Catch
        End Try

        '*General1
        CB_General1.Items.Clear()


        ' Setup_General1 to Setup_General4 each fill one combo box, in the same way and with the
        ' same stopping rule as the brand list.
        sql = " select General FROM Setup_General1 order by General asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt5a As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt5a)
        con.Close()

        DG_Temp.DataSource = (dt5a)
        Try
            Dim I As Int16 = 0
            Do
                CB_General1.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Temp.Rows.Count - 1
        Catch
        End Try

        CB_General2.Items.Clear()

        sql = " select General FROM Setup_General2 order by General asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt5b As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt5b)
        con.Close()

        DG_Temp.DataSource = (dt5b)
        Try
            Dim I As Int16 = 0
            Do
                CB_General2.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Temp.Rows.Count - 1
        Catch
        End Try
        CB_General3.Items.Clear()

        sql = " select General FROM Setup_General3 order by General asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt5c As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt5c)
        con.Close()

        DG_Temp.DataSource = (dt5c)
        Try
            Dim I As Int16 = 0
            Do
                CB_General3.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Temp.Rows.Count - 1
        Catch
        End Try
        CB_General4.Items.Clear()

        sql = " select General FROM Setup_General4 order by General asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt5d As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt5d)
        con.Close()

        DG_Temp.DataSource = (dt5d)
        Try
            Dim I As Int16 = 0
            Do
                CB_General4.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Temp.Rows.Count - 1
        Catch
        End Try


        CB_Choice.Items.Clear()

        ' Choices are read without a delete filter, so every row in Setup_Choice is listed.
        sql = " select Choice FROM Setup_Choice " &
             " order by Choice Asc  "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt6 As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt6)
        con.Close()

        DG_Temp.DataSource = (dt6)
        Try
            Dim I As Int16 = 0
            Do
                CB_Choice.Items.Add(DG_Temp.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Temp.Rows.Count
        Catch
        End Try
    End Sub

    Private Sub CB_Supplier_S_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Supplier_S.KeyPress
        ' A keypress of character code 39, the apostrophe, is swallowed, so it never reaches the
        ' box text that the supplier lookup matches on.
        If (Asc(e.KeyChar) = 39) Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Resolves the chosen or typed supplier name to the ID that the search filters on through
    ''' T_S_ID_S. If no active supplier matches (e.g. the name was erased), T_S_ID_S is cleared and no
    ''' supplier filters. If names are duplicated, the first row wins.
    ''' </summary>
    Private Sub CB_Supplier_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Supplier_S.SelectedIndexChanged, CB_Supplier_S.TextChanged
        ' The outer Catch swallows query and connection errors, so T_S_ID_S then keeps its
        ' previous value.
        Try
            sql = " select ID FROM Suppliers where Name =@Name and delete_Flag='0'"
            cmd = New SqlCommand(sql, con)
            ' The name goes in as a parameter, and the handler runs on each text change, so the ID
            ' is looked up again after every keystroke.
            cmd.Parameters.AddWithValue("@Name", CB_Supplier_S.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt1f As DataTable = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1f)
            con.Close()

            DG_Temp.DataSource = (dt1f)
            Try
                ' Only row 0, column 0 is read; an empty result throws, and the inner Catch clears
                ' the ID.
                T_S_ID_S.Text = DG_Temp.Item(0, 0).Value.ToString
            Catch
                T_S_ID_S.Text = ""
            End Try
        Catch
        End Try
    End Sub

End Class

' Builds a stock report screen: dropdown filters are filled from setup tables, the filters are
' turned into a parameterised SQL query, and the results are shown in the grid DG with running
' totals for quantity, cost and selling value. The field sql is shared. Load_Report_Stock or a
' grouping handler writes it, and Load_Report or the handler itself runs it, binding values
' through Add_Filter_Parameters. The column positions in DG (11 for QTY, 18 for TOTAL COST, 22 for
' TOTAL Selling, 25 and 26 for the image file columns) are fixed by the SELECT order. Load_Report,
' the total loops, image loading and Print_Stock all depend on those positions. Print_Stock copies
' the grid into Z_Stock before either print form is shown.
Imports System.Data.SqlClient
Imports System.Configuration
Imports DevExpress.XtraReports.UI
Public Class Frm_Reports_Stock
    ''' <summary>
    ''' Holds the SQL text between the method that builds it and the method that executes it, so the
    ''' builder must finish before Load_Report is called.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created once in Load and shared by every query. Each query opens and closes it around its
    ''' own execution, so it is only ever open during a single call.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim PO_Directory As String
    ''' <summary>
    ''' Asc 39 is the apostrophe. Marking the key as handled drops it before it reaches the control.
    ''' </summary>
    Private Sub Frm_Reports_Stock_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If Microsoft.VisualBasic.Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub Frm_Reports_Stock_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The first appSettings entry, by position, is used as the connection string, so
        ' reordering the config entries changes which database is used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        ' When optional stock items are turned off, the General4 filter is hidden here, and
        ' B_Search_Click later hides grid columns 5 to 10 for the same setting.
        If ConfigurationManager.AppSettings.Get("Stock Optional Items") <> "True" Then
            L_General4.Visible = False
            CB_General4.Visible = False

        End If

        ' The setting text is implicitly converted to an integer height, so a non-numeric value
        ' throws here and stops the rest of Load.
        DG.RowTemplate.Height = System.Configuration.ConfigurationManager.AppSettings.Get("Row Template Height")
        ' With images stored in the database, the query adds Image_DB as its first column.
        ' Removing the designer column 0 keeps every later query column at the same index in both
        ' modes.
        If ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
            DG.Columns.RemoveAt(0)
        End If
        ' Runs last in Load because it needs con to be configured.
        Call load_drop_down_lists()
    End Sub
    ''' <summary>
    ''' Fills the Category, Brand, General4, Supplier and Warehouse dropdowns, in that order, each
    ''' from its own setup table. It reuses DG_Drop as a scratch grid: each result is bound to it
    ''' and then read back cell by cell. The outer Try swallows any failure, so a database error
    ''' leaves the later lists empty without notice.
    ''' </summary>
    Sub load_drop_down_lists()
        Try
            'Item_Category 
            sql = " select Item_category FROM Setup_Category "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim DT_Drop As New DataTable()
            con.Open()
            ' Because the connection is already open, Fill leaves it open, and the explicit Close
            ' that follows is what releases it.
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Drop)
            con.Close()
            ' Rebinding DG_Drop replaces the previous list's rows, which is why each list is read
            ' immediately after its query.
            DG_Drop.DataSource = DT_Drop
            Dim n As Int16
            ' This inner Try ends only this list's loop on the first row that cannot be read.
            ' Items added before that point are kept, and the remaining lists still load.
            Try
                For n = 0 To DG_Drop.Rows.Count Step +1
                    CB_Category.Items.Add(DG_Drop.Item(0, n).Value.ToString)
                Next
            Catch ex As Exception
            End Try
            'Suppliers
            CB_Supplier.Items.Clear()
            CB_Brand.Items.Clear()
            CB_Warehouse.Items.Clear()
            'Brands 
            sql = " select Brand FROM Setup_Brands "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim DT_Drop2 As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Drop2)
            con.Close()
            DG_Drop.DataSource = DT_Drop2
            Dim n2 As Int16

            Try
                For n2 = 0 To DG_Drop.Rows.Count - 1 Step +1
                    CB_Brand.Items.Add(DG_Drop.Item(0, n2).Value.ToString)
                Next
            Catch ex As Exception
            End Try
            'General4
            CB_General4.Items.Clear()
            ' The General4, Supplier and Warehouse lists are sorted by the query, while Category
            ' and Brand keep the table's own order.
            sql = " select General FROM Setup_General4 order by General asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim DT_Drop3 As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Drop3)
            con.Close()
            DG_Drop.DataSource = DT_Drop3
            Dim n3 As Int16

            Try
                For n3 = 0 To DG_Drop.Rows.Count - 1 Step +1
                    CB_General4.Items.Add(DG_Drop.Item(0, n3).Value.ToString)
                Next
            Catch ex As Exception
            End Try

            'Suppliers
            sql = " select Name FROM Suppliers where delete_Flag='0' order by Name asc"
            ' Only suppliers with delete_Flag '0' are offered. The same condition is used in the
            ' ID lookup, so a name from this list always resolves.
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim DT_Drop4 As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Drop4)
            con.Close()
            DG_Drop.DataSource = DT_Drop4
            Dim n4 As Int16

            Try
                For n4 = 0 To DG_Drop.Rows.Count Step +1
                    CB_Supplier.Items.Add(DG_Drop.Item(0, n4).Value.ToString)
                Next
            Catch ex As Exception
            End Try
            'WAREHOUSE 
            sql = " select Warehouse FROM setup_Warehouses where delete_Flag='0' order by warehouse asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim DT_Drop5 As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Drop5)
            con.Close()
            DG_Drop.DataSource = DT_Drop5
            Dim n5 As Int16

            Try
                For n5 = 0 To DG_Drop.Rows.Count Step +1
                    CB_Warehouse.Items.Add(DG_Drop.Item(0, n5).Value.ToString)
                Next
            Catch ex As Exception
            End Try

        Catch ex As Exception

        End Try

    End Sub

    Private Sub T_Barcode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Barcode.KeyPress
        If Microsoft.VisualBasic.Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Description_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Description.KeyPress
        If Microsoft.VisualBasic.Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Asc 8 is backspace. Every other key is swallowed, so the text can only be chosen from the
    ''' list or erased, which keeps the filter equal to an existing category.
    ''' </summary>
    Private Sub CB_Category_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_Category.KeyPress
        If Microsoft.VisualBasic.Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same rule as Category: a warehouse can only be picked or erased, never typed.
    ''' </summary>
    Private Sub CB_Warehouse_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_Warehouse.KeyPress
        If Microsoft.VisualBasic.Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same rule again. Erasing the supplier name fires TextChanged, which clears T_S_ID and
    ''' removes the supplier filter.
    ''' </summary>
    Private Sub CB_Supplier_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_Supplier.KeyPress
        If Microsoft.VisualBasic.Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As System.EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Wired to both SelectedIndexChanged and TextChanged, so T_S_ID is refreshed after every
    ''' selection or backspace, with one query per change.
    ''' </summary>
    Private Sub CB_Supplier_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_Supplier.SelectedIndexChanged, CB_Supplier.TextChanged
        Try
            ' The name is looked up among non-deleted suppliers and the first match's ID is used.
            ' If nothing matches (e.g. the name was erased), T_S_ID is cleared and no supplier filters.
            sql = " select ID FROM Suppliers where Name =@Name and delete_Flag='0'"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", CB_Supplier.Text)
            adp = New SqlDataAdapter(cmd)
            Dim DT_Drop4 As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Drop4)
            con.Close()
            DG_Drop.DataSource = DT_Drop4
            Try
                ' Only the first matching ID is used. If two active suppliers share a name, the
                ' filter covers just one of them.
                T_S_ID.Text = DG_Drop.Item(0, 0).Value.ToString
            Catch ex As Exception
                T_S_ID.Text = ""
            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Binds every filter value on each call, whether or not the SQL mentions it. Parameters that
    ''' the built query does not reference are simply unused, so all three report builders can share
    ''' this method.
    ''' </summary>
    Private Sub Add_Filter_Parameters(ByVal command As SqlCommand)
        command.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
        ' Wraps the text for a contains match: typing "shirt" binds "%shirt%", which matches any
        ' description with "shirt" anywhere in it.
        command.Parameters.AddWithValue("@Description", "%" & T_Description.Text & "%")
        command.Parameters.AddWithValue("@Brand", CB_Brand.Text)
        command.Parameters.AddWithValue("@General4", CB_General4.Text)
        command.Parameters.AddWithValue("@Category", CB_Category.Text)
        command.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
        command.Parameters.AddWithValue("@Num", T_NUM.Text)
        ' The start is truncated to midnight, so the whole first day is included.
        command.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        ' The end becomes 23:59:59 on the chosen day. With both pickers on day D, BETWEEN covers
        ' all of day D, not only its first instant.
        command.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        command.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
    End Sub
    ''' <summary>
    ''' Builds the detail query into sql and then runs it through Load_Report. Each filter adds its
    ''' clause only when its control has a value, and an empty control means no restriction.
    ''' </summary>
    Sub Load_Report_Stock()
        ' A "quantity at most N" search without N would bind an empty @Num, so the search stops
        ' here and Load_Report is not run.
        If RB_QTY_Less_1.Checked And T_NUM.Text = "" Then
            LocalizedMsgBox("QTY is Mandatory")
            Exit Sub
        End If
        sql = " select"
        ' Placed before the other columns so that Image_DB lands at index 0, where Load expects it
        ' after removing the designer image column.
        If ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
            sql += " Image_DB,"
        End If
        ' In Divide mode, Cost_Price_LBP is divided by LBP_RATE_Buy; otherwise it is multiplied.
        ' For example, with Qty 3, Cost_Price_USD 10, Cost_Price_Additional 1, Cost_Price_LBP
        ' 15000, rate 1500 and EUR 0, Divide gives Round(3*(10+1+10+0),2) = 63. Str writes the
        ' rates with a period as the decimal separator whatever the machine culture, which keeps
        ' the SQL literal valid.
        If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            ' The column aliases come from labels in Frm_Main. Doubling any apostrophe keeps a
            ' label such as "Men's" inside its quoted alias instead of ending it.
            sql += "  Entry_Date,Barcode,Description,Category ,General1 as  '" & Replace(Frm_Main.General1, "'", "''") & "',
                        General2 as  '" & Replace(Frm_Main.General2, "'", "''") & "',General3 as  '" & Replace(Frm_Main.General3, "'", "''") & "', General4 as  '" & Replace(Frm_Main.General4, "'", "''") & "',
                        Choice as  '" & Replace(Frm_Main.Choice1, "'", "''") & "',Choice2 as  '" & Replace(Frm_Main.Choice2, "'", "''") & "',QTY,QTY_Ordered,Delivery_Date,
                        Cost_Price_USd as  'Cost_Price_" & Replace(Frm_Main.Main_Currency_Label, "'", "''") & "', Cost_Price_LBP as  'Cost_Price_" & Replace(Frm_Main.Secondary_Currency_Label, "'", "''") & "',
                        Cost_Price_EUR,Cost_Price_Additional,
                        Round(Qty *(Cost_Price_USD + Cost_Price_Additional + Cost_Price_LBP/" & Str(Frm_Main.LBP_RATE_Buy) & " + Cost_Price_EUR*" & Str(Frm_Main.EURO_RATE_BUY) & "),2) as [TOTAL COST], 
                       Selling_Price_USd as  'Selling_Price_" & Replace(Frm_Main.Main_Currency_Label, "'", "''") & "', Selling_Price_LBP as  'Selling_Price_" & Replace(Frm_Main.Secondary_Currency_Label, "'", "''") & "',
                        Selling_Price_EUR,Round(Qty *(Selling_Price_USD +  Selling_Price_LBP/" & Str(Frm_Main.LBP_RATE_Buy) & " + Selling_Price_EUR*" & Str(Frm_Main.EURO_RATE_BUY) & "),2) as [TOTAL Selling],
                        P_ID,S.Brand,Image_File_Name,Image_File_Directory,UOM,s.Warehouse,DateDiff(day,Entry_Date,GETDATE()) AS DAYS  
                        from Stock S, Suppliers SS where SS.ID=S.S_ID    And s.delete_Flag ='0' "
        Else
            sql += "  Entry_Date,Barcode,Description,Category ,General1 as  '" & Replace(Frm_Main.General1, "'", "''") & "',
                        General2 as  '" & Replace(Frm_Main.General2, "'", "''") & "',General3 as  '" & Replace(Frm_Main.General3, "'", "''") & "', General4 as  '" & Replace(Frm_Main.General4, "'", "''") & "',
                        Choice as  '" & Replace(Frm_Main.Choice1, "'", "''") & "',Choice2 as  '" & Replace(Frm_Main.Choice2, "'", "''") & "',QTY,QTY_Ordered,Delivery_Date,
                      Cost_Price_USd as  'Cost_Price_" & Replace(Frm_Main.Main_Currency_Label, "'", "''") & "', Cost_Price_LBP as  'Cost_Price_" & Replace(Frm_Main.Secondary_Currency_Label, "'", "''") & "',
                        Cost_Price_EUR,Cost_Price_Additional,
                        Round(Qty *(Cost_Price_USD + Cost_Price_Additional + Cost_Price_LBP*" & Str(Frm_Main.LBP_RATE_Buy) & " + Cost_Price_EUR*" & Str(Frm_Main.EURO_RATE_BUY) & "),2) as [TOTAL COST], 
                       Selling_Price_USd as  'Selling_Price_" & Replace(Frm_Main.Main_Currency_Label, "'", "''") & "', Selling_Price_LBP as  'Selling_Price_" & Replace(Frm_Main.Secondary_Currency_Label, "'", "''") & "',
                        Selling_Price_EUR,Round(Qty *(Selling_Price_USD +  Selling_Price_LBP*" & Str(Frm_Main.LBP_RATE_Buy) & " + Selling_Price_EUR*" & Str(Frm_Main.EURO_RATE_BUY) & "),2) as [TOTAL Selling],
                        P_ID,S.Brand,Image_File_Name,Image_File_Directory,UOM,s.Warehouse ,DateDiff(day,Entry_Date,GETDATE()) AS DAYS 
                        from Stock S, Suppliers SS where SS.ID=S.S_ID    And s.delete_Flag ='0' "
        End If


        ' Each clause starts with "and", so it attaches to the fixed WHERE above. Clauses can be
        ' added in any combination.
        If T_S_ID.Text <> "" Then
            sql += " and s.s_id=@S_ID "
        End If
        If T_Description.Text <> "" Then
            sql += " And s.Description like @Description "
        End If
        ' Min_Qty of 0 counts as "no minimum set", so those items are never reported as below
        ' minimum.
        If CB_Minimum_Qty.Checked = True Then
            sql += " and Qty < Min_Qty and Min_Qty <>0 "
        End If
        If CB_Brand.Text <> "" Then
            sql += "  And S.Brand = @Brand "
        End If
        If CB_General4.Text <> "" Then
            sql += "   And s.General4 = @General4  "
        End If
        If CB_Category.Text <> "" Then
            sql += "   And  Category = @Category "
        End If
        If T_Barcode.Text <> "" Then
            sql += "  And Barcode = @Barcode "
        End If
        ' The two radio buttons are exclusive. With neither checked, no quantity clause is added
        ' and every quantity is shown.
        If RB_QTY_Greater_Zero.Checked Then
            sql += "  and qty >0  "
        ElseIf RB_QTY_Less_1.Checked Then
            sql += " And qty <= @Num "

        End If
        ' When "all dates" is checked, @From and @To are still bound but never used.
        If CB_ALL_DATES.Checked = False Then
            sql += "  and entry_date between @From and @To "
        End If
        If CB_Warehouse.Text <> "" Then
            sql += "   And  s.Warehouse = @Warehouse "
        End If
        ' Rows come out grouped by category, then oldest entry first, then by description.
        sql += " order by category,Entry_Date,description asc"
        ' Load_Report reads the shared sql that was just built, so nothing may change sql between
        ' these two lines.
        Load_Report()

    End Sub
    ''' <summary>
    ''' Runs the detail report without loading images, hides image column 0, and then adds up the
    ''' quantity, cost and selling totals from the grid.
    ''' </summary>
    Private Sub B_Search_Click(sender As System.Object, e As System.EventArgs) Handles B_Search.Click

        Call Load_Report_Stock()
        DG.Columns(0).Visible = False
        ' Columns 5 to 10 are General1 through Choice2 in the SELECT order, the same fields tied
        ' to the "Stock Optional Items" setting in Load.
        If ConfigurationManager.AppSettings.Get("Stock Optional Items") <> "True" Then

            DG.Columns(5).Visible = False
            DG.Columns(6).Visible = False
            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
        End If

        ' Load_Report has just reset the three totals to "0", so this loop accumulates from zero.
        ' Any exception stops the loop and keeps the sums gathered so far.
        Try
            For i As Integer = 0 To DG.Rows.Count Step 1
                DG.Columns(0).Visible = False
                DG.Columns(26).Visible = False
                DG.Columns(25).Visible = False
                ' Indices 11, 18 and 22 are QTY, TOTAL COST and TOTAL Selling. Null cells are
                ' skipped instead of added as zero.
                If Not IsDBNull(DG.Item(11, i).Value) Then T_Count.Text = CDbl(T_Count.Text) + CDbl(DG.Item(11, i).Value.ToString)
                If Not IsDBNull(DG.Item(18, i).Value) Then T_TOTAL_COST.Text = CDbl(T_TOTAL_COST.Text) + CDbl(DG.Item(18, i).Value.ToString)
                If Not IsDBNull(DG.Item(22, i).Value) Then T_TOTAL_Selling.Text = CDbl(T_TOTAL_Selling.Text) + CDbl(DG.Item(22, i).Value.ToString)
            Next
        Catch ex As Exception
        End Try
        ' Column 0 must be an image column here, either the designer column or the Image_DB
        ' column. Stretch fits the picture to the row height set in Load.
        DirectCast(DG.Columns(0), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
        ' Revenue is computed from the raw sums before formatting. With a selling total of 500 and
        ' a cost total of 320, it shows 180.
        T_Total_Revenue.Text = CDbl(T_TOTAL_Selling.Text) - CDbl(T_TOTAL_COST.Text)
        ' "Standard" formats with group separators and two decimals, so 1234.5 becomes "1,234.50"
        ' under an English culture.
        T_TOTAL_COST.Text = Format(T_TOTAL_COST.Text, "Standard")
        T_Total_Revenue.Text = Format(T_Total_Revenue.Text, "Standard")
        T_TOTAL_Selling.Text = Format(T_TOTAL_Selling.Text, "Standard")
    End Sub

    ''' <summary>
    ''' Executes the detail query held in sql, binds the result to DG, then hides and formats
    ''' columns by position and resets the three totals. It must run before any loop that
    ''' accumulates totals.
    ''' </summary>
    Sub Load_Report()
        cmd = New SqlCommand(sql, con)
        Add_Filter_Parameters(cmd)
        adp = New SqlDataAdapter(cmd)
        Dim DT As New DataTable()
        con.Open()
        ' The Finally closes the connection even when the query fails. The exception still
        ' propagates to the caller, and DG keeps its previous data.
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT)
        Finally
            con.Close()
        End Try
        ' Binding replaces the columns from any earlier grouped report. Indices 12, 13 and 22 are
        ' QTY_Ordered, Delivery_Date and TOTAL Selling.
        DG.DataSource = DT
        DG.Columns(12).Visible = False
        DG.Columns(13).Visible = False
        DG.Columns(22).Visible = False
        DG.Columns(13).DefaultCellStyle.Format = "N2"
        DG.Columns(14).DefaultCellStyle.Format = "N0"
        DG.Columns(15).DefaultCellStyle.Format = "N0"
        DG.Columns(16).DefaultCellStyle.Format = "N0"
        DG.Columns(17).DefaultCellStyle.Format = "N2"
        DG.Columns(18).DefaultCellStyle.Format = "N0"
        DG.Columns(19).DefaultCellStyle.Format = "N0"
        DG.Columns(20).DefaultCellStyle.Format = "N0"
        DG.Columns(21).DefaultCellStyle.Format = "N0"
        ' The totals restart at zero on every load. Both callers add to these values, so leaving
        ' them out would carry over the previous search.
        T_TOTAL_COST.Text = "0"
        T_TOTAL_Selling.Text = "0"
        T_Count.Text = "0"

    End Sub

    ''' <summary>
    ''' Print_Stock runs first, so Z_Stock holds the current grid rows by the time the print form
    ''' opens.
    ''' </summary>
    Private Sub B_Print_Click(sender As System.Object, e As System.EventArgs) Handles B_Print.Click
        Call Print_Stock()
        Frm_Print_Stock.Show()
    End Sub
    ''' <summary>
    ''' Clears Z_Stock and then inserts one row per grid row, taking values by column position: 2
    ''' Barcode, 3 Description, 4 Category, 5 and 6 into Color and Size, 9 into Choice, and 11 into
    ''' Qty. It expects the detail layout to be loaded in DG.
    ''' </summary>
    Sub Print_Stock()
        sql = " delete Z_Stock "
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Dim i As Integer
        ' The loop runs from 0 to Rows.Count - 2, so the last grid row, at index Rows.Count - 1,
        ' is not copied.
        For i = 0 To DG.Rows.Count - 2 Step +1
            sql = "insert into Z_Stock (Barcode, Description, Category, Color, Size,  Choice,Qty) values (@Barcode,@Description,@Category,@Color,@Size,@Choice,@Qty)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", DG.Item(2, i).Value.ToString)
            cmd.Parameters.AddWithValue("@Description", DG.Item(3, i).Value.ToString)
            cmd.Parameters.AddWithValue("@Category", DG.Item(4, i).Value.ToString)
            ' The General1 and General2 columns (5 and 6) are stored as Color and Size, and Choice
            ' comes from column 9.
            cmd.Parameters.AddWithValue("@Color", DG.Item(5, i).Value.ToString)
            cmd.Parameters.AddWithValue("@Size", DG.Item(6, i).Value.ToString)
            cmd.Parameters.AddWithValue("@Choice", DG.Item(9, i).Value.ToString)
            cmd.Parameters.AddWithValue("@Qty", DG.Item(11, i).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Next
    End Sub


    ''' <summary>
    ''' Despite its name, this handler is wired to CB_General4 and blocks the apostrophe there.
    ''' </summary>
    Private Sub CB_Choice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_General4.KeyPress
        If Microsoft.VisualBasic.Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub

    Private Sub CB_Choice_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_General4.SelectedIndexChanged


    End Sub

    Private Sub CB_Category_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_Category.SelectedIndexChanged

    End Sub

    Private Sub CB_Brand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_Brand.KeyPress
        If Microsoft.VisualBasic.Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub CB_Brand_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_Brand.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Fills Z_Stock the same way as B_Print_Click, but opens the quantity print form instead.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Call Print_Stock()
        Frm_Print_Stock_Qty.Show()
    End Sub

    ''' <summary>
    ''' Runs the detail report and, depending on the settings, loads a picture for each row from a
    ''' local file before adding up the same three totals as B_Search_Click.
    ''' </summary>
    Sub B_Load_Click(sender As System.Object, e As System.EventArgs) Handles B_Load.Click
        Call Load_Report_Stock()
        ' The "Image" setting controls column 0 (the picture) together with columns 25 and 26
        ' (Image_File_Name and Image_File_Directory).
        If ConfigurationManager.AppSettings.Get("Image") = "True" Then
            DG.Columns(0).Visible = True
            DG.Columns(26).Visible = True
            DG.Columns(25).Visible = True
        Else
            DG.Columns(0).Visible = False
            DG.Columns(26).Visible = False
            DG.Columns(25).Visible = False
        End If

        Try


            For i As Integer = 0 To DG.Rows.Count - 1 Step 1


                ' The comparison is exact and case-sensitive, so the setting must read exactly
                ' "lOCAL" for pictures to load from files.
                If ConfigurationManager.AppSettings.Get("Images Location") = "lOCAL" Then
                    If ConfigurationManager.AppSettings.Get("Image") = "True" Then


                        Dim cellValue_Dir_Main As String = PO_Directory & DG.Item(26, i).Value.ToString()
                        ' Reading the file into a byte array before creating the image avoids
                        ' holding the file open while the image is shown in the grid.
                        Try
                            ' The image path comes from Image_File_Directory (column 26). If
                            ' loading fails, the fixed placeholder file is used; if that file is
                            ' missing too, the line is left without a picture and still counted.
                            DG.Rows(i).Cells(0).Value = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DG.Item(26, i).Value.ToString)))
                        Catch ex As Exception
                            Try
                                DG.Rows(i).Cells(0).Value = Image.FromFile("C:\Backoffice\Gallery\Empty.jpg")
                            Catch
                            End Try
                        End Try

                    End If
                End If

                'TOTAL QTY
                If Not IsDBNull(DG.Item(11, i).Value) Then T_Count.Text = CDbl(T_Count.Text) + CDbl(DG.Item(11, i).Value.ToString)
                ' Totals are added even for rows whose picture failed to load, because this line
                ' sits outside the image Try.
                If Not IsDBNull(DG.Item(18, i).Value) Then T_TOTAL_COST.Text = CDbl(T_TOTAL_COST.Text) + CDbl(DG.Item(18, i).Value.ToString)
                If Not IsDBNull(DG.Item(22, i).Value) Then T_TOTAL_Selling.Text = CDbl(T_TOTAL_Selling.Text) + CDbl(DG.Item(22, i).Value.ToString)
            Next

        Catch ex As Exception

        End Try
        ' Applied after the loop, so the stretch layout covers every picture placed in column 0.
        DirectCast(DG.Columns(0), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch

        ' Same order as in B_Search_Click: subtract from the raw sums first, then format all three
        ' boxes.
        T_Total_Revenue.Text = CDbl(T_TOTAL_Selling.Text) - CDbl(T_TOTAL_COST.Text)
        T_TOTAL_COST.Text = Format(T_TOTAL_COST.Text, "Standard")
        T_Total_Revenue.Text = Format(T_Total_Revenue.Text, "Standard")
        T_TOTAL_Selling.Text = Format(T_TOTAL_Selling.Text, "Standard")

    End Sub

    ''' <summary>
    ''' Groups matching stock by category, giving the total quantity and total cost for each, and
    ''' replaces the detail grid with that result. Unlike the detail report, it does not join
    ''' Suppliers, so stock whose supplier is missing is still counted.
    ''' </summary>
    Private Sub B_Load_Per_Category_Click(sender As System.Object, e As System.EventArgs) Handles B_Load_Per_Category.Click
        If RB_QTY_Less_1.Checked And T_NUM.Text = "" Then
            LocalizedMsgBox("QTY is Mandatory")
            Exit Sub
        End If

        ' Same cost formula and Divide rule as the detail query, summed per group, with each row
        ' rounded to two decimals before it is added.
        If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            sql = " select Category ,sum(S.qty) as [Total QTY],
          sum(Round(Qty *(Cost_Price_USD + Cost_Price_Additional + Cost_Price_LBP/" & Str(Frm_Main.LBP_RATE_Buy) & " + Cost_Price_EUR*" & Str(Frm_Main.EURO_RATE_BUY) & "),2)) as [TOTAL COST] 
                      
                       
                        from Stock S where s.delete_Flag ='0'
                          "
        Else
            sql = "  select Category ,sum(S.qty) as [Total QTY],
                                            Sum(Round(Qty *(Cost_Price_USD + Cost_Price_Additional + Cost_Price_LBP*" & Str(Frm_Main.LBP_RATE_Buy) & " + Cost_Price_EUR*" & Str(Frm_Main.EURO_RATE_BUY) & "),2)) as [TOTAL COST]
                      
                        
                        from Stock S where s.delete_Flag ='0'
                        "
        End If

        ' The filter clauses mirror Load_Report_Stock and use the same parameter names, so
        ' Add_Filter_Parameters can bind them unchanged.
        If T_S_ID.Text <> "" Then
            sql += " and s.s_id=@S_ID "
        End If
        If T_Description.Text <> "" Then
            sql += " And s.Description like @Description "
        End If
        If CB_Minimum_Qty.Checked = True Then
            sql += " and Qty < Min_Qty and Min_Qty <>0 "
        End If
        If CB_Brand.Text <> "" Then
            sql += "  And S.Brand = @Brand "
        End If
        If CB_General4.Text <> "" Then
            sql += "   And s.General4 = @General4  "
        End If
        If CB_Category.Text <> "" Then
            sql += "   And  Category = @Category "
        End If
        If CB_Warehouse.Text <> "" Then
            ' Warehouse needs no table prefix here because only Stock is queried.
            sql += "   And  Warehouse = @Warehouse "
        End If
        If T_Barcode.Text <> "" Then
            sql += "  And Barcode = @Barcode "
        End If
        If RB_QTY_Greater_Zero.Checked Then
            sql += "  and qty >0  "
        ElseIf RB_QTY_Less_1.Checked Then

            sql += " And qty <= @Num "

        End If
        If CB_ALL_DATES.Checked = False Then
            sql += "  and entry_date between @From and @To "
        End If
        ' Every selected column other than Category is an aggregate, so grouping by Category alone
        ' is valid.
        sql += " group by category"

        cmd = New SqlCommand(sql, con)
        Add_Filter_Parameters(cmd)
        adp = New SqlDataAdapter(cmd)
        Dim DT As New DataTable()
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT)
        Finally
            con.Close()
        End Try
        ' The grid now holds only three columns, and the totals boxes keep their values from the
        ' last detail load.
        DG.DataSource = DT
    End Sub

    Private Sub T_TOTAL_COST_TextChanged(sender As System.Object, e As System.EventArgs) Handles T_TOTAL_COST.TextChanged

    End Sub

    ''' <summary>
    ''' The same aggregation as the per-category report, grouped by Brand instead, with the same
    ''' filters and the same Divide rule.
    ''' </summary>
    Private Sub B_Load_Per_Brand_Click(sender As System.Object, e As System.EventArgs) Handles B_Load_Per_Brand.Click
        If RB_QTY_Less_1.Checked And T_NUM.Text = "" Then
            LocalizedMsgBox("QTY is Mandatory")
            Exit Sub
        End If

        If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            sql = " select Brand ,sum(S.qty) as [Total QTY],
          sum(Round(Qty *(Cost_Price_USD + Cost_Price_Additional + Cost_Price_LBP/" & Str(Frm_Main.LBP_RATE_Buy) & " + Cost_Price_EUR*" & Str(Frm_Main.EURO_RATE_BUY) & "),2)) as [TOTAL COST] 
                      
                       
                        from Stock S where s.delete_Flag ='0'
                          "
        Else
            sql = "  select Brand ,sum(S.qty) as [Total QTY],
                                            Sum(Round(Qty *(Cost_Price_USD + Cost_Price_Additional + Cost_Price_LBP*" & Str(Frm_Main.LBP_RATE_Buy) & " + Cost_Price_EUR*" & Str(Frm_Main.EURO_RATE_BUY) & "),2)) as [TOTAL COST]
                      
                        
                        from Stock S where s.delete_Flag ='0'
                        "
        End If

        If T_S_ID.Text <> "" Then
            sql += " and s.s_id=@S_ID "
        End If
        If T_Description.Text <> "" Then
            sql += " And s.Description like @Description "
        End If
        If CB_Minimum_Qty.Checked = True Then
            sql += " and Qty < Min_Qty and Min_Qty <>0 "
        End If
        If CB_Brand.Text <> "" Then
            sql += "  And S.Brand = @Brand "
        End If
        If CB_General4.Text <> "" Then
            sql += "   And s.General4 = @General4  "
        End If
        If CB_Category.Text <> "" Then
            sql += "   And  Category = @Category "
        End If
        If CB_Warehouse.Text <> "" Then
            sql += "   And  Warehouse = @Warehouse "
        End If
        If T_Barcode.Text <> "" Then
            sql += "  And Barcode = @Barcode "
        End If
        If RB_QTY_Greater_Zero.Checked Then
            sql += "  and qty >0  "
        ElseIf RB_QTY_Less_1.Checked Then
            sql += " And qty <= @Num "

        End If
        If CB_ALL_DATES.Checked = False Then
            sql += "  and entry_date between @From and @To "
        End If
        ' Brand is the only non-aggregate column, so it is the only grouping key.
        sql += " group by Brand"

        cmd = New SqlCommand(sql, con)
        Add_Filter_Parameters(cmd)
        adp = New SqlDataAdapter(cmd)
        Dim DT As New DataTable()
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT)
        Finally
            con.Close()
        End Try
        ' This replaces the detail columns, and the positional code in the other handlers assumes
        ' the detail layout until a detail report is loaded again.
        DG.DataSource = DT

    End Sub

    Private Sub CB_Warehouse_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_Warehouse.SelectedIndexChanged

    End Sub
End Class

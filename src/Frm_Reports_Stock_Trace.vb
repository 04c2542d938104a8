' Builds a stock-movement report from the Stock_Trace table and shows it in the DG grid. On load
' the form fills the warehouse and source drop-downs from the database. It also decides whether
' the user may change the warehouse. The search button builds one SQL string in the shared sql
' field and named values in sql_params, then calls Load_Report. Load_Report runs that query and
' hides or formats grid columns by position. The form's Load must run first, because it creates
' the connection that Load_Report opens.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Public Class Frm_Reports_Stock_Trace
    ''' <summary>
    ''' Shared between B_Search_Click, which builds the query, and Load_Report, which runs it.
    ''' </summary>
    Dim sql As String
    Dim con As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim adp As SqlClient.SqlDataAdapter
    Dim PO_Directory As String
    ''' <summary>
    ''' Keys carry the leading @ and must match the placeholders written into sql. The dictionary is
    ''' cleared at the start of each search, so filters from an earlier search do not carry over.
    ''' </summary>
    Dim sql_params As New Dictionary(Of String, Object)

    Private Sub Frm_Reports_Stock_Trace_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlClient.SqlConnection
        ' The connection string is the first appSettings entry, whatever its key is.
        con.ConnectionString = ConfigurationManager.AppSettings.Item(0)
        CB_Warehouse.Text = ConfigurationManager.AppSettings.Item("Default Warehouse").ToString
        If ConfigurationManager.AppSettings.Item("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If
        ' Only access rights 1, 2 and 4 may pick another warehouse. Other users stay on the
        ' default warehouse set just above.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If
        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' Any exception while adding items is swallowed, which can leave the list partly filled.
        Try
            For i As Int16 = 0 To dt.Rows.Count - 1
                CB_Warehouse.Items.Add(dt.Rows(i).ItemArray(0).ToString())
            Next i
        Catch
        End Try
        CB_Source.Items.Clear()
        sql = " select Distinct Source FROM Stock_Trace"
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim Dt_1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt_1)
        con.Close()
        ' Distinct sources are bound to DG_Drop first, then read back from its first column.
        DG_Drop.DataSource = Dt_1
        Try
            ' The bound is Rows.Count minus two, so the grid's last row is not added.
            For i As Int16 = 0 To DG_Drop.Rows.Count - 1 - 1
                CB_Source.Items.Add(DG_Drop.Item(0, i).Value.ToString())
            Next i
        Catch
        End Try
    End Sub
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        sql_params.Clear()
        If ConfigurationManager.AppSettings.Item("Currency Control") = "Divide" Then
            ' Divide mode turns prices into the main currency. For example, Qty 2, Cost_Price_USD
            ' 10, Additional 0, Cost_Price_LBP 15000, a buy rate of 1500 and EUR 0 give
            ' 2*(10+0+10+0) = 40 for TOTAL COST. The column headers take their text from the
            ' labels held on Frm_Main.
            sql = " select Last_Modified,Last_Modified_by,Barcode,QTY,SOURCE,
            CLIENT,Description,Category ,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',
General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',
Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "',
           Cost_Price_USd as  'Cost_Price_" & Frm_Main.Main_Currency_Label & "', Cost_Price_LBP as  'Cost_Price_" & Frm_Main.Secondary_Currency_Label & "',
Round(Qty *(Cost_Price_USD + Cost_Price_Additional + Cost_Price_LBP/" & Frm_Main.LBP_RATE_Buy & " + Cost_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL COST], 
 Selling_Price_USd as  'Selling_Price_" & Frm_Main.Main_Currency_Label & "', Selling_Price_LBP as  'Selling_Price_" & Frm_Main.Secondary_Currency_Label & "',Round(Qty *(Selling_Price_USD +  Selling_Price_LBP/" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling],
P_ID,S.Brand,UOM,Warehouse from Stock_Trace S  where  1=1 "

            ' The wildcards wrap the parameter inside SQL, so any part of the description matches.
            If T_Description.Text <> "" Then
                sql += " and s.Description Like N'%' + @Description + '%'  "
                sql_params("@Description") = T_Description.Text
            End If
            ' The picker text is pasted in so the range covers whole days. From 1/5 to 1/5 selects
            ' everything entered on that day, from midnight to 11:59:59 PM.
            If CB_ALL_DATES.Checked = False Then
                sql += "     And Entry_Date between '" & DTP_From.Text & " 00:00:00 AM' 
                                    And '" & DTP_TO.Text & " 11:59:59 PM' "
            End If
            If T_Barcode.Text <> "" Then
                sql += "And s.Barcode = @Barcode "
                sql_params("@Barcode") = T_Barcode.Text
            End If
            If CB_Source.Text <> "" Then
                sql += "And SOURCE = @Source "
                sql_params("@Source") = CB_Source.Text
            End If
            ' An empty warehouse box drops the warehouse filter, which returns rows from every
            ' warehouse.
            If CB_Warehouse.Text <> "" Then
                sql += "And Warehouse = @Warehouse "
                sql_params("@Warehouse") = CB_Warehouse.Text
            End If
            sql += "order by id asc"
            Load_Report()
        ElseIf ConfigurationManager.AppSettings.Item("Currency Control") = "Multiply" Then
            ' Multiply mode turns prices into the secondary currency instead. For example, Qty 2,
            ' Cost_Price_LBP 1000, Additional 0, Cost_Price_USD 1, a rate of 1500 and EUR 0 give
            ' 2*(1000+0+1500) = 5000. If the setting is neither Divide nor Multiply, the search
            ' does nothing.
            sql = " select Last_Modified,Last_Modified_by,Barcode,QTY,SOURCE,CLIENT,Description,Category ,
General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "',
General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "',
 Cost_Price_USd as  'Cost_Price_" & Frm_Main.Main_Currency_Label & "', Cost_Price_LBP as  'Cost_Price_" & Frm_Main.Secondary_Currency_Label & "',Round(Qty *(Cost_Price_LBP + Cost_Price_Additional + Cost_Price_USD*" & Frm_Main.LBP_RATE_Buy & " + Cost_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL COST], 
 Selling_Price_USd as  'Selling_Price_" & Frm_Main.Main_Currency_Label & "', Selling_Price_LBP as  'Selling_Price_" & Frm_Main.Secondary_Currency_Label & "',Round(Qty *(Selling_Price_LBP +  Selling_Price_USD*" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling],
P_ID,S.Brand,UOM,Warehouse  from Stock_Trace S where  1=1 "
            If T_Description.Text <> "" Then
                sql += " and s.Description Like N'%' + @Description + '%'  "
                sql_params("@Description") = T_Description.Text
            End If
            If CB_ALL_DATES.Checked = False Then
                sql += "     And Entry_Date between '" & DTP_From.Text & " 00:00:00 AM' 
                                    And '" & DTP_TO.Text & " 11:59:59 PM' "
            End If
            If T_Barcode.Text <> "" Then
                sql += "And s.Barcode = @Barcode "
                sql_params("@Barcode") = T_Barcode.Text
            End If
            If CB_Source.Text <> "" Then
                sql += "And SOURCE = @Source "
                sql_params("@Source") = CB_Source.Text
            End If
            If CB_Warehouse.Text <> "" Then
                sql += "And Warehouse = @Warehouse "
                sql_params("@Warehouse") = CB_Warehouse.Text
            End If
            sql += "order by id asc"
            Load_Report()
        End If
    End Sub
    ''' <summary>
    ''' Runs whatever sql and sql_params the search left behind, binds the result to DG, then
    ''' adjusts columns by their position in the select list.
    ''' </summary>
    Sub Load_Report()
        cmd = New SqlClient.SqlCommand(sql, con)
        For Each p As KeyValuePair(Of String, Object) In sql_params
            cmd.Parameters.AddWithValue(p.Key, p.Value)
        Next
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        ' The Finally block closes the connection even when the query fails. The exception still
        ' reaches the caller, and the grid keeps its old data.
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt
        ' Indexes follow the select order: 8–11 are General1–4, 12–13 are Choice and Choice2, 16
        ' is TOTAL COST and 22 is UOM. Reordering the select list would hide the wrong columns.
        If ConfigurationManager.AppSettings.Item("Stock Optional Items") <> "True" Then
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(11).Visible = False

        End If
        DG.Columns(12).Visible = False
        DG.Columns(13).Visible = False
        DG.Columns(16).Visible = False
        DG.Columns(22).Visible = False
        If ConfigurationManager.AppSettings.Item("Stock Optional Items") <> "True" Then
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(12).Visible = False
            DG.Columns(13).Visible = False
        End If
        ' Columns 17 to 22 are Selling_Price_USD through UOM, shown with N0, which means thousands
        ' separators and no decimals.
        DG.Columns(17).DefaultCellStyle.Format = "N0"
        DG.Columns(18).DefaultCellStyle.Format = "N0"
        DG.Columns(19).DefaultCellStyle.Format = "N0"
        DG.Columns(20).DefaultCellStyle.Format = "N0"
        DG.Columns(21).DefaultCellStyle.Format = "N0"
        DG.Columns(22).DefaultCellStyle.Format = "N0"
    End Sub
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' This handler is tied to B_CLOSE.Click through its Handles clause and closes the form.
    ''' </summary>
    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
End Class

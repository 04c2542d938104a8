''' <summary>
''' Looks up stock items by barcode or by partial description and shows them in two grids. DG holds
''' the matching rows, and DG_ALL holds every non-deleted row with the same description as DG's
''' first row, with T_TOTAL_COUNT showing their summed quantity. B_Search queries the local database
''' through con. B_Search_Other_Branches queries the cloud database through con2, keeping only
''' tenants of the configured shop other than this one. Each search binds DG before calling
''' Load_All_Details or Load_All_Details_Cloud, which read DG's first row, and the Currency Control
''' setting picks the total formula used in every query.
''' </summary>
Public Class Frm_Report_Items_Search
    ''' <summary>
    ''' sql, cmd and adp are scratch fields shared by every query method, and each query overwrites
    ''' them, so none of them carries anything from one search to the next.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Local database connection, built in Load from the first appSettings entry and opened only
    ''' around each query.
    ''' </summary>
    Dim con As SqlClient.SqlConnection
    ''' <summary>
    ''' Cloud database connection, built in Load from Frm_Main.Connection_String_Cloud and used by
    ''' the other-branches search and Load_All_Details_Cloud.
    ''' </summary>
    Dim con2 As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim adp As SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Filled from the Tenant and Name appSettings in Load; cloud queries drop rows of this tenant
    ''' and keep tenants that Users lists for this shop.
    ''' </summary>
    Dim Tenant As String
    Dim Shop_Name As String
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
    Private Sub Frm_Report_Items_Search_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Language and layout are applied before the connections are built, so a failure further
        ' down still leaves a translated form.
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlClient.SqlConnection
        ' Get(0) reads by position, so the local connection string has to stay the first key in
        ' appSettings.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        con2 = New SqlClient.SqlConnection
        con2.ConnectionString = Frm_Main.Connection_String_Cloud
        ' A missing key yields Nothing here; the cloud queries turn that into an empty string with
        ' If(..., "").
        Tenant = System.Configuration.ConfigurationManager.AppSettings.Get("Tenant")
        Shop_Name = System.Configuration.ConfigurationManager.AppSettings.Get("Name")


        T_Barcode.Focus()
        ' Only the exact, case-sensitive text True shows the cloud search button; any other value
        ' or a missing key hides it.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Cloud Item Search") = "True" Then
            B_Search_Other_Branches.Visible = True
        Else
            B_Search_Other_Branches.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fills DG_ALL from the cloud Stock_V view with every non-deleted row whose Description equals
    ''' the one in DG's first row, limited to this shop's other tenants. It then totals the quantity
    ''' column into T_TOTAL_COUNT. Unlike the local version it adds a leading Tenant column, which
    ''' shifts every index by one.
    ''' </summary>
    Sub Load_All_Details_Cloud()
        Try
            ' In Divide mode the total is expressed in the first currency. With Qty 2, USD 1, LBP
            ' 500, LBP_RATE_Buy 100 and EUR 0, the total is 2 × (1 + 500 / 100) = 12.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then

                ' The General and Choice columns take their headers from Frm_Main labels placed
                ' inside the quoted aliases. The rates are written into the text, while the
                ' description, shop and tenant go in as parameters.
                sql = " select Tenant,Entry_Date,Barcode,Description,Category ,QTY,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "', Selling_Price_USd, Selling_Price_LBP,Selling_Price_EUR,Round(Qty *(Selling_Price_USD +  Selling_Price_LBP/" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] from Stock_V S where Description = @Description and s.delete_Flag ='0' and tenant in (Select Tenant From Users where Shop_Name=@ShopName) and Tenant <>@Tenant order by id desc"
            Else
                sql = " select Tenant,Entry_Date,Barcode,Description,Category ,QTY,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "', Selling_Price_USd, Selling_Price_LBP,Selling_Price_EUR,Round(Qty *(Selling_Price_LBP +  Selling_Price_USD*" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] from Stock_V S where Description = @Description and s.delete_Flag ='0' and tenant in (Select Tenant From Users where Shop_Name=@ShopName) and Tenant <>@Tenant  order by id desc"

            End If
            cmd = New SqlClient.SqlCommand(sql, con2)
            ' Takes the Description in column 2 of DG's first row, so DG must be bound before this
            ' runs. If DG has no rows this throws, and the Catch leaves DG_ALL and the total
            ' unchanged.
            cmd.Parameters.AddWithValue("@Description", DG.Item(2, 0).Value.ToString)
            ' Missing appSettings values are passed as empty strings rather than Nothing.
            cmd.Parameters.AddWithValue("@ShopName", If(Shop_Name, ""))
            cmd.Parameters.AddWithValue("@Tenant", If(Tenant, ""))
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dtSet2 As New DataTable
            con2.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtSet2)
            con2.Close()
            ' The new table replaces whatever DG_ALL showed before.
            DG_ALL.DataSource = dtSet2
            Dim i As Integer = 0
            ' Resetting to 0 keeps one search's total from adding onto the last, and lets CDbl
            ' read the text on the first pass.
            T_TOTAL_COUNT.Text = 0
            Do
                ' Column 5 (QTY, after Tenant) is read by position, so adding or reordering columns
                ' in the select list changes which value is totalled. A value CDbl cannot convert
                ' throws, and the Catch leaves the partial sum on screen.
                T_TOTAL_COUNT.Text = CDbl(T_TOTAL_COUNT.Text) + CDbl(DG_ALL.Item(5, i).Value.ToString)
                ' The test runs after the body and stops when i reaches RowCount - 1, so rows 0
                ' through RowCount - 2 are added. With RowCount 4, rows 0, 1 and 2 are summed.
                i = i + 1
            Loop While Not i = DG_ALL.RowCount - 1
        Catch
            ' Every failure above ends here without a message, including an empty DG, a failed
            ' query or an unconvertible quantity. Closing con2 releases it if the failure came
            ' while it was open.
            con2.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Local counterpart of Load_All_Details_Cloud. It reads Stock through con with no tenant
    ''' filter and loads every non-deleted row whose Description equals DG's first row into DG_ALL,
    ''' then totals QTY into T_TOTAL_COUNT. The first two selling price columns are renamed with the
    ''' main and secondary currency labels.
    ''' </summary>
    Sub Load_All_Details()
        Try
            ' The other mode expresses the total in the second currency. With Qty 3, LBP 1000, USD
            ' 2, LBP_RATE_Buy 100 and EUR 0, the total is 3 × (1000 + 2 × 100) = 3600.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then

                sql = " select Entry_Date,Barcode,Description,Category ,QTY,General1 as  '" & Frm_Main.General1 & "',
General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', 
General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',
Choice2 as  '" & Frm_Main.Choice2 & "', Selling_Price_USd as  'Selling_Price_" & Frm_Main.Main_Currency_Label & "', 
Selling_Price_LBP as  'Selling_Price_" & Frm_Main.Secondary_Currency_Label & "',
Selling_Price_EUR,Round(Qty *(Selling_Price_USD +  Selling_Price_LBP/" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] 
from Stock S where Description = @Description and s.delete_Flag ='0'  order by id desc"
            Else
                sql = " select Entry_Date,Barcode,Description,Category ,QTY,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "', Selling_Price_USd as  'Selling_Price_" & Frm_Main.Main_Currency_Label & "', Selling_Price_LBP as  'Selling_Price_" & Frm_Main.Secondary_Currency_Label & "',Selling_Price_EUR,Round(Qty *(Selling_Price_LBP +  Selling_Price_USD*" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] from Stock S where Description = @Description and s.delete_Flag ='0'  order by id desc"

            End If
            cmd = New SqlClient.SqlCommand(sql, con)
            ' Same precondition as the cloud version: DG must already be bound and hold at least
            ' one row, with Description at index 2.
            cmd.Parameters.AddWithValue("@Description", DG.Item(2, 0).Value.ToString)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dtSet2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtSet2)
            con.Close()
            DG_ALL.DataSource = dtSet2
            ' Indexes 5 to 10 are the General1 to General4, Choice and Choice2 columns of this
            ' select. They are hidden only when the setting is exactly False.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Stock Optional Items") = "False" Then
                DG_ALL.Columns(6).Visible = False
                DG_ALL.Columns(7).Visible = False
                DG_ALL.Columns(8).Visible = False
                DG_ALL.Columns(9).Visible = False
                DG_ALL.Columns(10).Visible = False
                DG_ALL.Columns(5).Visible = False

            End If
            Dim i As Integer = 0
            ' Reset so each call starts counting from zero.
            T_TOTAL_COUNT.Text = 0
            Do
                ' Column 4 is QTY in this select list.
                T_TOTAL_COUNT.Text = CDbl(T_TOTAL_COUNT.Text) + CDbl(DG_ALL.Item(4, i).Value.ToString)
                ' Same bounds as the cloud loop: with RowCount 3, rows 0 and 1 are added.
                i = i + 1
            Loop While Not i = DG_ALL.RowCount - 1
        Catch
            ' A failure anywhere above stops silently and leaves DG_ALL and the total as far as
            ' they got.
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Character code 39 (single quote) is swallowed, so it never reaches the box. Enter (code 13)
    ''' runs the local search, passing Nothing for sender and args, which B_Search_Click does not
    ''' read.
    ''' </summary>
    Private Sub T_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Barcode.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

        If Asc(e.KeyChar) = 13 Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same key handling as the barcode box, so Enter in either box starts the local search.
    ''' </summary>
    Private Sub T_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

        If Asc(e.KeyChar) = 13 Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Searches other branches in the cloud database through con2 and fills DG, then
    ''' Load_All_Details_Cloud fills DG_ALL from DG's first row. A barcode, when given, takes
    ''' priority over the description.
    ''' </summary>
    Private Sub B_Search_Other_Branches_Click(sender As Object, e As EventArgs) Handles B_Search_Other_Branches.Click
        ' Branch choice: barcode empty with a description runs a like search; any barcode runs an
        ' exact barcode match whatever the description holds; both empty shows a message and runs
        ' no query.
        If T_Barcode.Text = "" And T_Description.Text <> "" Then
            If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then


                ' Description results come from the Stock_V view, newest Entry_Date first, with
                ' the tenant filter keeping only this shop's other tenants.
                sql = " select Entry_Date,Barcode,Description,Category ,QTY,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "', Selling_Price_USd, Selling_Price_LBP,Selling_Price_EUR,Round(Qty *(Selling_Price_USD +  Selling_Price_LBP/" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] from Stock_V S where Description like @Description and s.delete_Flag ='0' and tenant in (Select Tenant From Users where ShopName=@ShopName) and Tenant <>@Tenant  order by Entry_Date desc"
            Else
                sql = " select Entry_Date,Barcode,Description,Category ,QTY,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "', Selling_Price_USd, Selling_Price_LBP,Selling_Price_EUR,Round(Qty *(Selling_Price_LBP +  Selling_Price_USD*" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] from Stock_V S where Description like @Description and s.delete_Flag ='0' and tenant in (Select Tenant From Users where ShopName=@ShopName) and Tenant <>@Tenant order by Entry_Date desc"
            End If
            cmd = New SqlClient.SqlCommand(sql, con2)
            ' Wrapping the text in % lets it match anywhere in Description, so ab matches both
            ' Cable and Tab.
            cmd.Parameters.AddWithValue("@Description", "%" & T_Description.Text & "%")
            cmd.Parameters.AddWithValue("@ShopName", If(Shop_Name, ""))
            cmd.Parameters.AddWithValue("@Tenant", If(Tenant, ""))
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dtSet2 As New DataTable
            con2.Open()
            ' The Finally closes con2 even when the query throws. The exception is not caught here
            ' and leaves the handler, so the text boxes are not cleared in that case.
            Try
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dtSet2)
            Finally
                con2.Close()
            End Try
            ' Has to happen before Load_All_Details_Cloud, which reads DG's first row.
            DG.DataSource = dtSet2
            Load_All_Details_Cloud()
        ElseIf T_Barcode.Text <> "" Then
            If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                ' Barcode results come from the Stock table rather than Stock_V, with the same
                ' tenant filter, ordered by id descending.
                sql = " select Entry_Date,Barcode,Description,Category ,QTY,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "', Selling_Price_USd, Selling_Price_LBP,Selling_Price_EUR,Round(Qty *(Selling_Price_USD +  Selling_Price_LBP/" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] from Stock S where Barcode = @Barcode and s.delete_Flag ='0' and tenant in (Select Tenant From Users where ShopName=@ShopName) and Tenant <>@Tenant  order by id desc"
            Else
                sql = " select Entry_Date,Barcode,Description,Category ,QTY,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "', Selling_Price_USd, Selling_Price_LBP,Selling_Price_EUR,Round(Qty *(Selling_Price_LBP +  Selling_Price_USD*" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] from Stock S where Barcode = @Barcode and s.delete_Flag ='0' and tenant in (Select Tenant From Users where ShopName=@ShopName) and Tenant <>@Tenant  order by id desc"
            End If
            cmd = New SqlClient.SqlCommand(sql, con2)
            ' Exact match: the barcode is compared whole, without wildcards.
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text.ToString)
            cmd.Parameters.AddWithValue("@ShopName", If(Shop_Name, ""))
            cmd.Parameters.AddWithValue("@Tenant", If(Tenant, ""))
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dtSet2 As New DataTable
            con2.Open()
            Try
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dtSet2)
            Finally
                con2.Close()
            End Try
            DG.DataSource = dtSet2
            Load_All_Details_Cloud()
        Else
            ' Reached only when both boxes are empty.
            Cls_Other_Functions.LocalizedMsgBox("Description or Barcode is mandatory")
        End If
        ' Both boxes are cleared after any branch that returns normally, including the message
        ' branch, so the next scan starts empty.
        T_Barcode.Clear()
        T_Description.Clear()
    End Sub

    Private Sub B_O_Close_Click(sender As Object, e As EventArgs) Handles B_O_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Searches the local database through con and fills DG, including cost columns. It hides the
    ''' optional and cost columns according to settings and access right, then calls
    ''' Load_All_Details to fill DG_ALL and the quantity total.
    ''' </summary>
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        If T_Barcode.Text = "" And T_Description.Text <> "" Then
            If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then

                ' Column order matters below: 0 to 4 are Entry_Date through QTY, 5 to 10 are
                ' General1 to Choice2, 11 to 13 are the two cost prices and TOTAL Cost, and 14 to
                ' 16 are the two selling prices and TOTAL Selling.
                sql = " select Entry_Date,Barcode,Description,Category ,QTY,
General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',
General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',
Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "',
Cost_Price_USd as  'Cost_Price_" & Frm_Main.Main_Currency_Label & "', Cost_Price_LBP as  'Cost_Price_" & Frm_Main.Secondary_Currency_Label & "',Round(Qty *(Cost_Price_USD +  Cost_Price_LBP/" & Frm_Main.LBP_RATE_Buy & " + Cost_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Cost] ,
Selling_Price_USd as  'Selling_Price_" & Frm_Main.Main_Currency_Label & "', Selling_Price_LBP as  'Selling_Price_" & Frm_Main.Secondary_Currency_Label & "',Round(Qty *(Selling_Price_USD +  Selling_Price_LBP/" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] from Stock S where Description like @Description and s.delete_Flag ='0'  order by id desc"
            Else
                ' TOTAL Cost and TOTAL Selling use the same formula as the other mode, applied to
                ' cost and selling prices in turn.
                sql = " select Entry_Date,Barcode,Description,Category ,QTY,
General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',
General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',
Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "', 
Cost_Price_USd as  'Cost_Price_" & Frm_Main.Main_Currency_Label & "', Cost_Price_LBP as  'Cost_Price_" & Frm_Main.Secondary_Currency_Label & "',Round(Qty *(Cost_Price_LBP +  Cost_Price_USD*" & Frm_Main.LBP_RATE_Buy & " + Cost_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Cost] ,
Selling_Price_USd as  'Selling_Price_" & Frm_Main.Main_Currency_Label & "', Selling_Price_LBP  as  'Selling_Price_" & Frm_Main.Secondary_Currency_Label & "',Round(Qty *(Selling_Price_LBP +  Selling_Price_USD*" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] from Stock S where Description like @Description and s.delete_Flag ='0'  order by id desc"

            End If
            cmd = New SqlClient.SqlCommand(sql, con)
            ' The % on both sides gives a contains-match on Description.
            cmd.Parameters.AddWithValue("@Description", "%" & T_Description.Text & "%")
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dtSet2 As New DataTable
            con.Open()
            ' The connection is released even if Fill throws, but the exception still leaves this
            ' handler before DG is rebound.
            Try
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dtSet2)
            Finally
                con.Close()
            End Try
            ' DG must be bound before the column hiding below and before Load_All_Details, which
            ' reads its first row.
            DG.DataSource = dtSet2
            If System.Configuration.ConfigurationManager.AppSettings.Get("Stock Optional Items") = "False" Then
                DG.Columns(6).Visible = False
                DG.Columns(7).Visible = False
                DG.Columns(8).Visible = False
                DG.Columns(9).Visible = False
                DG.Columns(10).Visible = False
                DG.Columns(5).Visible = False

            End If
            ' Only access rights 1 and 2 see the cost columns at indexes 11, 12 and 13; any other
            ' value, including empty, hides them. And evaluates both comparisons.
            If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" Then
                DG.Columns(11).Visible = False
                DG.Columns(12).Visible = False
                DG.Columns(13).Visible = False
            End If
            ' Replaces DG_ALL and T_TOTAL_COUNT with every row that shares the description of DG's
            ' first result.
            Load_All_Details()
        ElseIf T_Barcode.Text <> "" Then
            If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then

                ' The barcode query keeps the raw price column names, but its column positions
                ' match the description query, so the same hiding indexes apply.
                sql = " select Entry_Date,Barcode,Description,Category ,QTY,General1 as  '" & Frm_Main.General1 & "',
General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "',
General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',
Choice2 as  '" & Frm_Main.Choice2 & "', Cost_Price_USd, Cost_Price_LBP,Round(Qty *(Cost_Price_USD +  Cost_Price_LBP/" & Frm_Main.LBP_RATE_Buy & " + Cost_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Cost] ,
Selling_Price_USd, Selling_Price_LBP,Round(Qty *(Selling_Price_USD +  Selling_Price_LBP/" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] from Stock S where Barcode = @Barcode and s.delete_Flag ='0'  order by id desc"
            Else
                sql = " select Entry_Date,Barcode,Description,Category ,QTY,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',Choice2 as  '" & Frm_Main.Choice2 & "', Cost_Price_USd, Cost_Price_LBP,Round(Qty *(Cost_Price_LBP +  Cost_Price_USD*" & Frm_Main.LBP_RATE_Buy & " + Cost_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Cost] ,Selling_Price_USd, Selling_Price_LBP,Round(Qty *(Selling_Price_LBP +  Selling_Price_USD*" & Frm_Main.LBP_RATE_Buy & " + Selling_Price_EUR*" & Frm_Main.EURO_RATE_BUY & "),2) as [TOTAL Selling] from Stock S where Barcode = @Barcode and s.delete_Flag ='0'  order by id desc"

            End If
            cmd = New SqlClient.SqlCommand(sql, con)
            ' Exact barcode match on the local Stock table, newest id first.
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text.ToString)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dtSet2 As New DataTable
            con.Open()
            Try
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dtSet2)
            Finally
                con.Close()
            End Try
            ' Binding here also replaces any result of an earlier cloud search in DG.
            DG.DataSource = dtSet2
            If System.Configuration.ConfigurationManager.AppSettings.Get("Stock Optional Items") = "False" Then
                DG.Columns(6).Visible = False
                DG.Columns(7).Visible = False
                DG.Columns(8).Visible = False
                DG.Columns(9).Visible = False
                DG.Columns(10).Visible = False
                DG.Columns(5).Visible = False

            End If
            ' Same access rule as the description branch: only rights 1 and 2 keep the cost
            ' columns visible.
            If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" Then
                DG.Columns(11).Visible = False
                DG.Columns(12).Visible = False
                DG.Columns(13).Visible = False
            End If
            ' Runs after DG is bound, so DG's first row drives the DG_ALL lookup.
            Load_All_Details()
        Else
            ' Shown only when both boxes are empty; no query runs and the grids keep their
            ' previous contents.
            Cls_Other_Functions.LocalizedMsgBox("Description or Barcode is mandatory")

        End If
        ' Cleared after every branch that returns normally, so Enter on an empty box next time
        ' shows the mandatory-field message.
        T_Barcode.Clear()
        T_Description.Clear()
    End Sub

End Class

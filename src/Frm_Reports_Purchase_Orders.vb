' A Windows form that lists purchase orders for a date range and an optional supplier, shows the
' lines of a chosen order, and queues barcode labels for those lines. Loading the form opens no
' data yet but builds the shared connection and fills the supplier list; picking or typing a
' supplier sets S_ID, which the report then uses as an optional filter. Clicking an order loads
' its lines into DG_Details, and Button2 reads those lines by column position to fill Z_Barcode
' before showing the print monitor. The database handlers reuse the class-level sql, cmd and adp
' fields and open and close the one connection around each query.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Reports_Purchase_Orders
    ''' <summary>
    ''' Scratch fields shared by every handler; each query overwrites them, so no handler may rely
    ''' on a value left by another.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created in the Load handler, so every handler that queries depends on Load having run first.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand

    Dim adp As SqlDataAdapter

    ''' <summary>
    ''' Supplier filter for the report; "" means all suppliers. Before any lookup it is Nothing,
    ''' which VB string comparison treats as equal to "", so the first report is unfiltered.
    ''' </summary>
    Dim S_ID As String

    Dim PO_Directory As String

    ' for print Barcode
    Dim Selling_Price_LBP As String
    Dim Selling_Price_USD As String
    Dim Selling_Price_EUR As String

    Dim Barcode As String
    Dim Description As String
    Dim QTY As String
    Dim Gold_Flag As String
    Dim Weight As String
    Dim Secondary_Tag As String

    Dim Selling_Labor As String
    Dim Price As String
    Dim Choice As String
    Dim Choice2 As String
    Dim General1 As String
    Dim General2 As String
    Dim General3 As String
    Dim General4 As String


    Dim PRICE_LBP As String
    Dim PRICE_USd As String

    Dim Equivalent_Price As String

    ''' <summary>
    ''' Resolves the combo text to a live supplier ID. With no exact match, Rows(0) throws and the
    ''' Catch sets S_ID to "", so the report falls back to all suppliers.
    ''' </summary>
    Private Sub CB_Supplier_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Supplier.SelectedIndexChanged
        ' S-ID
        Try
            sql = " select ID FROM Suppliers where delete_Flag='0' and name=@Name"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", CB_Supplier.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            ' If several live suppliers share the name, the first returned row wins.
            S_ID = dt.Rows(0).ItemArray(0)
        Catch ex As Exception
            S_ID = ""

        End Try
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Builds two queries with identical filters: the order list for DG and the totals for the two
    ''' text boxes.
    ''' </summary>
    Private Sub B_Load_Report_Click(sender As Object, e As EventArgs) Handles B_Load_Report.Click
        ' Under "Multiply" the equivalent is the cost divided by the rate, and otherwise
        ' multiplied. An Exchange_Rate of 0 under "Multiply" gives a NULL equivalent.
        If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            sql = "Select PO_ID,Entry_Date,S.Name,Supplier_Invoice,Modified_By,Total_Cost_Price,Exchange_Rate, Total_Cost_Price / NULLIF(Exchange_Rate, 0) as [Equivalent Sec Currency] "
        Else
            sql = "Select PO_ID,Entry_Date,S.Name,Supplier_Invoice,Modified_By,Total_Cost_Price,Exchange_Rate , Total_Cost_Price * Exchange_Rate as [Equivalent Sec Currency] "
        End If

        ' The join on po.S_ID = S.ID keeps only orders whose supplier row exists.
        sql += " From Purchase_Order po, Suppliers S 
        where po.S_ID = S.ID and
        po.Entry_Date between @From and @To  
                and  po.delete_flag='0'  "

        ' The clause and the @S_ID parameter further down are added under the same test; changing
        ' one without the other leaves an undeclared or unused parameter.
        If S_ID <> "" Then
            sql += " and S.ID=@S_ID "
        End If
        sql += "order by po.id desc"

        cmd = New SqlCommand(sql, con)
        ' The picker text plus a time of day makes each bound a whole day, so choosing the same
        ' day in both pickers covers that entire day.
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        If S_ID <> "" Then
            cmd.Parameters.AddWithValue("@S_ID", S_ID)
        End If
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' The query returns eight columns (indices 0 to 7), so index 8 is the equivalent column
        ' only when the grid holds one extra column ahead of them; the row click handler likewise
        ' reads PO_ID from index 1.
        DG.Columns(8).DefaultCellStyle.Format = "N2"
        ' Any error in the totals query is swallowed, leaving the previous totals on screen.
        Try
            If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then

                ' Example: cost 1500 at rate 1.5 gives 1000; a rate of 0 gives NULL, which SUM
                ' skips, so that order adds nothing to the equivalent total.
                sql = "Select Sum(Total_Cost_Price),Sum(Total_Cost_Price / NULLIF(Exchange_Rate, 0)) "
            Else

                sql = "Select Sum(Total_Cost_Price),Sum(Total_Cost_Price * Exchange_Rate) "
            End If

            sql += " From Purchase_Order po, Suppliers S 
        where po.S_ID = S.ID and
        po.Entry_Date between @From and @To  
                and  po.delete_flag='0'  "

            If S_ID <> "" Then
                sql += " and S.ID=@S_ID "
            End If


            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
            cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
            If S_ID <> "" Then
                cmd.Parameters.AddWithValue("@S_ID", S_ID)
            End If
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            ' SUM over no rows returns NULL, which is shown as 0.
            T_Total_Cost_Price.Text = Math.Round(If(IsDBNull(dt1.Rows(0).ItemArray(0)), 0, dt1.Rows(0).ItemArray(0)), 2)
            ' Math.Round keeps two decimals, so 1234.567 shows as 1234.57.
            T_Total_Cost_Price_Equivalent.Text = Math.Round(If(IsDBNull(dt1.Rows(0).ItemArray(1)), 0, dt1.Rows(0).ItemArray(1)), 2)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Frm_Reports_Purchase_Orders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is taken from the first appSettings entry by position, so entry
        ' order in the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        ' The checkbox shown here later decides which receiver name Button2 hands to the print
        ' monitor.
        If ConfigurationManager.AppSettings.Get("Secondary Tag") = "True" Then
            CB_Secondary_Tag.Visible = True
            CB_Secondary_Tag.Text = ConfigurationManager.AppSettings.Get("Secondary Tag Name")
        Else
            CB_Secondary_Tag.Visible = False
        End If
        'Fill combo Supplier
        CB_Supplier.Items.Clear()
        sql = " select Name FROM Suppliers where delete_Flag='0' order by Name asc"

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' Names go through the hidden grid DG_Temp. If it shows a trailing new row, that row's
        ' empty cell throws at ToString and the Catch ends the loop after all real names are
        ' added.
        DG_Temp.DataSource = dt

        Try
            For i As Int16 = 0 To DG_Temp.Rows.Count - 1
                CB_Supplier.Items.Add(DG_Temp(0, i).Value.ToString)
            Next
        Catch ex As Exception

        End Try
        L_Cost.Text = "Total Cost Price " & Frm_Main.Main_Currency_Label
        L_Equivalent_Cost.Text = "Equivalent Cost Price " & Frm_Main.Secondary_Currency_Label
    End Sub

    ''' <summary>
    ''' Clicks on the last grid row, the trailing new row, are ignored; any other content click
    ''' loads the lines of the selected order.
    ''' </summary>
    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            Exit Sub
        End If
        ' Aliases come from labels held in Frm_Main, with single quotes doubled so a label
        ' containing an apostrophe still forms a valid quoted alias. The column order fixes the
        ' indices Button2 reads: 1 Barcode, 2 Description, 3 QTY, 6 to 9 General1 to 4, 10 and 11
        ' the choices, 15 to 17 the selling prices.
        sql = " select ID,Barcode, Description,QTY, Category,Brand,
General1 as  '" & Replace(Frm_Main.General1, "'", "''") & "',General2 as  '" & Replace(Frm_Main.General2, "'", "''") & "',
General3 as  '" & Replace(Frm_Main.General3, "'", "''") & "', General4 as  '" & Replace(Frm_Main.General4, "'", "''") & "',
Choice as  '" & Replace(Frm_Main.Choice1, "'", "''") & "', Choice2 as   '" & Replace(Frm_Main.Choice2, "'", "''") & "', 
Cost_Price_LBP as  'Cost_Price_" & Replace(Frm_Main.Secondary_Currency_Label, "'", "''") & "',  Cost_Price_USd as  'Cost_Price_" & Replace(Frm_Main.Main_Currency_Label, "'", "''") & "', Cost_Price_EUR, Selling_Price_LBP as  'Selling_Price_" & Replace(Frm_Main.Secondary_Currency_Label, "'", "''") & "',  Selling_Price_USd as  'Selling_Price_" & Replace(Frm_Main.Main_Currency_Label, "'", "''") & "',
Selling_Price_EUR  from Purchase_Order_Details  where PO_ID=@PO_ID and delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@PO_ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Details.DataSource = dt
        DG_Details.Columns(2).Width = 250
        ' Columns 6 to 11 are the General and Choice fields.
        If ConfigurationManager.AppSettings.Get("Stock Optional Items") = "False" Then
            DG_Details.Columns(6).Visible = False
            DG_Details.Columns(7).Visible = False
            DG_Details.Columns(8).Visible = False
            DG_Details.Columns(9).Visible = False
            DG_Details.Columns(10).Visible = False
            DG_Details.Columns(11).Visible = False

        End If
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Try
            ' Z_Barcode is emptied first so the print job holds only this order's labels; a failed
            ' delete is ignored and the inserts still run.
            sql = " delete Z_Barcode"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception

        End Try


        ' RowCount - 2 stops before the grid's trailing new row.
        For i = 0 To DG_Details.RowCount - 2 Step +1
            Selling_Price_LBP = DG_Details.Item(15, i).Value.ToString.Trim
            Selling_Price_USD = DG_Details.Item(16, i).Value.ToString.Trim
            Selling_Price_EUR = DG_Details.Item(17, i).Value.ToString.Trim
            If Selling_Price_LBP = "" Then
                Selling_Price_LBP = "0"
            End If
            If Selling_Price_USD = "" Then
                Selling_Price_USD = "0"
            End If

            QTY = DG_Details.Item(3, i).Value.ToString.Trim

            Barcode = DG_Details.Item(1, i).Value.ToString.Trim
            Description = DG_Details.Item(2, i).Value.ToString.Trim
            Choice = DG_Details.Item(10, i).Value.ToString.Trim
            Choice2 = DG_Details.Item(11, i).Value.ToString.Trim
            General1 = DG_Details.Item(6, i).Value.ToString.Trim
            General2 = DG_Details.Item(7, i).Value.ToString.Trim
            General3 = DG_Details.Item(8, i).Value.ToString.Trim
            General4 = DG_Details.Item(9, i).Value.ToString.Trim


            ' One label row per unit: QTY "3" gives three inserts. CInt rounds half to even, so
            ' "2.5" gives two, and non-numeric text throws.
            For j As Int16 = 0 To CInt(QTY) - 1 Step +1
                ' String and number operands are added numerically. Example under Divide with USD
                ' 10, LBP 150000, rate 1500: Price is 10 + 100 = 110 and the equivalent is 150000
                ' + 15000 = 165000. Under any other setting both values keep what they held
                ' before.
                If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                    Price = Selling_Price_USD + Selling_Price_LBP / Frm_Main.LBP_RATE_SELL
                    Equivalent_Price = Selling_Price_LBP + Selling_Price_USD * Frm_Main.LBP_RATE_SELL
                ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                    Price = Selling_Price_USD + Selling_Price_LBP * Frm_Main.LBP_RATE_SELL
                    Equivalent_Price = Selling_Price_LBP + Selling_Price_USD / Frm_Main.LBP_RATE_SELL
                End If

                ' "Standard" gives separators and two decimals, and removing ".00" trims whole
                ' amounts: 110 becomes "110", while 12.5 stays "12.50".
                Price = Format(Price, "Standard")
                Price = Replace(Price, ".00", "")

                Equivalent_Price = Format(Equivalent_Price, "Standard")
                Equivalent_Price = Replace(Equivalent_Price, ".00", "")

                If Selling_Labor = "" Then
                    Selling_Labor = "0"
                End If

                If Weight = "" Then
                    Weight = "0"
                End If

                sql = "insert into Z_Barcode ( Barcode,Description,Price,Selling_Labor,Other1,Other2,General1,General2,General3,General4) values (@Barcode,@Description,@Price,@Selling_Labor,@Other1,@Other2,@General1,@General2,@General3,@General4)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Barcode", Barcode)
                cmd.Parameters.AddWithValue("@Description", Description)
                cmd.Parameters.AddWithValue("@Price", If(Price, ""))
                ' The equivalent price is stored in Z_Barcode's Selling_Labor column.
                cmd.Parameters.AddWithValue("@Selling_Labor", If(Equivalent_Price, ""))
                cmd.Parameters.AddWithValue("@Other1", Choice)
                cmd.Parameters.AddWithValue("@Other2", Choice2)
                cmd.Parameters.AddWithValue("@General1", General1)
                cmd.Parameters.AddWithValue("@General2", General2)
                cmd.Parameters.AddWithValue("@General3", General3)
                cmd.Parameters.AddWithValue("@General4", General4)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Next
        Next

        ' Picks the receiver name handed to PrintJobStatusMonitor before it is shown.
        If CB_Secondary_Tag.Checked = CBool("True") Then
            PrintJobStatusMonitor.Receiver = "Tag2"
        Else
            PrintJobStatusMonitor.Receiver = "Tag1"

        End If
        PrintJobStatusMonitor.Show()
    End Sub

    ''' <summary>
    ''' Same lookup as on selection, run on every keystroke, so S_ID is set only while the text
    ''' exactly matches a live supplier and is "" otherwise.
    ''' </summary>
    Private Sub CB_Supplier_TextChanged(sender As Object, e As EventArgs) Handles CB_Supplier.TextChanged
        'S-ID
        Try
            sql = " select ID FROM Suppliers where delete_Flag='0' and name=@Name"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", CB_Supplier.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            S_ID = dt.Rows(0).ItemArray(0)
        Catch ex As Exception
            S_ID = ""

        End Try
    End Sub
End Class

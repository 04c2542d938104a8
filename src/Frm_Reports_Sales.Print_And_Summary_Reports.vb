' Builds on-screen sales reports from SQL Server and copies the one on screen into staging tables
' before opening a print form. Each load button runs one parameterised query over the
' DTP_From..DTP_TO range, binds the result to DG, and sums one grid column into T_CASH. The
' Summary, Groups and Employee buttons also set Receiver, which B_Print_Click later reads to
' choose both the row-to-column mapping and the print form. A load must therefore come before
' Print so that Receiver, DG and T_CASH describe the same report. Every command opens and closes
' the shared con around its own call, and the radio buttons only toggle the category filter
' combos.
Imports System.Data.SqlClient
Imports System.Configuration
Partial Public Class Frm_Reports_Sales
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scratch SQL text shared by every handler; each handler rebuilds it before creating its
    ''' command.
    ''' </summary>
    Dim sql$
    ''' <summary>
    ''' Handed to Frm_Print_Sales_Groups.frm in the email branch of B_Print_Click; nothing else here
    ''' reads it.
    ''' </summary>
    Public frm$
    ''' <summary>
    ''' Kept between rows and between clicks. It is set only for Sales Details when the print-prefix
    ''' setting is "True"; otherwise it keeps its last value, and while still Nothing, `&amp;`
    ''' treats it as empty text.
    ''' </summary>
    Dim Prefix$

    Private Sub Add_Parameters(ByVal Command As SqlCommand, ByVal Parameter_Values() As String)
        For p As Integer = 0 To Parameter_Values.Length - 1
            Command.Parameters.AddWithValue("@p" & p, Parameter_Values(p))
        Next
    End Sub

    ''' <summary>
    ''' Clears both staging tables, writes one header row of totals, then one detail row per grid
    ''' row, and finally shows the print form that matches Receiver and the layout setting.
    ''' </summary>
    Private Sub B_Print_Click(sender As Object, e As EventArgs) Handles B_Print.Click
        Dim Parameter_Values() As String
        ' Failures while clearing are swallowed, so printing goes on even if old staging rows
        ' remain.
        Try
            sql = " delete Z_Sales_Report"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            sql = " delete Z_Sales_Report_Details"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
        End Try

        ' Stores the on-screen texts as they are, including the already formatted T_CASH. It sits
        ' outside any Try, so an error here leaves the handler before any detail rows are written.
        sql = "insert into Z_Sales_Report (Total_Sales, Total_Discounts, Date_From,Date_To, Filter) values (@p0,@p1,@p2,@p3,@p4)"
        Parameter_Values = New String() {T_CASH.Text, T_Discounted_Amounts.Text, DTP_From.Text, DTP_TO.Text, T_Description.Text}
        cmd = New SqlCommand(sql, con)
        Add_Parameters(cmd, Parameter_Values)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        Try
            ' A failed insert is shown and nothing is printed. A bad cell or running past the last
            ' row lands in the Catch, which ends the loop silently; rows already inserted stay.
            Dim i As Integer = 0
            ' The loop stops once i reaches Rows.Count - 1. With 4 rows, rows 0 to 2 are inserted.
            ' With 1 row, row 0 is inserted, i becomes 1 and never equals 0, and reading row 1
            ' throws into the outer Catch.
            Do
                If Receiver = "Sales Details" Then
                    If ConfigurationManager.AppSettings.Get("Sales Report Print Prefix") = "True" Then
                        ' Column 5 is the row's price, compared through late binding. A positive
                        ' price gives "INV", while zero or a negative price gives "RET".
                        If DG.Item(5, i).Value > 0 Then
                            Prefix = "INV"
                        Else
                            Prefix = "RET"
                        End If

                    End If


                    ' The Employee column is read by name, then grid columns 0 to 13 fill @p1 to
                    ' @p14 in order, with Prefix glued in front of column 1 to form I_ID.
                    sql = "insert into Z_Sales_Report_Details (Employee,Name,I_ID, Date, O_ID, Description, Price, Qty, Total_Price, Item_Discount, Final_Price, Discount, After_Discount, Discounted_Amount, Type) values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14)"
                    Parameter_Values = New String() {DG.Item("Employee", i).Value.ToString, DG.Item(0, i).Value.ToString, Prefix & DG.Item(1, i).Value.ToString, DG.Item(2, i).Value.ToString, DG.Item(3, i).Value.ToString, DG.Item(4, i).Value.ToString, DG.Item(5, i).Value.ToString, DG.Item(6, i).Value.ToString, DG.Item(7, i).Value.ToString, DG.Item(8, i).Value.ToString, DG.Item(9, i).Value.ToString, DG.Item(10, i).Value.ToString, DG.Item(11, i).Value.ToString, DG.Item(12, i).Value.ToString, DG.Item(13, i).Value.ToString}
                ElseIf Receiver = "Sales Groups" Then
                    ' Five columns fill Description, Qty, Total_Price, After_Discount and Type.
                    ' The Employee report also sets Receiver to "Sales Groups", so its employee
                    ' name lands in Description.
                    sql = "insert into Z_Sales_Report_Details ( Description,  Qty, Total_Price,  After_Discount,Type) values (@p0,@p1,@p2,@p3,@p4)"
                    Parameter_Values = New String() {DG.Item(0, i).Value.ToString, DG.Item(1, i).Value.ToString, DG.Item(2, i).Value.ToString, DG.Item(3, i).Value.ToString, DG.Item(4, i).Value.ToString}
                ElseIf Receiver = "Sales Summary" Then
                    ' Column 0 (the client name) is skipped. Columns 1 to 5 give the number, date,
                    ' subtotal, discount and total.
                    sql = "insert into Z_Sales_Report_Details (I_ID, Date, Total_Price, Discount, After_Discount) values (@p0,@p1,@p2,@p3,@p4)"
                    Parameter_Values = New String() {DG.Item(1, i).Value.ToString, DG.Item(2, i).Value.ToString, DG.Item(3, i).Value.ToString, DG.Item(4, i).Value.ToString, DG.Item(5, i).Value.ToString}
                End If

                cmd = New SqlCommand(sql, con)
                Add_Parameters(cmd, Parameter_Values)
                con.Open()
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    ' The connection is closed before returning so the next command can open it
                    ' again.
                    con.Close()
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
                con.Close()
                i = i + 1
            Loop Until i = DG.Rows.Count - 1
        Catch ex As Exception
        End Try


        If Receiver = "Sales Details" Then
            ' A Dynamic_Print_Layouts value of "1", after trimming, picks the dynamic layout form;
            ' any other value picks the fixed one.
            If Frm_Main.Dynamic_Print_Layouts.Trim() = "1" Then
                Frm_Print_Sales_Details_Dynamic.Show()
            Else
                Frm_Print_Sales_Details.Show()
            End If

        ElseIf Receiver = "Sales Groups" Then
            If Frm_Main.Dynamic_Print_Layouts.Trim() = "1" Then
                Frm_Print_Sales_Group_Dynamic.Show()
            Else
                ' Each comparison is evaluated first and then compared with True, so either email
                ' receiver value takes this branch.
                If Receiver_Email = "EMAIL REPORT GROUP" = True Or Receiver_Email = "EMAIL REPORT GROUP Management" = True Then

                    Frm_Print_Sales_Groups.frm = frm
                    Frm_Print_Sales_Groups.Receiver = "Email"
                    Frm_Print_Sales_Groups.Show()
                    ' In the email path this form closes right after the groups form is shown; the
                    ' other paths leave it open.
                    Me.Close()
                Else


                    Frm_Print_Sales_Groups.Show()
                End If
            End If
        ElseIf Receiver = "Sales Summary" Then
            If Frm_Main.Dynamic_Print_Layouts.Trim() = "1" Then
                Frm_Print_Sales_Summary_Dynamic.Show()
            Else
                Frm_Print_Sales_Summary.Show()
            End If
        End If
    End Sub

    Private Sub T_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description.KeyPress
        ' Character code 39 is the single quote; typed quotes are swallowed, so the description
        ' passed to the LIKE filters and the Filter column has none from the keyboard.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Lists invoices and returns in one grid and totals the Total column into T_CASH, then enables
    ''' Print with Receiver set to "Sales Summary".
    ''' </summary>
    Private Sub B_Load_Sales_Summary_Click(sender As Object, e As EventArgs) Handles B_Load_Sales_Summary.Click


        Receiver = "Sales Summary"
        ' Returns come back with Total and Subtotal negated, a discount of '0', type 'Return' and
        ' blank counter and remarks, so summing the Total column nets returns against sales.
        sql = "select  C.Name,o.I_ID as [Invoice/Return#],O.O_Date as [Date], Subtotal, 
            Discount,o.Total,'Invoice' as [INV/RETURN],o.Counter,o.Modified_By as [Employee],O.Remarks  
            from Order_Main O,Clients C 
            where   C.ID=O.C_ID 
        and O.O_Date between @DateFrom and @DateTo Union All select  C.Name,orr.Return_Number as [Invoice#],Orr.Entry_Date as [Date],
        orr.Total*(-1),'0',orr.Total*(-1),'Return','',orr.Employee ,''  
        from  Clients C, Order_Return Orr 
        where   C.ID=ORR.C_ID  
        and Orr.Entry_Date between @DateFrom and @DateTo order by O.I_ID asc"


        cmd = New SqlCommand(sql, con)
        ' The picker text is joined with a time of day, so the range covers the From day from
        ' midnight through 11:59:59 PM on the To day. The server converts the resulting strings
        ' when comparing them with the date columns.
        cmd.Parameters.AddWithValue("@DateFrom", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@DateTo", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)
        Dim sd As New DataTable
        con.Open()
        ' The query runs once here with its result discarded, and again in Fill. Fill leaves the
        ' already open connection open for the Close below.
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(sd)
        con.Close()
        DG.DataSource = sd
        Try
            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            ' Int16 limits the counter to 32767; running past that, a bad cell or running out of
            ' rows all end in the empty Catch, leaving T_CASH at the partial sum.
            Dim j As Int16 = 0
            Do
                ' T_CASH works as the running total: its text is read as Double, the cell is
                ' added, and the result is written back. For example, "0" plus 150.5 gives
                ' "150.5", and a later return of -50 brings it to "100.5".
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(5, j).Value.ToString)

                j = j + 1
            Loop Until j = DG.Rows.Count - 1
        Catch ex As Exception
        End Try
        ' Applies the named "Standard" style to the accumulated total text for display and for the
        ' header row Print stores.
        T_CASH.Text = Format(T_CASH.Text, "Standard")
        T_Discounted_Amounts.Visible = False
        L_Discount.Visible = False
        B_Print.Visible = True
    End Sub

    ''' <summary>
    ''' Groups sales by description and type across four unioned parts: stock sales, non-stock
    ''' sales, stock returns and non-stock returns. Each user filter is added to every part that
    ''' supports it.
    ''' </summary>
    Private Sub B_Grouped_Items_Click(sender As Object, e As EventArgs) Handles B_Grouped_Items.Click
        Receiver = "Sales Groups"

        ' Only this part and the stock-return part join Stock, so the description filter there
        ' matches s.description, while the non-stock parts use od.description.
        sql = "select    OD.DESCRIPTION,sum(od.qty) as [QTY],sum(Od.Final_PRICE) AS [TOTAL PRICE],
round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2) as [TOTAL AFTER DISCOUNT],TYPE 

            from Order_Main O, Order_Details OD, Stock S , Clients C, Setup_Therapists ST where  C.ID = O.C_ID and ST.ID = OD.Therapist_Id  
            and   S.id = od.Item_id and  OD.O_Date=o.O_Date
            and od.delete_flag ='0' and Od.O_Date between @DateFrom and @DateTo 
            and o.delete_flag='0'  and od.Type='STOCK'   and od.O_ID=o.O_ID  "

        If T_Description.Text <> "" Then
            ' Wrapping the parameter in N'%' turns the text into a contains-match, and the one
            ' @Description value serves every part that uses it.
            sql = sql & " and s.description like  N'%' + @Description + N'%'  "
        End If

        If T_Employee.Text <> "" Then
            sql = sql & " and O.Modified_By like  N'%' + @Employee + N'%'  "
        End If


        If CB_Source.Text <> "" Then
            sql = sql & "  and O.Sales_Source = @Source  "
        End If
        If CB_Therapist.Text <> "" Then
            sql = sql & "  and ST.Therapist  = @Therapist  "
        End If

        sql = sql & " Group by od.Description,Type "
        sql = sql & "union all select    OD.DESCRIPTION,sum(od.qty) as [QTY],sum(Od.Final_PRICE) AS [TOTAL PRICE],
round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2) as [TOTAL AFTER DISCOUNT],TYPE 

                from Order_Main O, Order_Details OD , Clients C, Setup_Therapists ST
            where  C.ID = O.C_ID and ST.ID = OD.Therapist_Id  and    OD.O_Date=o.O_Date  and od.delete_flag ='0' 
                and Od.O_Date between @DateFrom and @DateTo 
                and o.delete_flag='0'  and od.Type <> 'STOCK'  and od.O_ID=o.O_ID "
        If T_Description.Text <> "" Then
            sql = sql & " and od.description like  N'%' + @Description + N'%'  "
        End If


        If CB_Source.Text <> "" Then
            sql = sql & "  and O.Sales_Source = @Source  "
        End If

        ' The warehouse filter is added only to the non-stock sales part; the other three parts
        ' ignore CB_Warehouse.
        If CB_Warehouse.Text <> "" Then
            sql = sql & "   And  od.warehouse = @Warehouse "
        End If
        If CB_Therapist.Text <> "" Then
            sql = sql & "  and ST.Therapist  = @Therapist  "
        End If


        If T_Employee.Text <> "" Then
            sql = sql & " and O.Modified_By like  N'%' + @Employee + N'%'  "
        End If
        sql = sql & " Group by od.Description,Type"
        ' In return rows only the after-discount total is negated; qty and total price stay
        ' positive. The discount is applied as a percent: price 200 at discount 10 gives 200 -
        ' 200*0.01*10 = 180.
        sql = sql & " Union All  Select sd.Description,sum(sd.qty),sum(sd.Final_PRICE),
        round(SUM((sd.final_price -(sd.final_price *sc.discount *0.01))),2) *(-1),'RETURN' 
from Order_return_details sd,Order_return SC, Order_Details OD ,Order_Main O ,  Stock S , Clients C, Setup_Therapists ST where  C.ID = sc.C_ID and ST.ID = OD.Therapist_Id  and   S.id=od.Item_id 
         and od.O_ID=o.O_ID And  OD.ID=sd.OD_ID  And sc.return_number=sd.return_number And sd.delete_flag='0' and  OD.O_Date=o.O_Date  and o.delete_flag ='0' 
        And sd.entry_date between @DateFrom and @DateTo and od.Type='STOCK'"

        If T_Description.Text <> "" Then
            sql = sql & " and s.description like  N'%' + @Description + N'%'  "
        End If

        If T_Employee.Text <> "" Then
            sql = sql & " and Sc.Employee like  N'%' + @Employee + N'%'  "
        End If

        If CB_Source.Text <> "" Then
            sql = sql & "  and O.Sales_Source = @Source  "
        End If


        If CB_Therapist.Text <> "" Then
            sql = sql & "  and ST.Therapist  = @Therapist  "
        End If

        sql = sql & " Group by Sd.Description"
        sql = sql & " Union All  Select sd.Description,sum(sd.qty),sum(sd.Final_PRICE),
        round(SUM((sd.final_price -(sd.final_price *sc.discount *0.01))),2) *(-1),'RETURN'  
              from Order_return_details sd,Order_return SC, Order_Details OD, Order_Main O  , Clients C, Setup_Therapists ST where  C.ID = sc.C_ID and ST.ID = OD.Therapist_Id  and    
              od.O_ID=o.O_ID and OD.ID=sd.OD_ID And sc.return_number=sd.return_number   And sd.delete_flag='0'  and  OD.O_Date=o.O_Date  and o.delete_Flag ='0' 
              And sd.entry_date between @DateFrom and @DateTo and od.Type <>'STOCK'"

        If T_Description.Text <> "" Then
            sql = sql & " and od.description like  N'%' + @Description + N'%'  "
        End If


        If T_Employee.Text <> "" Then
            sql = sql & " and Sc.Employee like  N'%' + @Employee + N'%'  "
        End If

        If CB_Source.Text <> "" Then
            sql = sql & "  and O.Sales_Source = @Source  "
        End If


        If CB_Therapist.Text <> "" Then
            sql = sql & "  and ST.Therapist  = @Therapist  "
        End If

        sql = sql & " Group by Sd.Description"
        ' All seven parameters are always added, even when the matching filter was not appended;
        ' SQL Server ignores the unused ones.
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@DateFrom", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@DateTo", DTP_TO.Text & " 11:59:59 PM")
        cmd.Parameters.AddWithValue("@Description", T_Description.Text)
        cmd.Parameters.AddWithValue("@Employee", T_Employee.Text)
        cmd.Parameters.AddWithValue("@Source", CB_Source.Text)
        cmd.Parameters.AddWithValue("@Therapist", CB_Therapist.Text)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text.ToString())
        adp = New SqlDataAdapter(cmd)
        Dim sd As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(sd)
        con.Close()
        DG.DataSource = sd
        Try
            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            ' This loop runs until i equals Rows.Count, so it reads every row index from 0 up.
            ' Column 3 is the after-discount total, so for example 180 plus a return of -45 gives
            ' 135.
            Dim i As Int16 = 0
            Do
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(3, i).Value.ToString)

                i = i + 1
            Loop Until i = DG.Rows.Count
        Catch ex As Exception
        End Try
        T_CASH.Text = Format(T_CASH.Text, "Standard")
        T_Discounted_Amounts.Visible = False
        L_Discount.Visible = False
        B_Print.Visible = True
    End Sub

    ''' <summary>
    ''' Totals after-discount sales per room, less returns. Print is hidden and Receiver is left
    ''' unchanged, so this grid is not printed through B_Print.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles B_Room.Click
        ' Returns are tied to rooms through their invoice number and the original order line. With
        ' the union, a room can show one sales row and one negative return row.
        sql = " select  Room,round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2) as [TOTAL AFTER DISCOUNT] " &
            " from Order_Main O, Order_Details OD, Setup_Rooms SR where SR.id=od.Room_Id " &
            " and OD.O_Date=o.O_Date   and od.O_ID=o.O_ID and od.delete_flag ='0' " &
            " and o.delete_flag='0' and Od.O_Date between @DateFrom and @DateTo " &
            " group by sr.Room " &
            " union all select  Room,round(SUM((sd.Final_PRICE - (sd.Final_PRICE * 0.01* sc.discount))),2) *(-1) as [TOTAL AFTER DISCOUNT] " &
            " from  Order_return_details sd,Order_return SC, Setup_Rooms SR, Order_Main om , Order_Details od" &
            " where od.O_Date=om.O_Date  and om.O_ID=od.O_ID" &
            " and sd.delete_flag='0' and om.I_ID=SC.Invoice_Number and  SR.id=Od.Room_Id and sc.return_number = sd.return_number and od.delete_Flag='0' and od.ID=sd.OD_ID" &
            " and sd.Entry_Date between @DateFrom and @DateTo " &
            " group by sr.Room "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@DateFrom", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@DateTo", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)
        Dim sd As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(sd)
        con.Close()
        DG.DataSource = sd
        Try
            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            Dim i As Int16 = 0
            Do
                ' Column 1 is the after-discount total; the loop bound matches the summary
                ' report's Rows.Count - 1.
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(1, i).Value.ToString)

                i = i + 1
            Loop Until i = DG.Rows.Count - 1
        Catch ex As Exception
        End Try
        T_Discounted_Amounts.Visible = False
        L_Discount.Visible = False
        B_Print.Visible = False
        T_CASH.Text = Format(T_CASH.Text, "Standard")
    End Sub

    ''' <summary>
    ''' Shows per-therapist totals with Print hidden. T_CASH sums column 1, the total price before
    ''' discount, not the after-discount column.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles B_Therapist.Click
        ' The session count goes in the fourth column. Return rows count return headers, and that
        ' count is not negated.
        sql = " select  Therapist,SUM(od.Final_PRICE) as [Total Price],round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2) as [TOTAL AFTER DISCOUNT]
                    ,Count(O.ID) as [Total# Sessions]
            from Order_Main O, Order_Details OD, Setup_Therapists ST 
                where ST.id=od.Therapist_Id  and  OD.O_Date=o.O_Date  and od.O_ID=o.O_ID  and od.delete_flag ='0'  and o.delete_flag='0' and Od.O_Date between @DateFrom and @DateTo  group by st.Therapist  union all select  Therapist,SUM(sd.Final_PRICE) *(-1) as [Total Price],round(SUM((sd.Final_PRICE - (sd.Final_PRICE * 0.01* sc.discount))),2) *(-1) as [TOTAL AFTER DISCOUNT] 
            ,Count(SC.ID)
            from  Order_return_details sd,Order_return SC, Setup_Therapists SR, Order_Main om , Order_Details od
                where od.O_Date=om.O_Date and om.I_ID=SC.Invoice_Number and  SR.id=Od.Therapist_Id and sd.delete_flag='0'  and od.O_ID=om.O_ID and od.ID=sd.OD_ID and sc.return_number = sd.return_number and od.delete_Flag='0' and sd.Entry_Date between @DateFrom and @DateTo  group by sr.Therapist "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@DateFrom", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@DateTo", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)
        Dim sd As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(sd)
        con.Close()
        DG.DataSource = sd
        Try
            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            Dim i As Int16 = 0
            Do
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(1, i).Value.ToString)

                i = i + 1
            Loop Until i = DG.Rows.Count
        Catch ex As Exception
        End Try
        T_Discounted_Amounts.Visible = False
        L_Discount.Visible = False
        B_Print.Visible = False
        T_CASH.Text = Format(T_CASH.Text, "Standard")
    End Sub



    Private Sub CB_General4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_General4.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Groups sales by employee and type and returns by employee and description. It sets Receiver
    ''' to "Sales Groups" so Print uses the five-column groups mapping and form.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles B_Employee.Click
        Receiver = "Sales Groups"
        sql = " select OD.Employee,sum(od.qty) as [QTY],sum(Od.Final_PRICE) AS [TOTAL PRICE], 
                round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2) as [TOTAL AFTER DISCOUNT],TYPE 
                from Order_Main O, Order_Details OD where   OD.O_Date=o.O_Date  and od.O_ID=o.O_ID and od.delete_flag ='0'  
            and o.delete_flag='0'  and Od.O_Date between @DateFrom and @DateTo 
            "
        If T_Description.Text <> "" Then
            sql = sql + " and od.description like '%' + @Description + '%' "
        End If
        ' Because returns are grouped by description, one employee can appear in several 'RETURN'
        ' rows.
        sql = sql + "  group by  Type, od.Employee 
             Union all Select sD.Employee,sum(sd.qty),sum(sd.Final_PRICE),
                     round(SUM((sd.final_price -(sd.final_price *sc.discount *0.01))),2) *(-1),'RETURN' 
                     from Order_return_details sd,Order_return SC where  sc.return_number=sd.return_number 
                     and sd.delete_flag='0'
                     and SC.Entry_Date between @DateFrom and @DateTo  "
        If T_Description.Text <> "" Then
            sql = sql + " and sd.description like '%' + @Description + '%' "
        End If
        sql = sql + " group by sd.description , sd.Employee"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@DateFrom", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@DateTo", DTP_TO.Text & " 11:59:59 PM")
        cmd.Parameters.AddWithValue("@Description", T_Description.Text)
        adp = New SqlDataAdapter(cmd)
        Dim sd As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(sd)
        con.Close()
        DG.DataSource = sd
        Try
            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            Dim i As Int16 = 0
            Do
                ' Column 3 is the after-discount total, negative for returns.
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(3, i).Value.ToString)

                i = i + 1
            Loop Until i = DG.Rows.Count

        Catch ex As Exception
        End Try
        T_CASH.Text = Format(T_CASH.Text, "Standard")

        T_Discounted_Amounts.Visible = False
        L_Discount.Visible = False
        B_Print.Visible = True
    End Sub

    Private Sub T_Description_TextChanged(sender As Object, e As EventArgs) Handles T_Description.TextChanged

    End Sub

    ''' <summary>
    ''' Chooses from whichever radio button is checked, testing All, then Services, then Stock. All
    ''' and Services clear and disable the three combos, Stock only enables them, keeping their
    ''' text, and with none checked nothing changes.
    ''' </summary>
    Sub Check_RB()
        If RB_All.Checked = True Then
            CB_Category.Text = ""
            CB_Category.Enabled = False
            CB_General3.Text = ""
            CB_General3.Enabled = False
            CB_General4.Text = ""
            CB_General4.Enabled = False
        ElseIf RB_Services.Checked = True Then
            CB_Category.Text = ""
            CB_Category.Enabled = False
            CB_General3.Text = ""
            CB_General3.Enabled = False
            CB_General4.Text = ""
            CB_General4.Enabled = False
        ElseIf RB_Stock.Checked = True Then
            CB_Category.Enabled = True
            CB_General3.Enabled = True
            CB_General4.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' CheckedChanged fires on both the button being checked and the one being unchecked, so
    ''' Check_RB runs twice per switch. Only the final checked state decides the result.
    ''' </summary>
    Private Sub RB_Stock_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Stock.CheckedChanged
        Check_RB()
    End Sub

    Private Sub RB_Services_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Services.CheckedChanged
        Check_RB()
    End Sub

    ''' <summary>
    ''' Looks up the chosen supplier's ID by name among undeleted suppliers and stores it in S_ID.
    ''' </summary>
    Private Sub CB_Supplier_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Supplier.SelectedIndexChanged
        Try
            sql = " select ID FROM Suppliers where delete_Flag='0' and name=@Name"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", CB_Supplier.Text)
            adp = New SqlDataAdapter(cmd)
            Dim sd As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(sd)
            con.Close()
            ' When no supplier matches, Rows(0) throws, and the Catch sets S_ID to empty, as it
            ' does for any other failure.
            S_ID = sd.Rows(0).ItemArray(0)
        Catch ex As Exception
            S_ID = ""
        End Try
    End Sub

    Private Sub RB_All_CheckedChanged(sender As Object, e As EventArgs) Handles RB_All.CheckedChanged
        Check_RB()
    End Sub

    Private Sub CB_Category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Category.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Swallows typed single quotes in the same way as the description box.
    ''' </summary>
    Private Sub CB_General3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General3.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
End Class

' Builds a sales-details query from the date range and filters on the form, shows the rows in the
' grid DG, and totals them into the summary boxes. B_Search_Click picks one of three query shapes
' from the radio buttons: stock lines, non-stock lines, or both. Each shape joins sale lines with
' UNION ALL to return lines whose money columns are negated, so a return subtracts from the
' totals. Optional filters are added as SQL text only when their control is filled, while their
' values are passed as parameters. After the fill, a loop sums grid cells through CellNumber,
' which reads null cells as zero, and highlights rows with a negative final price.
Imports System.Data.SqlClient

Partial Public Class Frm_Reports_Sales
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the whole query on each click, so only the radio button checked at that moment
    ''' decides the shape. If none of the three is checked, sql keeps whatever text it held before.
    ''' </summary>
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Load_Details.Click
        ' Receiver is assigned here but is not read again in this method.
        Receiver = "Sales Details"
        If RB_Stock.Checked = True Then

            ' This first SELECT fixes the column names for the whole UNION ALL, so the return
            ' SELECT below must list the same number of columns in the same order. After Discount
            ' removes the order's percentage from the line's final price. With a final price of
            ' 200 and a discount of 10, that is 200 - 20 = 180. DISCOUNTED AMOUNT adds that 20 to
            ' total - final, so a total of 250 gives 20 + 50 = 70. Revenue is 180 minus the
            ' rounded cost × qty, so a cost of 40 × 3 gives 60. The General and Choice aliases use
            ' labels from Frm_Main with each quote doubled, so a label stays inside its quoted
            ' alias.
            sql = "select   C.Name, o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price,
                    od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],
                    round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,S.Category,od.Cost_Price*od.Qty as [Cost Price]
                    ,round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],S.Barcode ,
                    s.General1 as  '" & Replace(Frm_Main.General1, "'", "''") & "',s.General2 as  '" & Replace(Frm_Main.General2, "'", "''") & "',s.General3 as  '" & Replace(Frm_Main.General3, "'", "''") & "',
                    s.General4 as  '" & Replace(Frm_Main.General4, "'", "''") & "',s.Choice as  '" & Replace(Frm_Main.Choice1, "'", "''") & "',s.Choice2 as  '" & Replace(Frm_Main.Choice2, "'", "''") & "' 
                    ,O.Modified_By as [Employee],od.VAT_Percentage,od.VAT_Amount
                    
                    from Order_Main O, Order_Details OD, Stock S , Clients C, Setup_Therapists ST where  C.ID = O.C_ID and ST.ID = OD.Therapist_Id
                    and  S.id = od.Item_id and  OD.O_Date=o.O_Date  and od.delete_flag ='0' 
                    and Od.O_Date between @From and @To
                    and o.delete_flag='0'  and od.Type='STOCK' and od.O_ID=o.O_ID "
            ' Each optional filter is added with AND only when its control holds text, so an empty
            ' control leaves that dimension unfiltered. The S_ID, General3, General4 and Category
            ' filters exist only in this stock branch.
            If S_ID <> "" Then
                sql += " And S.S_ID=@S_ID "

            End If
            If CB_General4.Text <> "" Then

                sql += " and s.General4 = @General4  "
            End If
            If CB_General3.Text <> "" Then

                sql += " and s.General3 = @General3  "
            End If
            If T_Employee.Text <> "" Then
                ' @Employee is wrapped in % below, so any part of the name matches.
                sql += " and O.Modified_By like  @Employee  "
            End If
            If CB_Category.Text <> "" Then
                ' Category is matched by name through Setup_Category, and deleted categories are
                ' skipped.
                sql += " and S.CT_ID in(Select id from Setup_Category
            Where Item_Category =@Category and delete_Flag='0')  "
            End If
            If CB_Warehouse.Text <> "" Then
                sql += "   And  od.warehouse = @Warehouse "
            End If

            If T_Description.Text <> "" Then

                sql += " and s.description like  @Description  "
            End If
            If CB_Source.Text <> "" Then

                sql += "  and O.Sales_Source = @Source  "
            End If
            If CB_Therapist.Text <> "" Then

                sql += "  and ST.Therapist  = @Therapist  "
            End If


            ' Return lines are dated by their own entry date, not by the order date. They reach
            ' Stock through the original order line OD, so their cost is that line's cost price
            ' times the returned quantity. Price, quantity, totals, final price, both discount
            ' figures, cost, revenue and VAT amount are multiplied by -1. Item_Discount and the
            ' header Discount stay positive.
            sql += " Union All  Select   C.Name, sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), 
                     sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),
                     sd.TYPE,sd.Category, od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),S.Barcode ,
                     s.General1 as  '" & Replace(Frm_Main.General1, "'", "''") & "',s.General2 as  '" & Replace(Frm_Main.General2, "'", "''") & "',s.General3 as  '" & Replace(Frm_Main.General3, "'", "''") & "', 
                     s.General4 as  '" & Replace(Frm_Main.General4, "'", "''") & "',s.Choice as  '" & Replace(Frm_Main.Choice1, "'", "''") & "',s.Choice2 as  '" & Replace(Frm_Main.Choice2, "'", "''") & "'
                     ,Sc.Employee,sd.VAT_Percentage,Sd.VAT_Amount*(-1)
                     from Order_return_details sd,Order_return SC, Order_Details OD , Stock S , Clients C, Order_Main O , Setup_Therapists ST
                     where  C.ID = sc.C_ID and ST.ID = OD.Therapist_Id and ST.ID = OD.Therapist_Id and  OD.O_Date=o.O_Date and O.Delete_Flag='0'  and od.O_ID=o.O_ID
                      and  S.id=od.Item_id And  OD.ID=sd.OD_ID And sc.return_number=sd.return_number And sd.delete_flag='0'
                     And sd.entry_date between @From and @To    and od.Type='STOCK' "
            ' The return SELECT has its own WHERE, so every filter is added again here. Leaving
            ' one out would filter sales but not their returns.
            If S_ID <> "" Then
                sql += " And S.S_ID=@S_ID "

            End If
            If CB_General4.Text <> "" Then

                sql += " and s.General4 = @General4  "
            End If
            If CB_General3.Text <> "" Then

                sql += " and s.General3 = @General3  "
            End If
            If T_Employee.Text <> "" Then
                ' Returns match the employee recorded on Order_return, not the order's
                ' Modified_By.
                sql += " and Sc.Employee like  @Employee  "
            End If
            If CB_Category.Text <> "" Then
                sql += " and S.CT_ID in(Select id from Setup_Category
            Where Item_Category =@Category and delete_Flag='0')  "
            End If
            If T_Description.Text <> "" Then

                sql += " and s.description like  @Description  "
            End If
            If CB_Source.Text <> "" Then

                sql += "  and O.Sales_Source = @Source  "
            End If
            If CB_Warehouse.Text <> "" Then
                ' Returns are filtered by the warehouse stored on the original order line.
                sql += "   And  od.warehouse = @Warehouse "
            End If

            If CB_Therapist.Text <> "" Then

                sql += "  and ST.Therapist  = @Therapist  "
            End If
        ElseIf RB_Services.Checked = True Then

            ' Non-stock lines, meaning any type other than STOCK, are not joined to Stock.
            ' Description therefore matches od.description, and the stock-only filters are not
            ' offered. This shape has 20 columns. The literal '' keeps the Category position so
            ' later columns line up with the stock shape.
            sql = " select   C.Name, o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,
            o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],
                round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,'',
            od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],
                O.Modified_By as [Employee],od.VAT_Percentage,od.VAT_Amount  
                from Order_Main O, Order_Details OD , Clients C, Setup_Therapists ST where  C.ID = O.C_ID and ST.ID = OD.Therapist_Id  and   
                OD.O_Date=o.O_Date  and od.delete_flag ='0' 
                and Od.O_Date between @From and @To
                and o.delete_flag='0'  and od.Type <> 'STOCK'  and od.O_ID=o.O_ID "
            If T_Description.Text <> "" Then

                sql += " and od.description like  @Description  "
            End If
            If T_Employee.Text <> "" Then
                sql += " and O.Modified_By like  @Employee  "
            End If
            If CB_Source.Text <> "" Then

                sql += "  and O.Sales_Source = @Source  "
            End If

            If CB_Therapist.Text <> "" Then

                sql += "  and ST.Therapist  = @Therapist  "
            End If
            If CB_Warehouse.Text <> "" Then
                sql += "   And  od.Warehouse = @Warehouse "
            End If

            ' Same negation rules as the stock returns. The '' again holds the Category position
            ' so both halves have 20 columns.
            sql += " Union All  Select   C.Name, sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), 
            sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),
        round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,'',
        od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),
            Sc.Employee,sd.VAT_Percentage,Sd.VAT_Amount*(-1)  
            from Order_return_details sd,Order_return SC, Order_Details OD  , Clients C, Order_Main O, Setup_Therapists ST
            where  C.ID = sc.C_ID and ST.ID = OD.Therapist_Id  and      OD.O_Date=o.O_Date  and o.delete_flag ='0' and 
        OD.ID=sd.OD_ID And sc.return_number=sd.return_number  And sd.delete_flag='0'  and od.O_ID=o.O_ID
        And sd.entry_date between @From and @To and od.Type<>'STOCK'"
            If T_Description.Text <> "" Then

                sql += " and od.description like  @Description  "
            End If
            If T_Employee.Text <> "" Then
                sql += " and Sc.Employee like  @Employee  "
            End If
            If CB_Source.Text <> "" Then

                sql += "  and O.Sales_Source = @Source  "
            End If

            If CB_Therapist.Text <> "" Then

                sql += "  and ST.Therapist  = @Therapist  "
            End If
            If CB_Warehouse.Text <> "" Then
                sql += "   And  od.Warehouse = @Warehouse "
            End If
        ElseIf RB_All.Checked = True Then

            ' Four SELECTs follow: stock sales, service sales, stock returns and service returns,
            ' each with 21 columns. The General and Choice columns are left out here. The service
            ' halves put '' in the Category and Barcode positions.
            sql = "select   C.Name, o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,
            o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],
        round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,S.Category,od.Cost_Price*od.Qty as [Cost Price],
        round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],S.Barcode,
            O.Modified_By as [Employee],od.VAT_Percentage,od.VAT_Amount

            from Order_Main O, Order_Details OD, Stock S , Clients C, Setup_Therapists ST where  C.ID = O.C_ID and ST.ID = OD.Therapist_Id  and   S.id = od.Item_id and  OD.O_Date=o.O_Date
            and od.delete_flag ='0' and Od.O_Date between @From and @To 
            and o.delete_flag='0'  and od.Type='STOCK'   and od.O_ID=o.O_ID  "

            If T_Description.Text <> "" Then

                sql += " and s.description like  @Description  "
            End If
            If T_Employee.Text <> "" Then
                sql += " and O.Modified_By like  @Employee  "
            End If
            If CB_Source.Text <> "" Then

                sql += "  and O.Sales_Source = @Source  "
            End If

            If CB_Warehouse.Text <> "" Then
                sql += "   And  od.warehouse = @Warehouse "
            End If
            If CB_Therapist.Text <> "" Then

                sql += "  and ST.Therapist  = @Therapist  "
            End If

            ' Starts with no leading space; it relies on the text before it ending in a space.
            sql += "union all Select  C.Name,  o.I_ID As [Invoice#],O.O_Date As [Date],o.O_ID As [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,
                    o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],
                round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,'',
                od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],'',
                O.Modified_By,od.VAT_Percentage,od.VAT_Amount   
                from Order_Main O, Order_Details OD , Clients C, Setup_Therapists ST where  C.ID = O.C_ID and ST.ID = OD.Therapist_Id  and    OD.O_Date=o.O_Date  and od.delete_flag ='0' 
                and Od.O_Date between @From and @To 
                and o.delete_flag='0'  and od.Type <> 'STOCK'  and od.O_ID=o.O_ID "
            If T_Description.Text <> "" Then

                sql += " and od.description like  @Description  "
            End If

            If CB_Source.Text <> "" Then

                sql += "  and O.Sales_Source = @Source  "
            End If

            If CB_Therapist.Text <> "" Then

                sql += "  and ST.Therapist  = @Therapist  "
            End If
            If T_Employee.Text <> "" Then
                sql += " and O.Modified_By like  @Employee  "
            End If
            If CB_Warehouse.Text <> "" Then
                sql += "   And  od.Warehouse = @Warehouse "
            End If
            ' Stock returns join Stock through OD.Item_id. Their Category comes from the return
            ' line itself.
            sql += " Union All  Select   C.Name, sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, 
        sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),
        sd.TYPE,sd.Category, od.Cost_Price*sd.Qty*(-1),
        (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),S.Barcode,SC.Employee,sd.VAT_Percentage,Sd.VAT_Amount*(-1)
        from Order_return_details sd,Order_return SC, Order_Details OD ,Order_Main O ,  Stock S , Clients C, Setup_Therapists ST where  C.ID = sc.C_ID and ST.ID = OD.Therapist_Id  and   S.id=od.Item_id 
         and od.O_ID=o.O_ID And  OD.ID=sd.OD_ID  And sc.return_number=sd.return_number And sd.delete_flag='0' and  OD.O_Date=o.O_Date  and o.delete_flag ='0' 
        And sd.entry_date between @From and @To and od.Type='STOCK'"
            If T_Description.Text <> "" Then

                sql += " and s.description like  @Description  "
            End If
            If T_Employee.Text <> "" Then
                sql += " and Sc.Employee like  @Employee  "
            End If
            If CB_Source.Text <> "" Then

                sql += "  and O.Sales_Source = @Source  "
            End If

            If CB_Therapist.Text <> "" Then

                sql += "  and ST.Therapist  = @Therapist  "
            End If
            If CB_Warehouse.Text <> "" Then
                sql += "   And  od.Warehouse = @Warehouse "
            End If
            ' Service returns have no Stock join, so both Category and Barcode are ''.
            sql += " Union All  Select   C.Name, sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount,
              sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,'',
              od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),'',sc.Employee  ,sd.VAT_Percentage,Sd.VAT_Amount*(-1)
              from Order_return_details sd,Order_return SC, Order_Details OD, Order_Main O  , Clients C, Setup_Therapists ST where  C.ID = sc.C_ID and ST.ID = OD.Therapist_Id  and    
              od.O_ID=o.O_ID and OD.ID=sd.OD_ID And sc.return_number=sd.return_number   And sd.delete_flag='0'  and  OD.O_Date=o.O_Date  and o.delete_Flag ='0' 
              And sd.entry_date between @From and @To and od.Type <>'STOCK'"
            If T_Description.Text <> "" Then

                sql += " and od.description like  @Description  "
            End If
            If T_Employee.Text <> "" Then
                sql += " and Sc.Employee like  @Employee  "
            End If
            If CB_Source.Text <> "" Then

                sql += "  and O.Sales_Source = @Source  "
            End If
            If CB_Warehouse.Text <> "" Then
                sql += "   And  od.Warehouse = @Warehouse "
            End If
            If CB_Therapist.Text <> "" Then

                sql += "  and ST.Therapist  = @Therapist  "
            End If
        End If
        ' Every parameter below is added whatever clauses were built. Values the query text does
        ' not name play no part in the result.
        cmd = New SqlCommand(sql, con)
        ' The range runs from midnight on the From day to 11:59:59 PM on the To day, so choosing
        ' the same day twice covers that whole day. Both ends are passed as text for the server to
        ' convert.
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        ' If(S_ID, "") turns Nothing into an empty string before the value reaches AddWithValue.
        cmd.Parameters.AddWithValue("@S_ID", If(S_ID, ""))
        cmd.Parameters.AddWithValue("@General4", CB_General4.Text)
        cmd.Parameters.AddWithValue("@General3", CB_General3.Text)
        ' The % on both sides makes this a contains-match. The LIKE clause is only present when
        ' T_Employee has text.
        cmd.Parameters.AddWithValue("@Employee", "%" & T_Employee.Text & "%")
        cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text.ToString)
        cmd.Parameters.AddWithValue("@Description", "%" & T_Description.Text & "%")
        cmd.Parameters.AddWithValue("@Source", CB_Source.Text)
        cmd.Parameters.AddWithValue("@Therapist", CB_Therapist.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        ' The Finally block closes con even if the query throws. The exception is not caught here
        ' and leaves the handler.
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        ' Grid column names come from the first SELECT's aliases, which the totals loop reads by
        ' name.
        DG.DataSource = dt
        ' In all three shapes, columns 7 and 8 are Total_Price and Item_Discount, because the
        ' first ten columns line up.
        DG.Columns(7).Visible = False
        DG.Columns(8).Visible = False
        Try
            ' Resetting to "0" stops a previous load's sums from carrying over. It also gives CDbl
            ' a number to parse on the first row.
            T_CASH.Text = "0"
            T_Total_Qty.Text = "0"
            T_Discounted_Amounts.Text = "0"
            T_Total_TAX.Text = "0"
            T_Total_Cost.Text = "0"
            T_Total_Revenue.Text = "0"

            Dim X As Integer = 0
            ' The test runs after the body, so row 0 is read before the count is checked, and the
            ' row at Rows.Count - 1 is never read. Any failed conversion jumps to the Catch. A
            ' null cell counts as 0. The totals then keep what was added up
            ' to that row.
            Do
                ' Each total is read back from its box with CDbl, increased by the cell, and
                ' written back as text. The running sum lives only in the Text property.
                T_Total_Qty.Text = CDbl(T_Total_Qty.Text) + CellNumber(DG.Item("Qty", X).Value)
                T_CASH.Text = CDbl(T_CASH.Text) + CellNumber(DG.Item("After Discount", X).Value)
                T_Discounted_Amounts.Text = CDbl(T_Discounted_Amounts.Text) + CellNumber(DG.Item("DISCOUNTED AMOUNT", X).Value)
                T_Total_Cost.Text = CDbl(T_Total_Cost.Text) + CellNumber(DG.Item("Cost Price", X).Value)
                T_Total_Revenue.Text = CDbl(T_Total_Revenue.Text) + CellNumber(DG.Item("Revenue", X).Value)
                T_Total_TAX.Text = CDbl(T_Total_TAX.Text) + CellNumber(DG.Item("VAT_Amount", X).Value)
                ' Column 9 is Final_Price, which is negative on return rows, so return rows turn
                ' yellow. CInt rounds first, so -0.4 becomes 0 and that row is not highlighted.
                If CInt(CellNumber(DG.Item(9, X).Value)) < 0 Then
                    DG.Rows(X).DefaultCellStyle.BackColor = Color.Yellow
                    DG.Rows(X).DefaultCellStyle.ForeColor = Color.Black

                End If
                X += 1
            Loop Until X = DG.Rows.Count - 1
        Catch ex As Exception

        End Try
        ' Only these four boxes are formatted; the quantity and tax totals stay as raw sums.
        T_CASH.Text = Format(T_CASH.Text, "Standard")
        T_Discounted_Amounts.Text = Format(T_Discounted_Amounts.Text, "Standard")
        T_Total_Cost.Text = Format(T_Total_Cost.Text, "Standard")
        T_Total_Revenue.Text = Format(T_Total_Revenue.Text, "Standard")
        ' The discount box, its label and the print button are shown once a load has finished.
        T_Discounted_Amounts.Visible = True
        L_Discount.Visible = True
        B_Print.Visible = True

    End Sub
    ''' <summary>
    ''' Gives 0 for a database null. Any other value is converted through its text, so non-numeric
    ''' text throws an exception.
    ''' </summary>
    Private Function CellNumber(v As Object) As Double
        If IsDBNull(v) Then Return 0
        Return CDbl(v.ToString)
    End Function
    ''' <summary>
    ''' Closes only this form.
    ''' </summary>
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()

    End Sub
End Class

' Builds end-of-day summaries for the operation day picked in DTP_Operation_Day: a sales CSV by
' description, a batch of report forms that mail themselves, and an SMS of the day's totals. Every
' query runs on the shared connection con, which the Load handler creates, so the other methods
' need Load to have run first. Each query step opens and closes con around its own fill. DG_Temp
' serves as scratch space: each result table is bound to it and values are read back from its
' cells, so a read sees only the latest query. Send_SMS and Send_SMS1 leave the recipient lists
' and the message text in the public fields Mobile, Mobile_Int and SMS_BODY.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO

Public Class Frm_End_Day_Management
    ''' <summary>
    ''' Query text, command and adapter are shared fields, and every query step sets all three again
    ''' before it runs.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Set from the Excel_Sales_Directory setting in Load; the CSV export declares its own local of
    ''' the same name and reads a different setting.
    ''' </summary>
    Dim Excel_Sales_Directory As String
    Public SMS_BODY As String
    Public Email_Body As String
    Public Mobile As String
    Public Mobile_Int As String
    Public Email As String
    ''' <summary>
    ''' Cash left in each currency for the day, kept as text and reformatted with "Standard" before
    ''' it goes into the SMS.
    ''' </summary>
    Dim Main_Money, Secondary_Money As String
    ''' <summary>
    ''' Writes one CSV line per description with its sales for the chosen day, replacing any earlier
    ''' file for that day.
    ''' </summary>
    Public Sub Generate_Group_Sales_Report()
        ' The first branch sums discounted sales per description, with the discount taken as a
        ' percent: Final_PRICE 50 and discount 10 give 50 - 50*0.01*10 = 45. The second branch
        ' does the same for returns and negates the total. Because the branches are joined with
        ' UNION ALL, a description with both sales and returns yields two rows, one positive and
        ' one negative, rather than one net row.
        sql = " select OD.DESCRIPTION, round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2)   from Order_Main O, Order_Details OD where   OD.O_Date=o.O_Date  and od.delete_flag ='0'  and o.delete_flag='0'  and o.operation_Day=@Operation_Day " &
        " group by od.description Union all Select Description,round(SUM((sd.final_price -(sd.final_price *sc.discount *0.01))),2) *(-1) from Order_return_details sd,Order_return SC where  sc.return_number=sd.return_number  And sc.operation_Day=@Operation_Day " &
        " group by sd.description"
        cmd = New SqlCommand(sql, con)
        ' The picker's text is passed as the parameter value, so the server converts it to the
        ' column's type.
        cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
        adp = New SqlDataAdapter(cmd)
        Dim data As New DataTable
        con.Open()
        Try
            ' ExecuteNonQuery runs the SELECT without reading its rows; Fill then runs it again to
            ' load the table.
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(data)
        Finally
            ' Closing in Finally keeps con closed even when the query throws, so the next Open in
            ' this class does not meet an already open connection.
            con.Close()
        End Try
        DG_Temp.DataSource = data
        ' This local hides the Excel_Sales_Directory field, so the file goes under the
        ' Export_CSV_Directory setting.
        Dim Excel_Sales_Directory As String = ConfigurationManager.AppSettings.Get("Export_CSV_Directory")
        If Not System.IO.Directory.Exists(Excel_Sales_Directory) Then
            System.IO.Directory.CreateDirectory(Excel_Sales_Directory)
        End If
        Dim days_string As String
        Dim curr_date As String = Now
        days_string = DTP_Operation_Day.Text
        ' The picker's text is parsed back to a Date and written as day, month and four-digit year
        ' with no separators. That text is appended straight to the directory setting, so the
        ' setting must end with a path separator for the file to land inside the folder.
        days_string = CType(days_string, Date).ToString("ddMMyyyy")
        Dim FILE_NAME As String = Excel_Sales_Directory & days_string & ".csv"
        Try
            ' Deleting first means AppendText below starts an empty file, so a rerun replaces the
            ' day's export instead of adding to it. A failed delete is ignored.
            File.Delete(FILE_NAME)
        Catch
        End Try
        Dim Line As String = ""

        Dim vWriter As StreamWriter = Nothing
        Try
            vWriter = File.AppendText(FILE_NAME)
            If File.Exists(FILE_NAME) Then
                Dim i As Integer = 0
                ' The loop stops one before RowCount, so the grid's last row is not written.
                Do While i < DG_Temp.RowCount - 1
                    ' Each line is the description, a comma and the amount, written as they are
                    ' with no quoting.
                    vWriter.Write(DG_Temp.Item(0, i).Value.ToString & ",")
                    vWriter.Write(DG_Temp.Item(1, i).Value.ToString)
                    vWriter.Write(System.Environment.NewLine)
                    i = i + 1
                Loop
            End If
            vWriter.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The second Close here covers the path where writing threw before the Close above.
            If vWriter IsNot Nothing Then vWriter.Close()
        End Try
    End Sub
    ''' <summary>
    ''' RESEND EMAIL. Frm_Main is pointed at the picked day so the report forms opened below read
    ''' it. The order ID and T_Operation_Day are put back afterwards.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim current_date As String
        Dim Current_ID As String
        current_date = Frm_Main.T_Operation_Day.Text
        Current_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        Frm_Main.T_Operation_Day.Text = DTP_Operation_Day.Text
        Frm_Main.T_Operation_Day_Order_ID.Text = "1"
        Try
            ' Each report runs only when its setting is exactly the text "True"; any other value,
            ' or a missing key, skips that report.
            If ConfigurationManager.AppSettings.Get("End Day Group Sales") = "True" Then
                Generate_Group_Sales_Report()
            End If
            If ConfigurationManager.AppSettings.Get("End Day Expenses Email") = "True" Then
                ' Frm receives the public Email field, which callers of this form set; nothing in
                ' this class writes it.
                Frm_Reports_Expenses.Frm = Email
                Frm_Reports_Expenses.Operation_Day = "1"
                Frm_Reports_Expenses.Receiver = "Export Management"
                Show_Report(Frm_Reports_Expenses)
            End If
            If ConfigurationManager.AppSettings.Get("End Day Sales Details Email") = "True" Then
                Frm_Reports_Email_Sales_Details.frm = Email
                Frm_Reports_Email_Sales_Details.Receiver_Email = "EMAIL REPORT DETAILS"
                Show_Report(Frm_Reports_Email_Sales_Details)
            End If
            If ConfigurationManager.AppSettings.Get("End Day Sales Group Email") = "True" Then
                Frm_Reports_Sales.frm = Email
                Frm_Reports_Sales.Receiver_Email = "EMAIL REPORT GROUP Management"
                Show_Report(Frm_Reports_Sales)
            End If
            If ConfigurationManager.AppSettings.Get("End Day Cash Report") = "True" Then
                Frm_Reports_Receivables_Date_Range.Frm = Email
                Frm_Reports_Receivables_Date_Range.Operation_Day = "1"
                Frm_Reports_Receivables_Date_Range.Receiver = "Export"
                Show_Report(Frm_Reports_Receivables_Date_Range)
            End If
            ' The sales-details report is shown a second time under the same setting, this time
            ' with a different Receiver_Email text. When that setting is on, the report therefore
            ' goes out twice.
            If ConfigurationManager.AppSettings.Get("End Day Sales Details Email") = "True" Then
                Frm_Reports_Email_Sales_Details.frm = Email
                Frm_Reports_Email_Sales_Details.Receiver_Email = "EMAIL REPORT DETAILS Management"
                Show_Report(Frm_Reports_Email_Sales_Details)
            End If
            Frm_Main.T_Operation_Day.Text = current_date
            Frm_Main.T_Operation_Day_Order_ID.Text = Current_ID
        Catch ex As Exception
            ' The same restore is done here so that a failing report still leaves Frm_Main on its
            ' own day and order ID.
            Frm_Main.T_Operation_Day.Text = current_date
            Frm_Main.T_Operation_Day_Order_ID.Text = Current_ID
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Each report mails itself and closes inside its Load; under Mono that makes Show throw
    ' ObjectDisposedException, which would end the chain after the first report.
    Private Sub Show_Report(report As Form)
        Try
            report.Show()
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Frm_End_Day_Management_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Language and layout are applied before the connection is built.
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)


        ControlCustomizer.LayoutConfigFromMain(Me)


        con = New SqlConnection
        ' The connection string is read by position as the first appSettings entry, so it must
        ' stay first in the config file.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Excel_Sales_Directory = ConfigurationManager.AppSettings.Get("Excel_Sales_Directory")
    End Sub

    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        ' Save runs the full SMS, which includes cash and card lines. Send_SMS1 is a shorter
        ' variant.
        Send_SMS()
    End Sub
    ''' <summary>
    ''' Sends the day's totals by SMS to each mobile in email_library: net sales, expenses, revenue,
    ''' cash and card in each currency, and repair profit when that setting is on. When the library
    ''' has no rows, no totals are built and nothing is sent.
    ''' </summary>
    Public Sub Send_SMS()
        sql = "Select Mobile from email_library"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Dim i As Integer = 0
        Mobile = ""
        Mobile_Int = ""
        Try
            If dt.Rows.Count > 0 Then
                Do
                    ' Numbers starting with "961" go to Mobile and all others go to Mobile_Int.
                    ' Each number is added with a leading comma, which is stripped afterwards, and
                    ' the two lists go to different sending functions.
                    If DG_Temp.Item(0, i).Value.ToString.StartsWith("961") Then
                        Mobile = Mobile & "," & DG_Temp.Item(0, i).Value.ToString
                    Else
                        Mobile_Int = Mobile_Int & "," & DG_Temp.Item(0, i).Value.ToString
                    End If
                    i = i + 1
                Loop Until i = DG_Temp.RowCount - 1
            End If
        Catch
        End Try
        If Mobile.StartsWith(",") Then
            Mobile = Mobile.Substring(1)
        End If
        If Mobile_Int.StartsWith(",") Then
            Mobile_Int = Mobile_Int.Substring(1)
        End If
        If dt.Rows.Count > 0 Then
            Dim current_date As String
            current_date = DTP_Operation_Day.Text
            Dim Total_Sales, Total_Returns, Total_Expenses, Total_Revenue As String
            ' Gross sales sum Final_Price without any discount for undeleted orders and lines of
            ' the day. The join to Clients leaves out orders that have no matching client.
            sql = " select   Sum (od.Final_Price)           
                from Order_Main O, Order_Details OD , Clients C where  C.ID = O.C_ID and   
                OD.O_Date=o.O_Date  and od.delete_flag ='0' 
              and O.operation_Day=@Operation_Day 
                and o.delete_flag='0'    and od.O_ID=o.O_ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
            adp = New SqlDataAdapter(cmd)
            Dim data As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(data)
            con.Close()
            DG_Temp.DataSource = data
            Total_Sales = DG_Temp.Item(0, 0).Value.ToString
            ' SUM over no rows returns NULL, whose cell text is empty, so it is replaced by "0"
            ' before the arithmetic below.
            If Total_Sales = "" Then
                Total_Sales = "0"
            End If

            ' Returns are counted by the return's own operation day, and only for return lines
            ' whose original order line and undeleted order still join.
            sql = " Select   Sum(sd.Final_Price)
            from Order_return_details sd,Order_return SC, Order_Details OD  , Clients C, Order_Main O
            where  C.ID = sc.C_ID and      OD.O_Date=o.O_Date  and o.delete_flag ='0' and 
        OD.ID=sd.OD_ID And sc.return_number=sd.return_number  And sd.delete_flag='0'  and od.O_ID=o.O_ID
and sc.operation_Day=@Operation_Day "

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
            adp = New SqlDataAdapter(cmd)
            Dim data2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(data2)
            con.Close()
            DG_Temp.DataSource = data2
            Total_Returns = DG_Temp.Item(0, 0).Value.ToString
            If Total_Returns = "" Then
                Total_Returns = "0"
            End If
            ' The string operands are converted to Double for the subtraction and the result is
            ' stored back as text. Sales "120" and returns "20" give "100", which Format with
            ' "Standard" turns into "100.00", with group separators from the current culture.
            Total_Sales = Total_Sales - Total_Returns
            Total_Sales = Format(Total_Sales, "Standard")
            ' Currency Control picks how LBP amounts are folded into the main currency: Multiply
            ' gives USD + LBP * rate and Divide gives USD + LBP / rate. For example, USD 10, LBP
            ' 3000 and rate 1500 under Divide give 12.
            If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                sql = " select sum(Amount_USD)+sum(Amount_LBP)*@LBP_Rate  from Expenses  " &
              " where   operation_Day=@Operation_Day " &
              " and delete_flag ='0'"
            ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                sql = " select sum(Amount_USd) +sum(Amount_LBP)/@LBP_Rate  from Expenses
            where   operation_Day=@Operation_Day
            and delete_flag ='0'"
            End If
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
            ' The buy rate from Frm_Main is sent as @LBP_Rate; under Divide a rate of zero makes
            ' the server raise a divide-by-zero error.
            cmd.Parameters.AddWithValue("@LBP_Rate", Frm_Main.LBP_RATE_Buy)
            adp = New SqlDataAdapter(cmd)
            Dim data3 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(data3)
            con.Close()
            DG_Temp.DataSource = data3
            Total_Expenses = DG_Temp.Item(0, 0).Value.ToString
            If Total_Expenses = "" Then
                Total_Expenses = "0"
            End If
            Total_Expenses = Format(Total_Expenses, "Standard")
            ' The formatted texts convert back to numbers for the subtraction: "100.00" minus
            ' "30.00" gives 70, which is formatted as "70.00".
            Total_Revenue = Total_Sales - Total_Expenses
            Total_Revenue = Format(Total_Revenue, "Standard")

            If Total_Revenue = "" Then
                Total_Revenue = "0"
            End If
            ' Cash is reset to "0" on each call, so a failing query below leaves zero rather than
            ' an earlier day's figure.
            Main_Money = "0"
            Secondary_Money = "0"
            Try
                ' Cash starts as all non-cancelled customer payments of the day in each currency;
                ' card payments and supplier payments are then taken away. For example, 500 paid,
                ' 200 of it by card, and 50 paid to suppliers leave 250.
                sql = " Select Sum(Amount_USD),sum(Amount_Lbp) from Payment_Details 
                        where  Cancel_flag is null and 
                operation_Day=@Operation_Day 
                "

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
                adp = New SqlDataAdapter(cmd)
                Dim data4 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(data4)
                con.Close()
                If data4.Rows.Count > 0 Then
                    Main_Money = data4.Rows(0).ItemArray(0)
                    Secondary_Money = data4.Rows(0).ItemArray(1)
                End If

            Catch
                Try
                    con.Close()
                Catch

                End Try
            End Try
            Dim Credit_Card As String = "0"
            Dim Credit_Card_Secondary As String = "0"

            Try
                sql = " Select Sum(Amount_USD),sum(Amount_Lbp) from Payment_Details 
                        where  Cancel_flag is null and Type='CREDIT CARD' and
                operation_Day=@Operation_Day 
              "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
                adp = New SqlDataAdapter(cmd)
                Dim data4 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(data4)
                con.Close()
                If data4.Rows.Count > 0 Then
                    Credit_Card = data4.Rows(0).ItemArray(0)
                    Try
                        ' Each subtraction has its own Try, so a failure in one currency leaves
                        ' that currency unchanged without stopping the other.
                        Main_Money = Main_Money - Credit_Card
                    Catch

                    End Try

                    Credit_Card_Secondary = data4.Rows(0).ItemArray(1)
                    Try
                        Secondary_Money = Secondary_Money - Credit_Card_Secondary
                    Catch

                    End Try

                End If
            Catch
                Try
                    con.Close()
                Catch

                End Try
            End Try
            Try
                sql = " Select sum(Amount_USD),Sum(Amount_LBP) from Supplier_Payment_Details
                where  Cancel_flag is null and operation_Day=@Operation_Day
"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
                adp = New SqlDataAdapter(cmd)
                Dim data4 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(data4)
                con.Close()
                If data4.Rows.Count > 0 Then
                    Try
                        ' CDbl on a NULL sum throws, and the empty Catch then skips the supplier
                        ' deduction for that currency.
                        Main_Money = Main_Money - CDbl(data4.Rows(0).ItemArray(0))
                    Catch

                    End Try

                    Try
                        Secondary_Money = Secondary_Money - CDbl(data4.Rows(0).ItemArray(1))
                    Catch

                    End Try

                End If
            Catch
            End Try
            Main_Money = Format(Main_Money, "Standard")
            Secondary_Money = Format(Secondary_Money, "Standard")
            Dim current_ID As String
            current_ID = Frm_Main.T_Operation_Day.Text
            ' The message gives the day, then sales and expenses on one line joined by "-", then
            ' revenue, then cash and card totals in each currency with labels taken from Frm_Main.
            ' Card figures appear as the query returned them, without Format.
            SMS_BODY = "Operation Day: " & CType(DTP_Operation_Day.Text, Date).ToString("dd-MM-yyyy") & vbCrLf &
                "Total Sales:" & Total_Sales & "-" & "Total Expenses:" & Total_Expenses &
"-" & vbCrLf & "Total Revenue:" & Total_Revenue & "-" & vbCrLf &
                  "Total Cash " & Frm_Main.Main_Currency_Label & " " & Main_Money & vbCrLf & "Total Cash " & Frm_Main.Secondary_Currency_Label & " " & Secondary_Money & vbCrLf & "Total Credit Card " & Frm_Main.Main_Currency_Label & " " & Credit_Card & vbCrLf & "Total Credit Card " & Frm_Main.Secondary_Currency_Label & " " & Credit_Card_Secondary
            ' With Repairs set to "True", the profit on finished, undeleted repair orders for the
            ' day (selling minus cost) is appended after a "-".
            If ConfigurationManager.AppSettings.Get("Repairs") = "True" Then
                sql = "select sum(Total_Selling_Price) - sum(Total_Cost_Price) from Product P, Clients C where Type='Repair Order' and C.ID = p.Client_ID 
                and p.operation_Day=@Operation_Day
                                 and  p.delete_flag='0' and status ='Finished'"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
                adp = New SqlDataAdapter(cmd)
                Dim data10 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(data10)
                con.Close()
                Dim Repairs As String
                Repairs = data10.Rows(0).ItemArray(0).ToString()
                Repairs = Format(Repairs, "Standard")
                SMS_BODY = SMS_BODY & "-" & "Total Repairs:" & Repairs
            End If
            ' The next bulk ID is the highest one in Bulk_SMS_Details plus one, or 1 when the
            ' table is empty, so a maximum of 41 gives 42. Both sends below share this ID.
            sql = " Select max(Bulk_ID) from Bulk_SMS_Details "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim data1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(data1)
            con.Close()
            DG_Temp.DataSource = data1
            Dim Subject, Email_ID, Bulk_ID As String
            Bulk_ID = DG_Temp.Item(0, 0).Value.ToString
            If Bulk_ID = "" Then
                Bulk_ID = "1"
            Else
                Bulk_ID = CInt(Bulk_ID) + 1
            End If

            ' The Sender_ID setting is passed as the fourth argument. Each list is sent only when
            ' it is non-empty, and Email_ID keeps the return value of the later call.
            Subject = ConfigurationManager.AppSettings.Get("Sender_ID")
            If Mobile <> "" Then
                Email_ID = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobile, SMS_BODY, Subject)
            End If

            If Mobile_Int <> "" Then
                Email_ID = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mobile_Int, SMS_BODY, Subject)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shorter SMS variant: sales are discounted line totals plus voucher amounts minus discounted
    ''' returns, followed by expenses and revenue, with no cash, card or repair lines.
    ''' </summary>
    Public Sub Send_SMS1()
        sql = "Select Mobile from email_library"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Dim i As Integer = 0
        Mobile = ""
        Mobile_Int = ""
        Try
            If dt.Rows.Count > 0 Then
                Do
                    If DG_Temp.Item(0, i).Value.ToString.StartsWith("961") Then
                        Mobile = Mobile & "," & DG_Temp.Item(0, i).Value.ToString
                    Else
                        Mobile_Int = Mobile_Int & "," & DG_Temp.Item(0, i).Value.ToString
                    End If
                    i = i + 1
                Loop Until i = DG_Temp.RowCount - 1
            End If
        Catch
        End Try
        If Mobile.StartsWith(",") Then
            Mobile = Mobile.Substring(1)
        End If
        If Mobile_Int.StartsWith(",") Then
            Mobile_Int = Mobile_Int.Substring(1)
        End If
        If dt.Rows.Count > 0 Then
            Dim current_date As String
            current_date = DTP_Operation_Day.Text
            Dim Total_Sales, Total_Returns, Total_Expenses, Total_Revenue As String

            ' Each line is discounted and rounded before summing: Final_Price 19.99 with discount
            ' 10 gives 19.99 - 1.999 = 17.991, which rounds to 17.99.
            sql = "select sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2))  from Order_details sd,Order_Main SC where sd.delete_Flag='0' and sc.delete_Flag='0' and  sc.O_Date=sd.O_Date  and sc.operation_Day=@Operation_Day"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
            adp = New SqlDataAdapter(cmd)
            Dim data As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(data)
            con.Close()
            DG_Temp.DataSource = data
            Total_Sales = DG_Temp.Item(0, 0).Value.ToString
            If Total_Sales = "" Then
                Total_Sales = "0"
            End If


            ' Voucher amounts are added only when their sum is non-empty. A failure here only
            ' closes the connection, and sales then stay without vouchers.
            Try
                sql = "Select  sum(V.Amount) from  Vouchers V  where    v.delete_flag='0' And operation_Day=@Operation_Day  "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
                adp = New SqlDataAdapter(cmd)
                Dim data10 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(data10)
                con.Close()
                DG_Temp.DataSource = data10
                If DG_Temp.Item(0, 0).Value.ToString <> "" Then
                    Total_Sales = CDbl(Total_Sales) + CDbl(DG_Temp.Item(0, 0).Value.ToString)
                End If

            Catch
                Try
                    con.Close()
                Catch

                End Try
            End Try
            ' These returns are not filtered by delete flags, and each line uses its own return's
            ' discount.
            sql = "select sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2))    from Order_return_details sd,Order_return SC where sc.return_number=sd.return_number  and sc.operation_Day=@Operation_Day "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
            adp = New SqlDataAdapter(cmd)
            Dim data2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(data2)
            con.Close()
            DG_Temp.DataSource = data2
            Total_Returns = DG_Temp.Item(0, 0).Value.ToString
            If Total_Returns = "" Then
                Total_Returns = "0"
            End If
            Total_Sales = Total_Sales - Total_Returns
            Total_Sales = Format(Total_Sales, "Standard")

            If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                ' Under Multiply this adds USD to LBP times the rate, as in Send_SMS. With USD 10,
                ' LBP 3 and rate 2 it gives 16.
                sql = " select sum(Amount_USD)+sum(Amount_LBP)*@LBP_Rate  from Expenses  " &
              " where   operation_Day=@Operation_Day " &
              " and delete_flag ='0'"
            ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                sql = " select sum(Amount_USd) +sum(Amount_LBP)/@LBP_Rate  from Expenses  " &
            " where   operation_Day=@Operation_Day  and delete_flag ='0'"
            End If

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", DTP_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@LBP_Rate", Frm_Main.LBP_RATE_Buy)
            adp = New SqlDataAdapter(cmd)
            Dim data3 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(data3)
            con.Close()
            DG_Temp.DataSource = data3
            Total_Expenses = DG_Temp.Item(0, 0).Value.ToString
            If Total_Expenses = "" Then
                Total_Expenses = "0"
            End If
            ' Unlike Send_SMS, expenses and revenue are not passed through Format, so they keep
            ' the plain text of the query result and of the Double conversion.
            Total_Revenue = Total_Sales - Total_Expenses
            If Total_Revenue = "" Then
                Total_Revenue = "0"
            End If
            Dim current_ID As String
            current_ID = DTP_Operation_Day.Text
            ' Each figure here sits on its own line, with no "-" separators.
            SMS_BODY = "Operation Day: " & CType(DTP_Operation_Day.Text, Date).ToString("dd-MM-yyyy") & vbCrLf &
                "Total Sales:" & Total_Sales & vbCrLf & "Total Expenses:" & Total_Expenses &
vbCrLf & "Total Revenue:" & Total_Revenue
            sql = " select max(Bulk_ID) from Bulk_SMS_Details "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim data1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(data1)
            con.Close()
            DG_Temp.DataSource = data1
            Dim Subject, Email_ID, Bulk_ID As String
            ' The same rule as in Send_SMS applies: the maximum bulk ID plus one, or "1" when
            ' there are none.
            Bulk_ID = DG_Temp.Item(0, 0).Value.ToString
            If Bulk_ID = "" Then
                Bulk_ID = "1"
            Else
                Bulk_ID = CInt(Bulk_ID) + 1
            End If


            Subject = ConfigurationManager.AppSettings.Get("Sender_ID")
            If Mobile <> "" Then
                Email_ID = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobile, SMS_BODY, Subject)
            End If

            If Mobile_Int <> "" Then
                Email_ID = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mobile_Int, SMS_BODY, Subject)
            End If
        End If
    End Sub

End Class

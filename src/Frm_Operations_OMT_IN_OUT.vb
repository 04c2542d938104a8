' Records money transfers in and out for one client set in the configuration, using a single
' Windows form. The load handler must run first: it builds the shared connection, reads the client
' id and name, and fills the warehouse list. Each button turns the dollar and pound amounts into
' one total using the sell rate and takes the next receipt number. It then writes a payment row, a
' client statement row and a transfer detail row, all with one timestamp. The OUT handler stores
' amounts negated and the IN handler stores them positive. When funds tracking is on, Add_To_Funds
' then moves the cashier cash balance by that total.
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Public Class Frm_Operations_OMT_IN_OUT
    ''' <summary>
    ''' sql, con, cmd and adp are shared by every method and replaced statement by statement; con
    ''' only exists once the load handler has built it.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Dim temp As Double
    Dim save As Integer
    Dim Type As String
    Public RECEIVER, MOF As String

    ''' <summary>
    ''' The click handlers set Paid_Amount, Receipt_Number and Entry_Date, and Load sets C_ID and
    ''' Client_Name; Add_To_Funds reads all of them, so it must run after a handler has filled them.
    ''' </summary>
    Dim Client_Name, Operation_Day, Operation_Day_Order_ID, Shift_ID, Paid_Amount, Receipt_Number, C_ID As String
    Dim Entry_Date As Date
    Dim Safe_Cash_Before, Cashier_Cash_Before, Safe_Cheques_Before, Cashier_Cheques_Before As String
    Dim Safe_Cash_After, Cashier_Cash_After, Safe_Cheques_After, Cashier_Cheques_After As String
    Dim currencies As New List(Of CurrencyInfo)

    ''' <summary>
    ''' Nothing becomes "". Text is sent as a string parameter, so SQL Server converts it to the
    ''' column type; the transfer's Date goes as a DateTime.
    ''' </summary>
    Private Sub Add_Parameter(name As String, value As Object)
        ' Adds to whatever command the shared cmd field holds at the moment, so each caller must
        ' assign a new SqlCommand first, or parameters pile onto the previous one.
        cmd.Parameters.AddWithValue(name, If(value, ""))
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Money Transfer OUT: the same steps as Button1_Click, except that the total, the USD and LBP
    ''' amounts and the client statement debit are stored as negative values.
    ''' </summary>
    Private Sub B_OK_Click(sender As Object, e As EventArgs) Handles B_OK.Click

        ' One timestamp is shared by every row of this transfer, so the rows can be matched by
        ' date. It is sent as a DateTime value, not as text.
        Entry_Date = Now()

        ' Both boxes empty is rejected; one empty box becomes "0" so that CDbl below gets a
        ' number, while other non-numeric text still makes CDbl throw.
        If T_Amount_LBP.Text = "" And T_Amount_USD.Text = "" Then
            LocalizedMsgBox("Amount is mandatory!")
            Exit Sub
        Else
            If T_Amount_LBP.Text = "" Then
                T_Amount_LBP.Text = "0"
            End If
            If T_Amount_USD.Text = "" Then
                T_Amount_USD.Text = "0"
            End If
        End If


        'Calculating Amount In Specified Currency
        If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            ' With a rate of 1500, 10 USD and 5000 LBP give 10*1500+5000 = 20000 under Multiply,
            ' or 10+5000/1500 ≈ 13.33 under Divide; the Double is stored as text in Paid_Amount.
            Paid_Amount = CDbl(T_Amount_USD.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_Amount_LBP.Text)
        ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            Paid_Amount = CDbl(T_Amount_USD.Text) + (CDbl(T_Amount_LBP.Text) / Frm_Main.LBP_RATE_SELL)
        End If
        ' Negates the total by prefixing the text, so "20000" becomes "-20000", the value later
        ' used as total, debit and funds change.
        Paid_Amount = "-" & Paid_Amount

        'Selecting the last receipt number
        sql = " select max(receipt_number) FROM Payment_Details  "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        ' ExecuteNonQuery runs the SELECT once and discards its rows; Fill then runs it again and
        ' loads the single MAX value.
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Drop.DataSource = dt
        ' The maximum is read back through the first cell of DG_Drop; MAX over an empty table is
        ' NULL, whose text is "", so numbering starts at 1, otherwise for example 41 becomes 42.
        Receipt_Number = DG_Drop.Item(0, 0).Value.ToString
        If Receipt_Number = "" Then
            Receipt_Number = "1"
        Else
            Receipt_Number = CInt(DG_Drop.Item(0, 0).Value.ToString) + 1
        End If

        ' Each insert runs on its own with no shared transaction, so if a later insert throws, the
        ' rows already written stay in the database.
        sql = "insert into payment_details (Warehouse,Receipt_Number,C_ID,O_Date,operation_day,operation_day_order_id,Shift_Id,O_ID,Total,type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount) " & _
            " values (@Warehouse,@Receipt_Number,@C_ID,@O_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'0',@Total,'CASH',@Amount_USD,@Amount_LBP,@Exchange_Rate,@Total_Amount)"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Warehouse", CB_Warehouse.Text)
        Add_Parameter("@Receipt_Number", Receipt_Number)
        Add_Parameter("@C_ID", C_ID)
        Add_Parameter("@O_Date", Entry_Date)
        Add_Parameter("@Operation_Day", Frm_Main.T_Operation_Day.Text)
        Add_Parameter("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
        Add_Parameter("@Shift_ID", Frm_Main.T_Shift_ID.Text)
        Add_Parameter("@Total", Paid_Amount)
        ' Prefixing "-" to the raw text stores the typed amounts negated, so "10" is sent as
        ' "-10".
        Add_Parameter("@Amount_USD", "-" & T_Amount_USD.Text)
        Add_Parameter("@Amount_LBP", "-" & T_Amount_LBP.Text)
        Add_Parameter("@Exchange_Rate", CStr(Frm_Main.LBP_RATE_SELL))
        Add_Parameter("@Total_Amount", Paid_Amount)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' The client statement row is tied to the payment row by R_ID = receipt number and by the
        ' shared Entry_Date; the balance columns are written as '0' here.
        sql = " Insert Into Client_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority)" & _
              " values (@Warehouse,@Entry_Date,@Debit,'0','0','0','Money Transfer OUT',@C_ID,@R_ID,'3')"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Warehouse", CB_Warehouse.Text)
        Add_Parameter("@Entry_Date", Entry_Date)
        Add_Parameter("@Debit", Paid_Amount)
        Add_Parameter("@C_ID", C_ID)
        Add_Parameter("@R_ID", Receipt_Number)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        sql = "Insert into OMT_Details (Warehouse,Type,Entry_Date,operation_day,operation_day_order_id,Shift_Id,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount,Modified_By) " & _
            " values (@Warehouse,'Money Transfer OUT',@Entry_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@Amount_USD,@Amount_LBP,@Exchange_Rate,@Total_Amount,@Modified_By)"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Warehouse", CB_Warehouse.Text)
        Add_Parameter("@Entry_Date", Entry_Date)
        Add_Parameter("@Operation_Day", Frm_Main.T_Operation_Day.Text)
        Add_Parameter("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
        Add_Parameter("@Shift_ID", Frm_Main.T_Shift_ID.Text)
        Add_Parameter("@Amount_USD", "-" & T_Amount_USD.Text)
        Add_Parameter("@Amount_LBP", "-" & T_Amount_LBP.Text)
        Add_Parameter("@Exchange_Rate", CStr(Frm_Main.LBP_RATE_SELL))
        Add_Parameter("@Total_Amount", Paid_Amount)
        Add_Parameter("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' Funds are touched only when the "Funds" setting is the exact text "True".
        If System.Configuration.ConfigurationManager.AppSettings.Get("Funds") = "True" Then
            Add_To_Funds()
        End If

        LocalizedMsgBox("Money Successfully Received!")
        T_Amount_USD.Clear()
        T_Amount_LBP.Clear()
        T_Amount_USD.Focus()

    End Sub
    ''' <summary>
    ''' Must run before either button, since it creates con and sets C_ID and Client_Name, which
    ''' every insert relies on.
    ''' </summary>
    Private Sub Frm_Operations_OMT_IN_OUT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so reordering the
        ' config entries changes which database is used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        ' This value is overwritten by each button click, so the rows of a transfer carry the
        ' click time, not the load time.
        Entry_Date = Now()
        C_ID = System.Configuration.ConfigurationManager.AppSettings.Get("Money Transfer Client ID")

        'Selecting the money transfer client's name
        sql = "Select Name from clients where id=@ID"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@ID", C_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        ' Throws if no client has the configured id, since the table then has no row 0.
        Client_Name = dt.Rows(0).ItemArray(0)

        L_Name.Text = System.Configuration.ConfigurationManager.AppSettings.Get("Money Transfer Label")
        T_Amount_USD.Focus()

        CB_Warehouse.Text = System.Configuration.ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

        ' Setting Up The Warehouse Module
        If System.Configuration.ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If

        ' Only access rights "1", "2" and "4" may pick another warehouse; every other user keeps
        ' the configured default.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If

        CB_Warehouse.Items.Clear()
        'SELECTING ALL WAREHOUSE
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT3)
        con.Close()
        Try
            Dim i As Int16
            ' Do ... Loop Until runs the body before testing, so an empty warehouse table makes
            ' Rows(0) throw; the empty Catch swallows it and the list stays empty.
            Do
                CB_Warehouse.Items.Add(DT3.Rows(i).ItemArray(0).ToString)
                i = i + 1
            Loop Until i = DT3.Rows.Count
        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Money Transfer IN: the amounts, the total and the client statement credit are stored
    ''' positive, with debit '0'.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Entry_Date = Now()

        If T_Amount_LBP.Text = "" And T_Amount_USD.Text = "" Then
            LocalizedMsgBox("Amount is mandatory!")
            Exit Sub
        Else
            If T_Amount_LBP.Text = "" Then
                T_Amount_LBP.Text = "0"
            End If
            If T_Amount_USD.Text = "" Then
                T_Amount_USD.Text = "0"
            End If
        End If


        'Calculating Amount In Specified Currency
        If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            Paid_Amount = CDbl(T_Amount_USD.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_Amount_LBP.Text)
        ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            Paid_Amount = CDbl(T_Amount_USD.Text) + (CDbl(T_Amount_LBP.Text) / Frm_Main.LBP_RATE_SELL)
        End If

        'Selecting the last receipt number
        sql = " select max(receipt_number) FROM Payment_Details  "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Drop.DataSource = dt
        Receipt_Number = DG_Drop.Item(0, 0).Value.ToString
        If Receipt_Number = "" Then
            Receipt_Number = "1"
        Else
            ' CInt of the previous maximum plus one is an Integer assigned to the String field, so
            ' 41 is stored as "42".
            Receipt_Number = CInt(DG_Drop.Item(0, 0).Value.ToString) + 1
        End If

        sql = "insert into payment_details (Warehouse,Receipt_Number,C_ID,O_Date,operation_day,operation_day_order_id,Shift_Id,O_ID,Total,type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount) " & _
            " values (@Warehouse,@Receipt_Number,@C_ID,@O_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'0',@Total,'CASH',@Amount_USD,@Amount_LBP,@Exchange_Rate,@Total_Amount)"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Warehouse", CB_Warehouse.Text)
        Add_Parameter("@Receipt_Number", Receipt_Number)
        Add_Parameter("@C_ID", C_ID)
        Add_Parameter("@O_Date", Entry_Date)
        Add_Parameter("@Operation_Day", Frm_Main.T_Operation_Day.Text)
        Add_Parameter("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
        Add_Parameter("@Shift_ID", Frm_Main.T_Shift_ID.Text)
        Add_Parameter("@Total", Paid_Amount)
        Add_Parameter("@Amount_USD", T_Amount_USD.Text)
        Add_Parameter("@Amount_LBP", T_Amount_LBP.Text)
        Add_Parameter("@Exchange_Rate", CStr(Frm_Main.LBP_RATE_SELL))
        Add_Parameter("@Total_Amount", Paid_Amount)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        sql = " Insert Into Client_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority)" & _
              " values (@Warehouse,@Entry_Date,'0',@Credit,'0','0','Money Transfer IN',@C_ID,@R_ID,'3')"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Warehouse", CB_Warehouse.Text)
        Add_Parameter("@Entry_Date", Entry_Date)
        ' Here the positive total goes to Credit, where the OUT handler puts a negative total in
        ' Debit.
        Add_Parameter("@Credit", Paid_Amount)
        Add_Parameter("@C_ID", C_ID)
        Add_Parameter("@R_ID", Receipt_Number)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        sql = "Insert into OMT_Details (Warehouse,Type,Entry_Date,operation_day,operation_day_order_id,Shift_Id,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount,Modified_By) " & _
            " values (@Warehouse,'Money Transfer IN',@Entry_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@Amount_USD,@Amount_LBP,@Exchange_Rate,@Total_Amount,@Modified_By)"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Warehouse", CB_Warehouse.Text)
        Add_Parameter("@Entry_Date", Entry_Date)
        Add_Parameter("@Operation_Day", Frm_Main.T_Operation_Day.Text)
        Add_Parameter("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
        Add_Parameter("@Shift_ID", Frm_Main.T_Shift_ID.Text)
        Add_Parameter("@Amount_USD", T_Amount_USD.Text)
        Add_Parameter("@Amount_LBP", T_Amount_LBP.Text)
        Add_Parameter("@Exchange_Rate", CStr(Frm_Main.LBP_RATE_SELL))
        Add_Parameter("@Total_Amount", Paid_Amount)
        Add_Parameter("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        If System.Configuration.ConfigurationManager.AppSettings.Get("Funds") = "True" Then
            Add_To_Funds()
        End If

        LocalizedMsgBox("Money Successfully Sent!")
        T_Amount_USD.Clear()
        T_Amount_LBP.Clear()
        T_Amount_USD.Focus()

    End Sub
    ''' <summary>
    ''' Builds the next Funds row from the newest one, changing only cashier cash by Paid_Amount,
    ''' then writes a Fund_Statement row that records the cashier balance before and after.
    ''' </summary>
    Sub Add_To_Funds()
        'Selecting Last Fund Transaction
        sql = "Select TOP (5) Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques from Funds order by ID desc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Drop.DataSource = dt
        ' Column indexes 0 to 3 follow the SELECT order Safe_Cash, Cashier_Cash, Safe_Cheques,
        ' Cashier_Cheques; an empty Funds table leaves no cell to read.
        Safe_Cash_Before = DG_Drop.Item(0, 0).Value.ToString
        Cashier_Cash_Before = DG_Drop.Item(1, 0).Value.ToString
        Safe_Cheques_Before = DG_Drop.Item(2, 0).Value.ToString
        Cashier_Cheques_Before = DG_Drop.Item(3, 0).Value.ToString


        ' Paid_Amount already carries the sign, so a cashier balance of 100000 becomes 80000 after
        ' an OUT of "-20000", or 120000 after an IN of "20000".
        Cashier_Cash_After = CDbl(Cashier_Cash_Before) + CDbl(Paid_Amount)
        Safe_Cheques_After = Safe_Cheques_Before
        Cashier_Cheques_After = Cashier_Cheques_Before
        sql = "Insert into funds(Warehouse,Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values " & _
                        "(@Warehouse,@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_Modified,@Modified_By)"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Warehouse", CB_Warehouse.Text)
        ' Safe cash and both cheque balances are copied forward unchanged, so only the cashier
        ' cash column moves between consecutive Funds rows.
        Add_Parameter("@Safe_Cash", Safe_Cash_Before)
        Add_Parameter("@Cashier_Cash", Cashier_Cash_After)
        Add_Parameter("@Safe_Cheques", Safe_Cheques_After)
        Add_Parameter("@Cashier_Cheques", Cashier_Cheques_After)
        Add_Parameter("@Last_Modified", Entry_Date)
        Add_Parameter("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' Notes holds the receipt number, which links this fund movement to its payment_details
        ' and Client_Statement rows; Name comes from the client looked up in Load.
        sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority)" & _
                  " values (@Warehouse,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Client RV',N'CASH',@Notes,'3')"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Warehouse", CB_Warehouse.Text)
        Add_Parameter("@Name", Client_Name)
        Add_Parameter("@Entry_Date", Entry_Date)
        Add_Parameter("@Debit", Paid_Amount)
        Add_Parameter("@Balance_Before", Cashier_Cash_Before)
        Add_Parameter("@Balance_After", Cashier_Cash_After)
        Add_Parameter("@Notes", Receipt_Number)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

End Class

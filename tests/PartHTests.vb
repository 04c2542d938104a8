' Part H: money transfer. Transfer types and fee configuration (Setup > Money Transfer), the full
' transfer screen (send / receive, cash or on account) when "Money Transfer Type" is Complex, the simple
' IN/OUT screen for any other type, and the money transfer report.
Imports System.Data.SqlClient

Public Class PartHTests

#Region "Helpers"

    Private Shared Function Num(v As Object) As Decimal
        If v Is Nothing OrElse IsDBNull(v) Then Return 0D
        Return CDec(v)
    End Function

    ''' <summary>
    ''' The client the transfer screens book to by default ("Money Transfer Client ID" = 1) and the warehouse.
    ''' Returns what takes the client away again when this test made it: a fresh database has no client 1, and the
    ''' sales screens of other parts' tests take client 1 ("Default Client ID") when it exists.
    ''' </summary>
    Private Shared Function EnsureMasterData() As Action
        Dim made = CInt(Db.Scalar("select count(*) from Clients where ID=1")) = 0
        If made Then
            Exec("SET IDENTITY_INSERT Clients ON; insert into Clients (ID,Name,Mobile,Email,address,MOF,Room,Remarks,Code,Fidelity_Discount,Account_Balance,Sessions,Delete_Flag) values (1,'Walk-in OMT','03000000','','','','','','OMT','0',0,0,'0'); SET IDENTITY_INSERT Clients OFF")
        End If
        If CInt(Db.Scalar("select count(*) from Setup_warehouses where Warehouse='Main'")) = 0 Then
            Exec("insert into Setup_warehouses (Warehouse,Account,Account_Cheques,Account_Secondary,Account_USD,Delete_Flag) values ('Main',0,0,0,0,'0')")
        End If
        If CInt(Db.Scalar("select count(*) from Funds")) = 0 Then
            Exec("insert into Funds (Warehouse,Safe_Cash,Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values ('Main',0,0,0,0,GETDATE(),'TEST')")
        End If
        Return Sub()
                   If made Then Exec("delete from Clients where ID=1")
               End Sub
    End Function

    ''' <summary>A money-transfer service account, as Setup > Accounts Services keeps it (part K owns that screen).</summary>
    Private Shared Function NewAccount(name As String, balance As Decimal) As String
        Exec("insert into Setup_Accounts_Services (Account,Balance,Delete_Flag,Money_Transfer) values (@p0,@p1,'0','1')", name, balance)
        Return Db.Scalar("select max(ID) from Setup_Accounts_Services where Account=@p0", name).ToString()
    End Function

    Private Shared Function NewClient(name As String, balance As Decimal) As String
        Exec("insert into Clients (Name,Mobile,Email,address,MOF,Room,Remarks,Code,Fidelity_Discount,Account_Balance,Sessions,Delete_Flag) values (@p0,'03111222','','Beirut','','','',@p0,'0',@p1,0,'0')", name, balance)
        Return Db.Scalar("select max(ID) from Clients where Name=@p0", name).ToString()
    End Function

    Private Shared Sub Shot(name As String)
        IO.Directory.CreateDirectory("/tmp/parth")
        Ui.Screenshot("/tmp/parth/" & name & ".png")
    End Sub

    ''' <summary>Adds a transfer type through Setup > Money Transfer > Type.</summary>
    Private Shared Function AddType(main As POS.Frm_Main, name As String) As List(Of String)
        Ui.Click(main.MI_Setup_Money_Transfer_Type)
        Dim f = Forms.Frm_Setup_Money_Transfer_Type
        f.T_General.Text = name
        Return Ui.Click(f.B_Add)
    End Function

    ''' <summary>Adds one fee rule through Setup > Money Transfer > Configuration.</summary>
    Private Shared Function AddRule(main As POS.Frm_Main, section As String, type As String, account As String, currency As String,
                                    flat As Boolean, min As String, max As String, rate As String, comission As String) As List(Of String)
        If Not Forms.Frm_Setup_Money_Transfer_Configuration.Visible Then Ui.Click(main.MoneyTransferConfigurationToolStripMenuItem)
        Dim f = Forms.Frm_Setup_Money_Transfer_Configuration
        Return Ui.Run(Sub()
                          f.CB_Section.Text = section
                          f.CB_Type.SelectedItem = type
                          f.CB_Account.SelectedItem = account
                          f.CB_Currency.Text = currency
                          If flat Then f.RB_Flat_Rate.Checked = True Else f.RB_Thresholds.Checked = True
                          If Not flat Then
                              f.T_Min.Text = min
                              f.T_Max.Text = max
                          End If
                          f.T_Rate.Text = rate
                          f.T_Comission.Text = comission
                          f.Button1.PerformClick()
                      End Sub)
    End Function

#End Region

#Region "H4 transfer types and fee configuration"

    <Fact>
    Public Sub H4_Types_And_Fee_Rules_Are_Kept_And_Checked()
        Dim main = Ui.OpenMain()
        Assert.True(main.MI_Setup_Money_Transfer_Type.Available)
        Dim t1 = Unique("WU"), t2 = Unique("MG"), acc = Unique("OMTACC")
        NewAccount(acc, 0)

        ' An empty type is refused; two types are added, the second twice (refused as existing).
        Assert.Contains("Type is mandatory", AddType(main, ""))
        Assert.Contains("Entry succeffuly Saved", AddType(main, t1))
        Assert.Contains("Entry succeffuly Saved", AddType(main, t2))
        Assert.Contains("Item already Exists!", AddType(main, t2))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Setup_Money_Transfer_Type where Type=@p0", t2)))
        Dim grid = Forms.Frm_Setup_Money_Transfer_Type.DG
        Assert.Contains(Enumerable.Range(0, grid.RowCount).Select(Function(r) If(grid(2, r).Value, "").ToString()), Function(s) s = t1)
        Shot("h4_types")
        CloseForm(Forms.Frm_Setup_Money_Transfer_Type)

        ' Fee rules: a flat rate for SEND and two thresholds for RECEIVE; a rule without a section is refused.
        Ui.Click(main.MoneyTransferConfigurationToolStripMenuItem)
        Dim cfg = Forms.Frm_Setup_Money_Transfer_Configuration
        Assert.Contains(t1, cfg.CB_Type.Items.Cast(Of Object).Select(Function(x) x.ToString()))
        Assert.Contains("Section is mandatory", AddRule(main, "", t1, acc, "USD", True, "", "", "5", "2"))
        AddRule(main, "SEND", t1, acc, "USD", True, "", "", "5", "2")
        AddRule(main, "RECEIVE", t1, acc, "USD", False, "0", "100", "3", "1")
        AddRule(main, "RECEIVE", t1, acc, "USD", False, "101", "1000", "7", "1")
        Dim tid = Db.Scalar("select ID from Setup_Money_Transfer_Type where Type=@p0", t1)
        Dim rules = Db.Query("select C.Section,C.Config_Type,C.Min,C.Max,C.Rate,C.Comission,C.Currency from Money_Transfer_Configuration C, Setup_Accounts_Services A where C.A_ID=A.ID and A.Account=@p0 and C.T_ID=@p1 order by C.Section desc, C.Min", acc, tid)
        Assert.Equal(3, rules.Rows.Count)
        Assert.Equal("SEND", rules.Rows(0)("Section").ToString())
        Assert.Equal("Flat Rate", rules.Rows(0)("Config_Type").ToString())
        Assert.Equal(0D, Num(rules.Rows(0)("Min")))
        Assert.Equal(99999999D, Num(rules.Rows(0)("Max")))
        Assert.Equal(5D, Num(rules.Rows(0)("Rate")))
        Assert.Equal("Thresholds", rules.Rows(1)("Config_Type").ToString())
        Assert.Equal(100D, Num(rules.Rows(1)("Max")))
        Assert.Equal(7D, Num(rules.Rows(2)("Rate")))
        Shot("h4_configuration")
        CloseForm(cfg)
    End Sub

    <Fact>
    Public Sub H4_Type_Update_Refuses_An_Existing_Type()
        Dim main = Ui.OpenMain()
        Dim t1 = Unique("WU"), t2 = Unique("MG")
        AddType(main, t1) : AddType(main, t2)
        Dim f = Forms.Frm_Setup_Money_Transfer_Type
        Dim pick = Sub(t As String)
                       Dim r = Enumerable.Range(0, f.DG.RowCount - 1).First(Function(i) f.DG(2, i).Value.ToString() = t)
                       f.DG.ClearSelection() : f.DG.CurrentCell = f.DG(2, r) : f.DG.Rows(r).Selected = True
                       Ui.Run(Sub() Ui.Raise(f, "DG_CellContentClick_1", f.DG, New DataGridViewCellEventArgs(0, r)))
                   End Sub
        pick(t2)
        f.T_General.Text = t1
        Assert.Contains("Item already Exists!", Ui.Click(f.B_Update))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Setup_Money_Transfer_Type where Type=@p0", t1)))
        pick(t2)
        f.T_General.Text = t2 & "R"
        Ui.Click(f.B_Update)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Setup_Money_Transfer_Type where Type=@p0", t2 & "R")))
        CloseForm(f)
    End Sub

#End Region

#Region "H1 full money transfer (Money Transfer Type = Complex) and H3 its report"

    <Fact>
    Public Sub H1_Complex_Send_In_Cash_And_On_Account_Receive_By_Threshold_And_Report()
        Dim dropClient = EnsureMasterData()
        Dim restore = ChangeSettings("Money Transfer Type", "Complex", "Sessions Counter Feature", "False")
        Try
            Dim main = Ui.OpenMain()
            Assert.True(main.B_Money_Transfer.Visible)
            Dim type = Unique("OMTT"), acc = Unique("OMTA")
            Dim aid = NewAccount(acc, 1000)
            AddType(main, type)
            CloseForm(Forms.Frm_Setup_Money_Transfer_Type)
            AddRule(main, "SEND", type, acc, "USD", True, "", "", "5", "2")
            AddRule(main, "RECEIVE", type, acc, "USD", False, "0", "100", "3", "1")
            AddRule(main, "RECEIVE", type, acc, "USD", False, "101", "1000", "7", "1")
            CloseForm(Forms.Frm_Setup_Money_Transfer_Configuration)
            Dim client = Unique("OMTCLIENT")
            Dim cid = NewClient(client, 200)

            ' The MONEY TRANSFER button opens the full screen.
            CloseForm(Forms.Frm_Operations_Money_Tranfer)
            Ui.Click(main.B_Money_Transfer)
            Dim f = Forms.Frm_Operations_Money_Tranfer
            Assert.True(f.Visible)
            Assert.False(Forms.Frm_Operations_OMT_IN_OUT.Visible)
            Assert.Contains(type, f.CB_S_Type.Items.Cast(Of Object).Select(Function(x) x.ToString()))

            ' Send 100 USD in cash (flat fee 5, fees not included): transfer, receipt, service account +100.
            Dim msgs = Ui.Run(Sub()
                                  f.CB_S_Account.SelectedItem = acc
                                  f.CB_S_Type.SelectedItem = type
                                  f.T_S_USD.Text = "100"
                              End Sub)
            Assert.Empty(msgs)
            Assert.Equal("5", f.T_S_Rate.Text)
            Assert.Equal("100", f.T_S_Total_Amount.Text)
            Assert.Equal("USD", f.T_S_Currency.Text)
            f.T_S_From.Text = "Sender One"
            f.T_S_To.Text = "Receiver One"
            Assert.Contains("Successfully Saved", Ui.Click(f.B_S_Cash))
            Dim mt = Db.Query("select * from Money_Transfers where A_ID=@p0 and Name_From='Sender One'", aid)
            Assert.Equal(1, mt.Rows.Count)
            Assert.Equal("Send Money", mt.Rows(0)("Tranfer_Type").ToString())
            Assert.Equal("CASH", mt.Rows(0)("Payment_Type").ToString())
            Assert.Equal(5D, Num(mt.Rows(0)("rate")))
            Assert.Equal(1100D, Num(Db.Scalar("select Balance from Setup_Accounts_Services where ID=@p0", aid)))
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from Service_Account_Statement where A_ID=@p0 and Reference='Add' and Balance_After=1100", aid)))
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from Payment_Details where C_ID=1 and Amount_USD=100 and type='CASH' and O_Date=@p0", mt.Rows(0)("Entry_Date"))))
            Assert.Equal("", f.T_S_USD.Text)

            ' On account without picking a client is refused; with a client picked in the lookup it goes to his account.
            ' Under Mono clearing the box's text keeps its selection, so the type is picked afresh.
            Ui.Run(Sub()
                       f.CB_S_Type.SelectedIndex = -1
                       f.CB_S_Type.SelectedItem = type
                       f.T_S_USD.Text = "40"
                   End Sub)
            Assert.Contains("Client Selection is mandatory for On Account Transfers", Ui.Click(f.B_S_On_Account))
            Ui.Click(f.BP_S_Load_Client)
            Assert.True(Forms.Frm_LookUp.Visible)
            PickInLookUp(client)
            Assert.Equal(cid, f.C_ID)
            Assert.Equal(client, f.T_Client_Name.Text)
            Assert.Contains("Successfully Saved", Ui.Click(f.B_S_On_Account))
            Assert.Equal(240D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from Client_Statement where C_ID=@p0 and Reference='Money Transfer' and Debit=40 and Balance_After=240", cid)))
            Assert.Equal(1140D, Num(Db.Scalar("select Balance from Setup_Accounts_Services where ID=@p0", aid)))

            ' Receive 150 USD: the second band (101-1000) gives a fee of 7; the service account pays out 150.
            Ui.Run(Sub()
                       f.CB_R_Account.SelectedItem = acc
                       f.CB_R_Type.SelectedItem = type
                       f.T_R_USD.Text = "150"
                   End Sub)
            Assert.Equal("7", f.T_R_Rate.Text)
            Assert.Equal("150", f.T_R_Total_Amount.Text)
            f.T_R_From.Text = "Abroad Sender"
            Assert.Contains("Money Successfully Paid", Ui.Click(f.Button3))
            Dim rcv = Db.Query("select * from Money_Transfers where A_ID=@p0 and Tranfer_Type='Receive Money'", aid)
            Assert.Equal(1, rcv.Rows.Count)
            Assert.Equal(7D, Num(rcv.Rows(0)("rate")))
            Assert.Equal(990D, Num(Db.Scalar("select Balance from Setup_Accounts_Services where ID=@p0", aid)))
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from Service_Account_Statement where A_ID=@p0 and Reference='Deduct' and Credit=150 and Balance_After=990", aid)))
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from Payment_Details where Amount_USD=-150 and O_Date=@p0", rcv.Rows(0)("Entry_Date"))))
            ' A receive without an amount is refused.
            Ui.Run(Sub()
                       f.CB_R_Type.SelectedIndex = -1
                       f.CB_R_Type.SelectedItem = type
                   End Sub)
            Assert.Contains("Amount is mandatory", Ui.Click(f.Button3))
            Shot("h1_money_transfer")

            ' H3 from the "Report" button: the complex search lists the three transfers of today.
            Ui.Click(f.Button2)
            Dim rep = Forms.Frm_Reports_OMT_Transactions
            Assert.True(rep.Visible)
            Assert.True(rep.B_Search_Complex.Visible)
            Assert.False(rep.B_Search_Simple.Visible)
            Ui.Click(rep.B_Search_Complex)
            Dim shown = Enumerable.Range(0, rep.DG_Details.RowCount).Where(Function(r) rep.DG_Details(2, r).Value IsNot Nothing AndAlso rep.DG_Details(2, r).Value.ToString() = acc).Count()
            Assert.Equal(3, shown)
            Assert.True(CInt(rep.T_Total_Transactions.Text) >= 3)
            ' Total Revenue adds the rows' revenue (column 12).
            Dim revenue = Enumerable.Range(0, rep.DG_Details.RowCount - 1).Sum(Function(r) CDbl(rep.DG_Details(12, r).Value))
            Assert.True(revenue > 0)
            Assert.Equal(revenue, CDbl(rep.T_Total_Revenue.Text), 6)
            Shot("h3_report_complex")
            CloseForm(rep)
            CloseForm(f)
        Finally
            restore()
            dropClient()
        End Try
    End Sub

    <Fact>
    Public Sub H1_Send_Is_Refused_Without_Account_Type_Or_Amount_And_Fees_Can_Be_Included()
        Dim dropClient = EnsureMasterData()
        Dim restore = ChangeSettings("Money Transfer Type", "Complex", "Sessions Counter Feature", "False")
        Try
            Dim main = Ui.OpenMain()
            Dim type = Unique("OMTF"), acc = Unique("OMTB")
            NewAccount(acc, 0)
            AddType(main, type)
            CloseForm(Forms.Frm_Setup_Money_Transfer_Type)
            AddRule(main, "SEND", type, acc, "USD", False, "0", "50", "2", "1")
            AddRule(main, "SEND", type, acc, "USD", False, "51", "500", "10", "1")
            CloseForm(Forms.Frm_Setup_Money_Transfer_Configuration)
            CloseForm(Forms.Frm_Operations_Money_Tranfer)
            Ui.Click(main.B_Money_Transfer)
            Dim f = Forms.Frm_Operations_Money_Tranfer

            ' Typing an amount before an account is chosen says so (when more than one account exists).
            If f.CB_S_Account.Items.Count > 1 Then
                Assert.Contains("Account is mandatory", Ui.Run(Sub() f.T_S_USD.Text = "5"))
                Assert.Contains("Account Selection is mandatory", Ui.Click(f.B_S_Cash))
            End If
            Ui.Run(Sub()
                       f.T_S_USD.Text = ""
                       f.CB_S_Account.SelectedItem = acc
                   End Sub)
            Assert.Contains("Type Selection is mandatory", Ui.Click(f.B_S_Cash))
            Ui.Run(Sub() f.CB_S_Type.SelectedItem = type)
            Assert.Contains("Amount is mandatory", Ui.Click(f.B_S_Cash))

            ' Thresholds: 40 falls in the first band (fee 2), 200 in the second (fee 10); multiplier 2 doubles the fee;
            ' with fees included the fee comes out of the amount sent.
            Ui.Run(Sub() f.T_S_USD.Text = "40")
            Assert.Equal("2", f.T_S_Rate.Text)
            Ui.Run(Sub()
                       f.T_S_USD.Text = "200"
                       f.T_S_Multiplier.Text = "2"
                       f.CB_S_Include_Fees.Checked = True
                   End Sub)
            Assert.Equal("20", f.T_S_Rate.Text)
            Assert.Equal("180", f.T_S_Total_Amount.Text)
            f.T_S_Remarks.Text = acc
            Assert.Contains("Successfully Saved", Ui.Click(f.B_S_Cash))
            Dim mt = Db.Query("select Include_Fees,AMT_Sent,Multiplier,rate from Money_Transfers where Remarks=@p0", acc)
            Assert.Equal(1D, Num(mt.Rows(0)("Include_Fees")))
            Assert.Equal("180", mt.Rows(0)("AMT_Sent").ToString())
            Assert.Equal("2", mt.Rows(0)("Multiplier").ToString())
            Assert.Equal(20D, Num(mt.Rows(0)("rate")))
            ' Saving resets the screen: multiplier back to 1, fees unticked.
            Assert.Equal("1", f.T_S_Multiplier.Text)
            Assert.False(f.CB_S_Include_Fees.Checked)
            CloseForm(f)
        Finally
            restore()
            dropClient()
        End Try
    End Sub

#End Region

#Region "H2 simple money transfer IN/OUT (any other type) and H3 its report"

    <Fact>
    Public Sub H2_Simple_Transfer_In_And_Out_And_Report()
        Dim dropClient = EnsureMasterData()
        Dim restore = ChangeSettings("Money Transfer Type", "Simple", "Sessions Counter Feature", "False")
        Try
            Dim main = Ui.OpenMain()
            If main.DAY_FLAG <> 1 Then Ui.Click(main.MI_Start_Day)
            CloseForm(Forms.Frm_Operations_OMT_IN_OUT)
            CloseForm(Forms.Frm_Operations_Money_Tranfer)
            Ui.Click(main.B_Money_Transfer)
            Dim f = Forms.Frm_Operations_OMT_IN_OUT
            Assert.True(f.Visible)
            Assert.False(Forms.Frm_Operations_Money_Tranfer.Visible)
            Assert.Equal("OMT", f.L_Name.Text)
            Dim user = Unique("U")
            Forms.Frm_Login.T_USER.Text = user

            ' No amount: refused, nothing written.
            Assert.Contains("Amount is mandatory!", Ui.Click(f.Button1))
            ' Send 20 USD (IN) and receive 30 USD + 15000 LBP (OUT, negated).
            f.T_Amount_USD.Text = "20"
            Assert.Contains("Money Successfully Sent!", Ui.Click(f.Button1))
            f.T_Amount_USD.Text = "30"
            f.T_Amount_LBP.Text = "15000"
            Assert.Contains("Money Successfully Received!", Ui.Click(f.B_OK))
            Dim rows = Db.Query("select Type,Amount_USD,Amount_LBP,Total_Amount from OMT_Details where Modified_By=@p0 order by ID", user.ToUpper())
            Assert.Equal(2, rows.Rows.Count)
            Assert.Equal("Money Transfer IN", rows.Rows(0)("Type").ToString())
            Assert.Equal(20D, Num(rows.Rows(0)("Amount_USD")))
            Assert.Equal("Money Transfer OUT", rows.Rows(1)("Type").ToString())
            Assert.Equal(-30D, Num(rows.Rows(1)("Amount_USD")))
            Assert.Equal(-15000D, Num(rows.Rows(1)("Amount_LBP")))
            Assert.True(Num(rows.Rows(1)("Total_Amount")) < -30D)
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from Client_Statement where C_ID=1 and Reference='Money Transfer IN' and Credit=20")))
            ' The receipts go to the open operation day and shift, where the day's cash and shift reports find them.
            Dim pd = Db.Query("select operation_day,Shift_Id from Payment_Details where C_ID=1 and O_Date in (select Entry_Date from OMT_Details where Modified_By=@p0)", user.ToUpper())
            Assert.Equal(2, pd.Rows.Count)
            Assert.All(pd.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(CDate(main.T_Operation_Day.Text) & "|" & main.T_Shift_ID.Text, CDate(r(0)) & "|" & r(1).ToString()))
            Assert.Equal("", f.T_Amount_USD.Text)
            ' On a day-first machine (en-GB) a transfer is stored with today's date too.
            f.T_Amount_USD.Text = "5"
            Assert.Contains("Money Successfully Sent!", InCulture("en-GB", Function() Ui.Click(f.Button1)))
            Assert.Equal(Today, CDate(Db.Scalar("select top 1 Entry_Date from OMT_Details where Modified_By=@p0 order by ID desc", user.ToUpper())).Date)
            Shot("h2_omt_in_out")

            ' H3 from Reports: the simple search shows the rows of today and totals them.
            Ui.Click(main.MI_Reports_OMT)
            Dim rep = Forms.Frm_Reports_OMT_Transactions
            Assert.True(rep.B_Search_Simple.Visible)
            Assert.False(rep.T_Total_Revenue.Visible)
            Ui.Click(rep.B_Search_Simple)
            Dim expected = Db.Query("select count(*),sum(Amount_USD) from OMT_Details where Entry_Date between @p0 and @p1", Today, Today.AddDays(1).AddSeconds(-1))
            Assert.Equal(CInt(expected.Rows(0)(0)), CInt(rep.T_Total_Transactions.Text))
            Assert.Equal(Num(expected.Rows(0)(1)), CDec(rep.T_Total_USD_Cash.Text))
            Shot("h3_report_simple")
            CloseForm(rep)
            CloseForm(f)
            Forms.Frm_Login.T_USER.Text = "ADMIN"
        Finally
            restore()
            dropClient()
        End Try
    End Sub

#End Region

End Class

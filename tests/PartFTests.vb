' Part F: client and supplier accounts, opened from the home screen's Accounts and Reports menus: client
' profile (new, update through the shared lookup, delete, its contacts list and medical summary), client
' details, client statement (print A4 / thermal, e-mail), consumption statistics, list of clients (print,
' SMS), accounts (new, update, statement, list), other contacts, service accounts and bank accounts.
Imports System.Data.SqlClient
Imports System.Reflection

Public Class PartFTests

#Region "Helpers"

    Private Shared Function Count(sql As String, ParamArray values() As Object) As Integer
        Return CInt(Db.Scalar(sql, values))
    End Function

    ''' <summary>The home screen, with no screen of this part left open by an earlier test.</summary>
    Private Shared Function Main() As POS.Frm_Main
        CloseAll("Frm_LookUp", "Frm_Accounts_Client_New", "Frm_Clients_List", "Frm_Client_Medical_Summary", "Frm_Accounts_Supplier_New",
                 "Frm_Print_Statement", "Frm_Print_Client_Thermal_Statement", "Frm_Print_Statement_Supplier", "Frm_Print_Statement_Supplier_Thermal")
        If Not Forms.Frm_Main.Visible Then Ui.OpenMain()
        Return Forms.Frm_Main
    End Function

    ''' <summary>Selects a grid row and presses its button column, as the user does.</summary>
    Private Shared Function ClickRow(form As Object, dg As DataGridView, handler As String, row As Integer, Optional col As Integer = 0) As List(Of String)
        Return Ui.Run(Sub()
                          dg.ClearSelection()
                          dg.CurrentCell = dg(If(dg.Columns(col).Visible, col, 1), row)
                          dg.Rows(row).Selected = True
                          Raise(form, handler, dg, New DataGridViewCellEventArgs(col, row))
                      End Sub)
    End Function

    ''' <summary>The grid row whose column col shows text.</summary>
    Private Shared Function RowOf(dg As DataGridView, col As Integer, text As String) As Integer
        For r = 0 To dg.RowCount - 1
            If dg.Rows(r).IsNewRow Then Continue For
            If If(dg(col, r).Value, "").ToString.Trim = text Then Return r
        Next
        Throw New Xunit.Sdk.XunitException("no row shows " & text & " in " & dg.Name)
    End Function

    Private Shared Function Column(dg As DataGridView, col As Integer) As List(Of String)
        Dim l As New List(Of String)
        For Each r As DataGridViewRow In dg.Rows
            If Not r.IsNewRow Then l.Add(If(r.Cells(col).Value, "").ToString.Trim)
        Next
        Return l
    End Function

    ''' <summary>Opens the shared lookup from a menu item and searches it; one match is taken by the lookup itself.</summary>
    Private Shared Function LookUp(item As ToolStripItem, text As String) As List(Of String)
        Ui.Click(item)
        Assert.True(Forms.Frm_LookUp.Visible, "the lookup did not open")
        Return Ui.Run(Sub()
                          Forms.Frm_LookUp.T_LookUp.Text = text
                          Forms.Frm_LookUp.B_Search.PerformClick()
                      End Sub)
    End Function

    ''' <summary>Types one key into a box, as the keyboard does; True when the box took it.</summary>
    Private Shared Function Key(box As Control, c As Char) As Boolean
        Dim e As New KeyPressEventArgs(c)
        Ui.Run(Sub() GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {e}))
        Return Not e.Handled
    End Function

    Private Shared Sub CloseForm(f As Form)
        If f IsNot Nothing AndAlso Not f.IsDisposed AndAlso f.Visible Then Ui.Run(Sub() f.Close())
    End Sub

    Private Shared Sub CloseAll(ParamArray names() As String)
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) names.Contains(x.Name)).ToList()
            CloseForm(f)
        Next
    End Sub

    ''' <summary>A picture of the screen for a person to look at, when PARTF_SHOTS names a folder.</summary>
    Private Shared Sub Shot(name As String)
        Dim dir = Environment.GetEnvironmentVariable("PARTF_SHOTS")
        If String.IsNullOrEmpty(dir) Then Return
        Ui.Pump(300)
        Ui.Screenshot(IO.Path.Combine(dir, name & ".png"))
    End Sub

    ''' <summary>
    ''' Sets an appSettings value for this run (as an installation would have it configured). Mono builds
    ''' AppSettings afresh from its loaded configuration on each read and does not reload the file, so the
    ''' value is set in that loaded configuration.
    ''' </summary>
    Private Shared Sub Setting(key As String, value As String)
        Dim system = GetType(Configuration.ConfigurationManager).GetField("configSystem", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim loaded = CType(system.GetType().GetProperty("Configuration", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(system), Configuration.Configuration)
        loaded.AppSettings.Settings(key).Value = value
        Assert.Equal(value, Configuration.ConfigurationManager.AppSettings.Get(key))
    End Sub

    Private Shared Function NewClientRow(name As String, mobile As String, Optional email As String = "") As Decimal
        Exec("insert into Clients (Name,Mobile,Mobile2,Email,address,Remarks,Fidelity_Discount,Code,Groups,Club_Member,Room,Nationality,MOF,Bday_Flag,Bday_Date,DOB,Reset_Date,Account_Balance,Account_Balance_Room,Sessions,Delete_Flag) " &
             "values (@p0,@p1,'',@p2,'Beirut','','0','','','0','','','','0',GETDATE(),GETDATE(),DATEADD(month,-1,GETDATE()),0,0,0,'0')", name, mobile, email)
        Return CDec(Db.Scalar("select max(ID) from Clients where Name=@p0", name))
    End Function

    ''' <summary>A sale of one line to a client, as the sales screen leaves it in Order_Main / Order_Details.</summary>
    Private Shared Sub NewSale(clientId As Decimal, invoice As Integer, description As String, type As String, price As Decimal, discount As Decimal)
        Dim barcode = Unique("B")
        Exec("insert into Stock (Barcode,Description,Category,QTY,Cost_Price_USD,delete_Flag,Entry_Date) values (@p0,@p1,'GEN',10,1,'0',GETDATE())", barcode, description)
        Dim itemId = CDec(Db.Scalar("select max(id) from Stock where Barcode=@p0", barcode))
        Dim at = Now.AddSeconds(-5 - invoice Mod 50)
        Exec("insert into Order_Main (C_ID,O_ID,I_ID,O_Date,discount,Total,O_Status,delete_flag,Operation_Day) values (@p0,@p1,@p1,@p2,@p3,@p4,'1','0',@p2)", clientId, invoice, at, discount, price)
        Exec("insert into Order_Details (O_ID,O_Date,Item_id,Description,Price,Cost_Price,Qty,Total_Price,Item_Discount,final_price,Category,Type,delete_flag,C_ID) values (@p0,@p1,@p2,@p3,@p4,1,1,@p4,0,@p4,'GEN',@p5,'0',@p6)", invoice, at, itemId, description, price, type, clientId)
    End Sub

#End Region

#Region "F1: new client, client profile, contacts list, medical summary"

    <Fact>
    Public Sub F1_NewClient_FromTheMenu_IsSaved_AndMandatoryAndDuplicateMobileAreRefused()
        Dim m = Main()
        Dim a = Unique("CliA"), b = Unique("CliB")
        Dim mobA = Unique("7").Substring(0, 8), mobB = "8" & mobA.Substring(1)
        Exec("insert into Setup_Group (Groups,Discount,Delete_Flag) values (@p0,12,'0')", a & "G")

        Ui.Click(m.NewClientToolStripMenuItem)
        Dim f = Forms.Frm_Accounts_Client_New
        Assert.True(f.Visible)
        Assert.True(f.B_Save.Enabled)
        Assert.False(f.B_Update.Enabled)
        Assert.Contains(a & "G", f.CB_Group.Items.Cast(Of Object).Select(Function(x) x.ToString))
        Assert.Contains("Name Is Mandatory", Ui.Click(f.B_Save))
        f.T_Name.Text = a
        Assert.Contains("Mobile Is Mandatory", Ui.Click(f.B_Save))
        f.T_Mobile.Text = mobA : f.T_Mobile_2.Text = "01234567" : f.T_EMAIL.Text = "a@example.com"
        f.T_Address.Text = "Hamra street" : f.T_Remarks.Text = "VIP" : f.T_Code.Text = a & "C"
        f.T_Room.Text = "12" : f.T_MOF.Text = "MOF1" : f.CB_Nationality.Text = "Lebanese"
        f.CB_Group.Text = a & "G"
        f.CB_Club.Checked = True : f.CB_Birthday.Checked = True
        f.DTP_DOB.Value = New Date(1990, 5, 17)
        ' Fidelity takes the group's discount.
        f.CB_Fidelity.Checked = True
        Assert.True(f.T_Discount.Visible)
        Assert.Equal(12D, CDec(f.T_Discount.Text))
        Shot("F1_new")
        Assert.Contains("Client successfully Saved", Ui.Click(f.B_Save))
        Assert.False(f.Visible)

        Dim r = Db.Query("select * from Clients where Name=@p0", a).Rows
        Assert.Equal(1, r.Count)
        Assert.Equal(mobA, r(0)("Mobile").ToString)
        Assert.Equal("01234567", r(0)("Mobile2").ToString)
        Assert.Equal("a@example.com", r(0)("Email").ToString)
        Assert.Equal("Hamra street", r(0)("address").ToString)
        Assert.Equal(a & "C", r(0)("Code").ToString)
        Assert.Equal(a & "G", r(0)("Groups").ToString)
        Assert.Equal(12D, CDec(r(0)("Fidelity_Discount")))
        Assert.Equal("Lebanese", r(0)("nationality").ToString)
        Assert.Equal("1", r(0)("Club_Member").ToString.Trim)
        Assert.Equal("1", r(0)("bday_flag").ToString.Trim)
        Assert.Equal(New Date(1990, 5, 17), CDate(r(0)("DOB")).Date)
        Assert.Equal(0D, CDec(r(0)("Account_Balance")))
        Assert.Equal("0", r(0)("Delete_Flag").ToString.Trim)

        ' A second client, and one with the first one's mobile, which is refused.
        Ui.Click(m.NewClientToolStripMenuItem)
        f = Forms.Frm_Accounts_Client_New
        f.T_Name.Text = b : f.T_Mobile.Text = mobA
        Assert.Contains("Client Already Exists", Ui.Click(f.B_Save))
        f.T_Mobile.Text = mobB
        Assert.Contains("Client successfully Saved", Ui.Click(f.B_Save))
        Assert.Equal(1, Count("select count(*) from Clients where Name=@p0 and Mobile=@p1 and Fidelity_Discount='0'", b, mobB))
    End Sub

    <Fact>
    Public Sub F1_ClientProfile_ThroughTheLookUp_IsUpdated_KeepsItsFlags_AndIsDeleted()
        Dim m = Main()
        Dim a = Unique("Prof")
        Dim mob = Unique("3").Substring(0, 8)
        ' The client is made through the program's own form.
        Ui.Click(m.NewClientToolStripMenuItem)
        Dim f = Forms.Frm_Accounts_Client_New
        f.T_Name.Text = a : f.T_Mobile.Text = mob : f.CB_Club.Checked = True : f.CB_Birthday.Checked = True
        f.DTP_DOB.Value = New Date(1985, 2, 3)
        Ui.Click(f.B_Save)
        Dim id = CDec(Db.Scalar("select ID from Clients where Name=@p0", a))

        ' Accounts > Clients > Update Client Profile: the name and Enter; one match opens the profile at once.
        Ui.Click(m.UpdateClientToolStripMenuItem)
        Forms.Frm_LookUp.T_LookUp.Text = a
        Key(Forms.Frm_LookUp.T_LookUp, ChrW(13))
        f = Forms.Frm_Accounts_Client_New
        Assert.True(f.Visible, "the profile did not open")
        Assert.False(Forms.Frm_LookUp.Visible)
        Assert.Equal(CStr(id), f.T_ID.Text)
        Assert.True(f.T_ID.Visible)
        Assert.Equal(a, f.T_Name.Text)
        Assert.Equal(mob, f.T_Mobile.Text)
        Assert.True(f.CB_Club.Checked, "club member not shown")
        Assert.True(f.CB_Birthday.Checked)
        Assert.Equal(New Date(1985, 2, 3), f.DTP_DOB.Value.Date)
        Assert.False(f.B_Save.Enabled)
        Assert.True(f.B_Update.Enabled)
        Shot("F1_profile")

        ' An emptied name is refused; answering No leaves the row alone.
        f.T_Name.Text = ""
        Assert.Contains("Name Is Mandatory", Ui.Click(f.B_Update))
        f.T_Name.Text = a & "X" : f.T_Address.Text = "Jounieh" : f.T_Remarks.Text = "moved"
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Click(f.B_Update)
        Assert.Equal(a, Db.Scalar("select Name from Clients where ID=@p0", id).ToString)
        Assert.Contains("Client Successfully Updated", Ui.Click(f.B_Update))
        Dim r = Db.Query("select * from Clients where ID=@p0", id).Rows(0)
        Assert.Equal(a & "X", r("Name").ToString)
        Assert.Equal("Jounieh", r("address").ToString)
        Assert.Equal("moved", r("Remarks").ToString)
        Assert.Equal("1", r("Club_Member").ToString.Trim)
        Assert.Equal(New Date(1985, 2, 3), CDate(r("DOB")).Date)

        ' Deleted: the row stays, flagged, and the lookup no longer finds it.
        LookUp(m.UpdateClientToolStripMenuItem, a & "X")
        f = Forms.Frm_Accounts_Client_New
        Assert.Contains("Client Successfully Deleted", Ui.Click(f.B_Delete))
        r = Db.Query("select * from Clients where ID=@p0", id).Rows(0)
        Assert.Equal("1", r("Delete_Flag").ToString.Trim)
        Assert.Equal("ADMIN", r("Delete_User").ToString)
        ' With no match the lookup offers a new client with the typed name.
        LookUp(m.UpdateClientToolStripMenuItem, a & "X")
        Assert.True(Forms.Frm_Accounts_Client_New.Visible)
        Assert.Equal(a & "X", Forms.Frm_Accounts_Client_New.T_Name.Text)
        Assert.True(Forms.Frm_Accounts_Client_New.B_Save.Enabled)
        CloseAll("Frm_Accounts_Client_New", "Frm_LookUp")
    End Sub

    <Fact>
    Public Sub F1_ProfileRules_KeysDiscountAndClientsWithoutDates()
        Dim m = Main()
        ' A client saved with no dates (as an import leaves it) still opens in the profile.
        Dim a = Unique("Imp")
        Exec("insert into Clients (Name,Mobile,Fidelity_Discount,Delete_Flag) values (@p0,'70999888','7','0')", a)
        LookUp(m.UpdateClientToolStripMenuItem, a)
        Dim f = Forms.Frm_Accounts_Client_New
        Assert.True(f.Visible, "the profile did not open")
        Assert.True(f.CB_Fidelity.Checked)
        ' The callers keep the discount hidden; ticking Fidelity again shows it, unticking clears it.
        Assert.False(f.T_Discount.Visible)
        f.CB_Fidelity.Checked = False
        Assert.Equal("0", f.T_Discount.Text)
        f.CB_Fidelity.Checked = True
        Assert.True(f.T_Discount.Visible)
        ' Mobiles take digits only, a discount no more than 100, names no quote.
        Assert.False(Key(f.T_Mobile, "a"c))
        Assert.True(Key(f.T_Mobile, "5"c))
        f.T_Discount.Text = "10"
        Assert.True(Key(f.T_Discount, "0"c))
        f.T_Discount.Text = "100"
        Assert.False(Key(f.T_Discount, "1"c))
        Assert.False(Key(f.T_Name, "'"c))
        f.T_Discount.Text = "15"
        Ui.Click(f.B_Update)
        Dim r = Db.Query("select Fidelity_Discount,bday_flag,ID from Clients where Name=@p0", a).Rows(0)
        Assert.Equal(15D, CDec(r(0)))
        Assert.Equal("0", r(1).ToString.Trim)

        ' A caller that fills the profile itself (the sales, quotation and reservation screens tick
        ' Fidelity from the code column) may leave the box unticked: the client's discount stays.
        f = Forms.Frm_Accounts_Client_New
        f.B_Save.Enabled = False : f.B_Update.Enabled = True : f.B_Delete.Enabled = True
        f.L_Discount.Visible = False : f.T_Discount.Visible = False : f.CB_Fidelity.Checked = False
        f.L_Client_ID.Visible = True : f.T_ID.Text = r(2).ToString
        f.T_Name.Text = a : f.T_Mobile.Text = "70999888" : f.T_Discount.Text = "15" : f.T_Remarks.Text = "seen"
        Ui.Run(Sub() f.Show())
        Assert.Contains("Client Successfully Updated", Ui.Click(f.B_Update))
        r = Db.Query("select Fidelity_Discount,Remarks from Clients where Name=@p0", a).Rows(0)
        Assert.Equal(15D, CDec(r(0)))
        Assert.Equal("seen", r(1).ToString)
    End Sub

    <Fact>
    Public Sub F1_Profile_OpensTheClientsContactsList_AndTheMedicalSummary()
        Dim m = Main()
        Dim a = Unique("Fam")
        Dim id = NewClientRow(a, Unique("1").Substring(0, 8))
        LookUp(m.UpdateClientToolStripMenuItem, a)
        Dim f = Forms.Frm_Accounts_Client_New
        Assert.True(f.B_Clients_List.Enabled)

        Ui.Click(f.B_Clients_List)
        Dim l = Forms.Frm_Clients_List
        Assert.True(l.Visible)
        Assert.Equal(a, l.T_Parent_Name.Text)
        Assert.Contains("Name is Mandatory", Ui.Click(l.B_Add))
        l.T_Name.Text = "Son of " & a
        Assert.Contains("Mobile is Mandatory", Ui.Click(l.B_Add))
        l.T_Mobile.Text = "70111222"
        Assert.Contains("Successfully Added", Ui.Click(l.B_Add))
        l.T_Name.Text = "Wife of " & a : l.T_Mobile.Text = "70111333" : l.CB_Birthday.Checked = True
        Ui.Click(l.B_Add)
        Assert.Equal(2, Count("select count(*) from Clients_List where C_ID=@p0 and delete_flag='0'", id))
        Assert.Equal("1", Db.Scalar("select Bday_Flag from Clients_List where Name=@p0", "Wife of " & a).ToString.Trim)
        Assert.Equal("0", Db.Scalar("select Bday_Flag from Clients_List where Name=@p0", "Son of " & a).ToString.Trim)
        Assert.Equal(2, l.DG.RowCount - 1)
        Shot("F1_list")
        ' A click on a name is no delete.
        Assert.Empty(ClickRow(l, l.DG, "DG_CellContentClick", RowOf(l.DG, 2, "Son of " & a), 2))
        Assert.Equal(2, Count("select count(*) from Clients_List where C_ID=@p0 and delete_flag='0'", id))
        ' The grid's button removes a contact.
        Dim row = RowOf(l.DG, 2, "Son of " & a)
        Assert.Contains("Client Successfully Deleted", ClickRow(l, l.DG, "DG_CellContentClick", row))
        Assert.Equal(1, Count("select count(*) from Clients_List where C_ID=@p0 and delete_flag='0'", id))
        CloseForm(l)

        Ui.Click(f.B_Medical_Summary)
        Dim s = Forms.Frm_Client_Medical_Summary
        Assert.True(s.Visible)
        Assert.Equal("Notes", s.L1.Text)
        s.T_Note1.Text = "none" : s.T_Note2.Text = "dry" : s.T_Note3.Text = "aspirin" : s.T_Note4.Text = "latex"
        Assert.Contains("Client Details successfully Saved", Ui.Click(s.B_Save))
        ' Saved again, the one row is rewritten.
        Ui.Click(f.B_Medical_Summary)
        s = Forms.Frm_Client_Medical_Summary
        Assert.Equal("aspirin", s.T_Note3.Text)
        s.T_Note4.Text = "nuts"
        Ui.Click(s.B_Save)
        Dim r = Db.Query("select Note1,Note2,Note3,Note4 from Clients_Medical_Summary where C_ID=@p0", id).Rows
        Assert.Equal(1, r.Count)
        Assert.Equal("nuts", r(0)("Note4").ToString)
        CloseAll("Frm_Accounts_Client_New")
    End Sub

#End Region

#Region "F2-F5: client details, statement, consumption, list of clients"

    <Fact>
    Public Sub F1_ProfileFromTheSalesScreen_TicksFidelityByTheClientsDiscountNotItsCode()
        Dim m = Main()
        Dim a = Unique("Fid"), b = Unique("Fie")
        Dim ida = NewClientRow(a, "76000222"), idb = NewClientRow(b, "76000333")
        Exec("update Clients set Fidelity_Discount=10,Code='0' where ID=@p0", ida)
        Exec("update Clients set Code='C7' where ID=@p0", idb)
        ' Sales need an open day (Day > Start Day).
        If Not m.P1.Enabled Then Ui.Click(m.MI_Start_Day)
        Ui.Click(m.B_Sales_New)
        Dim s = Forms.Frm_Operations_New
        Try
            Assert.True(s.Visible)
            For Each c In {Tuple.Create(a, True), Tuple.Create(b, False)}
                Ui.Click(s.BP_Load_Supplier)
                Ui.Run(Sub()
                           Forms.Frm_LookUp.T_LookUp.Text = c.Item1
                           Forms.Frm_LookUp.B_Search.PerformClick()
                       End Sub)
                Assert.Equal(c.Item1, s.T_Client_Name.Text)
                Ui.Run(Sub() Raise(s, "T_Client_Name_DoubleClick", s.T_Client_Name, EventArgs.Empty))
                Dim f = Forms.Frm_Accounts_Client_New
                Assert.True(f.Visible)
                Assert.Equal(c.Item2, f.CB_Fidelity.Checked)
                CloseForm(f)
            Next
        Finally
            Exec("delete from Order_Buffer where Counter=@p0", Forms.Frm_Main.Counter & "")
            Ui.Run(Sub() Forms.Frm_Operations_New = Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub F2_ClientDetails_ShowTheClientsSalesAndVisits()
        Dim m = Main()
        Dim a = Unique("Det")
        Dim id = NewClientRow(a, "03111222")
        Dim inv = CInt(Unique("").Substring(3))
        NewSale(id, inv, "Facial " & a, "SERVICE", 50D, 10D)
        NewSale(id, inv + 1, "Cream " & a, "STOCK", 20D, 0D)
        ' A deleted order is no visit.
        NewSale(id, inv + 2, "Gone " & a, "SERVICE", 30D, 0D)
        Exec("update Order_Main set delete_flag='1' where C_ID=@p0 and I_ID=@p1", id, inv + 2)
        LookUp(m.ClientDetailsToolStripMenuItem, a)
        Dim f = Forms.Frm_Reports_Client_Details
        Assert.True(f.Visible)
        Assert.StartsWith(a & " - Balance:", f.T_Client_Name.Text)
        Dim descriptions = Column(f.DG, 3)
        Assert.Contains("Facial " & a, descriptions)
        Assert.Contains("Cream " & a, descriptions)
        ' 50 less 10% plus 20.
        Assert.Equal(65D, CDec(f.T_CASH.Text))
        Assert.Equal(5D, CDec(f.T_Discounted_Amounts.Text))
        Assert.Equal("2", f.T_Count_Visits.Text)
        Shot("F2")
        f.RB_Services.Checked = True
        Ui.Click(f.B_Search)
        Assert.Equal({"Facial " & a}.ToList, Column(f.DG, 3))
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub F3_ClientStatement_IsListedAndPrinted_OnA4AndThermal_AndMailed()
        Dim m = Main()
        Dim a = Unique("Stm")
        Dim mail = a.ToLower & "@example.com"
        Dim id = NewClientRow(a, "03222333", mail)
        Exec("update Clients set Account_Balance=70 where ID=@p0", id)
        Exec("insert into Client_Statement (Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values ('Main',GETDATE(),100,0,0,100,'INV',@p0,'15',1)", id)
        Exec("insert into Client_Statement (Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values ('Main',GETDATE(),0,30,100,70,'RV',@p0,'16',2)", id)
        Exec("insert into Client_Statement (Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values ('Main',DATEADD(day,-40,GETDATE()),5,0,0,5,'OLD',@p0,'1',1)", id)

        LookUp(m.ClientStatementToolStripMenuItem, a)
        Dim f = Forms.Frm_Accounts_Client_Statement
        Assert.True(f.Visible)
        Assert.Equal(CStr(id), f.T_Client_ID.Text)
        f.DTP_From.Value = Today.AddDays(-7)
        Ui.Click(f.B_Search)
        Assert.Equal({"INV", "RV"}.ToList, Column(f.DG, 1))
        Assert.Equal("70.00", f.T_Account.Text)
        Shot("F3_statement")

        Ui.Click(f.B_Print)
        Dim z = Db.Query("select Client_ID,NAME,Account_Balance from Z_Statement").Rows
        Assert.Equal(1, z.Count)
        Assert.Equal(id, CDec(z(0)(0)))
        Assert.Equal(a.ToUpper, z(0)(1).ToString)
        Assert.Equal({"INV / 15", "RV / 16"}.ToList, Db.Query("select INV_REC from Z_Statement_Details").Rows.Cast(Of DataRow).Select(Function(x) x(0).ToString).ToList)
        Dim p = Forms.Frm_Print_Statement
        Assert.True(p.Visible, "the A4 statement did not show")
        Shot("F3_print")

        ' E-mail: the statement goes out as a PDF to the client's address.
        Dim dir = Configuration.ConfigurationManager.AppSettings.Get("Invoice_Directory")
        Dim before = If(IO.Directory.Exists(dir), IO.Directory.GetFiles(dir, "STMNT*.pdf").Length, 0)
        Assert.Equal(mail, p.Email)
        Ui.Click(p.B_Email)
        Assert.True(IO.Directory.GetFiles(dir, "STMNT*.pdf").Length > before, "no PDF written")
        Assert.False(p.Visible)

        ' Any other "Print Statement" setting prints on the receipt printer, or shows the thermal layout.
        ' (It prints and closes, or shows the statement when printing fails.)
        Setting("Print Statement", "Thermal")
        Try
            Forms.m_Frm_Print_Client_Thermal_Statement = Nothing
            Forms.m_Frm_Print_Statement = Nothing
            Ui.Click(f.B_Print)
            Assert.True(Forms.m_Frm_Print_Client_Thermal_Statement IsNot Nothing, "no thermal print; setting=" & Configuration.ConfigurationManager.AppSettings.Get("Print Statement") & " A4 form: " & (Forms.m_Frm_Print_Statement IsNot Nothing))
            Assert.Null(Forms.m_Frm_Print_Statement)
        Finally
            Setting("Print Statement", "A4")
        End Try
        CloseAll("Frm_Print_Client_Thermal_Statement", "Frm_Accounts_Client_Statement")
    End Sub

    <Fact>
    Public Sub F4_ConsumptionStats_SumTheGroupsClients_AndResetTheCounter()
        Dim m = Main()
        Dim a = Unique("Con"), g = Unique("CG")
        Exec("insert into Setup_Group (Groups,Discount,Delete_Flag) values (@p0,0,'0')", g)
        Dim id = NewClientRow(a, "03333444")
        Dim id2 = NewClientRow(a & "b", "03333445")
        ' Lines dated before a client's Reset_Date are left out: the counters start an hour back.
        Exec("update Clients set Groups=@p0,Reset_Date=@p3 where ID in (@p1,@p2)", g, id, id2, Now.AddHours(-1))
        Dim inv = CInt(Unique("").Substring(3)) + 500000
        NewSale(id, inv, "Massage", "SERVICE", 40D, 0D)
        NewSale(id, inv + 1, "Soap", "STOCK", 10D, 50D)
        NewSale(id2, inv + 2, "Soap", "STOCK", 8D, 0D)

        Ui.Click(m.ClientsConsumptionStatsToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Clients_Consumption_Stats
        Assert.True(f.Visible)
        f.CB_Group.Text = g
        Ui.Click(f.B_Load)
        Assert.Equal(2, f.DG.RowCount - 1)
        Dim r = RowOf(f.DG, 2, a)
        Assert.Equal(45D, CDec(f.DG("TotalConsumption", r).Value))
        Assert.Equal(2D, CDec(f.DG("TotalVisits", r).Value))
        f.RB_Services.Checked = True
        Ui.Click(f.B_Load)
        Assert.Equal(40D, CDec(f.DG("TotalConsumption", RowOf(f.DG, 2, a)).Value))
        Shot("F4")

        ' Reset: the counter starts again from now, so the client drops out.
        Dim before = CDate(Db.Scalar("select Reset_Date from Clients where ID=@p0", id))
        Assert.Contains("Cliet Counter Successfully Reset", ClickRow(f, f.DG, "DG_CellContentClick", RowOf(f.DG, 2, a), f.Reset.Index))
        Assert.True(CDate(Db.Scalar("select Reset_Date from Clients where ID=@p0", id)) > before)
        Assert.DoesNotContain(a, Column(f.DG, 2))
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub F5_ListOfClients_IsPrinted_AndTexted()
        Dim m = Main()
        Dim a = Unique("Lst")
        NewClientRow(a & "1", "03444555")
        NewClientRow(a & "2", "71444556")
        Exec("update Clients set Account_Balance=25 where Name=@p0", a & "2")
        Dim sender = Unique("SND")
        Exec("insert into Setup_Sender_Id (Sender_Id) values (@p0)", sender)

        Ui.Click(m.ListOfClientsToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Clients
        Assert.True(f.Visible)
        f.T_LookUp.Text = a
        Ui.Click(f.B_Search)
        Assert.Equal({a & "1", a & "2"}.ToList, Column(f.DG, 1))
        Assert.Equal("2", f.T_Total_Clients.Text)
        Assert.Equal(25D, CDec(f.T_Total.Text))
        ' Only clients who owe.
        f.CB_QTY_Greater_Zero.Checked = True
        Ui.Click(f.B_Search)
        Assert.Equal({a & "2"}.ToList, Column(f.DG, 1))
        f.CB_Qty_All.Checked = True
        Ui.Click(f.B_Search)

        Ui.Click(f.B_Print_Report)
        Assert.Equal({a & "1", a & "2"}.ToList, Db.Query("select Name from Z_Clients order by Name").Rows.Cast(Of DataRow).Select(Function(x) x(0).ToString).ToList)
        Assert.True(Forms.Frm_Print_Clients_DS.Visible)
        Shot("F5_print")
        CloseForm(Forms.Frm_Print_Clients_DS)
        ' A grand total of a thousand or more ("2,500.00" on screen) is staged as the number.
        Exec("update Clients set Account_Balance=2500 where Name=@p0", a & "2")
        Ui.Click(f.B_Search)
        Assert.Empty(Ui.Click(f.B_Print_Report))
        Assert.Equal(2500D, CDec(Db.Query("select max(total) from Z_Clients").Rows(0)(0)))
        CloseForm(Forms.Frm_Print_Clients_DS)

        ' SMS to the list (its box is ticked again to show the SMS panel): body and sender are required;
        ' each client gets one message.
        f.CB_SEND_SMS.Checked = False : f.CB_SEND_SMS.Checked = True
        f.T_SMS_Body.Text = ""
        Assert.Contains("SMS Body is mandatory", Ui.Click(f.Button3))
        f.T_SMS_Body.Text = "Offer " & a
        Assert.Contains(sender, f.CB_Sender_ID.Items.Cast(Of Object).Select(Function(x) x.ToString))
        f.CB_Sender_ID.SelectedItem = sender
        f.CB_SMS_Client_Name.Checked = True
        Assert.Contains("SMS Sending in Progress...Press Ok and Wait", Ui.Click(f.Button3))
        Dim rows = Db.Query("select Mobile_Number,SMS_Body from Bulk_SMS_Details where Sender_ID=@p0 order by Mobile_Number", sender).Rows
        Assert.Equal(2, rows.Count)
        Assert.Equal("9613444555", rows(0)(0).ToString)
        Assert.Equal("96171444556", rows(1)(0).ToString)
        Assert.Equal("Dear " & a & "1, Offer " & a, rows(0)(1).ToString)
    End Sub

    <Fact>
    Public Sub F5_ListOfClients_TextsNobody_AfterASearchThatFindsNone()
        Dim m = Main()
        Dim sender = Unique("SNE")
        Exec("insert into Setup_Sender_Id (Sender_Id) values (@p0)", sender)
        Ui.Click(m.ListOfClientsToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Clients
        f.T_LookUp.Text = Unique("Nobody")
        Ui.Click(f.B_Search)
        f.CB_SEND_SMS.Checked = False : f.CB_SEND_SMS.Checked = True
        f.T_SMS_Body.Text = "Offer"
        f.CB_Sender_ID.SelectedItem = sender
        Assert.Contains("SMS Sending in Progress...Press Ok and Wait", Ui.Click(f.Button3))
        Assert.Equal(0, Count("select count(*) from Bulk_SMS_Details where Sender_ID=@p0", sender))
    End Sub

#End Region

#Region "F6-F9: accounts, their statement and list"

    <Fact>
    Public Sub F6_F7_NewAccount_IsSaved_AndUpdatedThroughTheLookUp()
        Dim m = Main()
        Dim a = Unique("Sup"), b = Unique("Oth")
        Ui.Click(m.NewSupplierToolStripMenuItem)
        Dim f = Forms.Frm_Accounts_Supplier_New
        Assert.True(f.Visible)
        Assert.Contains("Name Is Mandatory", Ui.Click(f.B_Save))
        f.T_Name.Text = a
        Assert.Contains("Type Is Mandatory", Ui.Click(f.B_Save))
        f.CB_Type.SelectedItem = "Supplier"
        f.T_Mobile.Text = "03555666" : f.T_Phone.Text = "01555666" : f.T_EMAIL.Text = "s@example.com"
        f.T_Address.Text = "Dora" : f.T_MOF.Text = "123" : f.T_Remarks.Text = "paper"
        Shot("F6")
        Assert.Contains("Supplier successfully Saved", Ui.Click(f.B_Save))
        Ui.Click(m.NewSupplierToolStripMenuItem)
        f = Forms.Frm_Accounts_Supplier_New
        f.T_Name.Text = a : f.CB_Type.SelectedItem = "Supplier" : f.T_Mobile.Text = "03555666"
        Assert.Contains("Supplier Already Exists", Ui.Click(f.B_Save))
        f.T_Name.Text = b : f.CB_Type.SelectedItem = "Other"
        Assert.Contains("Supplier successfully Saved", Ui.Click(f.B_Save))
        Dim r = Db.Query("select * from Suppliers where Name=@p0", a).Rows(0)
        Assert.Equal("Supplier", r("Type").ToString)
        Assert.Equal("Dora", r("address").ToString)
        Assert.Equal("123", r("MOF").ToString)
        Assert.Equal(0D, CDec(r("account_balance")))
        Assert.Equal("Other", Db.Scalar("select Type from Suppliers where Name=@p0", b).ToString)

        ' F7: Accounts > Update Account Information.
        LookUp(m.UpdateAccountInformationToolStripMenuItem, a)
        f = Forms.Frm_Accounts_Supplier_New
        Assert.True(f.Visible)
        Assert.Equal(r("ID").ToString, f.T_S_ID.Text)
        Assert.Equal("Dora", f.T_Address.Text)
        Assert.Equal("03555666", f.T_Mobile.Text)
        Assert.Equal("Supplier", f.CB_Type.Text)
        f.T_Address.Text = "Sin el Fil" : f.T_Phone.Text = "01999888"
        Assert.Contains("Supplier Successfully Updated", Ui.Click(f.B_Update))
        r = Db.Query("select * from Suppliers where Name=@p0", a).Rows(0)
        Assert.Equal("Sin el Fil", r("address").ToString)
        Assert.Equal("01999888", r("Phone").ToString)
        LookUp(m.UpdateAccountInformationToolStripMenuItem, b)
        Assert.Contains("Supplier Successfully Deleted", Ui.Click(Forms.Frm_Accounts_Supplier_New.B_Delete))
        Assert.Equal("1", Db.Scalar("select delete_Flag from Suppliers where Name=@p0", b).ToString.Trim)
    End Sub

    <Fact>
    Public Sub F8_AccountStatement_IsListedAndPrinted()
        Dim m = Main()
        Dim a = Unique("SSt")
        Exec("insert into Suppliers (Name,Type,account_balance,mobile,delete_Flag) values (@p0,'Supplier',60,'','0')", a)
        Dim id = CDec(Db.Scalar("select ID from Suppliers where Name=@p0", a))
        Exec("insert into Supplier_Statement (Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,Priority) values ('Main',GETDATE(),0,80,0,80,'PO',@p0,'7',1)", id)
        Exec("insert into Supplier_Statement (Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,Priority) values ('Main',GETDATE(),20,0,80,60,'PV',@p0,'8',2)", id)

        LookUp(m.AccountStatementToolStripMenuItem, a)
        Dim f = Forms.Frm_Accounts_Supplier_Statement
        Assert.True(f.Visible)
        Assert.Equal(CStr(id), f.T_S_ID.Text)
        Ui.Click(f.B_Search)
        Assert.Equal({"PO", "PV"}.ToList, Column(f.DG, 1))
        Shot("F8")
        Ui.Click(f.B_Print)
        Assert.Equal(a.ToUpper, Db.Scalar("select NAME from Z_Statement").ToString)
        Assert.Equal({"PO / 7", "PV / 8"}.ToList, Db.Query("select INV_REC from Z_Statement_Details").Rows.Cast(Of DataRow).Select(Function(x) x(0).ToString).ToList)
        Assert.True(Forms.Frm_Print_Statement_Supplier.Visible)
        CloseForm(Forms.Frm_Print_Statement_Supplier)
        Setting("Print Statement", "Thermal")
        Try
            Forms.m_Frm_Print_Statement_Supplier_Thermal = Nothing
            Forms.m_Frm_Print_Statement_Supplier = Nothing
            Ui.Click(f.B_Print)
            Assert.NotNull(Forms.m_Frm_Print_Statement_Supplier_Thermal)
            Assert.Null(Forms.m_Frm_Print_Statement_Supplier)
        Finally
            Setting("Print Statement", "A4")
        End Try
        CloseAll("Frm_Print_Statement_Supplier_Thermal", "Frm_Accounts_Supplier_Statement")
    End Sub

    <Fact>
    Public Sub F9_ListOfAccounts_IsPrinted()
        Dim m = Main()
        Dim a = Unique("SLs")
        Exec("insert into Suppliers (Name,Type,account_balance,mobile,delete_Flag) values (@p0,'Supplier',0,'1','0')", a & "1")
        Exec("insert into Suppliers (Name,Type,account_balance,mobile,delete_Flag) values (@p0,'Other',15.5,'2','0')", a & "2")
        Ui.Click(m.AccountListToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Suppliers
        Assert.True(f.Visible)
        f.T_LookUp.Text = a
        Ui.Click(f.B_Search)
        Assert.Equal({a & "1", a & "2"}.ToList, Column(f.DG, 1))
        Assert.Equal(15.5D, CDec(f.T_Total.Text))
        f.CB_QTY_Greater_Zero.Checked = True
        Ui.Click(f.B_Search)
        Assert.Equal({a & "2"}.ToList, Column(f.DG, 1))
        f.CB_Qty_All.Checked = True
        Ui.Click(f.B_Search)
        Ui.Click(f.B_Print_Report)
        Assert.Equal({a & "1", a & "2"}.ToList, Db.Query("select Name from Z_Clients order by Name").Rows.Cast(Of DataRow).Select(Function(x) x(0).ToString).ToList)
        Assert.True(Forms.Frm_Print_Suppliers.Visible)
        Shot("F9")
        CloseAll("Frm_Print_Suppliers", "Frm_Reports_Suppliers")
    End Sub

#End Region

#Region "F10-F14: other contacts, service accounts, bank accounts, warehouses, white list"

    <Fact>
    Public Sub F10_OtherContacts_AreAddedChecked_AndDeleted()
        Dim m = Main()
        Ui.Click(m.MI_Accounts_Other_Accounts)
        Dim f = Forms.Frm_Other_Contacts
        Assert.True(f.Visible)
        Dim n1 = Unique("").Substring(1, 8), n2 = "9" & n1.Substring(1)
        f.T_Mobile_Number.Text = ""
        Assert.Contains(" Mobile Number is mandatory", Ui.Click(f.Button4))
        f.T_Mobile_Number.Text = "123"
        Assert.Contains(" Wrong Mobile format ", Ui.Click(f.Button4))
        f.T_Mobile_Number.Text = n1
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button4))
        f.T_Mobile_Number.Text = n2
        Ui.Click(f.Button4)
        f.T_Mobile_Number.Text = n1
        Assert.Contains("Mobile Number already Exist", Ui.Click(f.Button4))
        Assert.Equal(1, Count("select count(*) from Other_Contacts where Mobile=@p0 and Delete_Flag='0'", n1))
        Assert.Contains(n2, Column(f.DG, 2))
        Assert.Equal(CStr(f.DG.RowCount - 1), f.T_Total.Text)
        Shot("F10")
        Assert.Empty(ClickRow(f, f.DG, "DG_CellContentClick", RowOf(f.DG, 2, n2), 2))
        Assert.Contains("Deleted Successfully", ClickRow(f, f.DG, "DG_CellContentClick", RowOf(f.DG, 2, n2)))
        Assert.Equal("1", Db.Scalar("select Delete_Flag from Other_Contacts where Mobile=@p0", n2).ToString.Trim)
        Assert.DoesNotContain(n2, Column(f.DG, 2))
        f.T_Mobile_Number.Text = n2
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button4))
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub F11_ServiceAccounts_AreAddedAdjusted_AndTheirStatementShowsTheAdjustment()
        Dim m = Main()
        Ui.Click(m.MI_Services_Accounts)
        Dim f = Forms.Frm_Accounts_Services
        Assert.True(f.Visible)
        Dim a = Unique("Svc"), b = Unique("Svd")
        f.T_Name.Text = ""
        Assert.Contains("Account Name is mandatory", Ui.Click(f.B_Add))
        f.T_Name.Text = a
        Ui.Click(f.B_Add)
        f.T_Name.Text = b
        Ui.Click(f.B_Add)
        Assert.Contains(a, Column(f.DG, 2))
        Assert.Contains(b, Column(f.DG, 2))
        Dim id = Db.Scalar("select ID from Setup_Accounts_Services where Account=@p0", a).ToString

        ClickRow(f, f.DG, "DG_CellContentClick", RowOf(f.DG, 2, a))
        Assert.Equal(id, f.T_ID.Text)
        Assert.True(f.B_Update.Visible)
        f.T_Account_Balance.Text = "250"
        Ui.Click(f.B_Update)
        Assert.Equal(250D, CDec(Db.Scalar("select Balance from Setup_Accounts_Services where ID=@p0", id)))
        Dim st = Db.Query("select Debit,Credit,Balance_Before,Balance_After,Reference from Service_Account_Statement where A_ID=@p0", id).Rows
        Assert.Equal(1, st.Count)
        Assert.Equal(250D, CDec(st(0)("Debit")))
        Assert.Equal("Add Adjustment-ADMIN", st(0)("Reference").ToString)

        ClickRow(f, f.DG, "DG_CellContentClick", RowOf(f.DG, 2, a))
        Ui.Click(f.B_Statement)
        Dim s = Forms.Frm_Reports_Service_Account_Statement
        Assert.True(s.Visible)
        Ui.Click(s.B_Search)
        Assert.Equal({"Add Adjustment-ADMIN"}.ToList, Column(s.DG, 1))
        Shot("F11")
        CloseForm(s)

        ClickRow(f, f.DG, "DG_CellContentClick", RowOf(f.DG, 2, b))
        Ui.Click(f.B_Delete)
        Assert.Equal("1", Db.Scalar("select Delete_Flag from Setup_Accounts_Services where Account=@p0", b).ToString.Trim)
        Assert.DoesNotContain(b, Column(f.DG, 2))
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub F12_BankAccounts_AreAddedRenamedDeleted_AndShowTheirHistory()
        Dim m = Main()
        Ui.Click(m.MI_Accounts_Bank_Accounts)
        Dim f = Forms.Frm_Accounts_Banks
        Assert.True(f.Visible)
        Dim a = Unique("Bnk"), b = Unique("Bnl")
        Assert.Contains("Bank Account is mandatory", Ui.Click(f.B_Save))
        f.T_Name.Text = a
        Assert.Contains("Bank Account successfully Saved", Ui.Click(f.B_Save))
        f.T_Name.Text = b
        Ui.Click(f.B_Save)
        f.T_Name.Text = a
        Assert.Contains("Bank Account Already Exists", Ui.Click(f.B_Save))
        Assert.Contains(a, Column(f.DG, 1))
        Dim id = CDec(Db.Scalar("select ID from Setup_Accounts where Account=@p0", a))
        ' A receipt by card moved money into it.
        Exec("insert into Bank_History (Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID,Notes) values ('Main',GETDATE(),40,0,0,40,'RV',1,'3',@p0,'0')", id)

        Ui.Run(Sub()
                   Dim r = RowOf(f.DG, 1, a)
                   f.DG.CurrentCell = f.DG(1, r)
                   Raise(f, "DG_CellClick", f.DG, New DataGridViewCellEventArgs(1, r))
               End Sub)
        Assert.Equal(CStr(id), f.T_ID.Text)
        Ui.Click(f.B_History)
        Assert.Equal({"RV"}.ToList, Column(f.DG_History, 1))
        Shot("F12")
        f.T_Name.Text = b
        Assert.Contains("Bank Account Already Exists", Ui.Click(f.B_Update))
        f.T_Name.Text = a & "R"
        Assert.Contains("Bank Account Successfully Updated", Ui.Click(f.B_Update))
        Assert.Equal(a & "R", Db.Scalar("select Account from Setup_Accounts where ID=@p0", id).ToString)

        Ui.Run(Sub()
                   Dim r = RowOf(f.DG, 1, b)
                   f.DG.CurrentCell = f.DG(1, r)
                   Raise(f, "DG_CellClick", f.DG, New DataGridViewCellEventArgs(1, r))
               End Sub)
        Assert.Contains("Bank Account Successfully Deleted", Ui.Click(f.B_Delete))
        Assert.Equal("1", Db.Scalar("select Delete_Flag from Setup_Accounts where Account=@p0", b).ToString.Trim)
        Assert.DoesNotContain(b, Column(f.DG, 1))
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub F13_Warehouses_AreAddedRenamedDeleted_AndListedForTheSalesScreen()
        Dim m = Main()
        Ui.Click(m.WarehousesToolStripMenuItem)
        Dim f = Forms.Frm_Setup_Inventory_Warehouses
        Assert.True(f.Visible)
        Dim a = Unique("Whs"), b = Unique("Wht")
        Assert.Contains("Warehouse is mandatory", Ui.Click(f.Button1))
        f.T_Warehouse.Text = a
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Warehouse.Text = b
        Ui.Click(f.Button1)
        f.T_Warehouse.Text = a
        Assert.Contains("Warehouse Already Exists!", Ui.Click(f.Button1))
        Assert.Equal(1, Count("select count(*) from Setup_Warehouses where Warehouse=@p0 and Account=0 and Account_Cheques=0 and Account_Secondary=0 and Delete_Flag='0'", a))
        Assert.Contains(a, Column(f.DG, 2))
        Shot("F13")

        ClickRow(f, f.DG, "DG_CellContentClick", RowOf(f.DG, 2, a))
        Assert.Equal(a, f.T_Warehouse.Text)
        f.T_Warehouse.Text = a & "R"
        Ui.Click(f.B_Update)
        Assert.Equal(1, Count("select count(*) from Setup_Warehouses where Warehouse=@p0", a & "R"))

        ClickRow(f, f.DG, "DG_CellContentClick", RowOf(f.DG, 2, b))
        Ui.Click(f.B_Delete)
        Assert.Equal("1", Db.Scalar("select Delete_Flag from Setup_Warehouses where Warehouse=@p0", b).ToString.Trim)
        Assert.DoesNotContain(b, Column(f.DG, 2))
        Assert.Contains(a & "R", Column(f.DG, 2))
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub F14_WhiteList_TakesAClientFromTheLookUp_Once()
        Dim m = Main()
        Dim a = Unique("Wht")
        Dim id = NewClientRow(a, "76000111")
        Ui.Click(m.MI_Clients_White_list)
        Dim f = Forms.Setup_Add_White_List
        Assert.True(f.Visible)
        Assert.Contains("Client is Mandatory", Ui.Click(f.B_Add))
        Ui.Click(f.B_Load_Supplier)
        Ui.Run(Sub()
                   Forms.Frm_LookUp.T_LookUp.Text = a
                   Forms.Frm_LookUp.B_Search.PerformClick()
               End Sub)
        Assert.False(Forms.Frm_LookUp.Visible)
        Assert.Equal(CStr(id), f.C_ID)
        Assert.Equal(a, f.T_Client_Name.Text)
        Assert.Contains("Successfully Added", Ui.Click(f.B_Add))
        Assert.Equal(1, Count("select count(*) from Client_White_List where C_ID=@p0 and Delete_Flag='0'", id))
        Assert.Contains(a, Column(f.DG, 2))
        Shot("F14")
        f.C_ID = CStr(id)
        Assert.Contains("Client Already Exist", Ui.Click(f.B_Add))
        Assert.Equal(1, Count("select count(*) from Client_White_List where C_ID=@p0", id))
        CloseForm(f)
    End Sub

#End Region

End Class

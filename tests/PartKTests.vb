' Part K: the setup (master data) screens, opened from the home screen's Setup menu, add, update and delete
' their entries, and the rows land where the rest of the program reads them.
Imports System.Data.SqlClient
Imports System.Reflection

Public Class PartKTests

#Region "Helpers"

    Private Shared Function Count(sql As String, ParamArray values() As Object) As Integer
        Return CInt(Db.Scalar(sql, values))
    End Function

    Private Shared Function Main() As POS.Frm_Main
        If Not Forms.Frm_Main.Visible Then Ui.OpenMain()
        Return Forms.Frm_Main
    End Function

    ''' <summary>The texts of a grid column, trimmed.</summary>
    Private Shared Function Column(dg As DataGridView, index As Integer) As List(Of String)
        Dim l As New List(Of String)
        For Each r As DataGridViewRow In dg.Rows
            If r.IsNewRow Then Continue For
            l.Add(If(r.Cells(index).Value, "").ToString.Trim)
        Next
        Return l
    End Function

    Private Shared Function RowOf(dg As DataGridView, index As Integer, text As String) As DataGridViewRow
        For Each r As DataGridViewRow In dg.Rows
            If Not r.IsNewRow AndAlso String.Equals(If(r.Cells(index).Value, "").ToString.Trim, text, StringComparison.OrdinalIgnoreCase) Then Return r
        Next
        Throw New Xunit.Sdk.XunitException("no row '" & text & "' in " & dg.Name)
    End Function

    Private Shared Sub Raise(dg As DataGridView, method As String, e As DataGridViewCellEventArgs)
        GetType(DataGridView).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(DataGridViewCellEventArgs)}, Nothing).Invoke(dg, {e})
    End Sub

    ''' <summary>Presses the grid's "Select Item" button (column 0) on the row whose column holds text.</summary>
    Private Shared Function Pick(dg As DataGridView, index As Integer, text As String) As List(Of String)
        Dim r = RowOf(dg, index, text)
        dg.ClearSelection()
        dg.CurrentCell = r.Cells(index)
        r.Selected = True
        Return Ui.Run(Sub() Raise(dg, "OnCellContentClick", New DataGridViewCellEventArgs(0, r.Index)))
    End Function

    ''' <summary>Clicks (or double-clicks) one cell of a grid as the user does.</summary>
    Private Shared Function ClickCell(dg As DataGridView, col As Integer, row As Integer, Optional method As String = "OnCellClick") As List(Of String)
        dg.CurrentCell = dg.Item(col, row)
        Return Ui.Run(Sub() Raise(dg, method, New DataGridViewCellEventArgs(col, row)))
    End Function

    Private Shared Function Open(Of T As Form)(item As ToolStripItem, getForm As Func(Of T)) As T
        Ui.Click(item)
        Dim f = getForm()
        Assert.True(f.Visible, GetType(T).Name & " did not open")
        Return f
    End Function

    ''' <summary>A picture of the screen for a person to look at, when PARTK_SHOTS names a folder.</summary>
    Private Shared Sub Shot(name As String)
        Dim dir = Environment.GetEnvironmentVariable("PARTK_SHOTS")
        If String.IsNullOrEmpty(dir) Then Return
        Ui.Pump(200)
        Ui.Screenshot(IO.Path.Combine(dir, name & ".png"))
    End Sub

    Private Shared Sub CloseForm(f As Form)
        Ui.Run(Sub() f.Close())
    End Sub

    ''' <summary>
    ''' The quick-sale tiles the service screens read: the two RT_HEADER rows, ten da_fast_sales rows for
    ''' the category of header column 7, header row 2 (type 14, rows 131-140) and the blank service 0 that
    ''' a free tile points at. Tile colours are "A,R,G,B" text, the only form fn_Get_Color reads.
    ''' </summary>
    Private Shared Sub EnsureTiles()
        If Count("select count(*) from Setup_Description where id=0") = 0 Then
            Exec("SET IDENTITY_INSERT Setup_Description ON; insert into Setup_Description (id,Description,Price,delete_flag,fore_Color,Back_color,Image_Flag,Image_Location) values (0,'',0,'0','255,0,0,0','255,255,255,255','0',''); SET IDENTITY_INSERT Setup_Description OFF")
        End If
        Exec("update Setup_Description set fore_Color='255,0,0,0' where fore_Color is null or fore_Color not like '%,%,%,%'")
        Exec("update Setup_Description set Back_color='255,255,255,255' where Back_color is null or Back_color not like '%,%,%,%'")
        For r = 1 To 2
            If Count("select count(*) from RT_HEADER where row=@p0", r) = 0 Then
                Exec("insert into RT_HEADER (COL1,COL2,COL3,COL4,COL5,COL6,COL7,row) values ('A','B','C','D','E','F','G',@p0)", r)
            End If
        Next
        For type = 1 To 14 Step 13
            For r = 1 To 10
                Dim row = r + (type * 10 - 10)
                If Count("select count(*) from da_fast_sales where row=@p0 and type=@p1", row, CStr(type)) = 0 Then
                    Exec("insert into da_fast_sales (c1,c2,c3,c4,c5,c6,row,type) values (0,0,0,0,0,0,@p0,@p1)", row, CStr(type))
                End If
            Next
        Next
        If Count("select count(*) from Setup_Services_Columns") > 0 Then
            Exec("update Setup_Services_Columns set Col1='Text',Col2='Text',Col3='Text',Col4='Text',Col5='Text',Col6='Text'")
        End If
    End Sub

    ''' <summary>Adds a service through the service editor (as from a tile that is not on screen).</summary>
    Private Shared Function NewService(name As String, price As Decimal, Optional bundle As Boolean = False) As Decimal
        Forms.Frm_Setup_Services.Column = ""
        Dim f = Forms.Frm_Setup_Service_Details
        f.Service_ID = ""
        Ui.Run(Sub() f.Show())
        f.T_Description.Text = name
        f.T_Price.Text = price.ToString(Globalization.CultureInfo.InvariantCulture)
        f.CB_Bundle.Checked = bundle
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.B_Save))
        Return CDec(Db.Scalar("select max(id) from Setup_Description where Description=@p0", name))
    End Function

#End Region

#Region "K1-K7: client groups, rates, cards, banks, expenses, stock lists, barcode prefix"

    <Fact>
    Public Sub K1_Groups_AddUpdateDelete_AndARenameCarriesToTheGroupsClients()
        Dim m = Main()
        Dim f = Open(m.GroupsToolStripMenuItem, Function() Forms.Frm_Setup_Group)
        Dim a = Unique("GA"), b = Unique("GB")
        Exec("insert into Clients (Name,Groups,Fidelity_Discount,Delete_Flag) values (@p0,@p1,'5','0')", a & "client", a)
        f.T_Group.Text = a
        f.T_Discount.Text = ""
        Assert.Contains("Discount can not be Empty", Ui.Click(f.Button1))
        f.T_Group.Text = a : f.T_Discount.Text = "10"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Group.Text = b : f.T_Discount.Text = "20"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Group.Text = a : f.T_Discount.Text = "10"
        Assert.Contains("Group Already Exists!", Ui.Click(f.Button1))
        Assert.Contains(a, Column(f.DG, 1))
        Assert.Contains(b, Column(f.DG, 1))

        Pick(f.DG, 1, a)
        Assert.Equal("10", f.T_Discount.Text.Trim)
        f.T_Group.Text = a & "X" : f.T_Discount.Text = "15"
        Ui.Click(f.B_Update)
        Assert.Equal(1, Count("select count(*) from Setup_Group where Groups=@p0 and Discount=15 and Delete_Flag='0'", a & "X"))
        Dim cl = Db.Query("select Groups,Fidelity_Discount from Clients where Name=@p0", a & "client").Rows(0)
        Assert.Equal(a & "X", cl("Groups").ToString.Trim)
        Assert.Equal("15", cl("Fidelity_Discount").ToString.Trim)

        Pick(f.DG, 1, b)
        Ui.Click(f.B_Delete)
        Assert.Equal("1", Db.Scalar("select Delete_Flag from Setup_Group where Groups=@p0", b).ToString.Trim)
        Assert.DoesNotContain(b, Column(f.DG, 1))
        Shot("K1")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K1_Groups_ARenameToAnotherGroupsName_IsRefused()
        Dim m = Main()
        Dim f = Open(m.GroupsToolStripMenuItem, Function() Forms.Frm_Setup_Group)
        Dim a = Unique("GA"), b = Unique("GB")
        Exec("insert into Setup_Group (Groups,Discount,Delete_Flag) values (@p0,'10','0')", a)
        Exec("insert into Setup_Group (Groups,Discount,Delete_Flag) values (@p0,'20','0')", b)
        Exec("insert into Clients (Name,Groups,Fidelity_Discount,Delete_Flag) values (@p0,@p1,'20','0')", b & "client", b)
        Ui.Run(Sub() f.load_grid())
        Pick(f.DG, 1, a)
        f.T_Group.Text = b
        Assert.Contains("Group Already Exists!", Ui.Click(f.B_Update))
        Assert.Equal(1, Count("select count(*) from Setup_Group where Groups=@p0 and Delete_Flag='0'", b))
        Assert.Equal("20", Db.Scalar("select Fidelity_Discount from Clients where Name=@p0", b & "client").ToString.Trim)
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K2_ExchangeRates_AreSavedAfterConfirmation_AndAnEmptyRateIsRefused()
        Dim before = Db.Query("select LBP_RATE_SELL,LBP_RATE_BUY,EUR_RATE_SELL,EUR_RATE_BUY,Gold_Ounce from Exchange_Rate").Rows(0)
        Try
            K2_Rates()
        Finally
            ' Other parts' sales and prices use the rates: put the earlier ones back and reload the home screen.
            Exec("update Exchange_Rate set LBP_RATE_SELL=@p0,LBP_RATE_BUY=@p1,EUR_RATE_SELL=@p2,EUR_RATE_BUY=@p3,Gold_Ounce=@p4", before(0), before(1), before(2), before(3), before(4))
            Ui.CloseMain()
        End Try
    End Sub

    Private Sub K2_Rates()
        Dim m = Main()
        Dim f = Open(m.MI_Setup_Exchange_Rate, Function() Forms.Frm_Setup_Exchange_Rate)
        f.T_EUR_Buying.Text = ""
        Assert.Contains("Euro Rate is Mandatory", Ui.Click(f.Button1))
        f.T_LBP_Selling.Text = "89700" : f.T_LBP_Buying.Text = "89500"
        f.T_EUR_Selling.Text = "0.92" : f.T_EUR_Buying.Text = "0.91" : f.T_Gold_Ounce.Text = "2400"
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Click(f.Button1)
        Assert.NotEqual(89700D, CDec(Db.Scalar("select LBP_RATE_SELL from Exchange_Rate")))
        Assert.Contains("Updated Sucessfully", Ui.Click(f.Button1))
        Dim r = Db.Query("select LBP_RATE_SELL,LBP_RATE_BUY,EUR_RATE_SELL,EUR_RATE_BUY,Gold_Ounce from Exchange_Rate").Rows(0)
        Assert.Equal(89700D, CDec(r(0))) : Assert.Equal(89500D, CDec(r(1)))
        Assert.Equal(0.92D, CDec(r(2))) : Assert.Equal(0.91D, CDec(r(3)))
        ' The home screen takes the new rates at once.
        Assert.Equal(89700.0, m.LBP_RATE_SELL)
        ' Reopened, the screen shows the saved rates.
        f = Open(m.MI_Setup_Exchange_Rate, Function() Forms.Frm_Setup_Exchange_Rate)
        Assert.Equal(89700D, CDec(f.T_LBP_Selling.Text))
        Shot("K2")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K2_ExchangeRates_AreSaved_WhenTheHiddenGoldBoxIsEmpty()
        Dim before = Db.Query("select LBP_RATE_SELL,Gold_Ounce from Exchange_Rate").Rows(0)
        Dim restore = ChangeSettings("Gold Item", "False")
        Dim f As POS.Frm_Setup_Exchange_Rate = Nothing
        Try
            Exec("update Exchange_Rate set Gold_Ounce=''")
            Dim m = Main()
            f = Open(m.MI_Setup_Exchange_Rate, Function() Forms.Frm_Setup_Exchange_Rate)
            f.T_LBP_Selling.Text = "89600"
            Assert.Contains("Updated Sucessfully", Ui.Click(f.Button1))
            Assert.Equal(89600D, CDec(Db.Scalar("select LBP_RATE_SELL from Exchange_Rate")))
            Assert.Equal(89600.0, m.LBP_RATE_SELL)
        Finally
            restore()
            If f IsNot Nothing AndAlso f.Visible Then CloseForm(f)
            Exec("update Exchange_Rate set LBP_RATE_SELL=@p0,Gold_Ounce=@p1", before(0), before(1))
            Ui.CloseMain()
        End Try
    End Sub

    <Fact>
    Public Sub K3_CardTypes_AreLinkedToTheirAccount_AndUpdatedAndDeleted()
        Dim m = Main()
        Dim acc = Unique("Acc")
        Exec("insert into Setup_Accounts (Account,Delete_Flag) values (@p0,'0')", acc)
        Dim accId = CDec(Db.Scalar("select max(ID) from Setup_Accounts where Account=@p0", acc))
        Dim f = Open(m.MI_Setup_Credit_Cards, Function() Forms.Frm_Setup_Cards_Type)
        Dim a = Unique("VISA"), b = Unique("MC")
        f.T_Card_Type.Text = a : f.T_Rate.Text = ""
        Assert.Contains("Card Rate is Mandatory", Ui.Click(f.Button1))
        f.T_Rate.Text = "2.5"
        f.CB_Account.Text = acc
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Card_Type.Text = b : f.T_Rate.Text = "3" : f.CB_Account.Text = acc
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        Assert.Equal(accId, CDec(Db.Scalar("select A_ID from Setup_Cards_Type where Card_Type=@p0", a)))
        Assert.Contains(a, Column(f.DG, 2))

        Pick(f.DG, 2, a)
        f.T_Rate.Text = "1.75"
        Ui.Click(f.B_Update)
        Assert.Equal(1.75D, CDec(Db.Scalar("select Rate from Setup_Cards_Type where Card_Type=@p0", a)))
        Pick(f.DG, 2, b)
        Ui.Click(f.B_Delete)
        Assert.Equal("1", Db.Scalar("select delete_flag from Setup_Cards_Type where Card_Type=@p0", b).ToString.Trim)
        Assert.DoesNotContain(b, Column(f.DG, 2))
        Shot("K3")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K4_Banks_AddUpdateDelete()
        Dim m = Main()
        Dim f = Open(m.BanksToolStripMenuItem, Function() Forms.Frm_Setup_Banks)
        Dim a = Unique("BANKA"), b = Unique("BANKB")
        f.T_Bank.Text = ""
        Assert.Contains("Bank can not be Empty", Ui.Click(f.Button1))
        f.T_Bank.Text = a : Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Bank.Text = b : Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Bank.Text = a : Assert.Contains("Bank Already Exists!", Ui.Click(f.Button1))
        Pick(f.DG, 1, a)
        f.T_Bank.Text = a & "Z"
        Ui.Click(f.B_Update)
        Assert.Equal(1, Count("select count(*) from Setup_Bank where Bank=@p0", a & "Z"))
        Pick(f.DG, 1, b)
        Ui.Click(f.B_Delete)
        Assert.Equal(0, Count("select count(*) from Setup_Bank where Bank=@p0", b))
        Assert.Contains(a & "Z", Column(f.DG, 1))
        Shot("K4")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K5_ExpenseTypes_AddUpdateDelete()
        Dim m = Main()
        Dim f = Open(m.ExpenseTypesToolStripMenuItem, Function() Forms.Frm_Setup_Expenses)
        Dim a = Unique("RENT"), b = Unique("FUEL")
        f.T_Expense.Text = ""
        Assert.Contains("Expense type is mandatory", Ui.Click(f.Button1))
        f.T_Expense.Text = a : f.T_Category.Text = "Fixed"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Expense.Text = b : f.T_Category.Text = "Car"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        Pick(f.DG, 1, a)
        f.T_Category.Text = "Office"
        Ui.Click(f.B_Update)
        Assert.Equal("Office", Db.Scalar("select Category from Setup_Expense where Expense=@p0", a).ToString.Trim)
        Pick(f.DG, 1, b)
        Ui.Click(f.B_Delete)
        Assert.Equal(0, Count("select count(*) from Setup_Expense where Expense=@p0", b))
        Shot("K5")
        CloseForm(f)
    End Sub

    ''' <summary>A one-field list screen: empty refused, two added, a duplicate refused, one renamed, one deleted.</summary>
    Private Shared Sub OneFieldList(f As Form, box As TextBox, add As Button, update As Button, delete As Button, dg As DataGridView,
                                   table As String, field As String, emptyMsg As String, existsMsg As String, Optional deleteFlag As Boolean = False)
        Dim a = Unique("A"), b = Unique("B")
        box.Text = ""
        Assert.Contains(emptyMsg, Ui.Click(add))
        box.Text = a : Assert.Contains("Entry succeffuly Saved", Ui.Click(add))
        box.Text = b : Assert.Contains("Entry succeffuly Saved", Ui.Click(add))
        box.Text = a : Assert.Contains(existsMsg, Ui.Click(add))
        Assert.Contains(a, Column(dg, 1), StringComparer.OrdinalIgnoreCase)
        Pick(dg, 1, a)
        Assert.Equal(a, box.Text.Trim, ignoreCase:=True)
        box.Text = a & "R"
        Ui.Click(update)
        Assert.Equal(1, Count("select count(*) from " & table & " where " & field & "=@p0", a & "R"))
        Assert.Contains(a & "R", Column(dg, 1), StringComparer.OrdinalIgnoreCase)
        Pick(dg, 1, b)
        Ui.Click(delete)
        Assert.DoesNotContain(b, Column(dg, 1), StringComparer.OrdinalIgnoreCase)
        If deleteFlag Then
            Assert.Equal("1", Db.Scalar("select Delete_Flag from " & table & " where " & field & "=@p0", b).ToString.Trim)
        Else
            Assert.Equal(0, Count("select count(*) from " & table & " where " & field & "=@p0", b))
        End If
        CloseForm(f)
    End Sub

    ''' <summary>An update to an empty name or to another stored name is refused; one that keeps its own name goes through.</summary>
    Private Shared Sub UpdateChecksTheName(f As Form, box As TextBox, add As Button, update As Button, dg As DataGridView,
                                           table As String, field As String, emptyMsg As String, existsMsg As String)
        Dim a = Unique("A"), b = Unique("B")
        box.Text = a : Ui.Click(add)
        box.Text = b : Ui.Click(add)
        Pick(dg, 1, a) : box.Text = ""
        Assert.Contains(emptyMsg, Ui.Click(update))
        Pick(dg, 1, a) : box.Text = b
        Assert.Contains(existsMsg, Ui.Click(update))
        Pick(dg, 1, a)
        Assert.DoesNotContain(existsMsg, Ui.Click(update))
        Assert.Equal(1, Count("select count(*) from " & table & " where " & field & "=@p0", a))
        Assert.Equal(1, Count("select count(*) from " & table & " where " & field & "=@p0", b))
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K6_StockLists_Category_General1To4_Brands_Choice()
        Dim m = Main()
        Dim c = Open(m.CategoryToolStripMenuItem1, Function() Forms.Frm_Setup_Category)
        Dim ca = Unique("CAT")
        c.T_Category.Text = ca : c.T_VAT.Text = ""
        Assert.Contains("VAT% is mandatory", Ui.Click(c.Button1))
        c.T_VAT.Text = "11"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(c.Button1))
        c.T_Category.Text = ca & "2" : c.T_VAT.Text = "0"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(c.Button1))
        Pick(c.DG, 2, ca)
        c.T_VAT.Text = "5"
        Ui.Click(c.B_Update)
        Assert.Equal(5D, CDec(Db.Scalar("select VAT from Setup_Category where Item_Category=@p0", ca)))
        Pick(c.DG, 2, ca & "2")
        Ui.Click(c.B_Delete)
        Assert.Equal("1", Db.Scalar("select Delete_Flag from Setup_Category where Item_Category=@p0", ca & "2").ToString.Trim)
        Shot("K6")
        CloseForm(c)

        Dim g1 = Open(m.MI_Stock_General1, Function() Forms.Frm_Setup_General1)
        Assert.Equal(m.General1, g1.L_General.Text)
        OneFieldList(g1, g1.T_General, g1.B_Add, g1.B_Update, g1.B_Delete, g1.DG, "Setup_General1", "General", m.General1 & "is mandatory", "Item already Exists!")
        Dim g2 = Open(m.MI_Stock_General2, Function() Forms.Frm_Setup_General2)
        OneFieldList(g2, g2.T_General, g2.B_Add, g2.B_Update, g2.B_Delete, g2.DG, "Setup_General2", "General", m.General2 & "is mandatory", "Item already Exists!")
        Dim g3 = Open(m.MI_Stock_General3, Function() Forms.Frm_Setup_General3)
        OneFieldList(g3, g3.T_General, g3.B_Add, g3.B_Update, g3.B_Delete, g3.DG, "Setup_General3", "General", m.General3 & "is mandatory", "Item already Exists!")
        g3 = Open(m.MI_Stock_General3, Function() Forms.Frm_Setup_General3)
        UpdateChecksTheName(g3, g3.T_General, g3.B_Add, g3.B_Update, g3.DG, "Setup_General3", "General", m.General3 & "is mandatory", "Item already Exists!")
        Dim g4 = Open(m.MI_Stock_General4, Function() Forms.Frm_Setup_General4)
        OneFieldList(g4, g4.T_General, g4.B_Add, g4.B_Update, g4.B_Delete, g4.DG, "Setup_General4", "General", m.General4 & "is mandatory", "Item already Exists!")
        Dim br = Open(m.BrandToolStripMenuItem, Function() Forms.Frm_Setup_Brands)
        OneFieldList(br, br.T_Brands, br.Button1, br.B_Update, br.B_Delete, br.DG, "Setup_Brands", "Brand", "Brands can not be Empty", "Brand Already Exists!")
        Dim ch = Open(m.MI_Stock_Choice1, Function() Forms.Frm_Setup_Choice)
        OneFieldList(ch, ch.T_Choice, ch.Button1, ch.B_Update, ch.B_Delete, ch.DG, "Setup_CHOICE", "Choice", "CHOICE can not be Empty", "CHOICE Already Exists!")
    End Sub

    <Fact>
    Public Sub K6_Choice_IsNotRenamedToAnotherExistingChoice()
        Dim m = Main()
        Dim f = Open(m.MI_Stock_Choice1, Function() Forms.Frm_Setup_Choice)
        Dim a = Unique("A"), b = Unique("B")
        f.T_Choice.Text = a : Ui.Click(f.Button1)
        f.T_Choice.Text = b : Ui.Click(f.Button1)
        Pick(f.DG, 1, a)
        f.T_Choice.Text = b
        Assert.Contains("CHOICE Already Exists!", Ui.Click(f.B_Update))
        Assert.Equal(1, Count("select count(*) from Setup_CHOICE where Choice=@p0", a))
        Assert.Equal(1, Count("select count(*) from Setup_CHOICE where Choice=@p0", b))
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K6_General1_ANameStoredTwiceIsNotAddedAgain_AndAFailedRenameLeavesTheListWorking()
        Dim m = Main()
        Dim f = Open(m.MI_Stock_General1, Function() Forms.Frm_Setup_General1)
        Dim a = Unique("A"), b = Unique("B")
        f.T_General.Text = a : Ui.Click(f.B_Add)
        f.T_General.Text = b : Ui.Click(f.B_Add)
        ' A rename is not checked for duplicates, so a is then stored twice.
        Pick(f.DG, 1, b)
        f.T_General.Text = a : Ui.Click(f.B_Update)
        f.T_General.Text = a
        Assert.Contains("Item already Exists!", Ui.Click(f.B_Add))
        Assert.Equal(2, Count("select count(*) from Setup_General1 where General=@p0", a))
        ' A name longer than the column (50) fails in the database; the list must go on working.
        Pick(f.DG, 1, a)
        f.T_General.Text = a & New String("X"c, 50)
        Ui.Click(f.B_Update)
        Assert.Equal(2, Count("select count(*) from Setup_General1 where General=@p0", a))
        f.T_General.Text = b
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.B_Add))
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K7_BarcodePrefix_IsSaved_AndAnEmptyPrefixIsRefused()
        Dim m = Main()
        Dim f = Open(m.BarcodePrefixToolStripMenuItem, Function() Forms.Frm_Setup_Barcode_Prefix)
        f.T_Prefix.Text = ""
        Assert.Contains("Prefix is mandatory", Ui.Click(f.Button1))
        f.T_Prefix.Text = "29"
        Assert.Contains("Updated Sucessfully", Ui.Click(f.Button1))
        Assert.Equal("29", Db.Scalar("select Prefix from Barcode_Prefix").ToString.Trim)
        f = Open(m.BarcodePrefixToolStripMenuItem, Function() Forms.Frm_Setup_Barcode_Prefix)
        Assert.Equal("29", f.T_Prefix.Text)
        Shot("K7")
        CloseForm(f)
    End Sub

#End Region

#Region "K8-K10: sales sources, printers, customer display; the e-mail library"

    <Fact>
    Public Sub K8_SalesSources_AddUpdateDelete_AndTheAdminPortalListsThem()
        Dim m = Main()
        Dim f = Open(m.SalesSourceToolStripMenuItem, Function() Forms.Frm_Setup_Source)
        Dim a = Unique("INSTA"), b = Unique("WALKIN")
        f.T_Source.Text = "  "
        Assert.Contains("Source can not be Empty", Ui.Click(f.Button1))
        f.T_Source.Text = a : Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Source.Text = b : Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Source.Text = a : Assert.Contains("Source Already Exists!", Ui.Click(f.Button1))
        Assert.Contains(a, Column(f.DG, 1), StringComparer.OrdinalIgnoreCase)
        Assert.False(f.B_Update.Visible)
        Pick(f.DG, 1, a)
        Assert.True(f.B_Update.Visible)
        f.T_Source.Text = a & "R"
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Click(f.B_Update)
        Assert.Equal(1, Count("select count(*) from Setup_Source where Source=@p0", a))
        Pick(f.DG, 1, a)
        f.T_Source.Text = a & "R"
        Ui.Click(f.B_Update)
        Assert.Equal(1, Count("select count(*) from Setup_Source where Source=@p0", a & "R"))
        Assert.Equal(0, Count("select count(*) from Setup_Source where Source=@p0", a))
        Pick(f.DG, 1, b)
        Ui.Click(f.B_Delete)
        Assert.Equal(0, Count("select count(*) from Setup_Source where Source=@p0", b))
        Assert.Equal(New List(Of String) From {(a & "R").ToUpper}, Column(f.DG, 1).Where(Function(s) s.StartsWith(a, StringComparison.OrdinalIgnoreCase) OrElse s.StartsWith(b, StringComparison.OrdinalIgnoreCase)).ToList())
        Shot("K8")
        CloseForm(f)
        ' The admin portal offers the saved sources as the default sales source.
        Dim p = Open(m.MI_Admin_Portal, Function() Forms.Frm_Admin_Portal)
        Dim sources = CType(p.CB_DEFAULT_Sales_Source.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(x) x("Source").ToString.Trim).ToList()
        Assert.Contains((a & "R").ToUpper, sources)
        Assert.DoesNotContain(b.ToUpper, sources)
        CloseForm(p)
    End Sub

    <Fact>
    Public Sub K9_Printers_SavesAPrinterNamePerCounter_FromTheListMonoGives()
        Dim m = Main()
        Dim f = Open(m.PrintersConfigurationToolStripMenuItem, Function() Forms.Frm_Setup_Configure_Printers)
        ' The lists hold the installed printers as Mono reports them (none on a machine without CUPS queues).
        Assert.Equal(Drawing.Printing.PrinterSettings.InstalledPrinters.Count, f.CB_Orders_1.Items.Count)
        Dim counter = m.Counter & ""
        Assert.Equal(1, Count("select count(*) from Setup_Printers where Counter=@p0", counter))
        Dim k = Unique("Kitchen")
        f.CB_Orders_1.Text = k : f.CB_Orders_2.Text = "Bar" : f.CB_Cashier.Text = "Front"
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Click(f.B_Add)
        Assert.NotEqual(k, Db.Scalar("select Orders_1 from Setup_Printers where Counter=@p0", counter).ToString.Trim)
        Assert.Contains("printers Successfully Configured", Ui.Click(f.B_Add))
        Dim r = Db.Query("select Orders_1,Orders_2,Cashier from Setup_Printers where Counter=@p0", counter).Rows(0)
        Assert.Equal(k, r(0).ToString.Trim) : Assert.Equal("Bar", r(1).ToString.Trim) : Assert.Equal("Front", r(2).ToString.Trim)
        Assert.Equal(k, m.Printer_Orders_1)
        f = Open(m.PrintersConfigurationToolStripMenuItem, Function() Forms.Frm_Setup_Configure_Printers)
        Assert.Equal(k, f.CB_Orders_1.Text)
        Shot("K9")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K10_CustomerDisplayLines_AreSavedAndShownAgain()
        Dim m = Main()
        Dim f = Open(m.InvoiceDisplayToolStripMenuItem, Function() Forms.Frm_Setup_Display)
        Dim w = Unique("Welcome")
        f.T_Line1.Text = w : f.T_Line2.Text = "Line two" : f.T_Line6.Text = "Bye"
        Assert.Contains("Updated Sucessfully", Ui.Click(f.B_Save))
        Dim r = Db.Query("select Line1,Line2,Line6 from Display").Rows(0)
        Assert.Equal(w, r(0).ToString.Trim) : Assert.Equal("Line two", r(1).ToString.Trim) : Assert.Equal("Bye", r(2).ToString.Trim)
        f = Open(m.InvoiceDisplayToolStripMenuItem, Function() Forms.Frm_Setup_Display)
        Assert.Equal(w, f.T_Line1.Text)
        Shot("K10")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub EmailLibrary_RecipientsAreAddedChangedAndRemoved_AndAnEmptyEntryIsRefused()
        Dim m = Main()
        Dim f = Open(m.EmailManagementToolStripMenuItem, Function() Forms.Frm_Setup_Email_Library)
        Dim a = Unique("boss") & "@shop.test", b = Unique("acc") & "@shop.test"
        f.T_Email.Text = "" : f.T_Mobile.Text = ""
        Assert.Contains("Email or Mobile is mandatory", Ui.Click(f.Button1))
        f.T_Email.Text = a : f.T_Mobile.Text = "96170111222"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Email.Text = b : f.T_Mobile.Text = ""
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Email.Text = a : f.T_Mobile.Text = "96170111222"
        Assert.Contains("Entry Already Exists!", Ui.Click(f.Button1))
        Pick(f.DG, 1, b)
        Assert.Equal("", f.T_Mobile.Text)
        f.T_Mobile.Text = "96103999888"
        Ui.Click(f.B_Update)
        Assert.Equal("96103999888", Db.Scalar("select Mobile from email_library where Email=@p0", b).ToString.Trim)
        Pick(f.DG, 1, a)
        Ui.Click(f.B_Delete)
        Assert.Equal(0, Count("select count(*) from email_library where Email=@p0", a))
        Assert.Equal(New List(Of String) From {b}, Column(f.DG, 1).Where(Function(x) x = a OrElse x = b).ToList())
        Shot("J7")
        CloseForm(f)
    End Sub

#End Region

#Region "K11-K16: services"

    <Fact>
    Public Sub K11_ServiceHeaders_AreSavedUpperCased_InTheirRowAndColumn()
        EnsureTiles()
        Dim m = Main()
        Dim f = Open(m.HeaderOfServicesToolStripMenuItem, Function() Forms.Frm_Setup_Header)
        Dim h = Unique("hair")
        f.T_Col1.Text = h
        Ui.Click(f.B_Col1)
        f.T_Col7.Text = h & "b"
        Ui.Click(f.Button4)
        f.T_Col14.Text = "nails"
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Click(f.Button6)
        Assert.Equal(h.ToUpper, Db.Scalar("select COL1 from RT_HEADER where row=1").ToString.Trim)
        Assert.Equal((h & "b").ToUpper, Db.Scalar("select COL2 from RT_HEADER where row=2").ToString.Trim)
        Assert.NotEqual("NAILS", Db.Scalar("select COL7 from RT_HEADER where row=2").ToString.Trim)
        Assert.Equal(h.ToUpper, f.T_Col1.Text)
        Shot("K11")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K11_ServiceHeaders_ShowEachRowInItsOwnBoxes_WhateverTheStoredOrder()
        EnsureTiles()
        Dim h = Unique("ROW").ToUpper
        Exec("update RT_HEADER set COL1=@p0 where row=1", h)
        ' Row 1 is stored again after row 2 (a copy as row 0, the old one deleted, the copy renumbered).
        Dim moveToEnd = Sub(r As Integer) Exec("insert into RT_HEADER (COL1,COL2,COL3,COL4,COL5,COL6,COL7,row) select COL1,COL2,COL3,COL4,COL5,COL6,COL7,0 from RT_HEADER where row=@p0; delete from RT_HEADER where row=@p0; update RT_HEADER set row=@p0 where row=0", r)
        moveToEnd(1)
        Try
            Dim f = Open(Main().HeaderOfServicesToolStripMenuItem, Function() Forms.Frm_Setup_Header)
            Assert.Equal(h, f.T_Col1.Text)
            Assert.NotEqual(h, f.T_Col6.Text)
            CloseForm(f)
        Finally
            moveToEnd(2)
        End Try
    End Sub

    <Fact>
    Public Sub K12_ServiceColumns_SwitchBetweenTextAndImage()
        EnsureTiles()
        Dim m = Main()
        Dim f = Open(m.ServiceColumnsManagementToolStripMenuItem, Function() Forms.Frm_Setup_Services_Columns_Management)
        f.RB_Text1.Checked = True : f.RB_Image2.Checked = True : f.RB_Text3.Checked = True
        f.RB_Text4.Checked = True : f.RB_Text5.Checked = True : f.RB_Image6.Checked = True
        Assert.Contains("Updated Successfully", Ui.Click(f.Button3))
        Assert.Equal(1, Count("select count(*) from Setup_Services_Columns"))
        Dim r = Db.Query("select Col1,Col2,Col6 from Setup_Services_Columns").Rows(0)
        Assert.Equal("Text", r(0).ToString.Trim) : Assert.Equal("Image", r(1).ToString.Trim) : Assert.Equal("Image", r(2).ToString.Trim)
        f = Open(m.ServiceColumnsManagementToolStripMenuItem, Function() Forms.Frm_Setup_Services_Columns_Management)
        Assert.True(f.RB_Image2.Checked)
        Shot("K12")
        f.RB_Text2.Checked = True : f.RB_Text6.Checked = True
        Ui.Click(f.Button3)
        Assert.Equal(1, Count("select count(*) from Setup_Services_Columns"))
        Assert.Equal(0, Count("select count(*) from Setup_Services_Columns where Col2<>'Text' or Col6<>'Text'"))
    End Sub

    <Fact>
    Public Sub K13_ServiceManagement_AFreeTileTakesANewService_ThenItIsEditedAndDeleted()
        EnsureTiles()
        Dim m = Main()
        Dim f = Open(m.NewServiceManagementToolStripMenuItem, Function() Forms.Frm_Setup_Services)
        ' Header column 7 of header row 2 is category 14; its third row, third column is tile row 133, c3.
        ClickCell(f.DG_FAST_HEADER, 6, 1)
        Exec("update da_fast_sales set c3=0,c4=0 where row=133 and type='14'")
        f.Load_Grid()
        ClickCell(f.DG_Menu, 2, 2, "OnCellDoubleClick")
        Dim d = Forms.Frm_Setup_Service_Details
        Assert.True(d.Visible)
        Assert.False(d.B_Delete.Visible)
        d.T_Description.Text = ""
        Assert.Contains("Description is mandatory", Ui.Click(d.B_Save))
        Dim name = Unique("Facial")
        d.T_Description.Text = name : d.T_Price.Text = "abc"
        Assert.Contains("Price must be a number", Ui.Click(d.B_Save))
        d.T_Price.Text = "45" : d.T_Duration.Text = "60" : d.T_Category.Text = "P1"
        d.CB_Image.Checked = True
        Assert.Contains("Select the image of the service", Ui.Click(d.B_Save))
        Dim picture = IO.Path.Combine(IO.Path.GetTempPath(), name & ".png")
        Using bmp As New Drawing.Bitmap(40, 40)
            bmp.Save(picture, Drawing.Imaging.ImageFormat.Png)
        End Using
        d.T_Image_Location.Text = picture
        Shot("K13_details")
        Assert.Contains("Entry succeffuly Saved", Ui.Click(d.B_Save))
        Dim id = CDec(Db.Scalar("select id from Setup_Description where Description=@p0", name))
        Assert.Equal(id, CDec(Db.Scalar("select c3 from da_fast_sales where row=133 and type='14'")))
        Dim s = Db.Query("select Price,Duration,Category,delete_flag,discount_flag,Bundle,Invoice_Display_Flag,fore_Color from Setup_Description where id=@p0", id).Rows(0)
        Assert.Equal(45D, CDec(s(0))) : Assert.Equal("60", s(1).ToString.Trim) : Assert.Equal("P1", s(2).ToString.Trim)
        Assert.Equal("0", s(3).ToString.Trim) : Assert.Equal("1", s(4).ToString.Trim) : Assert.Equal("0", s(5).ToString.Trim)
        Assert.Equal("255,0,0,0", s(7).ToString.Trim)
        Assert.Equal(picture, Db.Scalar("select Image_Location from Setup_Description where id=@p0 and Image_Flag='1'", id).ToString.Trim)
        ' The tile grid now shows the service in that tile.
        Assert.Equal(name.ToUpper, f.DG_Menu.Item(2, 2).Value.ToString.Trim)
        Shot("K13_tile")

        ClickCell(f.DG_Menu, 2, 2, "OnCellDoubleClick")
        d = Forms.Frm_Setup_Service_Details
        Assert.Equal(name.ToUpper, d.T_Description.Text)
        Assert.True(d.B_Delete.Visible)
        d.T_Price.Text = "50"
        Ui.Click(d.B_Save)
        Assert.Equal(50D, CDec(Db.Scalar("select Price from Setup_Description where id=@p0", id)))
        Assert.Equal(1, Count("select count(*) from Setup_Description where Description=@p0", name))

        ' With the editor open, double-clicking a free tile shows that tile (empty), not the last service.
        ClickCell(f.DG_Menu, 2, 2, "OnCellDoubleClick")
        d = Forms.Frm_Setup_Service_Details
        Assert.Equal(name.ToUpper, d.T_Description.Text)
        ClickCell(f.DG_Menu, 3, 2, "OnCellDoubleClick")
        Assert.Same(d, Forms.Frm_Setup_Service_Details)
        Assert.Equal("", d.T_Description.Text)
        Assert.False(d.B_Delete.Visible)
        ClickCell(f.DG_Menu, 2, 2, "OnCellDoubleClick")
        Assert.Equal(name.ToUpper, d.T_Description.Text)
        Assert.Equal("50.00", d.T_Price.Text)
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Click(d.B_Delete)
        Assert.Equal("0", Db.Scalar("select delete_flag from Setup_Description where id=@p0", id).ToString.Trim)
        Ui.Click(d.B_Delete)
        Assert.Equal("1", Db.Scalar("select delete_flag from Setup_Description where id=@p0", id).ToString.Trim)
        Assert.Equal(0D, CDec(Db.Scalar("select c3 from da_fast_sales where row=133 and type='14'")))
        Assert.Equal("", f.DG_Menu.Item(2, 2).Value.ToString.Trim)
        Shot("K13")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K13_ServiceManagement_TheHeadersBlankRow_OpensAnEmptyPage()
        EnsureTiles()
        Dim m = Main()
        Dim f = Open(m.NewServiceManagementToolStripMenuItem, Function() Forms.Frm_Setup_Services)
        ' Below the two header rows is the grid's blank row; its first cell is category 15, which has no tiles.
        ClickCell(f.DG_FAST_HEADER, 0, 2)
        Assert.Equal(0, f.DG_Menu.RowCount)
        ClickCell(f.DG_FAST_HEADER, 0, 0)
        Assert.Equal(10, f.DG_Menu.RowCount)
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K14_ListOfServices_FiltersTheLiveServices()
        EnsureTiles()
        Dim m = Main()
        Dim stem = Unique("Mani")
        NewService(stem & "A", 10)
        Dim gone = NewService(stem & "B", 12)
        Exec("update Setup_Description set delete_flag='1' where id=@p0", gone)
        Dim f = Open(m.ListOfServicesToolStripMenuItem, Function() Forms.Frm_Setup_Services_List_Of_Services)
        f.T_Description_Filter.Text = stem
        Ui.Click(f.B_Filter)
        Assert.Equal(New List(Of String) From {(stem & "A").ToUpper}, Column(f.DG, 0))
        Shot("K14")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K15_DynamicPricingServices_AddUpdateDelete_KeepingTheReminderFlag()
        Dim m = Main()
        Dim f = Open(m.MI_Setup_Services_Dynamic_Pricing, Function() Forms.Frm_Setup_Customized_Customized_Description)
        Dim a = Unique("GOLDREPAIR"), b = Unique("SILVER")
        f.T_Customized_Description.Text = ""
        Assert.Contains("Customized_Description can not be Empty", Ui.Click(f.Button1))
        f.T_Customized_Description.Text = a : f.CB_License.Checked = True
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        ' A name too long for its column shows the error, and the form goes on working.
        f.T_Customized_Description.Text = a & New String("X"c, 50)
        Assert.Contains(Ui.Click(f.Button1), Function(t) t.Contains("truncated"))
        f.T_Customized_Description.Text = b : f.CB_License.Checked = False
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Customized_Description.Text = a
        Assert.Contains("Customized_Description Already Exists!", Ui.Click(f.Button1))
        Assert.Equal("1", Db.Scalar("select License from Setup_Customized_Description where Customized_Description=@p0", a).ToString.Trim)
        ' Picking the row shows its reminder flag, so an update without touching it keeps it.
        Pick(f.DG, 1, a)
        Assert.True(f.CB_License.Checked)
        f.T_Customized_Description.Text = a & New String("X"c, 50)
        Assert.Contains(Ui.Click(f.B_Update), Function(t) t.Contains("truncated"))
        Pick(f.DG, 1, a) : f.T_Customized_Description.Text = ""
        Assert.Contains("Customized_Description can not be Empty", Ui.Click(f.B_Update))
        Pick(f.DG, 1, a) : f.T_Customized_Description.Text = b
        Assert.Contains("Customized_Description Already Exists!", Ui.Click(f.B_Update))
        Pick(f.DG, 1, a)
        f.T_Customized_Description.Text = a & "X"
        Ui.Click(f.B_Update)
        Assert.Equal("1", Db.Scalar("select License from Setup_Customized_Description where Customized_Description=@p0", a & "X").ToString.Trim)
        Pick(f.DG, 1, b)
        Assert.False(f.CB_License.Checked)
        Ui.Click(f.B_Delete)
        Assert.Equal(0, Count("select count(*) from Setup_Customized_Description where Customized_Description=@p0", b))
        Shot("K15")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K16_Bundles_GetTheirServicesAddedAndRemoved()
        EnsureTiles()
        Dim m = Main()
        Dim stem = Unique("Spa")
        Dim bundle = NewService(stem & "Day", 100, bundle:=True)
        Dim s1 = NewService(stem & "Massage", 60)
        Dim s2 = NewService(stem & "Sauna", 20)
        Dim f = Open(m.MI_Service_Bundling, Function() Forms.Frm_Setup_Bundle_Management)
        Assert.Contains((stem & "Day").ToUpper, Column(f.DG, 2))
        Assert.DoesNotContain((stem & "Massage").ToUpper, Column(f.DG, 2))
        Pick(f.DG, 2, stem & "Day")
        Assert.True(f.B_Add.Visible)
        Ui.Click(f.B_Add)
        Dim a = Forms.Frm_Setup_Bundles_Add_Services
        a.T_Description_Filter.Text = stem
        Ui.Click(a.Button1)
        Assert.DoesNotContain((stem & "Day").ToUpper, Column(a.DG, 2))
        Pick(a.DG, 2, stem & "Massage")
        Pick(a.DG, 2, stem & "Sauna")
        Assert.Equal(2, Count("select count(*) from Bundle_Details where Bundle_ID=@p0 and Delete_Flag='0'", bundle))
        Assert.Equal(1, Count("select count(*) from Bundle_Details where Bundle_ID=@p0 and Service_ID=@p1", bundle, s1))
        Assert.Equal(2, Column(f.DG_Details, 2).Count)
        Shot("K16")
        CloseForm(a)
        Pick(f.DG_Details, 2, stem & "Sauna")
        Assert.Equal("1", Db.Scalar("select Delete_Flag from Bundle_Details where Bundle_ID=@p0 and Service_ID=@p1", bundle, s2).ToString.Trim)
        Assert.Equal(New List(Of String) From {(stem & "Massage").ToUpper}, Column(f.DG_Details, 2))
        CloseForm(f)
    End Sub

#End Region

#Region "K17-K21: therapists, rooms, appointment columns, reservations, repairs"

    <Fact>
    Public Sub K17_Therapists_WithACapturedPhoto_AddUpdateDelete()
        Dim m = Main()
        Dim f = Open(m.TherpistsToolStripMenuItem, Function() Forms.Frm_Setup_Therapist)
        Dim a = Unique("Rita"), b = Unique("Maya"), c = Unique("Sami")
        f.T_Therapist.Text = a : f.T_Order_Flag.Text = ""
        Assert.Contains("Appointment Order Number is mandatory", Ui.Click(f.B_Add))
        Ui.Click(f.BP_Capture_Image)
        Ui.Click(Forms.Frm_Capture_Image.B_Capture)
        f.T_Order_Flag.Text = "1" : f.CB_Show.Checked = True
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.B_Add))
        f.T_Therapist.Text = b : f.T_Order_Flag.Text = "2"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.B_Add))
        f.T_Therapist.Text = c : f.T_Order_Flag.Text = "4"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.B_Add))
        f.T_Therapist.Text = a : f.T_Order_Flag.Text = "3"
        Assert.Contains("Therapist Already Exists!", Ui.Click(f.B_Add))
        ' A name too long for its column shows the error, on add and on update, and the form goes on working.
        f.T_Therapist.Text = a & New String("X"c, 50)
        Assert.Contains(Ui.Click(f.B_Add), Function(t) t.Contains("truncated"))
        Dim r = Db.Query("select Image_Location,Show_Flag,Order_Flag from Setup_Therapists where Therapist=@p0", a).Rows(0)
        Dim photo = r(0).ToString.Trim, folder = Configuration.ConfigurationManager.AppSettings.Get("Therapist Directory")
        Assert.StartsWith(folder, photo)
        Assert.True(IO.File.Exists(photo), photo)
        Assert.Equal("1", r(1).ToString.Trim)
        ' The two without a photo get the blank placeholder, not the first one's photo.
        For Each t In {b, c}
            Assert.Equal(folder & "Empty.jpg", Db.Scalar("select Image_Location from Setup_Therapists where Therapist=@p0", t).ToString.Trim)
        Next
        Assert.True(IO.File.Exists(folder & "Empty.jpg"))
        ' An update without a new photo keeps the therapist's own, and the placeholder stays blank.
        Dim blank = IO.File.ReadAllBytes(folder & "Empty.jpg")
        Pick(f.DG, 2, a)
        Ui.Click(f.B_Update)
        Assert.Equal(photo, Db.Scalar("select Image_Location from Setup_Therapists where Therapist=@p0", a).ToString.Trim)
        Assert.Equal(blank, IO.File.ReadAllBytes(folder & "Empty.jpg"))

        Pick(f.DG, 2, b)
        f.T_Therapist.Text = b & New String("X"c, 50)
        Assert.Contains(Ui.Click(f.B_Update), Function(t) t.Contains("truncated"))
        Pick(f.DG, 2, b)
        f.T_Order_Flag.Text = "5"
        Ui.Click(f.B_Update)
        Assert.Equal(5D, CDec(Db.Scalar("select Order_Flag from Setup_Therapists where Therapist=@p0", b)))
        Pick(f.DG, 2, b) : f.T_Therapist.Text = c
        Assert.Contains("Therapist Already Exists!", Ui.Click(f.B_Update))
        ' A delete the database refuses (the date text of an ar-LB machine) leaves the form working.
        Pick(f.DG, 2, c)
        InCulture("ar-LB", Function() Ui.Click(f.B_Delete))
        Pick(f.DG, 2, b)
        Ui.Click(f.B_Delete)
        Assert.Equal("1", Db.Scalar("select delete_flag from Setup_Therapists where Therapist=@p0", b).ToString.Trim)
        Assert.DoesNotContain(b, Column(f.DG, 2))
        Shot("K17")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K18_Rooms_AddUpdateDelete()
        Dim m = Main()
        Dim f = Open(m.RoomsToolStripMenuItem1, Function() Forms.Frm_Setup_Rooms)
        Dim a = Unique("ROOMA"), b = Unique("ROOMB")
        f.T_Room.Text = a : f.T_Reservations.Text = ""
        Assert.Contains("# Of Allowed Reservations is mandatory", Ui.Click(f.Button1))
        f.T_Reservations.Text = "2"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Room.Text = b : f.T_Reservations.Text = "1"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Room.Text = a
        Assert.Contains("Room Already Exists!", Ui.Click(f.Button1))
        Pick(f.DG, 2, a)
        f.T_Reservations.Text = "4"
        Ui.Click(f.B_Update)
        Assert.Equal(4D, CDec(Db.Scalar("select Reservations from Setup_Rooms where Room=@p0", a)))
        Pick(f.DG, 2, b)
        Ui.Click(f.B_Delete)
        Assert.Equal("1", Db.Scalar("select delete_flag from Setup_Rooms where Room=@p0", b).ToString.Trim)
        Shot("K18")
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K19_AppointmentColumns_MapTherapistsToColumnsFromToday()
        Dim m = Main()
        Dim before = CDec(If(Db.Scalar("select isnull(max(ID),0) from RT_Appointment_Columns"), 0))
        Dim current = Db.Query("select ID,end_date from RT_Appointment_Columns where getdate() between start_date and end_date")
        Dim t1 = Unique("Th1"), t2 = Unique("Th2")
        Exec("insert into Setup_Therapists (Therapist,delete_flag,Show_Flag,Order_Flag) values (@p0,'0','1',1)", t1)
        Exec("insert into Setup_Therapists (Therapist,delete_flag,Show_Flag,Order_Flag) values (@p0,'0','1',2)", t2)
        Dim id1 = CDec(Db.Scalar("select max(ID) from Setup_Therapists where Therapist=@p0", t1))
        Dim id2 = CDec(Db.Scalar("select max(ID) from Setup_Therapists where Therapist=@p0", t2))
        Try
            Dim f = Open(m.AppointmentColumnsToolStripMenuItem1, Function() Forms.Frm_Setup_Appointment_Headers)
            Assert.Contains(t1, f.T_Col1.Items.Cast(Of Object).Select(Function(o) o.ToString).ToList())
            f.T_Col1.SelectedItem = t1
            f.T_Col2.SelectedItem = t2
            Assert.Contains("Appointment Headers successfully Saved", Ui.Click(f.Button6))
            Dim row = Db.Query("select col1,col2,col3 from RT_Appointment_Columns where getdate() between start_date and end_date").Rows(0)
            Assert.Equal(id1, CDec(row(0))) : Assert.Equal(id2, CDec(row(1))) : Assert.Equal(0D, CDec(row(2)))
            ' Reopened, the screen reads back today's mapping (its query compares Now, as ISO text, BETWEEN the dates).
            f = Open(m.AppointmentColumnsToolStripMenuItem1, Function() Forms.Frm_Setup_Appointment_Headers)
            Assert.Equal(t1, f.T_Col1.Text)
            Shot("K19")
            ' Columns whose names are erased are saved unset, not with the therapists they had.
            Ui.Run(Sub()
                       f.T_Col1.Text = ""
                       f.T_Col2.Text = ""
                   End Sub)
            Assert.Contains("Appointment Headers successfully Saved", Ui.Click(f.Button6))
            row = Db.Query("select col1,col2 from RT_Appointment_Columns where getdate() between start_date and end_date").Rows(0)
            Assert.Equal(0D, CDec(row(0))) : Assert.Equal(0D, CDec(row(1)))
            CloseForm(f)
        Finally
            For Each openForm In Application.OpenForms.OfType(Of POS.Frm_Setup_Appointment_Headers).ToList()
                CloseForm(openForm)
            Next
            ' Other parts' appointment books read the current mapping: put the earlier one back.
            Exec("delete from RT_Appointment_Columns where ID>@p0", before)
            For Each r As DataRow In current.Rows
                Exec("update RT_Appointment_Columns set end_date=@p0 where ID=@p1", r(1), r(0))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub K19_AppointmentColumns_AnUnsetColumnKeepsTheNextTherapistInItsColumn()
        Dim m = Main()
        Dim before = CDec(If(Db.Scalar("select isnull(max(ID),0) from RT_Appointment_Columns"), 0))
        Dim current = Db.Query("select ID,end_date from RT_Appointment_Columns where getdate() between start_date and end_date")
        Dim t2 = Unique("Th2")
        Exec("insert into Setup_Therapists (Therapist,delete_flag,Show_Flag,Order_Flag) values (@p0,'0','1',2)", t2)
        Dim id2 = CDec(Db.Scalar("select max(ID) from Setup_Therapists where Therapist=@p0", t2))
        Try
            ' The mapping in force since 1900: column 1 unset ("0"), therapist 2 in column 2.
            Exec("update RT_Appointment_Columns set end_date=@p0 where getdate() between start_date and end_date", Today.AddDays(-1))
            Exec("insert into RT_Appointment_Columns (col1,Col2,start_date,end_date) values ('0',@p0,'1900-01-01','2900-01-01')", id2.ToString)
            Dim old = CDec(Db.Scalar("select max(ID) from RT_Appointment_Columns"))
            Dim f = Open(m.AppointmentColumnsToolStripMenuItem1, Function() Forms.Frm_Setup_Appointment_Headers)
            Assert.Equal("", f.T_Col1.Text)
            Assert.Equal(t2, f.T_Col2.Text)
            ' Saved today, the old row ends yesterday and today's row keeps therapist 2 in column 2.
            Assert.Contains("Appointment Headers successfully Saved", Ui.Click(f.Button6))
            Assert.Equal(Today.AddDays(-1), CDate(Db.Scalar("select end_date from RT_Appointment_Columns where ID=@p0", old)))
            Dim row = Db.Query("select col1,col2 from RT_Appointment_Columns where getdate() between start_date and end_date").Rows(0)
            Assert.Equal(0D, CDec(row(0))) : Assert.Equal(id2, CDec(row(1)))
        Finally
            For Each openForm In Application.OpenForms.OfType(Of POS.Frm_Setup_Appointment_Headers).ToList()
                CloseForm(openForm)
            Next
            Exec("delete from RT_Appointment_Columns where ID>@p0", before)
            For Each r As DataRow In current.Rows
                Exec("update RT_Appointment_Columns set end_date=@p0 where ID=@p1", r(1), r(0))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub K20_ReservationCategoriesAndItems()
        Dim m = Main()
        Dim c = Open(m.CategoryToolStripMenuItem, Function() Forms.Frm_Setup_Reservation_Category)
        Dim cat = Unique("TABLES")
        c.T_Category.Text = ""
        Assert.Contains("Category can not be Empty", Ui.Click(c.Button1))
        c.T_Category.Text = cat : Assert.Contains("Entry succeffuly Saved", Ui.Click(c.Button1))
        c.T_Category.Text = cat & "2" : Assert.Contains("Entry succeffuly Saved", Ui.Click(c.Button1))
        Pick(c.DG, 1, cat & "2")
        c.T_Category.Text = cat & "3"
        Ui.Click(c.B_Update)
        Assert.Equal(1, Count("select count(*) from Setup_Reservation_Category where Category=@p0", cat & "3"))
        Pick(c.DG, 1, cat & "3")
        Ui.Click(c.B_Delete)
        Assert.Equal(0, Count("select count(*) from Setup_Reservation_Category where Category like @p0", cat & "_"))
        Shot("K20")
        CloseForm(c)

        Dim catId = CDec(Db.Scalar("select ID from Setup_Reservation_Category where Category=@p0", cat))
        Dim f = Open(m.ItemsToolStripMenuItem, Function() Forms.Frm_Setup_Reservation_Item)
        f.CB_Category.SelectedItem = f.CB_Category.Items.Cast(Of Object).First(Function(o) o.ToString.Trim = cat)
        f.T_Description.Text = "T1" : f.T_Price.Text = ""
        Assert.Contains("Price is mandatory", Ui.Click(f.Button1))
        f.T_Price.Text = "25"
        Ui.Click(f.Button1)
        f.CB_Category.SelectedItem = f.CB_Category.Items.Cast(Of Object).First(Function(o) o.ToString.Trim = cat)
        f.T_Description.Text = "T2" : f.T_Price.Text = "30"
        Ui.Click(f.Button1)
        Assert.Equal(2, Count("select count(*) from Reservation_Items where CT_ID=@p0 and Delete_Flag='0' and Status='Free'", catId))
        Dim t1 = CDec(Db.Scalar("select ID from Reservation_Items where CT_ID=@p0 and Item='T1'", catId))
        Pick(f.DG, 1, t1.ToString)
        f.T_Price.Text = "27"
        Ui.Click(f.B_Update)
        Assert.Equal(27D, CDec(Db.Scalar("select Price from Reservation_Items where ID=@p0", t1)))
        Pick(f.DG, 1, t1.ToString)
        Ui.Click(f.B_Delete)
        Assert.Equal("1", Db.Scalar("select Delete_Flag from Reservation_Items where ID=@p0", t1).ToString.Trim)
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K20_ReservationUpdates_KeepNamesUniqueAndTheItemShown()
        Dim m = Main()
        Dim c = Open(m.CategoryToolStripMenuItem, Function() Forms.Frm_Setup_Reservation_Category)
        Dim cat = Unique("TABLES"), other = Unique("CHAIRS")
        c.T_Category.Text = cat : Ui.Click(c.Button1)
        c.T_Category.Text = other : Ui.Click(c.Button1)
        ' Renaming a category to one that exists is refused, as Add refuses it.
        Pick(c.DG, 1, other)
        c.T_Category.Text = cat
        Assert.Contains("Category Already Exists!", Ui.Click(c.B_Update))
        Assert.Equal(1, Count("select count(*) from Setup_Reservation_Category where Category=@p0", cat))
        CloseForm(c)

        Dim catId = CDec(Db.Scalar("select ID from Setup_Reservation_Category where Category=@p0", cat))
        Exec("insert into Reservation_Items (CT_ID,Item,Price,Delete_Flag,Status) values (@p0,'T1',25,'0','Free')", catId)
        Exec("insert into Reservation_Items (CT_ID,Item,Price,Delete_Flag,Status) values (@p0,'T2',30,'0','Free')", catId)
        Dim t1 = CDec(Db.Scalar("select ID from Reservation_Items where CT_ID=@p0 and Item='T1'", catId))
        Dim t2 = CDec(Db.Scalar("select ID from Reservation_Items where CT_ID=@p0 and Item='T2'", catId))
        Dim f = Open(m.ItemsToolStripMenuItem, Function() Forms.Frm_Setup_Reservation_Item)
        Pick(f.DG, 1, t1.ToString)
        ' The arrow keys move the grid's selection to T2 while T1 stays in the edit fields.
        Dim r = RowOf(f.DG, 1, t2.ToString)
        f.DG.ClearSelection() : f.DG.CurrentCell = r.Cells(3) : r.Selected = True
        f.T_Price.Text = "27"
        Ui.Click(f.B_Update)
        Assert.Equal(27D, CDec(Db.Scalar("select Price from Reservation_Items where ID=@p0", t1)))
        Assert.Equal(30D, CDec(Db.Scalar("select Price from Reservation_Items where ID=@p0", t2)))
        Assert.Equal("T2", Db.Scalar("select Item from Reservation_Items where ID=@p0", t2).ToString.Trim)
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub K21_RepairProductsAndServiceTypes()
        Dim m = Main()
        Dim p = Open(m.ProductsToolStripMenuItem, Function() Forms.Frm_Setup_Products)
        OneFieldList(p, p.T_Products, p.Button1, p.B_Update, p.B_Delete, p.DG, "Setup_Products", "Product", "Product name is mandatory", "Product Already Exists!")
        p = Open(m.ProductsToolStripMenuItem, Function() Forms.Frm_Setup_Products)
        UpdateChecksTheName(p, p.T_Products, p.Button1, p.B_Update, p.DG, "Setup_Products", "Product", "Product name is mandatory", "Product Already Exists!")

        Dim f = Open(m.ServicesToolStripMenuItem, Function() Forms.Frm_Setup_Type_Service)
        Dim a = Unique("SCREEN"), b = Unique("BATTERY")
        f.T_Type_Service.Text = a : f.T_Price.Text = ""
        Assert.Contains("Price must be a number", Ui.Click(f.Button1))
        f.T_Type_Service.Text = "" : f.T_Price.Text = "10"
        Assert.Contains("Service name is mandatory", Ui.Click(f.Button1))
        f.T_Type_Service.Text = a : f.T_Price.Text = "40"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Type_Service.Text = b : f.T_Price.Text = "15"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Type_Service.Text = a : f.T_Price.Text = "40"
        Assert.Contains("Service Already Exists!", Ui.Click(f.Button1))
        Assert.Contains(a, Column(f.DG, 1), StringComparer.OrdinalIgnoreCase)
        Pick(f.DG, 1, a)
        Assert.Equal("40", f.T_Price.Text)
        f.T_Price.Text = "45"
        Ui.Click(f.B_Update)
        Assert.Equal(45D, CDec(Db.Scalar("select Price from Setup_Type_Service where Type_Service=@p0", a)))
        Pick(f.DG, 1, b)
        Ui.Click(f.B_Delete)
        Assert.Equal(0, Count("select count(*) from Setup_Type_Service where Type_Service=@p0", b))
        Assert.DoesNotContain(b, Column(f.DG, 1), StringComparer.OrdinalIgnoreCase)
        Shot("K21")
        CloseForm(f)
    End Sub

#End Region

End Class

' Loads comma-separated text or Excel sheets into the grid DG, then writes the grid's rows into
' SQL Server tables, either adding or merging stock items or adding clients. Load buttons and save
' buttons work in pairs that must agree on DG's column positions: Button1 with Button3 (SaveStock)
' for 16 columns, Button6 with Button7 for 13 columns, and Button5 with Button4_Click_1 for 3
' client columns. Every SQL Server step goes through the one SqlConnection con created in Load,
' opening and closing it around each command. Existing stock, matched by barcode among rows whose
' Delete_Flag is '0', gets its quantity summed and its cost prices averaged by quantity, and each
' stock insert or merge also adds a Stock_Trace row.
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class Frm_Import_Excel
    ''' <summary>
    ''' sql, cmd and adp are scratch fields: each query assigns all of them before use, so no method
    ''' relies on values left by an earlier one.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created in the Load handler. Every save method assumes it is closed on entry, because each
    ''' command calls Open first and Open on an already open connection throws
    ''' InvalidOperationException.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Used only by B_Browse_Click; Button8 builds its own dialog with its own filter.
    ''' </summary>
    Dim OpenFileDialog1 As New OpenFileDialog
    Dim I_ID As String
    ''' <summary>
    ''' Set from Now as text at the start of a stock save, so every row written in one pass shares
    ''' the same Entry_Date, Delivery_Date and Last_Modified value.
    ''' </summary>
    Dim Entry_Date As String
    ''' <summary>
    ''' Supplier id set from outside the form. Button7 refuses to import while it is empty and
    ''' writes it into Stock and Stock_Trace, while SaveStock writes '0' there instead.
    ''' </summary>
    Public S_ID As String
    Private Sub Frm_Import_Excel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Takes the first appSettings entry by position, so reordering the appSettings section
        ' changes which connection string is used. The connection is not opened here.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Item(0)


    End Sub

    ''' <summary>
    ''' Returns a value from Min up to but not including Max, as Random.Next does, and throws
    ''' ArgumentOutOfRangeException when Min is greater than Max.
    ''' </summary>
    Function GetRandom(ByVal Min As Integer, ByVal Max As Integer) As Integer
        Dim Generator As System.Random = New System.Random()
        Return Generator.Next(Min, Max)
    End Function

    Private Sub B_Browse_Click(sender As Object, e As EventArgs) Handles B_Browse.Click
        ' If the dialog is cancelled, FileName keeps its earlier value, so the text boxes below
        ' get that value, which is empty on first use.
        OpenFileDialog1.ShowDialog()
        OpenFileDialog1.Filter = "Image (*.*) |*.*"

        ' Every loader reads the path from T_Directory, so this full path is what later buttons
        ' open.
        T_Directory.Text = OpenFileDialog1.FileName

        T_File_Name.Text = OpenFileDialog1.SafeFileName

    End Sub

    ''' <summary>
    ''' Parses T_Directory's file as comma-separated text for SaveStock: the first line names 16
    ''' columns and each later line fills one row with its first 16 fields.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim File As String = ""
        Dim ext As String = ".xls"

        Dim path As String = T_Directory.Text

        ' The Using block disposes the reader even if parsing throws; a missing or unreadable path
        ' throws from the constructor and the grid keeps its old contents.
        Using readStream As New StreamReader(path)


        Dim MyTable As New DataTable
        Dim Fields() As String

        ' Split breaks on every comma with no quote handling, so a value containing a comma shifts
        ' all later fields. An empty file makes ReadLine return Nothing and this line throws.
        Fields = readStream.ReadLine().Split(",")


        ' Header fields become column names, all String typed. Fewer than 16 header fields throw
        ' IndexOutOfRangeException, duplicate names make AddRange throw, and fields after the 16th
        ' are ignored.
        MyTable.Columns.AddRange(New DataColumn() {New DataColumn(Fields(0)),
                                          New DataColumn(Fields(1)),
                                          New DataColumn(Fields(2)),
                                          New DataColumn(Fields(3)),
                                          New DataColumn(Fields(4)),
                                          New DataColumn(Fields(5)),
                                          New DataColumn(Fields(6)),
                                          New DataColumn(Fields(7)),
                                          New DataColumn(Fields(8)),
                                          New DataColumn(Fields(9)),
                                          New DataColumn(Fields(10)),
                                          New DataColumn(Fields(11)),
                                          New DataColumn(Fields(12)),
                                          New DataColumn(Fields(13)),
                                          New DataColumn(Fields(14)),
                                          New DataColumn(Fields(15))})
        Dim row As DataRow

        ' A blank line splits into a single empty field and then throws at Fields(1), stopping the
        ' load.
        Do While readStream.EndOfStream = False
            Fields = readStream.ReadLine.Split(",") 'Read a row and split it by comma into array
            row = MyTable.NewRow 'Create a new row
            row.ItemArray = New Object() {Fields(0), Fields(1), Fields(2), Fields(3), Fields(4), Fields(5), Fields(6), Fields(7), Fields(8), Fields(9), Fields(10), Fields(11), Fields(12), Fields(13), Fields(14), Fields(15)}
            MyTable.Rows.Add(row) 'Add created row with data to datatable
        Loop

        ' Binding replaces whatever the grid showed; the column order here is what SaveStock reads
        ' by index.
        DG.DataSource = MyTable
        End Using

    End Sub

    ''' <summary>
    ''' For each grid row, counts live Stock rows with that barcode, then either inserts a new item
    ''' or merges into the existing one, and adds a Stock_Trace row in both cases.
    ''' </summary>
    Sub SaveStock()
        Entry_Date = Now
        ' A Short counter limits a pass to 32767 rows; incrementing past that throws
        ' OverflowException.
        Dim Counter As Short = 0
        Dim Qty_Previous As String
        Dim Cost_Price_USD_Previous As String
        Dim Cost_Price_LBP_Previous As String
        Dim Cost_Price_USD As String
        Dim Cost_Price_LBP As String

        Try
        ' Stops one short of RowCount, so the grid's last row is never saved; that row is the
        ' empty new-record line when the grid lets users add rows.
        Do While Counter < DG.RowCount - 1
            'Checking if the Item exists previously
            sql = " Select count(id) FROM Stock  where Barcode=@Barcode and delete_Flag='0'"
            ' Only rows whose Delete_Flag is '0' are counted, so an item deleted under the same
            ' barcode is treated as absent and a new row is inserted beside it.
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", DG.Item(0, Counter).Value.ToString.Trim)
            adp = New SqlDataAdapter(cmd)
            Dim dt_Check As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_Check)
            ' The count is compared as text, so any nonzero count, including more than one live
            ' row for a barcode, goes to the merge branch.
            con.Close()
            'Insert if the Item does not exist
            If dt_Check.Rows(0).ItemArray(0).ToString.Trim = "0" Then
                'Inserting the new Item to the Stock table
                sql = "Insert into Stock(POD_ID,Weight,Selling_Labor,Gold_Flag,Secondary_Flag,PO_ID,
                                         Barcode,Barcode_Num,S_ID,Description,Category,
                                         Brand,General1,General2,General3,General4,
                                         Choice,Choice2,UOM,QTY_Original,QTY,QTY_Ordered,Delivery_Date,
                                         Cost_Price_Usd, Cost_Price_LBP,Cost_Price_Eur,Cost_Price_Additional, 
                                         Selling_Price_USd, Selling_Price_LBP,Selling_Price_Eur,
                                         P_ID,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag)
                                         VALUES  ('0','0','0','0','0','0',
                                                  @C0,'0','0',@C2,@C1,
                                                  @C3,@C4,@C5,@C6,@C7,
                                                  @C8,@C9,@C10,@C11,@C11,'0',@Entry_Date,
                                                  @C12,@C13,'0','0',@C14,@C15,'0','0',@Entry_Date,@Entry_Date,@User ,'0')"
                ' Grid columns map by position: 0 barcode, 1 category, 2 description, 3 brand, 4
                ' to 7 General1 to General4, 8 and 9 the two choices, 10 UOM, 11 quantity (used
                ' for both QTY_Original and QTY), 12 and 13 cost in USD and LBP, 14 and 15 selling
                ' price in USD and LBP. Every other column gets a fixed '0'.
                cmd = New SqlCommand(sql, con)
                ' The names @C0 to @C15 are built from the loop index, so the SQL placeholders
                ' must keep exactly this numbering.
                For Column As Integer = 0 To 15
                    cmd.Parameters.AddWithValue("@C" & Column, DG.Item(Column, Counter).Value.ToString.Trim)
                Next
                cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
                ' The login form's user name, upper-cased, is stored as Last_Modified_by.
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                ' Stock and Stock_Trace are written as separate commands with no transaction, so
                ' an error between them leaves this Stock row without its trace row.
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                sql = "Insert into Stock_Trace(Weight,Selling_Labor,Gold_Flag,Secondary_Flag,
                                         Barcode,S_ID,Description,Category,
                                         Brand,General1,General2,General3,General4,
                                         Choice,Choice2,UOM,QTY_Original,QTY,QTY_Ordered,Delivery_Date,
                                         Cost_Price_Usd, Cost_Price_LBP,Cost_Price_Eur,Cost_Price_Additional, 
                                         Selling_Price_USd, Selling_Price_LBP,Selling_Price_Eur,
                                         P_ID,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source)
                                         VALUES  ('0','0','0','0',
                                                  @C0,'0',@C2,@C1,
                                                  @C3,@C4,@C5,@C6,@C7,
                                                  @C8,@C9,@C10,@C11,@C11,'0',@Entry_Date,
                                                  @C12,@C13,'0','0',@C14,@C15,'0','0',@Entry_Date,@Entry_Date,@User ,'0','Bulk Insert')"
                ' The trace row copies the same 16 grid values and records Source as 'Bulk
                ' Insert'.
                cmd = New SqlCommand(sql, con)
                For Column As Integer = 0 To 15
                    cmd.Parameters.AddWithValue("@C" & Column, DG.Item(Column, Counter).Value.ToString.Trim)
                Next
                cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
                ' Reads quantity, both cost prices and ID; only the first returned row is used,
                ' and the update below targets that ID alone.
                sql = " Select Qty,cost_Price_USD,Cost_Price_LBP,ID FROM Stock  where Barcode=@Barcode and delete_Flag='0'"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Barcode", DG.Item(0, Counter).Value.ToString.Trim)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                Qty_Previous = dt.Rows(0).ItemArray(0).ToString.Trim
                Cost_Price_USD_Previous = dt.Rows(0).ItemArray(1).ToString.Trim
                Cost_Price_LBP_Previous = dt.Rows(0).ItemArray(2).ToString.Trim
                Dim Cost_Price_Eur_Previous As String = 0
                Dim ID_Previous = dt.Rows(0).ItemArray(3).ToString.Trim
                ' Weighted average cost, with the string operands converted to numbers by VB's
                ' implicit conversion. Example: 10 in stock at 5 plus 30 imported at 7 gives (10*5
                ' + 30*7) / 40 = 6.5. A non-numeric cell throws InvalidCastException; if both
                ' quantities are 0, the Double division gives NaN instead of throwing.
                Cost_Price_USD = ((Cost_Price_USD_Previous * Qty_Previous) + (DG.Item(12, Counter).Value.ToString.Trim * DG.Item(11, Counter).Value.ToString.Trim)) / (CDbl(Qty_Previous) + CDbl(DG.Item(11, Counter).Value.ToString.Trim))
                Cost_Price_LBP = ((Cost_Price_LBP_Previous * Qty_Previous) + (DG.Item(13, Counter).Value.ToString.Trim * DG.Item(11, Counter).Value.ToString.Trim)) / (CDbl(Qty_Previous) + CDbl(DG.Item(11, Counter).Value.ToString.Trim))
                ' The stored quantity becomes the sum, 40 in the example above, and is passed
                ' below as @Qty.
                Qty_Previous = CDbl(Qty_Previous) + CDbl(DG.Item(11, Counter).Value.ToString.Trim)
                sql = "Update Stock set Description=@Description,Brand=@Brand,Category=@Category ,  
                       UOM = @UOM,QTY=@Qty, General1 =@General1,
                         General2=@General2,General3=@General3, 
                          General4=@General4,Choice=@Choice,Choice2=@Choice2, 
                          Cost_Price_Usd=@Cost_Price_USD,Cost_Price_LBP=@Cost_Price_LBP,Selling_Price_USd=@Selling_Price_USD, 
                          Selling_Price_LBP=@Selling_Price_LBP 
                         Where ID=@ID"
                ' Only these columns change on an existing item: Barcode, S_ID, Entry_Date and
                ' Last_Modified keep their earlier values, and selling prices are replaced rather
                ' than averaged.
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Description", DG.Item(2, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@Brand", DG.Item(3, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@Category", DG.Item(1, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@UOM", DG.Item(10, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@Qty", Qty_Previous)
                cmd.Parameters.AddWithValue("@General1", DG.Item(4, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@General2", DG.Item(5, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@General3", DG.Item(6, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@General4", DG.Item(7, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@Choice", DG.Item(8, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@Choice2", DG.Item(9, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@Cost_Price_USD", Cost_Price_USD)
                cmd.Parameters.AddWithValue("@Cost_Price_LBP", Cost_Price_LBP)
                cmd.Parameters.AddWithValue("@Selling_Price_USD", DG.Item(14, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@Selling_Price_LBP", DG.Item(15, Counter).Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@ID", ID_Previous)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                sql = "Insert into Stock_Trace(Weight,Selling_Labor,Gold_Flag,Secondary_Flag,
                                         Barcode,S_ID,Description,Category,
                                         Brand,General1,General2,General3,General4,
                                         Choice,Choice2,UOM,QTY_Original,QTY,QTY_Ordered,Delivery_Date,
                                         Cost_Price_Usd, Cost_Price_LBP,Cost_Price_Eur,Cost_Price_Additional, 
                                         Selling_Price_USd, Selling_Price_LBP,Selling_Price_Eur,
                                         P_ID,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source)
                                         VALUES  ('0','0','0','0',
                                                  @C0,'0',@C2,@C1,
                                                  @C3,@C4,@C5,@C6,@C7,
                                                  @C8,@C9,@C10,@C11,@C11,'0',@Entry_Date,
                                                  @C12,@C13,'0','0',@C14,@C15,'0','0',@Entry_Date,@Entry_Date,@User ,'0','Bulk Insert Existing')"
                ' Unlike the Stock update, this trace row records the imported row as given, with
                ' its own quantity and costs rather than the merged totals, and Source 'Bulk
                ' Insert Existing'.
                cmd = New SqlCommand(sql, con)
                For Column As Integer = 0 To 15
                    cmd.Parameters.AddWithValue("@C" & Column, DG.Item(Column, Counter).Value.ToString.Trim)
                Next
                cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

            Counter = Counter + 1
        Loop
        Finally
            ' Close does nothing on an already closed connection. There is no Catch, so an error
            ' skips the message and Me.Close and goes to the caller, and rows written before it
            ' stay in the database.
            con.Close()
        End Try
        MsgBox("Stock Successfully saved")
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reads the sheet named Sheet1 of an .xls file through the Jet provider into DG. Any failure,
    ''' whether a missing sheet, another file format or a missing provider, shows the same format
    ''' message.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Try
            Dim conString As String
            Dim FILE_NAME As String = T_Directory.Text
            ' Chr(34) wraps the extended properties in double quotes because their value contains
            ' a semicolon, which would otherwise end the property.
            conString = "provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & FILE_NAME & ";Extended Properties=" & Chr(34) & "Excel 8.0;" & Chr(34)
            Dim oCmd As New System.Data.OleDb.OleDbConnection(conString)
            'Now use the generated oCmd object to fill the DataGridview
            Dim oDs As data.DataSet
            ' Fill opens the closed connection itself and closes it again when done.
            Dim oDa As New System.Data.OleDb.OleDbDataAdapter("select * from [Sheet1$]", oCmd)
            'Here we map the Excel file to Datatable table 
            'You can replace Table with any table name you want 
            '(on "Select * from [Table]" line) 
            'make sure that the table name is followed by the $ sign 
            oDa.TableMappings.Add("Table", "Net-informations.com")
            oDs = New System.Data.DataSet
            'Here the generated Dataset object (oDs) we fill using Dataadapter (oDa)
            oDa.Fill(oDs)
            'Now map the dataset created to the datagridview 
            'You can replace the oDs.Tables[0] to the one that
            'suit you (note that the first index of the table inside the dataset is 0)
            'In case you have more than one (if you change the table name above put 
            'while fill the dataset make sure you change this too otherwise you
            'gonna have exception)
            DG.DataSource = oDs.Tables(0)
            'Clean up
            oCmd.Close()
        Catch ex As Exception
            MsgBox("Excel File should have the format .xls")
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Inserts each grid row as a new client from the three columns loaded by Button5: 0 name, 1
    ''' mobile, 2 second mobile. Nothing looks for existing clients first, so each run adds every
    ''' row again.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        Entry_Date = Now
        Dim Counter As Short = 0
        Try
        Do While Counter < DG.RowCount - 1
            sql = "Insert into Clients(Name,Account_Balance,Mobile,Mobile2,Active_Date,
                Fidelity_Discount,Code,Bday_Flag,Tenant,Sessions,
        Last_Transaction_Date,Reset_Date,Delete_Flag
            ) VALUES  (@Name,'0',
                             @Mobile,
                             @Mobile2,@Active_Date, '0','','0','SolvoLin','0',@Last_Transaction_Date,@Reset_Date,'0')"
            ' Balance, discount, flags and sessions start at '0', Code is empty text, and Tenant
            ' gets a fixed text value.
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", DG.Item(0, Counter).Value.ToString.Trim)
            cmd.Parameters.AddWithValue("@Mobile", DG.Item(1, Counter).Value.ToString.Trim)
            cmd.Parameters.AddWithValue("@Mobile2", DG.Item(2, Counter).Value.ToString.Trim)
            ' The three date parameters each take Now converted to text separately, so they can
            ' differ by the time between calls.
            cmd.Parameters.AddWithValue("@Active_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Last_Transaction_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Reset_Date", CStr(Now))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Counter = Counter + 1
        Loop
        Finally
            con.Close()
        End Try
        MsgBox("Stock Successfully saved")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same parsing as Button1, but only three columns are kept: the layout Button4_Click_1 reads.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim File As String = ""
        Dim ext As String = ".xls"

        Dim path As String = T_Directory.Text

        Using readStream As New StreamReader(path)


        Dim MyTable As New DataTable
        Dim Fields() As String

        Fields = readStream.ReadLine().Split(",")


        MyTable.Columns.AddRange(New DataColumn() {New DataColumn(Fields(0)),
                                          New DataColumn(Fields(1)),
                                          New DataColumn(Fields(2))})
        Dim row As DataRow

        Do While readStream.EndOfStream = False
            Fields = readStream.ReadLine.Split(",") 'Read a row and split it by comma into array
            row = MyTable.NewRow 'Create a new row
            row.ItemArray = New Object() {Fields(0), Fields(1), Fields(2)}
            MyTable.Rows.Add(row) 'Add created row with data to datatable
        Loop

        DG.DataSource = MyTable
        End Using

    End Sub

    ''' <summary>
    ''' Imports stock for the chosen supplier from the 13-column layout loaded by Button6. Each
    ''' row's category is resolved to an id and VAT, and the row then either inserts a new barcode
    ''' or merges into an existing one as SaveStock does.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If S_ID = "" Then
            MsgBox("Supplier is mandatory")
            Exit Sub
        End If

        Entry_Date = Now
        Dim Barcode As String
        Dim Description As String
        Dim Category As String
        Dim CT_ID As String
        Dim UOM As String
        Dim Qty_Pack As String
        Dim Exp_Date As String
        Dim Qty As String
        Dim Cost_Price_USD As String
        Dim Cost_Price_LBP As String
        Dim Selling_Price_USD As String
        Dim Selling_Price_LBP As String
        Dim Brand As String
        Dim Warehouse As String
        Dim VAT As String
        Dim ID_Table_Stock As String
        Dim Counter As Short = 0
        Try
        Do While Counter < DG.RowCount - 1

            ' Grid columns by position: 0 barcode, 1 description, 2 category, 3 UOM, 4 quantity, 5
            ' quantity per pack, 6 brand, 7 expiry date, 8 and 9 cost in USD and LBP, 10 and 11
            ' selling price in USD and LBP, 12 warehouse.
            Barcode = DG.Item(0, Counter).Value.ToString.Trim
            Description = DG.Item(1, Counter).Value.ToString.Trim
            Category = DG.Item(2, Counter).Value.ToString.Trim
            UOM = DG.Item(3, Counter).Value.ToString.Trim
            Qty = DG.Item(4, Counter).Value.ToString.Trim
            Qty_Pack = DG.Item(5, Counter).Value.ToString.Trim
            Brand = DG.Item(6, Counter).Value.ToString.Trim
            Exp_Date = DG.Item(7, Counter).Value.ToString.Trim
            Cost_Price_USD = DG.Item(8, Counter).Value.ToString.Trim
            Cost_Price_LBP = DG.Item(9, Counter).Value.ToString.Trim
            Selling_Price_USD = DG.Item(10, Counter).Value.ToString.Trim
            Selling_Price_LBP = DG.Item(11, Counter).Value.ToString.Trim
            Warehouse = DG.Item(12, Counter).Value.ToString.Trim

            Try

                ' Only the first matching live category is used. Any failure, including a name
                ' with no live row, where Rows(0) throws, leaves CT_ID empty and VAT '0', and the
                ' import goes on.
                sql = "Select id,VAT from Setup_Category
            Where Item_Category  =@Category and delete_Flag='0'
                "
                Cmd = New SqlCommand(sql, con)
                Cmd.Parameters.AddWithValue("@Category", Category)
                Adp = New SqlDataAdapter(Cmd)
                Dim dt_Exch As New DataTable
                con.Open()
                Adp.SelectCommand.ExecuteNonQuery()
                Adp.Fill(dt_Exch)
                con.Close()
                CT_ID = dt_Exch.Rows(0).ItemArray(0).ToString
                VAT = dt_Exch.Rows(0).ItemArray(1).ToString
            Catch ex As Exception
                CT_ID = ""
                VAT = "0"
            End Try
            ' Checking if the Item exists previously

            sql = " Select count(id) FROM Stock  where Barcode=@Barcode and delete_Flag='0'"
            ' Same live-barcode check as SaveStock; a nonzero count leads to the merge branch
            ' below.
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", Barcode)
            adp = New SqlDataAdapter(cmd)
            Dim dt_Check As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_Check)
            con.Close()
            'Insert if the Item does not exist
            If dt_Check.Rows(0).ItemArray(0).ToString.Trim = "0" Then
                Dim Expiry_Trace As String
                ' An empty expiry cell is stored as a fixed date with Expiry_Flag '0'; any other
                ' text is stored as given with flag '1'.
                If Exp_Date = "" Then
                    Exp_Date = "01-01-2900"
                    Expiry_Trace = "0"
                Else
                    Expiry_Trace = "1"

                End If
                'Inserting the new Item to the Stock table
                sql = "Insert into Stock(CT_ID,Warehouse,UOM,Qty_Pack,Expiry_Flag,Expiry_Date,POD_ID,Weight,Secondary_Flag,
PO_ID,Barcode,Barcode_Num,S_ID,Description,Category,Brand,General1,General2,General3,General4,Choice,Choice2,
QTY_Original,QTY,QTY_Ordered,Delivery_Date,
Cost_Price_Usd, Cost_Price_LBP,Cost_Price_Eur,Cost_Price_Additional, 
Selling_Price_USd, Selling_Price_LBP,Selling_Price_Eur,P_ID,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag) 
VALUES  (@CT_ID,@Warehouse,@UOM,@Qty_Pack,@Expiry_Flag,
                 @Expiry_Date,'0','0','0','0',
                 @Barcode,'0',@S_ID,@Description,@Category,
                 @Brand,'','','',
                 '','','',@Qty,
                 @Qty,'0',@Entry_Date,
                 @Cost_Price_USD,@Cost_Price_LBP,'0',
                 '0',@Selling_Price_USD,@Selling_Price_LBP,'0','0',@Entry_Date,@Entry_Date
                 ,@User ,'0'); SELECT SCOPE_IDENTITY()"
                ' The trailing SELECT SCOPE_IDENTITY() lets ExecuteScalar return the new Stock ID
                ' from the same command. The General and Choice columns get empty text here, not
                ' '0'.
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@CT_ID", CT_ID)
                cmd.Parameters.AddWithValue("@Warehouse", Warehouse)
                cmd.Parameters.AddWithValue("@UOM", UOM)
                cmd.Parameters.AddWithValue("@Qty_Pack", Qty_Pack)
                cmd.Parameters.AddWithValue("@Expiry_Flag", Expiry_Trace)
                cmd.Parameters.AddWithValue("@Expiry_Date", Exp_Date)
                cmd.Parameters.AddWithValue("@Barcode", Barcode)
                cmd.Parameters.AddWithValue("@S_ID", S_ID)
                cmd.Parameters.AddWithValue("@Description", Description)
                cmd.Parameters.AddWithValue("@Category", Category)
                cmd.Parameters.AddWithValue("@Brand", Brand)
                cmd.Parameters.AddWithValue("@Qty", Qty)
                cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
                cmd.Parameters.AddWithValue("@Cost_Price_USD", Cost_Price_USD)
                cmd.Parameters.AddWithValue("@Cost_Price_LBP", Cost_Price_LBP)
                cmd.Parameters.AddWithValue("@Selling_Price_USD", Selling_Price_USD)
                cmd.Parameters.AddWithValue("@Selling_Price_LBP", Selling_Price_LBP)
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                con.Open()
                ID_Table_Stock = cmd.ExecuteScalar()
                con.Close()
                sql = "Insert into Stock_Trace(Discount_Percentage,CT_ID,Warehouse,UOM,Qty_Pack,Expiry_Flag,Expiry_Date,Barcode,Weight,Secondary_Flag,S_ID,
Description,Category,Brand,General1,General2,General3,General4,Choice,Choice2,QTY_Original,QTY,QTY_Ordered,Delivery_Date,
Cost_Price_Usd, Cost_Price_LBP,Cost_Price_Eur,Cost_Price_Additional, 
Selling_Price_USd, Selling_Price_LBP,Selling_Price_Eur,P_ID,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source) 
VALUES  ('0',@CT_ID,@Warehouse,@UOM,@Qty_Pack,@Expiry_Flag,
                 @Expiry_Date,@Barcode,'0','0',@S_ID,
                 @Description,@Category,@Brand,'',
                 '','','','',
                 '',@Qty,@Qty,'0',@Entry_Date,
                 @Cost_Price_USD,@Cost_Price_LBP,'0',
                 '0',@Selling_Price_USD,@Selling_Price_LBP,'0',
                 '0',@Entry_Date,@Entry_Date,@User ,'0','Bulk Insert New')"
                ' The trace row mirrors the Stock insert, with Discount_Percentage '0' and Source
                ' 'Bulk Insert New'.
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@CT_ID", CT_ID)
                cmd.Parameters.AddWithValue("@Warehouse", Warehouse)
                cmd.Parameters.AddWithValue("@UOM", UOM)
                cmd.Parameters.AddWithValue("@Qty_Pack", Qty_Pack)
                cmd.Parameters.AddWithValue("@Expiry_Flag", Expiry_Trace)
                cmd.Parameters.AddWithValue("@Expiry_Date", Exp_Date)
                cmd.Parameters.AddWithValue("@Barcode", Barcode)
                cmd.Parameters.AddWithValue("@S_ID", S_ID)
                cmd.Parameters.AddWithValue("@Description", Description)
                cmd.Parameters.AddWithValue("@Category", Category)
                cmd.Parameters.AddWithValue("@Brand", Brand)
                cmd.Parameters.AddWithValue("@Qty", Qty)
                cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
                cmd.Parameters.AddWithValue("@Cost_Price_USD", Cost_Price_USD)
                cmd.Parameters.AddWithValue("@Cost_Price_LBP", Cost_Price_LBP)
                cmd.Parameters.AddWithValue("@Selling_Price_USD", Selling_Price_USD)
                cmd.Parameters.AddWithValue("@Selling_Price_LBP", Selling_Price_LBP)
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                Con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                'Inserting Expiry in Expiry Traceability
                If Expiry_Trace = "1" Then
                    Call Cls_Stock_Expiry_Update.FnStockExpiryRefresh(Barcode, Qty, Exp_Date, Warehouse, "Add", "Purchase Order")
                End If
            Else 'If the Item exists already
                sql = " Select Qty,cost_Price_USD,Cost_Price_LBP,ID FROM Stock  where Barcode=@Barcode and delete_Flag='0'"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Barcode", DG.Item(0, Counter).Value.ToString.Trim)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                Dim Qty_Previous As String = dt.Rows(0).ItemArray(0).ToString.Trim
                Dim Cost_Price_USD_Previous As String = dt.Rows(0).ItemArray(1).ToString.Trim
                Dim Cost_Price_LBP_Previous As String = dt.Rows(0).ItemArray(2).ToString.Trim
                Dim Cost_Price_Eur_Previous As String = 0
                Dim ID_Previous = dt.Rows(0).ItemArray(3).ToString.Trim
                ' Same quantity-weighted average as SaveStock, taken over the variables read
                ' above: 20 in stock at 4 plus 20 imported at 5 gives (80 + 100) / 40 = 4.5, and
                ' Qty then becomes 40.
                Cost_Price_USD = ((Cost_Price_USD_Previous * Qty_Previous) + (Cost_Price_USD * Qty)) / (CDbl(Qty_Previous) + CDbl(Qty))
                Cost_Price_LBP = ((Cost_Price_LBP_Previous * Qty_Previous) + (Cost_Price_LBP * Qty)) / (CDbl(Qty_Previous) + CDbl(Qty))
                Qty = CDbl(Qty_Previous) + CDbl(Qty)
                sql = "Update Stock set Description=@Description,Brand=@Brand,
                    Category=@Category ,CT_ID=@CT_ID , UOM = @UOM,QTY=@Qty,Cost_Price_Usd=@Cost_Price_USD,Cost_Price_LBP=@Cost_Price_LBP,
                      Selling_Price_USd=@Selling_Price_USD, Selling_Price_LBP=@Selling_Price_LBP 
                  Where ID=@ID"
                ' Besides prices and quantity, this also rewrites CT_ID from the lookup, so an
                ' unresolved category writes empty text. The item's Warehouse, Qty_Pack and expiry
                ' columns stay as they were.
                Cmd = New SqlCommand(sql, con)
                Cmd.Parameters.AddWithValue("@Description", Description)
                Cmd.Parameters.AddWithValue("@Brand", Brand)
                Cmd.Parameters.AddWithValue("@Category", Category)
                Cmd.Parameters.AddWithValue("@CT_ID", CT_ID)
                Cmd.Parameters.AddWithValue("@UOM", UOM)
                Cmd.Parameters.AddWithValue("@Qty", Qty)
                Cmd.Parameters.AddWithValue("@Cost_Price_USD", Cost_Price_USD)
                Cmd.Parameters.AddWithValue("@Cost_Price_LBP", Cost_Price_LBP)
                Cmd.Parameters.AddWithValue("@Selling_Price_USD", Selling_Price_USD)
                Cmd.Parameters.AddWithValue("@Selling_Price_LBP", Selling_Price_LBP)
                Cmd.Parameters.AddWithValue("@ID", ID_Previous)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                sql = "Insert into Stock_Trace(Weight,Selling_Labor,Gold_Flag,Secondary_Flag,
              Barcode,S_ID,Description,Category,
              Brand,General1,General2,General3,General4,
              Choice,Choice2,UOM,QTY_Original,QTY,QTY_Ordered,Delivery_Date,
                         Cost_Price_Usd, Cost_Price_LBP,Cost_Price_Eur,Cost_Price_Additional, 
              Selling_Price_USd, Selling_Price_LBP,Selling_Price_Eur,
              P_ID,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source)
                VALUES  ('0','0','0','0',
                         @Barcode,@S_ID,@Description,@Category,
                         @Brand,'','','','','','',
                             @UOM,@Qty,@Qty,'0',@Entry_Date, @Cost_Price_USD,@Cost_Price_LBP,'0','0',@Selling_Price_USD,@Selling_Price_LBP,'0','0',@Entry_Date,
                             @Entry_Date,@User ,'0','Bulk Insert Existing')"
                ' This trace row carries the merged quantity and averaged costs computed above,
                ' not the imported row's own values, with Source 'Bulk Insert Existing'.
                Cmd = New SqlCommand(sql, con)
                Cmd.Parameters.AddWithValue("@Barcode", Barcode)
                Cmd.Parameters.AddWithValue("@S_ID", S_ID)
                Cmd.Parameters.AddWithValue("@Description", Description)
                Cmd.Parameters.AddWithValue("@Category", Category)
                Cmd.Parameters.AddWithValue("@Brand", Brand)
                Cmd.Parameters.AddWithValue("@UOM", UOM)
                Cmd.Parameters.AddWithValue("@Qty", Qty)
                Cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
                Cmd.Parameters.AddWithValue("@Cost_Price_USD", Cost_Price_USD)
                Cmd.Parameters.AddWithValue("@Cost_Price_LBP", Cost_Price_LBP)
                Cmd.Parameters.AddWithValue("@Selling_Price_USD", Selling_Price_USD)
                Cmd.Parameters.AddWithValue("@Selling_Price_LBP", Selling_Price_LBP)
                Cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

            End If

            Counter = Counter + 1
        Loop
        Finally
            ' As in SaveStock, an error skips the message and the form stays open, while rows
            ' already processed remain written.
            con.Close()
        End Try
        MsgBox("Stock Successfully saved")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same parsing as Button1 with 13 columns, the layout Button7 reads; the header and every data
    ''' line need at least 13 fields.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim File As String = ""
        Dim ext As String = ".xls"
        Dim path As String = T_Directory.Text
        Using readStream As New StreamReader(path)
        Dim MyTable As New DataTable
        Dim Fields() As String
        Fields = readStream.ReadLine().Split(",")
        MyTable.Columns.AddRange(New DataColumn() {New DataColumn(Fields(0)),
                                          New DataColumn(Fields(1)),
                                          New DataColumn(Fields(2)),
                                          New DataColumn(Fields(3)),
                                          New DataColumn(Fields(4)),
                                          New DataColumn(Fields(5)),
                                          New DataColumn(Fields(6)),
                                          New DataColumn(Fields(7)),
                                          New DataColumn(Fields(8)),
                                          New DataColumn(Fields(9)),
                                          New DataColumn(Fields(10)),
                                          New DataColumn(Fields(11)),
                                          New DataColumn(Fields(12))})
        Dim row As DataRow
        Do While readStream.EndOfStream = False
            Fields = readStream.ReadLine.Split(",") 'Read a row and split it by comma into array
            row = MyTable.NewRow 'Create a new row
            row.ItemArray = New Object() {Fields(0), Fields(1), Fields(2), Fields(3), Fields(4), Fields(5), Fields(6), Fields(7), Fields(8), Fields(9), Fields(10), Fields(11), Fields(12)}
            MyTable.Rows.Add(row) 'Add created row with data to datatable
        Loop
        DG.DataSource = MyTable
        End Using
    End Sub

    ''' <summary>
    ''' Opens Frm_LookUp with its receiver box set to 'PO Import'; Button7 needs S_ID filled before
    ''' it will import.
    ''' </summary>
    Private Sub B_Load_Supplier_Click(sender As Object, e As EventArgs) Handles BP_Load_Supplier.Click
        Frm_LookUp.T_Receiver.Text = "PO Import"
        Frm_LookUp.Show()
    End Sub
    ''' <summary>
    ''' Lets the user pick an .xls or .xlsx file and shows its first sheet in DG. The 'done' message
    ''' also appears after a failed import, because the function then returns an empty table.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim ofd As New OpenFileDialog With {
                      .Filter = "Excel files |*.xls;*.xlsx",
                      .InitialDirectory = "C:\",
                      .Title = "Import from excel"
                  }

        If ofd.ShowDialog() = DialogResult.OK Then

            Dim dt = ImportExceltoDatatable(ofd.FileName)
            DG.DataSource = dt
            DG.Visible = True
            MsgBox(" done ! ", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Reads the first table listed by the ACE provider, with the sheet's first row used as headers
    ''' because of HDR=YES. Being Shared, it touches no form state. On any error it shows the
    ''' message and returns an empty DataTable.
    ''' </summary>
    Public Shared Function ImportExceltoDatatable(filepath As String) As DataTable
        Dim dtError As New DataTable

        Try

            Dim ds As New DataSet
            Dim connstring As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + filepath + ";Extended Properties=""Excel 12.0;HDR=YES;"""
            ' The Using block closes the connection both on the Return and when an exception goes
            ' to the Catch.
            Using conn As New OleDbConnection(connstring)
                conn.Open()

                ' Rows(0) is the first entry in the order the provider lists the tables; a
                ' workbook with no tables makes this throw into the Catch.
                Dim sheetname As Object = conn.GetSchema("Tables").Rows(0)("TABLE_NAME")
                ' Brackets around the name let sheet names with spaces or a $ sign parse as one
                ' identifier.
                Dim strSql As String = String.Format("SELECT * FROM [{0}]", sheetname)
                Dim da As New OleDbDataAdapter(strSql, conn)
                da.Fill(ds)
                dtError = ds.Tables(0)
                Return dtError
            End Using
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            Return dtError
        End Try
    End Function

    ''' <summary>
    ''' Saves the 16-column grid loaded by Button1 through SaveStock.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        SaveStock()
    End Sub
End Class

Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Shift report screen. The DG grid lists the shift's invoices. Its column 0 is the DETAILS button,
''' so each query column sits one index higher in DG than in the SELECT.
''' </summary>
Public Class Frm_Reports_Sales_Shift

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public receiver As String


    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Filled by load_details from the selected row and read by Print_Invoice. B_Print only becomes
    ''' visible after load_details has run.
    ''' </summary>
    Dim T_OID, Subtotal, Discount, Total As String
    Private Sub Frm_Report_Show_Room_Sales_Shift_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)


        Call ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection()
        ' Takes the first appSettings entry, so reordering appSettings changes the database used.
        con.ConnectionString = ConfigurationManager.AppSettings.GET(0)
        Try
            ' Only access right "0" copies the day, order and shift from the main form. For other
            ' rights these fields keep whatever they held before Load.
            If Frm_Login.T_Access_Right.Text = "0" Then
                T_Operation_Day.Text = Frm_Main.T_Operation_Day.Text
                T_Operation_Day_Order_ID.Text = Frm_Main.T_Operation_Day_Order_ID.Text
                T_Shift_ID.Text = Frm_Main.T_Shift_ID.Text
                T_Employee.Text = Frm_Login.T_USER.Text.ToUpper

            End If


            Dim V1 As String = T_Operation_Day.Text

            ' Throws when the operation day is shorter than 12 characters. The Catch then
            ' skips load_Report, shows the error and the grid stays empty.
            V1 = T_Operation_Day.Text.Substring(0, 12)
            load_Report()
            T_Operation_Day.Text = T_Operation_Day.Text.Substring(0, 12)
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        ' The last row is the grid's blank new-row placeholder and has no invoice behind it.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            Exit Sub
        End If
        B_Print.Visible = True
        Call load_details()

    End Sub
    Public Sub load_Report()
        sql = " Select I_ID as [INVOICE #],O_Date as [DATE],O_id AS [Order#],SUBTOTAL,DISCOUNT,TOTAL,C_ID,Payment_Flag,State_Tax,Excise_Tax,Additional_Tax,Total_After_Tax from Order_Main where   operation_day =@Operation_Day and Operation_Day_Order_id =@Operation_Day_Order_ID and  shift_id =@Shift_ID and T_status =1   order by I_ID asc"

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim tbl = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(tbl)
        con.Close()

        DG.DataSource = tbl
        DG.Visible = True
        ' Hides C_ID through Total_After_Tax (query columns 6 to 11). load_details and
        ' Print_Invoice still read them by index.
        DG.Columns(7).Visible = False
        DG.Columns(8).Visible = False
        DG.Columns(9).Visible = False
        DG.Columns(10).Visible = False
        DG.Columns(11).Visible = False
        DG.Columns(12).Visible = False
        Try
            Dim i As Int16
            i = 0

            Do While i <> DG.Rows.Count

                ' Payment_Flag "1" is paid and shown black; anything else is red. On the
                ' placeholder row the value is Nothing, so ToString throws and the Catch ends the
                ' loop.
                If DG.Item(8, i).Value.ToString.Trim = "1" Then
                    DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DG.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DG.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                End If

                i = i + 1
            Loop
        Catch
        End Try
        ' Only paid invoices are summed, so red rows are listed but not counted. With no paid
        ' invoice both sums are NULL.
        sql = " Select sum(TOTAL),sum(TOTAL_After_Tax) from Order_Main where   operation_day =@Operation_Day and Operation_Day_Order_id =@Operation_Day_Order_ID and  shift_id =@Shift_ID  and T_status ='1' and Payment_Flag ='1' "

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim tbl33 = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(tbl33)
        con.Close()

        ' DG_Temp is a hidden scratch grid for single-row lookups. load_details reuses it.
        DG_Temp.DataSource = tbl33

        Me.T_Total_Shift.Text = DG_Temp.Item(0, 0).Value.ToString
        ' "Standard" gives two decimals with group separators, e.g. 1234.5 becomes 1,234.50.
        ' Print_Report stores this formatted text.
        Me.T_Total_Shift.Text = Format(Me.T_Total_Shift.Text, "Standard")

        Me.T_Total_After_Tax_Shift.Text = DG_Temp.Item(1, 0).Value.ToString
        Me.T_Total_After_Tax_Shift.Text = Format(Me.T_Total_After_Tax_Shift.Text, "Standard")


    End Sub
    Public Sub load_details()

        Me.T_I_ID.Text = DG.Item(1, DG.SelectedRows.Item(0).Index).Value.ToString
        Me.T_Date.Text = DG.Item(2, DG.SelectedRows.Item(0).Index).Value.ToString
        Me.T_O_ID.Text = DG.Item(3, DG.SelectedRows.Item(0).Index).Value.ToString
        Subtotal = DG.Item(4, DG.SelectedRows.Item(0).Index).Value.ToString
        Discount = DG.Item(5, DG.SelectedRows.Item(0).Index).Value.ToString
        Total = DG.Item(6, DG.SelectedRows.Item(0).Index).Value.ToString


        T_Client_ID.Text = DG.Item(7, DG.SelectedRows.Item(0).Index).Value.ToString

        sql = "Select Name from clients where id =@ID"

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", T_Client_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim tbl22 = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(tbl22)
        con.Close()

        DG_Temp.DataSource = tbl22

        Try
            ' No matching client, for example C_ID 0, makes Item(0, 0) throw. T_Name is then
            ' cleared.
            T_Name.Text = DG_Temp.Item(0, 0).Value.ToString
        Catch
            T_Name.Text = ""
        End Try
        ' Items are matched on both the order number and the date of the selected row.
        sql = " Select description,Price,qty,Total_Price,Item_Discount,Final_Price,Category from Order_details where  O_ID=@O_ID  and O_Date =@O_Date"


        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
        cmd.Parameters.AddWithValue("@O_Date", T_Date.Text)
        adp = New SqlDataAdapter(cmd)
        Dim tbl11 = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(tbl11)
        con.Close()

        DG_Details.DataSource = tbl11
        With DG_Details
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG_Details1"

        End With

        DG_Details.Visible = True
        ' Hides Item_Discount and Final_Price. Print_Invoice still reads them as columns 4 and 5.
        DG_Details.Columns(4).Visible = False
        DG_Details.Columns(5).Visible = False


    End Sub

    Private Sub B_Print_Click(sender As Object, e As EventArgs) Handles B_Print.Click
        Call Print_Invoice()
    End Sub
    Sub Print_Invoice()
        ' Both staging tables are emptied before filling, so they hold one receipt at a time for
        ' Frm_Print_Invoice.
        sql = "truncate table Z_Receipt"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        sql = "truncate table Z_Receipt_Details"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        Dim V1, V2 As String
        ' Total tax is Additional plus Excise plus State, e.g. 1.5 + 0 + 3 = 4.5. A blank tax cell
        ' makes CDbl throw outside any Try.
        V1 = (CDbl(DG.Item(11, DG.SelectedRows(0).Index).Value.ToString) + CDbl(DG.Item(10, DG.SelectedRows(0).Index).Value.ToString) + CDbl(DG.Item(9, DG.SelectedRows(0).Index).Value.ToString))
        ' Total_After_Tax divided by LBP_RATE_SELL, e.g. 150000 / 15000 = 10.
        V2 = DG.Item(12, DG.SelectedRows(0).Index).Value.ToString / Frm_Main.LBP_RATE_SELL


        ' An empty or "0" client id stores an empty Client instead of T_Name.
        If T_Client_ID.Text = "" Or T_Client_ID.Text = "0" Then
            sql = "Insert into Z_Receipt (O_ID,O_Date,Subtotal,Discount,Total,I_ID,Client,State_Tax,Excise_Tax,Additional_Tax,Total_After_Tax,Total_Tax,Total_USd) values  (@O_ID,@O_Date,@Subtotal,@Discount,@Total,@I_ID,'',@State_Tax,@Excise_Tax,@Additional_Tax,@Total_After_Tax,@Total_Tax,@Total_USD)"
        Else
            sql = "Insert into Z_Receipt (O_ID,O_Date,Subtotal,Discount,Total,I_ID,Client,State_Tax,Excise_Tax,Additional_Tax,Total_After_Tax,Total_Tax,Total_USd) values  (@O_ID,@O_Date,@Subtotal,@Discount,@Total,@I_ID,@Client,@State_Tax,@Excise_Tax,@Additional_Tax,@Total_After_Tax,@Total_Tax,@Total_USD)"
        End If

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
        cmd.Parameters.AddWithValue("@O_Date", T_Date.Text)
        cmd.Parameters.AddWithValue("@Subtotal", Subtotal)
        cmd.Parameters.AddWithValue("@Discount", Discount)
        cmd.Parameters.AddWithValue("@Total", Total)
        cmd.Parameters.AddWithValue("@I_ID", T_I_ID.Text)
        cmd.Parameters.AddWithValue("@Client", T_Name.Text)
        cmd.Parameters.AddWithValue("@State_Tax", DG.Item(9, DG.SelectedRows(0).Index).Value.ToString)
        cmd.Parameters.AddWithValue("@Excise_Tax", DG.Item(10, DG.SelectedRows(0).Index).Value.ToString)
        cmd.Parameters.AddWithValue("@Additional_Tax", DG.Item(11, DG.SelectedRows(0).Index).Value.ToString)
        cmd.Parameters.AddWithValue("@Total_After_Tax", DG.Item(12, DG.SelectedRows(0).Index).Value.ToString)
        cmd.Parameters.AddWithValue("@Total_Tax", V1)
        cmd.Parameters.AddWithValue("@Total_USD", V2)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' A failing item row stops the remaining rows with a message, and the receipt is not
        ' shown.
        Try
            Dim i1 As Int16
            i1 = 0
            ' Count - 1 leaves out the blank new-row placeholder.
            Do While Not i1 = DG_Details.Rows.Count - 1
                Dim V11, V22, V33 As String
                ' Drops ".00" so whole amounts print bare: "12.00" becomes "12" and "12.50" stays.
                V11 = DG_Details.Item(1, i1).Value.ToString.Replace(".00", "")
                V22 = DG_Details.Item(3, i1).Value.ToString.Replace(".00", "")
                V33 = DG_Details.Item(5, i1).Value.ToString.Replace(".00", "")


                sql = "insert into Z_Receipt_Details (Description,Price,Qty,Total_Price,Item_Discount,Final_Price) values (@Description,@Price,@Qty,@Total_Price,@Item_Discount,@Final_Price)"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Description", DG_Details.Item(0, i1).Value.ToString)
                cmd.Parameters.AddWithValue("@Price", V11)
                cmd.Parameters.AddWithValue("@Qty", DG_Details.Item(2, i1).Value.ToString)
                cmd.Parameters.AddWithValue("@Total_Price", V22)
                cmd.Parameters.AddWithValue("@Item_Discount", DG_Details.Item(4, i1).Value.ToString)
                cmd.Parameters.AddWithValue("@Final_Price", V33)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                i1 += 1
            Loop

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Frm_Print_Invoice.Show()
    End Sub
    Sub Print_Report()
        ' Clears every row. Each invoice row then repeats the shift's identifiers and both
        ' collection totals.
        sql = "Delete Z_Server_Report"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        Dim i1 As Int16
        i1 = 0
        ' Count - 1 leaves out the blank new-row placeholder.
        Do While Not i1 = DG.Rows.Count - 1

            sql = "insert into Z_Server_Report ( Operation_Day, Order_ID, Shift_ID, Total_Collection,Total_Collection_After_Tax, I_ID, O_ID, Total) values  (@Operation_Day,@Order_ID,@Shift_ID,@Total_Collection,@Total_Collection_After_Tax,@I_ID,@O_ID,@Total)"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@Order_ID", T_Operation_Day_Order_ID.Text)
            cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
            cmd.Parameters.AddWithValue("@Total_Collection", T_Total_Shift.Text)
            cmd.Parameters.AddWithValue("@Total_Collection_After_Tax", T_Total_After_Tax_Shift.Text)
            cmd.Parameters.AddWithValue("@I_ID", DG.Item(1, i1).Value.ToString)
            cmd.Parameters.AddWithValue("@O_ID", DG.Item(3, i1).Value.ToString)
            cmd.Parameters.AddWithValue("@Total", DG.Item(6, i1).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            i1 += 1
        Loop

        Frm_Print_Shift_Sales_Report.Show()

    End Sub


    Private Sub B_Shift_Report_Click(sender As Object, e As EventArgs) Handles B_Shift_Report.Click
        Call Print_Report()
    End Sub

    Private Sub T_I_ID_TextChanged(sender As Object, e As EventArgs) Handles T_I_ID.TextChanged

    End Sub
End Class

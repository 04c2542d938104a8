' Lists finished repair orders in a date range and totals their money columns; clicking an order
' shows its supplier line items. Load builds one shared connection, which each handler opens and
' closes around its own query through the shared sql, cmd and adp fields. The search button picks
' one of three queries, binds the result to DG and sums it. A cell click in DG reads the selected
' order's key and fills DG_Details from Product_Details joined to Suppliers.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Reports_Maintenance_Sepcial_Orders
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public Receiver As String
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Frm_Reports_Maintenance_Sepcial_Orders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Change Language

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection

        ' The connection string is taken by position, as the first appSettings entry, so the
        ' config file's entry order matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        ' This needs at least one selected row, and the grid's last row is skipped.
        If Not DG.SelectedRows(0).Index = DG.RowCount - 1 Then

            'FILTER ON NUMBER

            sql = "select S.Name, Type_Service,Product,Description, Start_Date, Status, Item_Cost_Price,Item_Selling_Price, Finish_Date from Product_Details P, Suppliers S where  S.ID = p.S_ID and p.P_ID=@P_ID and  p.delete_flag='0'"


            cmd = New SqlCommand(sql, con)
            ' The value in the selected row's second grid column is passed as text for @P_ID.
            cmd.Parameters.AddWithValue("@P_ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
            adp = New SqlDataAdapter(cmd)
            Dim tab1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(tab1)
            con.Close()
            DG_Details.DataSource = tab1
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Query choice: with both boxes empty, only the date range filters; a reference number
        ' wins over name or mobile when both are filled; otherwise name or mobile is matched as a
        ' substring.
        If T_Name_Mobile.Text = "" And T_SO_Reference.Text = "" Then
            sql = "select p.ID, Entry_Date, C.Name,  Ref_Number, Qty, Description, Status,   Last_Modified, Last_Modified_By, Type, Total_Cost_Price, Total_Selling_Price, Counter, Employee from Product P, Clients C where Type='Repair Order' and C.ID = p.Client_ID and p.Entry_Date between @From and @To  and  p.delete_flag='0' and status ='Finished'"
        ElseIf T_SO_Reference.Text <> "" Then
            sql = "select p.ID, Entry_Date, C.Name,  Ref_Number, Qty, Description, Status,  Last_Modified, Last_Modified_By, Type, Total_Cost_Price, Total_Selling_Price, Counter, Employee  from Product P, Clients C where Type='Repair Order' and C.ID = p.Client_ID and p.Entry_Date between @From and @To and p.ID =@Ref and  p.delete_flag='0' and status ='Finished'"

        Else
            sql = "select p.ID, Entry_Date, C.Name,  Ref_Number, Qty, Description, Status,   Last_Modified, Last_Modified_By, Type, Total_Cost_Price, Total_Selling_Price, Counter, Employee  from Product P, Clients C where Type='Repair Order' and C.ID = p.Client_ID and p.Entry_Date between @From and @To and (C.Name like '%' + @Search + '%' or C.Mobile like '%' + @Search + '%') and  p.delete_flag='0' and status ='Finished'"


        End If
        cmd = New SqlCommand(sql, con)
        ' The time suffixes make the range cover whole days, from the start of the From date
        ' through 11:59:59 PM on the To date.
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        ' Both parameters are added whichever query was chosen.
        cmd.Parameters.AddWithValue("@Ref", T_SO_Reference.Text)
        cmd.Parameters.AddWithValue("@Search", T_Name_Mobile.Text)
        adp = New SqlDataAdapter(cmd)
        Dim tab1 As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(tab1)
        Finally
            con.Close()
        End Try
        DG.DataSource = tab1
        T_Total_USD.Text = "0"
        T_Total_Cost.Text = "0"
        Try
            Dim i As Short = 0
            ' Do...Loop Until tests after the body, so with 3 data rows plus the last row
            ' (Rows.Count 4) it sums rows 0 to 2. Blank cells add 0, and any failed conversion
            ' ends the loop early with partial totals.
            Do
                Dim sell As String = DG.Item(12, i).Value.ToString
                Dim cost As String = DG.Item(11, i).Value.ToString
                T_Total_USD.Text = CDbl(T_Total_USD.Text) + If(sell = "", 0.0, CDbl(sell))
                T_Total_Cost.Text = CDbl(T_Total_Cost.Text) + If(cost = "", 0.0, CDbl(cost))
                i += 1
            Loop Until i = DG.Rows.Count - 1
        Catch ex As Exception

        End Try
        ' Revenue is the first total minus the second, using implicit string-to-number conversion;
        ' for example 150 and 90 give 60.
        T_Total_Revenue.Text = T_Total_USD.Text - T_Total_Cost.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class

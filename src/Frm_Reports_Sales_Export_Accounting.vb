' Builds a sales ledger of invoice lines and returned items for a date range, shows it in the
' grid, lets the user set a line's highlight flag, and writes the grid to a time-stamped CSV file.
' The Load handler must run first, because it creates the connection that every other handler
' opens and closes. The sql and cmd fields are shared and overwritten by each handler. After a
' highlight update, the load handler runs again so the grid shows the new state.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Reports_Sales_Export_Accounting

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Receiver As String
    Dim S_ID As String
    Private Sub B_Load_Export_Click(sender As Object, e As EventArgs) Handles B_Load_Export.Click
        ' Order lines are matched to orders by O_Date, and Subtotal and VAT% are constant '0'
        ' columns. Stock is left joined, so lines with no stock item still appear with a null
        ' barcode.
        sql = "select  o.I_ID as [Invoice#],O.O_Date as [Date],C.Name,
S.Barcode,od.Description, od.Final_Price,'0' as [Subtotal], '0' as [VAT%],
o.Total,o.Payment_Method,od.Type,od.ID  
from Order_Main O, Order_Details OD left join Stock S on S.id = od.Item_id , Clients C 
where  C.ID = O.C_ID and  OD.O_Date=o.O_Date 
and od.delete_flag ='0' and Od.O_Date between @From and @To
and o.delete_flag='0' "

        ' The same type filter is added to each half of the union, so sales and returns follow one
        ' radio choice. With neither button checked, every type is kept.
        If RB_Services.Checked Then
            sql &= "and od.Type<>'STOCK' "
        ElseIf RB_Stock.Checked Then
            sql &= "and od.Type='STOCK' "
        End If


        ' Returned items are listed with a negated price, so a 10.00 item shows as -10.00, and
        ' 'Return Item' fills the payment method column. Column order must match the first select
        ' for Union All.
        sql &= "Union All  Select   sd.Return_Number, sd.Entry_Date,C.Name,
S.Barcode,sd.Description, sd.Final_Price*(-1),'0','0',sc.Total,'Return Item',od.Type,od.ID 
from Order_return_details sd,Order_return SC, Order_Details OD left join Stock S on S.id = od.Item_id  , Clients C where  C.ID = sc.C_ID
 And  OD.ID=sd.OD_ID 
And sc.return_number=sd.return_number And sd.delete_flag='0'
And sd.entry_date between @From and @To 
  "
        If RB_Services.Checked Then
            sql &= "and od.Type<>'STOCK' "
        ElseIf RB_Stock.Checked Then
            sql &= "and od.Type='STOCK' "
        End If

        sql &= " Order by o.I_ID asc"

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        ' The upper bound is 23:59:59 on the chosen end day, so BETWEEN covers that whole day
        ' rather than stopping at its midnight start.
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.AddHours(23).AddMinutes(59).AddSeconds(59))
        adp = New SqlDataAdapter(cmd)

        Dim Data_table As New DataTable

        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Data_table)
        con.Close()

        DG.DataSource = Data_table
        ' The Order_Details ID is kept for the highlight update only.
        DG.Columns("ID").Visible = False
        DG.Rows(0).Selected = False
    End Sub

    Private Sub Frm_Reports_Sales_Export_Accounting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry, taken by position, so the order of
        ' entries in the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicking any row except the last opens Panel1, where the user picks the highlight value.
        If Not DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            Panel1.Visible = True
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try

            If RB_Highlight_No.Checked Then
                sql = "update Order_Details set Highlight='0'  " & " where ID=@ID and delete_Flag='0' "
            ElseIf RB_Highlight_Yes.Checked Then
                sql = "update Order_Details set Highlight='1'  " & " where ID=@ID and delete_Flag='0' "
            End If

            cmd = New SqlCommand(sql, con)
            ' The hidden ID column identifies the Order_Details row to update, and deleted rows
            ' are left unchanged.
            cmd.Parameters.AddWithValue("@ID", DG.Item("ID", DG.SelectedRows(0).Index).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' Reloads the grid to show the change. Any failure above skips this and leaves Panel1
            ' open, with no message shown.
            Call B_Load_Export_Click(Nothing, Nothing)
            Panel1.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub B_Export_Click(sender As Object, e As EventArgs) Handles B_Export.Click

        Dim strDirectory As String
        ' The directory is joined straight to the file name, so it must end with a path separator
        ' for the file to land inside it.
        strDirectory = ConfigurationManager.AppSettings.Get("Export_CSV_Directory")

        If Not IO.Directory.Exists(strDirectory) Then
            IO.Directory.CreateDirectory(strDirectory)
        End If
        Dim Dim_today, Date_today As String
        Dim_today = Now
        Date_today = Now
        ' The name is day, month, year, hours, minutes and seconds with no separators, so exports
        ' made in different seconds get distinct files.
        Date_today = CDate(Date_today).ToString("ddMMyyyyHHmmss")
        Dim s_FilePath As String = strDirectory & Date_today & ".csv"

        Try
            ' Removes any file of that name so AppendText starts from empty. A failed delete is
            ' ignored.
            System.IO.File.Delete(s_FilePath)
        Catch ex As Exception
        End Try

        Dim strWrite As IO.StreamWriter = Nothing
        Try
            Dim slin As String = ""
            strWrite = IO.File.AppendText(s_FilePath)
            If IO.File.Exists(s_FilePath) Then
                strWrite.Write("Invoice#,Date,Client,Barcode,Description,Price,Subtotal,VAT_AMOUNT,Total Invoice,Payment Method")
                strWrite.Write(Environment.NewLine)
                Dim Rows_Count As String = CStr(DG.RowCount - 1)
                Dim i As Integer = 0
                ' Cells are read by position, columns 1 through 10, so changing the select's
                ' column order changes what lands in each CSV field. The loop stops before the
                ' last grid row.
                Do

                    strWrite.Write(CsvField(DG.Item(1, i).Value.ToString) & ",")
                    strWrite.Write(CsvField(DG.Item(2, i).Value.ToString) & ",")
                    strWrite.Write(CsvField(DG.Item(3, i).Value.ToString) & ",")
                    strWrite.Write(CsvField(DG.Item(4, i).Value.ToString) & ",")
                    strWrite.Write(CsvField(DG.Item(5, i).Value.ToString) & ",")

                    strWrite.Write(CsvField(DG.Item(6, i).Value.ToString) & ",")
                    strWrite.Write(CsvField(DG.Item(7, i).Value.ToString) & ",")
                    strWrite.Write(CsvField(DG.Item(8, i).Value.ToString) & ",")
                    strWrite.Write(CsvField(DG.Item(9, i).Value.ToString) & ",")
                    strWrite.Write(CsvField(DG.Item(10, i).Value.ToString))
                    strWrite.Write(Environment.NewLine)
                    i += 1
                Loop Until i = DG.RowCount - 1

            End If

            strWrite.Close()


            LocalizedMsgBox("Export Successfully Done.")
            ' After the success message, the export folder is opened in the shell.
            System.Diagnostics.Process.Start(ConfigurationManager.AppSettings.Get("Export_CSV_Directory"))

        Catch ex As Exception
            If strWrite IsNot Nothing Then strWrite.Close()
            MsgBox(ex.Message)
        End Try


    End Sub
End Class

''' <summary>
''' Lets the user choose, for the current counter, which installed printer serves each of two order
''' slots and the cashier slot, and stores the choice in Setup_Printers keyed by Frm_Main.Counter.
''' On load, the three combo boxes are filled with installed printers, and then the counter's saved
''' row is read. If no row exists, a blank row is inserted so that the later update has something to
''' change. The shared connection is opened and closed around each command. Confirming B_Add writes
''' the three names back and copies them into Frm_Main's printer fields.
''' </summary>
Public Class Frm_Setup_Configure_Printers
    Dim sql As String
    Dim con As System.Data.SqlClient.SqlConnection
    Dim cmd As System.Data.SqlClient.SqlCommand
    Dim adp As System.Data.SqlClient.SqlDataAdapter

    Private Sub Frm_Setup_Configure_Printers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlClient.SqlConnection
        ' Takes the first appSettings entry by position, so the order of entries in the config
        ' file decides which connection string is used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Load_Printers()
        Load_Configured_Printers()
    End Sub
    Sub Load_Configured_Printers()
        sql = " select orders_1,orders_2,Cashier FROM Setup_Printers  where counter =@counter "
        cmd = New SqlClient.SqlCommand(sql, con)
        ' Concatenating with "" passes Counter as a string, which is an empty string when Counter
        ' is Nothing.
        cmd.Parameters.AddWithValue("@counter", Frm_Main.Counter & "")
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As Data.DataTable = New Data.DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        ' The grid holds the result, and Item(column, row) follows the select's column order: 0 is
        ' orders_1, 1 is orders_2 and 2 is Cashier.
        DG_DROP.DataSource = dt
        ' When the counter has no row, Item(0, 0) throws, the empty Catch swallows it and the
        ' boxes stay blank.
        Try
            CB_Orders_1.Text = DG_DROP.Item(0, 0).Value.ToString()
            CB_Orders_2.Text = DG_DROP.Item(1, 0).Value.ToString()
            CB_Cashier.Text = DG_DROP.Item(2, 0).Value.ToString()

        Catch
        End Try
        ' Inserts empty printer names on a counter's first visit, so the Update in B_Add matches
        ' exactly one row instead of zero.
        If dt.Rows.Count = 0 Then
            sql = "Insert into Setup_Printers (Counter,orders_1,orders_2,Cashier) values(@counter,'','','')"
            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@counter", Frm_Main.Counter & "")
            con.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try
        End If
    End Sub
    Sub Load_Printers()
        ' Setting Text later can still show a saved printer name that is no longer installed.
        For Each printer As String In Drawing.Printing.PrinterSettings.InstalledPrinters
            CB_Orders_1.Items.Add(printer)
        Next
        For Each printer As String In Drawing.Printing.PrinterSettings.InstalledPrinters
            CB_Orders_2.Items.Add(printer)
        Next
        For Each printer As String In Drawing.Printing.PrinterSettings.InstalledPrinters
            CB_Cashier.Items.Add(printer)
        Next
    End Sub


    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        ' vbDefaultButton2 makes No the default answer.
        Dim msg = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Printers Configuration ?", vbCritical + vbYesNo + vbDefaultButton2, "Confirm Update !")
        If msg = vbYes Then
            sql = "Update Setup_Printers set Orders_1=@orders_1 , Orders_2=@orders_2 ,Cashier=@cashier  where counter =@counter "
            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@orders_1", CB_Orders_1.Text.ToString())
            cmd.Parameters.AddWithValue("@orders_2", CB_Orders_2.Text.ToString())
            cmd.Parameters.AddWithValue("@cashier", CB_Cashier.Text.ToString())
            cmd.Parameters.AddWithValue("@counter", Frm_Main.Counter & "")
            con.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try
            ' These are only reached if the update did not throw; an exception skips them after
            ' Finally closes the connection.
            Frm_Main.Printer_Orders_1 = CB_Orders_1.Text
            Frm_Main.Printer_Orders_2 = CB_Orders_2.Text
            Frm_Main.Printer_Cashier = CB_Cashier.Text
            Cls_Other_Functions.LocalizedMsgBox("printers Successfully Configured")
            Me.Close()
        End If

    End Sub

End Class

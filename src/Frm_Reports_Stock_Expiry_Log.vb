' Lists stock expiry data in one grid, filtered by description, barcode, expiry date and positive
' balance. Load applies language and layout, builds the connection from the first appSettings
' entry, then runs the balances search so the grid is filled on opening. B_Search_Click reads
' current balances per barcode and expiry date, and Button1_Click reads the movement trace with
' the same filters. Both handlers share the form-level connection, command and adapter, so con
' must exist before either runs.
Imports Seagull.BarTender.Print
Imports System.Data.SqlClient
Public Class Frm_Reports_Stock_Expiry_Log
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim PO_Directory As String
    Private Sub Frm_Reports_Stock_Expiry_Log_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is read by index, so reordering appSettings keys changes which
        ' database is used.
        con.ConnectionString = Configuration.ConfigurationManager.AppSettings.Get(0)
        ' The direct call must come after con is set, because the search opens it.
        B_Search_Click(Nothing, Nothing)

    End Sub


    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click

        ' "where 1=1" lets each optional filter below be appended the same way, always starting
        ' with "and".
        sql = " select Warehouse,Barcode,Balance,Expiry_Date,Modified_By,Last_Modified
            from Stock_Expiry_Balances S where  1=1 "

        If Not T_Description.Text = "" Then
            ' Description is matched through the Stock table and only against rows whose
            ' delete_Flag is '0'.
            sql += " and Barcode in ( select Barcode from Stock where " _
               & "Description Like @Description and delete_Flag='0' ) "
        End If
        If Not T_Barcode.Text = "" Then
            sql += " And Barcode = @Barcode  "
        End If
        ' With all dates checked, only DTP_From is used, as an upper bound; otherwise the range
        ' runs from the start of DTP_From's day to the last second of DTP_TO's day.
        If CB_ALL_DATES.Checked = True Then
            sql += " And Expiry_Date <= '" + DTP_From.Text + "' "
        Else
            sql += " And Expiry_Date between '" + DTP_From.Text + " 00:00:00 AM' and '" + DTP_TO.Text + " 11:59:59 PM'  "
        End If
        If CB_Available_Items.Checked = True Then
            sql += " and Balance > 0 "
        End If
        sql += "  order by Expiry_Date asc"

        cmd = New SqlCommand(sql, con)
        If Not T_Description.Text = "" Then
            ' The % on both sides makes LIKE match the text anywhere in the description.
            cmd.Parameters.AddWithValue("@Description", "%" & T_Description.Text & "%")
        End If
        If Not T_Barcode.Text = "" Then
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text.ToString)
        End If
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        ' Binding a new table replaces the grid's columns, so the grid reflects whichever query
        ' ran last.
        DG.DataSource = dt
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' This uses the same filters as the search but reads the trace table, which has one row
        ' per quantity change with its before and after balances.
        sql = " select Expiry_Date,Warehouse,Entry_Date,Barcode,Functionality,Qty,Balance_Before,
                    Balance_After,Modified_By,Source
            from Stock_Expiry_Trace S where  1=1 "

        If Not T_Description.Text = "" Then
            sql += " and Barcode in ( select Barcode from Stock where " _
              & "Description Like @Description and delete_Flag='0' ) "
        End If
        If Not T_Barcode.Text = "" Then
            sql += " And Barcode = @Barcode  "
        End If
        If CB_ALL_DATES.Checked = True Then
            sql += " And Expiry_Date <= '" + DTP_From.Text + "' "
        Else
            sql += " And Expiry_Date between '" + DTP_From.Text + " 00:00:00 AM' and '" + DTP_TO.Text + " 11:59:59 PM'  "
        End If
        If CB_Available_Items.Checked = True Then
            ' Here "available" tests the balance after each movement rather than a current
            ' balance.
            sql += " and balance_After > 0 "
        End If
        sql += "  order by Expiry_Date asc"
        cmd = New SqlCommand(sql, con)
        If Not T_Description.Text = "" Then
            cmd.Parameters.AddWithValue("@Description", "%" & T_Description.Text & "%")
        End If
        If Not T_Barcode.Text = "" Then
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text.ToString)
        End If
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
End Class

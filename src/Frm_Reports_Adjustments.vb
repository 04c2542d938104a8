' Lists account adjustments for a date range in a grid, then copies the grid rows into the
' Z_Adjustment table for a printed report. Load sets the language, layout and connection that both
' handlers share. Print reads from the grid that Search fills, so Search must run first.
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Configuration

Public Class Frm_Reports_Adjustments

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub Frm_Reports_Adjustments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.[Get](0)


    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click


        ' The two halves of the union join clients when ref is 'Client' and suppliers when ref is
        ' 'Account'. The first select supplies the column headers.
        sql = "Select  A_ID as [Adjustment#], Entry_Date as [Adjustment Date], Adjustment_Type as [Type],Name as [Name], Debit, Credit, Reason as [Adjustment Reason], Employee as [Adjusted by], Last_Modified as [Last Modified] from Adjustments A, Clients C where C.id=Ref_Id and ref='Client' and entry_date between @From and @To  Union All Select  A_ID, Entry_Date, Adjustment_Type,s.Name, Debit, Credit, Reason, Employee, Last_Modified from Adjustments A, Suppliers S where S.id=Ref_Id and ref='Account' and entry_date between @From and @To"

        cmd = New SqlCommand(sql, con)
        ' The appended times stretch the range to cover the whole of both end days.
        cmd.Parameters.AddWithValue("@From", DTP_From.Text + " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text + " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)
        Dim table As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(table)
        Finally
            con.Close()
        End Try
        DG.DataSource = table
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub B_Print_Report_Click(sender As Object, e As EventArgs) Handles B_Print_Report.Click
        Try

            sql = " delete Z_Adjustment"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Dim i As Int16 = 0
            Do

                sql = "insert into Z_Adjustment ( A_ID, Entry_Date, Type, Debit, Credit, Reason,Date_From,Date_To) values (@A_ID, @Entry_Date, @Type, @Debit, @Credit, @Reason, @Date_From, @Date_To)"
                cmd = New SqlCommand(sql, con)
                ' Grid cells are read by position. Column 3 (Name) is skipped, so the query's
                ' column order must not change.
                cmd.Parameters.AddWithValue("@A_ID", DG.Item(0, i).Value.ToString())
                cmd.Parameters.AddWithValue("@Entry_Date", DG.Item(1, i).Value.ToString())
                cmd.Parameters.AddWithValue("@Type", DG.Item(2, i).Value.ToString())
                cmd.Parameters.AddWithValue("@Debit", DG.Item(4, i).Value.ToString())
                cmd.Parameters.AddWithValue("@Credit", DG.Item(5, i).Value.ToString())
                cmd.Parameters.AddWithValue("@Reason", DG.Item(6, i).Value.ToString())
                cmd.Parameters.AddWithValue("@Date_From", DTP_From.Text)
                cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' The test follows the body, so row 0 is read before any check. The loop ends when
                ' i equals Rows.Count - 1.
                i += 1
            Loop Until i = DG.Rows.Count - 1

        Catch ex As Exception
            ' On any failure the handler closes an open connection, shows the message and returns
            ' without opening the report form.
            If con.State = ConnectionState.Open Then con.Close()
            MessageBox.Show(ex.Message)
            Return
        End Try

        Frm_Print_DS_Adjustment.Show()

    End Sub
End Class

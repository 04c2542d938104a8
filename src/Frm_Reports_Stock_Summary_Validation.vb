' Loads active item categories into a combo box when the form opens, then lists stock per barcode
' and description with summed quantity when the user asks. The category list passes through a
' hidden grid before being copied into the combo box. The connection created at load is reused by
' the details query, so the load handler must run first.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Reports_Stock_Summary_Validation
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Receiver As String
    Private Sub Frm_Reports_Stock_Summary_Validation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        Call ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is the first entry in appSettings.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        CB_Category.Items.Clear()

        sql = " select Item_category FROM Setup_Category Where Delete_Flag ='0' order by Item_Category asc"

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        DG_Drop.DataSource = dt

        Try
            Dim i As Int16 = 0
            ' Copies the first column of each row, stopping before the last row. Any exception,
            ' such as indexing past the rows, is swallowed.
            Do
                CB_Category.Items.Add(DG_Drop.Item(0, i).Value.ToString)
                i += 1
            Loop Until i = DG_Drop.Rows.Count - 1
        Catch ex As Exception

        End Try


    End Sub

    Private Sub B_Load_Details_Click(sender As Object, e As EventArgs) Handles B_Load_Details.Click

        ' The 1=1 lets each optional filter be appended with a leading "and".
        sql = "select  Barcode,Description, Sum(Qty) as [Qty] from Stock where 1=1
            and delete_flag ='0'  "

        If CB_Category.Text <> "" Then
            sql &= " and  Category = @Category "
        End If

        If T_Description.Text <> "" Then
            sql &= " and  Description like @Description "
        End If

        sql &= " group by Barcode,Description "

        ' The having clause filters on each barcode's total, not on single stock rows.
        If RB_QTY_Greater_Zero.Checked = True Then
            sql &= " having sum(qty) > 0 "
        End If

        cmd = New SqlCommand(sql, con)
        ' Both parameters are always added, even when a filter is omitted. Typing "abc" becomes
        ' "%abc%", which matches any description containing abc.
        cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
        cmd.Parameters.AddWithValue("@Description", "%" & T_Description.Text & "%")
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        ' Finally closes the shared connection even if the query fails.
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try

        DG.DataSource = dt

    End Sub
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
End Class

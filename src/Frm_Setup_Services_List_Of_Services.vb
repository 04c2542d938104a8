' Shows non-deleted service descriptions from Setup_Description in a grid, filtered by the text
' box and sorted by description. The Load handler must run first, because it sets the language and
' layout and creates the connection that load_grid opens and closes around each query. The filter
' button reloads the grid.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Setup_Services_List_Of_Services
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim OpenFileDialog1 As New OpenFileDialog
    Dim Discount_Flag As String
    Dim Package_Offer As String
    Dim Fore As String
    Dim Back As String
    Dim Double_Service As String
    Dim Bundle_Offer As String
    Dim A_ID As String
    Dim Link_Account_Flag As String
    Dim Link_Stock_Flag As String
    Dim Imported_Stock As String
    Dim Barcode As String
    Dim Invoice_Display_Flag As String

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()

    End Sub
    Private Sub B_Filter_Click(sender As Object, e As EventArgs) Handles B_Filter.Click
        load_grid()
    End Sub
    Private Sub Frm_Setup_Services_List_Of_Services_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so reordering the
        ' config entries changes the database used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Sub load_grid()
        ' The filter text is wrapped in % wildcards, so an empty box matches every description.
        ' The row with id 0 is always excluded.
        sql = " select Description as [DESCRIPTION],PRICE,DURATION,Category,ID,Discount_Flag,Bundle  ,Invoice_Display_Flag,Cost_Price,Link_Account,A_ID,Account_Action,Link_Stock,Barcode,Action_Amount FROM Setup_Description where delete_flag='0' and id <>0  and description like '%' + @Description + '%' order by Description ASC "
        cmd = New SqlCommand
        cmd.CommandText = sql
        cmd.Connection = con
        cmd.Parameters.AddWithValue("@Description", T_Description_Filter.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt
        With DG
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG"
        End With

        ' Grid column indexes follow the SELECT order, so reordering the query shifts these widths
        ' and the flag checks below.
        DG.Columns(0).Width = 80

        DG.Columns(1).Width = 250
        DG.Columns(2).Width = 100
        DG.Columns(3).Width = 100

        DG.Rows(0).Selected = False
        Try
            Dim H As Int16 = 0
            ' With RowCount 4 the loop visits rows 0, 1 and 2 and stops before the last row. Any
            ' exception ends the tinting silently.
            Do
                ' Column 9 is Link_Account and column 12 is Link_Stock. The Link_Stock check runs
                ' second, so a row with both flags ends up dark gray.
                If DG.Item(9, H).Value.ToString.Trim = "1" Then
                    DG.Rows(H).DefaultCellStyle.BackColor = Color.Firebrick
                    DG.Rows(H).DefaultCellStyle.ForeColor = Color.Black
                End If
                If DG.Item(12, H).Value.ToString.Trim = "1" Then
                    DG.Rows(H).DefaultCellStyle.BackColor = Color.DarkGray
                    DG.Rows(H).DefaultCellStyle.ForeColor = Color.Black
                End If
                H = H + 1
            Loop Until H = DG.RowCount - 1
        Catch
        End Try
    End Sub

End Class

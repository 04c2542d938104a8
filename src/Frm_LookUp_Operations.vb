' Lists the operation days and order numbers that fall between two picked dates in a grid. Load
' first sets the language and layout and builds the connection from app settings. Each Search
' click then runs a parameterized query, fills a DataTable and binds it to the grid before sizing
' columns and styling rows.
Imports System.Data.SqlClient
Public Class Frm_LookUp_Operations

    Dim sql As String
    ''' <summary>
    ''' Created in Load and reused by every search, so Load must run before Search; each search
    ''' opens and closes it.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' BETWEEN includes both ends, so rows on either picked day are listed, newest day first,
        ' then highest order number.
        sql = " Select Operation_Day as [OPERATION DAY],order_id [ORDER #] from operation_day where operation_day between @From and @To ORDER BY Operation_Day DESC, Order_ID DESC"
        cmd = New SqlCommand(sql, con)
        ' The parameters carry the pickers' dates as DateTime values.
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date)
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
            .Name = "DG1"


            DG.Columns(0).Width = 100
            DG.Columns(1).Width = 250
            DG.Columns(2).Width = 200

        End With
        DG.Visible = True

        ' With no rows, DG.Rows(0) throws on the first pass and the empty Catch ends the styling
        ' quietly.
        Try
            Dim i As Int16 = 0
            Do

                DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                DG.Rows(i).Height = 29
                DG.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                i = i + 1
            Loop Until i = DG.Rows.Count
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Frm_LookUp_Operations_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Takes the first appSettings entry by position, so reordering that section changes the
        ' database used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        Try


        Catch ex As Exception

        End Try

    End Sub
End Class

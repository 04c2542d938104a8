' Lets the user pick a service by clicking a grid of header cells and then a service cell in a
' second grid. Clicking a header cell turns its column and row into a type number that Load_Grid
' uses to query the services, with their colours, from the database. Clicking a service passes its
' trimmed text either to m_managerDetails or to Frm_Appointment_Set, depending on Receiver. Both
' loaders share one connection, which they open and close around each query. The Load handler must
' run before either loader, because it creates that connection.
Imports System.Configuration
Public Class Frm_Service_Loader
    Dim sql As String
    Dim con As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim adp As SqlClient.SqlDataAdapter
    ''' <summary>
    ''' When this is exactly "New", service clicks go to m_managerDetails, which must then be set.
    ''' Any other value sends them to Frm_Appointment_Set.
    ''' </summary>
    Public Receiver As String
    Public m_managerDetails As Frm_Appointments_Manager_Details

    Private Sub Frm_Service_Loader_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlClient.SqlConnection
        ' The connection string is the first appSettings entry, taken by position, so reordering
        ' the config keys changes which database is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Item(0)

        Load_Grid_H()
        ' Column 1 becomes the default header column. The service grid stays empty until a header
        ' cell is clicked.
        T_Header.Text = "1"

    End Sub

    Public Sub Scroll_Down()
        ' This assumes DG1 holds at least one row, since an index of -1 is not a valid row.
        DG1.FirstDisplayedScrollingRowIndex = DG1.RowCount - 1
    End Sub

    Public Sub Load_Grid_H()
        sql = " SELECT * FROM RT_HEADER RT order by row "
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim rds As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(rds)
        con.Close()
        DG_FAST_HEADER.DataSource = rds

        DG_FAST_HEADER.Columns(0).Width = 120
        DG_FAST_HEADER.Columns(1).Width = 120
        DG_FAST_HEADER.Columns(2).Width = 120
        DG_FAST_HEADER.Columns(3).Width = 120
        DG_FAST_HEADER.Columns(4).Width = 120
        DG_FAST_HEADER.Columns(5).Width = 120
        DG_FAST_HEADER.Columns(6).Width = 120
        DG_FAST_HEADER.Columns(7).Visible = False

        Try

            ' Only the first three header rows are styled. With fewer rows, the failing Rows(k)
            ' access is swallowed and the loop stops early.
            For k As Short = 0 To 2
                DG_FAST_HEADER.Rows(k).DefaultCellStyle.BackColor = Color.White
                DG_FAST_HEADER.Rows(k).Height = 55
                DG_FAST_HEADER.Rows(k).DefaultCellStyle.ForeColor = Color.Black
                DG_FAST_HEADER.Rows(k).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
        Catch

        End Try

    End Sub

    Public Sub Load_Grid()
        ' Seven header columns make each cell a distinct type number. For example, column 3 in row
        ' 2 gives 3 + 7 * (2 - 1) = 10, while column 1 in row 1 gives 1.
        Dim Count As Integer = CInt(T_Header.Text) + 7 * (CInt(T_Header_Row.Text) - 1)


        ' Each row joins its six slot ids c1 to c6 to setup_description, returning six
        ' descriptions and then six fore/back colour pairs in columns 6 to 17. A row whose slot id
        ' has no matching description is dropped by the join.
        sql = " SELECT SD1.Description,SD2.Description,SD3.Description,SD4.Description,SD5.Description,SD6.Description,sd1.fore_Color,Sd1.Back_color,sd2.fore_Color,Sd2.Back_color,sd3.fore_Color,Sd3.Back_color,sd4.fore_Color,Sd4.Back_color,sd5.fore_Color,Sd5.Back_color,sd6.fore_Color,Sd6.Back_color   FROM DA_FAST_SALES DA, setup_description SD1, setup_description SD2, setup_description SD3, setup_description SD4, setup_description SD5, setup_description SD6 where type='" & Count & "' and sd1.id=c1 and sd2.id=c2 and sd3.id=c3 and sd4.id=c4 and sd5.id=c5 and sd6.id=c6  order by row asc "

        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim rds As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(rds)
        con.Close()
        DG1.DataSource = rds

        DG1.Columns(0).Width = 150
        DG1.Columns(1).Width = 150
        DG1.Columns(2).Width = 150
        DG1.Columns(4).Width = 150
        DG1.Columns(5).Width = 150
        DG1.Columns(3).Width = 150

        ' The colour columns are hidden but are still read below to style the visible cells.
        DG1.Columns(6).Visible = False
        DG1.Columns(7).Visible = False
        DG1.Columns(8).Visible = False
        DG1.Columns(9).Visible = False
        DG1.Columns(10).Visible = False
        DG1.Columns(11).Visible = False
        DG1.Columns(12).Visible = False
        DG1.Columns(13).Visible = False
        DG1.Columns(14).Visible = False
        DG1.Columns(15).Visible = False
        DG1.Columns(16).Visible = False
        DG1.Columns(17).Visible = False
        ' Clears the cell selected on binding so no service looks chosen. Skipped when nothing
        ' is selected.
        If DG1.SelectedCells.Count > 0 Then DG1.SelectedCells(0).Selected = False


        Try

            ' Rows 0 to 10 are styled. With fewer rows, the missing row also throws inside the
            ' inner Catch, so the outer Catch ends the loop. Closing an already closed connection
            ' there does nothing.
            For K As Short = 0 To 10
                Try
                ' Visible column c takes its colours from columns 6 + 2c and 7 + 2c. For example,
                ' column 2 reads columns 10 and 11. Any failure while reading or converting a
                ' colour falls back to black on white.
                DG1.Item(0, K).Style.ForeColor = fn_Get_Color.Get_Color(DG1.Item(6, K).Value.ToString)
                DG1.Item(0, K).Style.BackColor = fn_Get_Color.Get_Color(DG1.Item(7, K).Value.ToString)
                Catch
                    DG1.Item(0, K).Style.ForeColor = Color.Black
                    DG1.Item(0, K).Style.BackColor = Color.White
                End Try

                Try
                DG1.Item(1, K).Style.ForeColor = fn_Get_Color.Get_Color(DG1.Item(8, K).Value.ToString)
                DG1.Item(1, K).Style.BackColor = fn_Get_Color.Get_Color(DG1.Item(9, K).Value.ToString)
                Catch
                    DG1.Item(1, K).Style.ForeColor = Color.Black
                    DG1.Item(1, K).Style.BackColor = Color.White
                End Try

                Try
                DG1.Item(2, K).Style.ForeColor = fn_Get_Color.Get_Color(DG1.Item(10, K).Value.ToString)
                DG1.Item(2, K).Style.BackColor = fn_Get_Color.Get_Color(DG1.Item(11, K).Value.ToString)
                Catch
                    DG1.Item(2, K).Style.ForeColor = Color.Black
                    DG1.Item(2, K).Style.BackColor = Color.White
                End Try

                Try
                DG1.Item(3, K).Style.ForeColor = fn_Get_Color.Get_Color(DG1.Item(12, K).Value.ToString)
                DG1.Item(3, K).Style.BackColor = fn_Get_Color.Get_Color(DG1.Item(13, K).Value.ToString)
                Catch
                    DG1.Item(3, K).Style.ForeColor = Color.Black
                    DG1.Item(3, K).Style.BackColor = Color.White
                End Try

                Try
                DG1.Item(4, K).Style.ForeColor = fn_Get_Color.Get_Color(DG1.Item(14, K).Value.ToString)
                DG1.Item(4, K).Style.BackColor = fn_Get_Color.Get_Color(DG1.Item(15, K).Value.ToString)
                Catch
                    DG1.Item(4, K).Style.ForeColor = Color.Black
                    DG1.Item(4, K).Style.BackColor = Color.White
                End Try

                Try
                DG1.Item(5, K).Style.ForeColor = fn_Get_Color.Get_Color(DG1.Item(16, K).Value.ToString)
                DG1.Item(5, K).Style.BackColor = fn_Get_Color.Get_Color(DG1.Item(17, K).Value.ToString)
                Catch
                    DG1.Item(5, K).Style.ForeColor = Color.Black
                    DG1.Item(5, K).Style.BackColor = Color.White
                End Try

                DG1.Rows(K).Height = 48


            Next
        Catch
            con.Close()
        End Try

    End Sub

    Private Sub DG1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG1.CellClick
        ' Column header clicks arrive with a RowIndex of -1.
        If e.RowIndex < 0 Then Exit Sub
        ' Clicks on the eleventh row, index 10, are ignored.
        If DG1.CurrentCell.RowIndex + 1 = 11 Then Exit Sub

        If Receiver = "New" Then
            ' The cell text is set as SelectedValue, and then the add handler is called directly.
            ' The early exit leaves T_Column and T_ROW unchanged.
            m_managerDetails.CB_Services.SelectedValue = DG1.Item(DG1.CurrentCell.ColumnIndex, DG1.CurrentCell.RowIndex).Value.ToString.Trim
            m_managerDetails.AddService_Click(Nothing, Nothing)
            Exit Sub
        End If

        ' T_Column and T_ROW keep 1-based positions. The column is stored before the add call and
        ' the row after it.
        T_Column.Text = DG1.CurrentCell.ColumnIndex + 1
        Frm_Appointment_Set.CB_Services.Text = DG1.Item(DG1.CurrentCell.ColumnIndex, DG1.CurrentCell.RowIndex).Value.ToString.Trim
        Frm_Appointment_Set.B_Add_Click(Nothing, Nothing)
        T_ROW.Text = DG1.CurrentCell.RowIndex + 1
    End Sub

    Private Sub DG_FAST_HEADER_CellClick1(sender As Object, e As DataGridViewCellEventArgs) Handles DG_FAST_HEADER.CellClick

        ' These 1-based values feed the type number in Load_Grid, so they must be set before it
        ' runs below.
        T_Header.Text = DG_FAST_HEADER.CurrentCell.ColumnIndex + 1
        T_Header_Row.Text = DG_FAST_HEADER.CurrentCell.RowIndex + 1
        ' Highlights the clicked cell.
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionBackColor = Color.Yellow
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionForeColor = Color.Black

        Load_Grid()
    End Sub

    Private Sub B_Cancel_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub DG_FAST_HEADER_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_FAST_HEADER.CellContentClick

    End Sub

    Private Sub DG1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG1.CellContentClick

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class

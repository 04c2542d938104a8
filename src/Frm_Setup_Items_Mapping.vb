' Maps items from Setup_Description into the six item slots (C1..C6) of DA_FAST_SALES rows.
' Clicking a cell in the header grid (filled from RT_HEADER) picks a page and loads that page's
' slots into DG_Menu. Clicking a slot records its column, row and current item id. A search result
' then supplies the item for Save or Update, while Delete clears the slot. The page and slot
' positions are turned into the stored type and row numbers by the same two formulas in every
' writing and reading method. All methods share one SqlConnection, which each query opens and
' closes around its own call, and they reuse the sql, cmd and adp fields.
Imports System.Data.SqlClient
Public Class Frm_Setup_Items_Mapping
    ''' <summary>
    ''' Scratch fields overwritten by every query method; con is created once in Load and never
    ''' disposed here.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Scrolls DG_Menu to its last row; needs at least one row, since RowCount - 1 is used as the
    ''' index.
    ''' </summary>
    Public Sub Scroll_Down()
        'Scroll to down
        DG_Menu.FirstDisplayedScrollingRowIndex = DG_Menu.RowCount - 1
    End Sub
    ''' <summary>
    ''' Applies the language and layout, builds the connection, then loads the header grid. DG_Menu
    ''' stays empty until a header cell is clicked.
    ''' </summary>
    Private Sub Frm_Setup_Fast_Sales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        'Layout ControlCustomizer
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Get(0) reads the first appSettings entry by position, so the connection string must be
        ' the first key in the config file.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Load_Grid_H()

        ' Default header column. T_Header_Row is not set here, so it must already hold a number
        ' before any method that computes type or row runs.
        T_Header.Text = 1
        ' On a 1024x768 setting both grids are narrowed to fit the smaller screen.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Screen Resolution") = "1024x768" Then
            DG_FAST_HEADER.Width = 1000
            DG_Menu.Width = 1000

        End If

    End Sub
    Sub Load_Grid_H()

        sql = " SELECT * FROM RT_HEADER RT order by row "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_FAST_HEADER.DataSource = dt
        ' Columns 0 to 6 get equal widths and column 7 is hidden, so RT_HEADER must return at
        ' least eight columns or these lines throw.
        DG_FAST_HEADER.Columns(0).Width = 120
        DG_FAST_HEADER.Columns(1).Width = 120
        DG_FAST_HEADER.Columns(2).Width = 120
        DG_FAST_HEADER.Columns(3).Width = 120
        DG_FAST_HEADER.Columns(4).Width = 120
        DG_FAST_HEADER.Columns(5).Width = 120
        DG_FAST_HEADER.Columns(6).Width = 120

        DG_FAST_HEADER.Columns(7).Visible = False

        ' Styles only the first three rows. If fewer rows exist, the out-of-range exception ends
        ' the loop early and is swallowed, leaving the earlier rows styled.
        Try
            For i As Int16 = 0 To 2
                DG_FAST_HEADER.Rows(i).DefaultCellStyle.BackColor = Color.White
                DG_FAST_HEADER.Rows(i).Height = 50
                DG_FAST_HEADER.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DG_FAST_HEADER.Rows(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Reloads DG_Menu with the six item descriptions and their colours for the page chosen in the
    ''' header grid.
    ''' </summary>
    Sub Load_Grid()
        ' Page type as in the save path: header column + 7 * (header row - 1). For example, column
        ' 3 on header row 2 gives 3 + 7 = 10, so each header row covers seven types.
        Dim k As Integer = CInt(T_Header.Text) + (7 * ((CInt(T_Header_Row.Text)) - 1))
        ' Each of C1..C6 is inner-joined to setup_description by id. A DA_FAST_SALES row is listed
        ' only if all six values match an id there, including the 0 that Delete writes. Columns 0
        ' to 5 are descriptions, and slot n's fore and back colours come at 6+2n and 7+2n.
        sql = " SELECT SD1.Description,SD2.Description,SD3.Description,SD4.Description,SD5.Description,SD6.Description,sd1.fore_Color,Sd1.Back_color,sd2.fore_Color,Sd2.Back_color,sd3.fore_Color,Sd3.Back_color,sd4.fore_Color,Sd4.Back_color,sd5.fore_Color,Sd5.Back_color,sd6.fore_Color,Sd6.Back_color   FROM DA_FAST_SALES DA, setup_description SD1, setup_description SD2, setup_description SD3, setup_description SD4, setup_description SD5, setup_description SD6 where type=@type and sd1.id=c1 and sd2.id=c2 and sd3.id=c3 and sd4.id=c4 and sd5.id=c5 and sd6.id=c6  order by row asc "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@type", k.ToString())
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Menu.DataSource = dt
        DG_Menu.Columns(0).Width = 150


        DG_Menu.Columns(1).Width = 150
        DG_Menu.Columns(2).Width = 150


        DG_Menu.Columns(4).Width = 150
        DG_Menu.Columns(5).Width = 150

        DG_Menu.Columns(3).Width = 150

        ' The twelve colour columns stay in the table for the styling loop but are not shown.
        DG_Menu.Columns(6).Visible = False
        DG_Menu.Columns(7).Visible = False
        DG_Menu.Columns(8).Visible = False
        DG_Menu.Columns(9).Visible = False
        DG_Menu.Columns(10).Visible = False
        DG_Menu.Columns(11).Visible = False
        DG_Menu.Columns(12).Visible = False
        DG_Menu.Columns(13).Visible = False
        DG_Menu.Columns(14).Visible = False
        DG_Menu.Columns(15).Visible = False
        DG_Menu.Columns(16).Visible = False
        DG_Menu.Columns(17).Visible = False

        DG_Menu.SelectedCells(0).Selected = False
        Try

            ' Styles the first 11 rows (indexes 0 to 10). The outer Try stops the loop at the
            ' first missing row. Each inner Try falls back to black on white when reading a colour
            ' value or converting it with Get_Color fails.
            For i As Int16 = 0 To 10

                Try
                    ' Slot 0 takes its colours from hidden columns 6 and 7. The following blocks
                    ' shift by two per slot, for example slot 3 uses 12 and 13.
                    DG_Menu.Item(0, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(6, i).Value.ToString())
                    DG_Menu.Item(0, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(7, i).Value.ToString())
                Catch

                    DG_Menu.Item(0, i).Style.ForeColor = Color.Black
                    DG_Menu.Item(0, i).Style.BackColor = Color.White
                End Try
                Try

                    DG_Menu.Item(1, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(8, i).Value.ToString())
                    DG_Menu.Item(1, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(9, i).Value.ToString())
                Catch
                    DG_Menu.Item(1, i).Style.ForeColor = Color.Black
                    DG_Menu.Item(1, i).Style.BackColor = Color.White
                End Try
                Try

                    DG_Menu.Item(2, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(10, i).Value.ToString())
                    DG_Menu.Item(2, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(11, i).Value.ToString())
                Catch
                    DG_Menu.Item(2, i).Style.ForeColor = Color.Black
                    DG_Menu.Item(2, i).Style.BackColor = Color.White
                End Try
                Try

                    DG_Menu.Item(3, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(12, i).Value.ToString())
                    DG_Menu.Item(3, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(13, i).Value.ToString())
                Catch
                    DG_Menu.Item(3, i).Style.ForeColor = Color.Black
                    DG_Menu.Item(3, i).Style.BackColor = Color.White
                End Try
                Try

                    DG_Menu.Item(4, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(14, i).Value.ToString())
                    DG_Menu.Item(4, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(15, i).Value.ToString())
                Catch
                    DG_Menu.Item(4, i).Style.ForeColor = Color.Black
                    DG_Menu.Item(4, i).Style.BackColor = Color.White
                End Try
                Try

                    DG_Menu.Item(5, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(16, i).Value.ToString())
                    DG_Menu.Item(5, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(17, i).Value.ToString())
                Catch
                    DG_Menu.Item(5, i).Style.ForeColor = Color.Black
                    DG_Menu.Item(5, i).Style.BackColor = Color.White
                End Try
                ' Row height is set last, so it is skipped for a row only if one of the Try blocks
                ' above lets an exception escape.
                DG_Menu.Rows(i).Height = 48
            Next
        Catch
            con.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Lists undeleted items whose description contains the typed text, excluding id 0. The text is
    ''' uppercased before it becomes the LIKE parameter.
    ''' </summary>
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        sql = " select Description as [DESCRIPTION],PRICE,ID FROM Setup_Description where delete_flag='0' and Description like N'%' + @description + N'%' and id<>0 order by Description ASC "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@description", CB_Description.Text.ToString().ToUpper())
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        With DG
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG"
        End With


        ' Indexes run one past the three query columns. The click handler reads index 1 as the
        ' description and index 3 as the id, so this layout and that handler must change together.
        DG.Columns(0).Width = 80
        DG.Columns(1).Width = 250
        DG.Columns(2).Width = 100
        DG.Columns(3).Visible = False

        Try
            ' Height is set twice per row, and the final 80 is what remains. Exceptions while
            ' styling are swallowed.
            For i As Int16 = 0 To DG.Rows.Count - 1

                DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                DG.Rows(i).Height = 30
                DG.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DG.Rows(i).Height = 80

            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub T_Description_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Description.KeyPress
        ' Discards every keypress, so T_Description can only be filled by code: a search result
        ' click or a DG_Menu cell click.
        e.Handled = True
    End Sub

    Private Sub DG_Main_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicks on the last row are ignored. SelectedRows(0) needs a selected row, which requires
        ' row selection on DG.
        If DG.SelectedRows.Item(0).Index = DG.RowCount - 1 Then
            Exit Sub
        End If


        ' Column 3 is the hidden id and column 1 the description. The id is what Save and Update
        ' write.
        T_D_ID.Text = DG(3, DG.SelectedRows.Item(0).Index).Value.ToString()

        T_Description.Text = DG(1, DG.SelectedRows.Item(0).Index).Value.ToString

    End Sub

    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        ' Save needs a chosen item description. T_D_ID itself is not checked here.
        If T_Description.Text = "" Then
            LocalizedMsgBox(" You Need to select an Item first")
            Return
        End If
        ' This turns the grid-relative row into the stored row number: row + 10 * (header column -
        ' 1) + 70 * (header row - 1). For example, row 4 on header column 3, header row 2 gives 4
        ' + 20 + 70 = 94. T_ROW itself keeps the grid-relative row.
        Dim r As String = CStr(CInt(T_ROW.Text) + (10 * (CInt(T_Header.Text) - 1)) + (70 * (CInt(T_Header_Row.Text) - 1)))
        Dim idValue As String = T_D_ID.Text
        ' Same type formula as Load_Grid, so the update hits the page currently shown.
        Dim typeValue As String = CStr(CInt(T_Header.Text) + (7 * ((CInt(T_Header_Row.Text)) - 1)))
        ' T_Column holds the clicked DG_Menu column plus one, so values 1 to 6 select the matching
        ' C1..C6 column.
        If T_Column.Text = "1" Then
            sql = "update da_fast_sales set C1 = @id where row = @row and type = @type"
        ElseIf T_Column.Text = "2" Then
            sql = "update da_fast_sales set C2 = @id where row = @row and type = @type"
            idValue = T_D_ID.Text.ToString().ToUpper()
        ElseIf T_Column.Text = "3" Then
            sql = "update da_fast_sales set C3 = @id where row = @row and type = @type"
            idValue = T_D_ID.Text.ToString().ToUpper()
        ElseIf T_Column.Text = "4" Then
            sql = "update da_fast_sales set C4 = @id where row = @row and type = @type"
            idValue = T_D_ID.Text.ToString().ToUpper()
        ElseIf T_Column.Text = "5" Then
            sql = "update da_fast_sales set C5 = @id where row = @row and type = @type"
            idValue = T_D_ID.Text.ToString().ToUpper()
        ElseIf T_Column.Text = "6" Then
            sql = "update da_fast_sales set C6 = @id where row = @row and type = @type"
            idValue = T_D_ID.Text.ToString().ToUpper()
        End If

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@id", idValue)
        cmd.Parameters.AddWithValue("@row", r)
        cmd.Parameters.AddWithValue("@type", typeValue)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' Reloading shows the new description. Clearing T_Description means the next Save needs a
        ' fresh selection.
        Load_Grid()
        T_Description.Clear()
    End Sub

    ''' <summary>
    ''' Same write as Save, with the same row and type formulas, but with no empty-description guard
    ''' and with T_D_ID passed unchanged.
    ''' </summary>
    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click

        Dim r As String = CStr(CInt(T_ROW.Text) + (10 * (CInt(T_Header.Text) - 1)) + (70 * (CInt(T_Header_Row.Text) - 1)))
        ' The Integer sum is converted implicitly to a String for the parameter.
        Dim u As String = CInt(T_Header.Text) + (7 * ((CInt(T_Header_Row.Text)) - 1))
        If T_Column.Text = "1" Then
            sql = "update da_fast_sales set C1 = @id where row = @row and type = @type"
        ElseIf T_Column.Text = "2" Then
            sql = "update da_fast_sales set C2 = @id where row = @row and type = @type"
        ElseIf T_Column.Text = "3" Then
            sql = "update da_fast_sales set C3 = @id where row = @row and type = @type"
        ElseIf T_Column.Text = "4" Then
            sql = "update da_fast_sales set C4 = @id where row = @row and type = @type"
        ElseIf T_Column.Text = "5" Then
            sql = "update da_fast_sales set C5 = @id where row = @row and type = @type"
        ElseIf T_Column.Text = "6" Then
            sql = "update da_fast_sales set C6 = @id where row = @row and type = @type"

        End If
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@id", T_D_ID.Text)
        cmd.Parameters.AddWithValue("@row", r)
        cmd.Parameters.AddWithValue("@type", u)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Load_Grid()
        T_Description.Clear()
    End Sub
    ''' <summary>
    ''' Clears the chosen slot by writing id 0. Load_Grid still lists the row only while
    ''' setup_description has an id 0 entry for the join.
    ''' </summary>
    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Dim r As String = CStr(CInt(T_ROW.Text) + (10 * (CInt(T_Header.Text) - 1)) + (70 * (CInt(T_Header_Row.Text) - 1)))
        Dim u As String = CInt(T_Header.Text) + (7 * ((CInt(T_Header_Row.Text)) - 1))
        If T_Column.Text = "1" Then
            sql = "update da_fast_sales set C1 = 0 where row = @row and type = @type"
        ElseIf T_Column.Text = "2" Then
            sql = "update da_fast_sales set C2 = 0 where row = @row and type = @type"
        ElseIf T_Column.Text = "3" Then
            sql = "update da_fast_sales set C3 = 0 where row = @row and type = @type"
        ElseIf T_Column.Text = "4" Then
            sql = "update da_fast_sales set C4 = 0 where row = @row and type = @type"
        ElseIf T_Column.Text = "5" Then
            sql = "update da_fast_sales set C5 = 0 where row = @row and type = @type"
        ElseIf T_Column.Text = "6" Then
            sql = "update da_fast_sales set C6 = 0 where row = @row and type = @type"

        End If
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@row", r)
        cmd.Parameters.AddWithValue("@type", u)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Load_Grid()
        T_Description.Clear()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub CB_Description_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_Description.KeyPress
        ' Character code 39 is the apostrophe, which is dropped from the search text. Enter (13)
        ' runs the search directly. The handler ignores its Nothing arguments.
        If (Asc(e.KeyChar) = 39) Then
            e.Handled = True
        Else
            e.Handled = False
        End If

        If (Asc(e.KeyChar) = 13) Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Picks the page: the clicked column and row become the 1-based T_Header and T_Header_Row that
    ''' both formulas use.
    ''' </summary>
    Private Sub DG_FAST_HEADER_CellClick1(sender As Object, e As DataGridViewCellEventArgs) Handles DG_FAST_HEADER.CellClick
        ' The Integer result is converted implicitly to text.
        T_Header.Text = CInt(DG_FAST_HEADER.CurrentCell.ColumnIndex) + 1
        T_Header_Row.Text = DG_FAST_HEADER.CurrentCell.RowIndex + 1
        ' Highlights the clicked cell.
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionBackColor = Color.Yellow
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionForeColor = Color.Black
        ' Reloads DG_Menu for the newly selected page.
        Load_Grid()
    End Sub

    ''' <summary>
    ''' Records which slot was clicked and chooses which of Save, Update and Delete to show.
    ''' </summary>
    Private Sub DG1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Menu.CellClick
        ' The 11th row (index 10) is not a slot. Clicking it hides all three buttons and leaves
        ' T_Column, T_ROW and T_Description as they were.
        If Not (CInt(DG_Menu.CurrentCell.RowIndex) + 1 = 11) Then

            T_Column.Text = CInt(DG_Menu.CurrentCell.ColumnIndex) + 1
            T_Description.Text = DG_Menu.Item(DG_Menu.CurrentCell.ColumnIndex, DG_Menu.CurrentCell.RowIndex).Value.ToString().Trim()
            T_ROW.Text = CInt(DG_Menu.CurrentCell.RowIndex) + 1

            ' An empty slot offers only Save and clears T_D_ID, so a search result must be clicked
            ' to supply an id.
            If T_Description.Text.Trim() = "" Then
                B_Save.Visible = True
                B_Update.Visible = False
                B_Delete.Visible = False
                T_D_ID.Clear()

            Else
                B_Save.Visible = False
                B_Update.Visible = True
                B_Delete.Visible = True
                ' A filled slot offers Update and Delete. Its stored id is read from the Cn column
                ' that matches the clicked column.
                If T_Column.Text = "1" Then sql = " select c1 from da_fast_sales where row = @row and type = @type"
                If T_Column.Text = "2" Then sql = " select c2 from da_fast_sales where row = @row and type = @type"
                If T_Column.Text = "3" Then sql = " select c3 from da_fast_sales where row = @row and type = @type"
                If T_Column.Text = "4" Then sql = " select c4 from da_fast_sales where row = @row and type = @type"
                If T_Column.Text = "5" Then sql = " select c5 from da_fast_sales where row = @row and type = @type"
                If T_Column.Text = "6" Then sql = " select c6 from da_fast_sales where row = @row and type = @type"

                cmd = New SqlCommand(sql, con)
                ' Same row and type formulas as Save. For example, row 4 on header column 1,
                ' header row 1 gives row 4 and type 1.
                cmd.Parameters.AddWithValue("@row", CStr(CInt(T_ROW.Text) + (10 * (CInt(T_Header.Text) - 1)) + (70 * (CInt(T_Header_Row.Text) - 1))))
                cmd.Parameters.AddWithValue("@type", CStr(CInt(T_Header.Text) + (7 * ((CInt(T_Header_Row.Text)) - 1))))
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable

                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()


                ' DG_TEMP holds the single-cell result. If no row matched, the Try leaves T_D_ID
                ' unchanged.
                DG_TEMP.DataSource = dt
                Try

                    T_D_ID.Text = DG_TEMP.Item(0, 0).Value.ToString()
                Catch
                End Try

            End If
        Else
            B_Save.Visible = False
            B_Delete.Visible = False
            B_Update.Visible = False
        End If
    End Sub
    Private Sub DG_FAST_HEADER_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_FAST_HEADER.CellContentClick

    End Sub
    Private Sub DG1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_Menu.CellContentClick

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class

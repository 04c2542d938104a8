' Shows a configurable sales-menu layout and lets the user pick a tile to edit the service behind
' it. A header grid filled from RT_HEADER works as a page selector: the clicked cell's 1-based
' column and row go into Header and Header_Row. Load_Grid turns those into a page number, Header +
' 7 × (Header_Row − 1), and fetches that page's tile rows from DA_FAST_SALES joined to
' setup_description. Each of the six tile columns is drawn either as coloured text or as a
' stretched picture loaded from disk, as set by the Setup_Services_Columns row. Double-clicking a
' tile turns its position into a row number, looks up that column's service id and opens
' Frm_Setup_Service_Details with it; every query opens and closes the one shared connection around
' itself.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Public Class Frm_Setup_Services
    ''' <summary>
    ''' sql, cmd and adp are rebuilt for every query. Only con lives for the whole form, and it is
    ''' created in the Load handler, so neither grid loader can run before that handler has set it
    ''' up.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Header_Row and Header are strings that hold the 1-based row and column of the chosen header
    ''' cell. They are assigned numbers and read back through CInt, so they must always hold digits.
    ''' </summary>
    Public Header_Row As String
    Public Header As String
    ''' <summary>
    ''' Holds the id found for the last double-clicked tile, or an empty string when the lookup
    ''' failed.
    ''' </summary>
    Public Service_ID As String

    ''' <summary>
    ''' Column is the 1-based tile column of the last double-click, compared as text against "1" to
    ''' "6". Row is the page-adjusted row number used in the DA_FAST_SALES lookup.
    ''' </summary>
    Public Column As String
    Public Row As String
    ''' <summary>
    ''' Col1 to Col6 hold each tile column's display mode from Setup_Services_Columns. They keep
    ''' their values between calls to Load_Grid.
    ''' </summary>
    Dim Col1 As String
    Dim Col2 As String
    Dim Col3 As String
    Dim Col4 As String
    Dim Col5 As String
    Dim Col6 As String


    ''' <summary>
    ''' Moves the view down one row. An index past the last row is rejected by the grid, and the
    ''' swallowed exception makes the button do nothing there.
    ''' </summary>
    Private Sub B_Scroll_Down_Click(sender As Object, e As EventArgs) Handles BP_Scroll_Down.Click
        Try
            DG_Menu.FirstDisplayedScrollingRowIndex = DG_Menu.FirstDisplayedScrollingRowIndex + 1
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' At the top, 0 − 1 = −1 is rejected by the grid and ignored, so scrolling stops at the first
    ''' row.
    ''' </summary>
    Private Sub B_Scroll_Up_Click(sender As Object, e As EventArgs) Handles BP_Scroll_Up.Click
        Try
            DG_Menu.FirstDisplayedScrollingRowIndex = DG_Menu.FirstDisplayedScrollingRowIndex - 1
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The order matters: the connection must exist before either grid loads, and the header grid
    ''' must be filled before cell (0, 0) can be styled below.
    ''' </summary>
    Private Sub Frm_Setup_Services_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, not by key, so
        ' reordering the config entries changes which value is used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        ' Fast Header Menu ...................................................
        Load_Grid_H()

        ' Only DG_FAST_HEADER keeps this narrower width, because Load_Grid ends by setting
        ' DG_Menu.Width from the "Grid Width" setting, which replaces the 770.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Screen Resolution") = "1024x768" Then
            DG_FAST_HEADER.Width = 750
            DG_Menu.Width = 770
        End If

        ' Starts on the first header cell, so the first page is 1 + 7 × (1 − 1) = 1.
        Header = 1
        Header_Row = 1
        ' Gives the initial cell blue-on-white selection colours. Cells picked later by a click
        ' get yellow instead.
        DG_FAST_HEADER.Item(0, 0).Style.SelectionBackColor = Color.FromArgb(49, 109, 144)
        DG_FAST_HEADER.Item(0, 0).Style.SelectionForeColor = Color.White
        Load_Grid()

        Load_Grid()
    End Sub

    ''' <summary>
    ''' Fills the page-selector grid from RT_HEADER in row order, with seven visible 120-pixel
    ''' columns and the eighth hidden. The seven columns match the factor 7 in the page formula used
    ''' by Load_Grid and the double-click handler.
    ''' </summary>
    Public Sub Load_Grid_H()
        sql = " SELECT * FROM RT_HEADER RT order by row "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_FAST_HEADER.DataSource = dt
        DG_FAST_HEADER.Columns(0).Width = 120
        DG_FAST_HEADER.Columns(1).Width = 120
        DG_FAST_HEADER.Columns(2).Width = 120
        DG_FAST_HEADER.Columns(3).Width = 120
        DG_FAST_HEADER.Columns(4).Width = 120
        DG_FAST_HEADER.Columns(5).Width = 120
        DG_FAST_HEADER.Columns(6).Width = 120
        DG_FAST_HEADER.Columns(7).Visible = False

        ' An empty "Grid Cell Font" keeps the designer font. Both branches convert the size
        ' with CSng, so "10.5" is kept as 10.5.
        If Not (System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font") = "") Then
            If System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Bold") = "True" Then
                DG_FAST_HEADER.RowTemplate.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", CSng(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font")), FontStyle.Bold)
            Else
                DG_FAST_HEADER.RowTemplate.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", CSng(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font")))
            End If
        End If
        ' Styles the first three rows. If fewer rows come back, Rows(I) throws, the exception is
        ' swallowed, and any rows already styled stay as they are.
        Try
            Dim I As Int16
            For I = 0 To 2
                DG_FAST_HEADER.Rows(I).DefaultCellStyle.BackColor = Color.White
                DG_FAST_HEADER.Rows(I).Height = 50
                DG_FAST_HEADER.Rows(I).DefaultCellStyle.ForeColor = Color.Black
                DG_FAST_HEADER.Rows(I).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
        Catch
        End Try
    End Sub

    Private Sub DG_FAST_HEADER_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_FAST_HEADER.CellContentClick

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Converts the clicked cell to 1-based numbers. For example, column index 2 on row index 1
    ''' gives Header 3 and Header_Row 2, which Load_Grid turns into page 3 + 7 = 10. The cell style
    ''' set here stays on that cell after the user moves on.
    ''' </summary>
    Private Sub DG_FAST_HEADER_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_FAST_HEADER.CellClick
        Header = DG_FAST_HEADER.CurrentCell.ColumnIndex + 1
        Header_Row = DG_FAST_HEADER.CurrentCell.RowIndex + 1
        ' Highlights the clicked cell.
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionBackColor = Color.Yellow
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionForeColor = Color.Black
        Load_Grid()

    End Sub
    ''' <summary>
    ''' Rebuilds the tile grid for the page chosen by Header and Header_Row. It reads the column
    ''' modes, queries the page's rows, swaps picture columns in, sizes and hides columns, then
    ''' colours or fills at most the first ten rows.
    ''' </summary>
    Public Sub Load_Grid()
        ' Image.FromFile keeps the source file open until the image is disposed. This releases the
        ' pictures loaded by the previous call before their cells are discarded.
        For Each r As DataGridViewRow In DG_Menu.Rows
            If Not r.IsNewRow Then
                For Each c As DataGridViewCell In r.Cells
                    If TypeOf c.Value Is Image Then CType(c.Value, Image).Dispose()
                Next
            End If
        Next
        ' Clearing the columns lets the new DataTable create its own bound columns, so image
        ' columns inserted on the last call do not linger.
        DG_Menu.Columns.Clear()
        Try
            If Col1 = "Image" Then DG_Menu.Columns.RemoveAt(0)
        Catch
        End Try
        Try
            If Col2 = "Image" Then DG_Menu.Columns.RemoveAt(1)
        Catch
        End Try
        Try
            If Col3 = "Image" Then DG_Menu.Columns.RemoveAt(2)
        Catch
        End Try
        Try
            If Col4 = "Image" Then DG_Menu.Columns.RemoveAt(3)
        Catch
        End Try
        Try
            If Col5 = "Image" Then DG_Menu.Columns.RemoveAt(4)
        Catch
        End Try
        Try
            If Col6 = "Image" Then DG_Menu.Columns.RemoveAt(5)
        Catch
        End Try


        ' For example, Header 4 and Header_Row 3 give page 4 + 7 × 2 = 18, which becomes the type
        ' filter below.
        Dim perform As Integer = (CInt(Header) + (7 * (CInt(Header_Row) - 1)))

        sql = "Select Col1,Col2,Col3,Col4,Col5,Col6 From Setup_Services_Columns"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        ' Only the first row of Setup_Services_Columns is read. With no row, every tile column
        ' shows text. Comparisons are exact: the swap below runs only for "Image", and the loop
        ' likewise treats only "Image" as a picture.
        If dt1.Rows.Count > 0 Then
            Col1 = dt1.Rows(0).ItemArray(0).ToString
            Col2 = dt1.Rows(0).ItemArray(1).ToString
            Col3 = dt1.Rows(0).ItemArray(2).ToString
            Col4 = dt1.Rows(0).ItemArray(3).ToString
            Col5 = dt1.Rows(0).ItemArray(4).ToString
            Col6 = dt1.Rows(0).ItemArray(5).ToString

        Else
            Col1 = "Text"
            Col2 = "Text"
            Col3 = "Text"
            Col4 = "Text"
            Col5 = "Text"
            Col6 = "Text"
        End If

        ' Result layout, with tile column k counted from 0: columns 0–5 hold the descriptions; 6 +
        ' 2k and 7 + 2k hold the fore and back colour; 18 + 2k and 19 + 2k hold Image_Flag and
        ' Image_Location. These are inner joins, so a DA_FAST_SALES row whose c1 to c6 lacks a
        ' setup_description match is left out.
        sql = " SELECT SD1.Description,SD2.Description,SD3.Description,SD4.Description,
        SD5.Description,SD6.Description,
        sd1.fore_Color,Sd1.Back_color,sd2.fore_Color,Sd2.Back_color,sd3.fore_Color,Sd3.Back_color,
        sd4.fore_Color,
        Sd4.Back_color,sd5.fore_Color,Sd5.Back_color,sd6.fore_Color,Sd6.Back_color,
        sd1.Image_Flag,Sd1.Image_Location, sd2.Image_Flag,Sd2.Image_Location,
        sd3.Image_Flag,Sd3.Image_Location,
        sd4.Image_Flag,Sd4.Image_Location, sd5.Image_Flag,Sd5.Image_Location, 
        sd6.Image_Flag,Sd6.Image_Location     
        FROM DA_FAST_SALES DA, setup_description SD1, setup_description SD2, setup_description SD3, 
        setup_description SD4, setup_description SD5, setup_description SD6
        where type='" & perform & "' and sd1.id=c1 and sd2.id=c2 and sd3.id=c3 
        and sd4.id=c4 and sd5.id=c5 and sd6.id=c6  order by row asc "

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Menu.DataSource = dt

        If Not (System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font") = "") Then
            If System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Bold") = "True" Then
                DG_Menu.RowTemplate.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", CSng(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font")), FontStyle.Bold)
            Else
                DG_Menu.RowTemplate.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", CSng(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font")))
            End If
        End If
        ' Replaces the bound text column with an unbound image column at the same index, so
        ' columns 6–29 keep their positions for the loop below. The new column's cells stay empty
        ' until the loop loads their pictures.
        If Col1 = "Image" Then
            DG_Menu.Columns.RemoveAt(0)
            DG_Menu.Columns.Insert(0, New DataGridViewImageColumn)
        End If
        If Col2 = "Image" Then
            DG_Menu.Columns.RemoveAt(1)
            DG_Menu.Columns.Insert(1, New DataGridViewImageColumn)
        End If
        If Col3 = "Image" Then
            DG_Menu.Columns.RemoveAt(2)
            DG_Menu.Columns.Insert(2, New DataGridViewImageColumn)
        End If
        If Col4 = "Image" Then
            DG_Menu.Columns.RemoveAt(3)
            DG_Menu.Columns.Insert(3, New DataGridViewImageColumn)
        End If
        If Col5 = "Image" Then
            DG_Menu.Columns.RemoveAt(4)
            DG_Menu.Columns.Insert(4, New DataGridViewImageColumn)
        End If
        If Col6 = "Image" Then
            DG_Menu.Columns.RemoveAt(5)
            DG_Menu.Columns.Insert(5, New DataGridViewImageColumn)
        End If


        ' All six tile columns share the "Grid Cell Width" setting. CInt throws if that setting is
        ' missing or not numeric.
        DG_Menu.Columns(0).Width = CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(1).Width = CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(2).Width = CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(4).Width = CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(5).Width = CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(3).Width = CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))

        ' Puts both scroll buttons 5 pixels to the right of the configured grid width, at fixed
        ' heights, so they follow the grid's right edge.
        BP_Scroll_Up.Location = New Point(CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Width")) + 5, 177)
        BP_Scroll_Down.Location = New Point(CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Width")) + 5, 255)

        ' The colour and image columns are hidden but still hold the values the loop below reads
        ' by index.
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
        DG_Menu.Columns(18).Visible = False
        DG_Menu.Columns(19).Visible = False
        DG_Menu.Columns(20).Visible = False
        DG_Menu.Columns(21).Visible = False
        DG_Menu.Columns(22).Visible = False
        DG_Menu.Columns(23).Visible = False
        DG_Menu.Columns(24).Visible = False
        DG_Menu.Columns(25).Visible = False
        DG_Menu.Columns(26).Visible = False
        DG_Menu.Columns(27).Visible = False
        DG_Menu.Columns(28).Visible = False
        DG_Menu.Columns(29).Visible = False

        ' Clears the default first-cell selection so no tile looks chosen after loading. A page
        ' with no tiles has no cell to clear.
        If DG_Menu.SelectedCells.Count > 0 Then DG_Menu.SelectedCells(0).Selected = False

        ' With zero rows the upper bound is −1, so the loop does not run. With 14 rows it is
        ' Min(9, 13) = 9, so rows 10 to 13 keep the default style and get no pictures.
        Dim I As Int16
        ' Styles at most the first ten rows the query returned.
        For I = 0 To CShort(Min(9, dt.Rows.Count - 1))

            DG_Menu.Rows(I).Height = CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Height"))

            If Col1 <> "Image" Then
                ' Text tiles take their colours from the stored colour text through
                ' fn_Get_Color.Get_Color. Column 0 reads its pair at 6 and 7.
                DG_Menu.Item(0, I).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(6, I).Value.ToString)
                DG_Menu.Item(0, I).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(7, I).Value.ToString)
            Else
                '='''''''''''''''''''''''''''''''Graphic Section'=
                DG_Menu.Rows(I).Cells(0).Value = Image.FromFile(DG_Menu.Item(19, I).Value.ToString.Trim)
                CType(DG_Menu.Columns(0), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
            End If

            '___________________________________________________________________________________________________________________________________
            If Col2 <> "Image" Then
                DG_Menu.Item(1, I).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(8, I).Value.ToString)
                DG_Menu.Item(1, I).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(9, I).Value.ToString)
            Else
                ' Picture tiles read their file path from column 19 + 2k, trimmed, here 21.
                ' Nothing in Load_Grid catches a missing file, so its exception reaches the
                ' caller. The loaded image stays in the cell until the next Load_Grid disposes it.
                DG_Menu.Rows(I).Cells(1).Value = Image.FromFile(DG_Menu.Item(21, I).Value.ToString.Trim)
                CType(DG_Menu.Columns(1), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
            End If

            '___________________________________________________________________________________________________________________________________
            If Col3 <> "Image" Then
                DG_Menu.Item(2, I).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(10, I).Value.ToString)
                DG_Menu.Item(2, I).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(11, I).Value.ToString)
            Else
                Dim path As String = DG_Menu.Item(23, I).Value.ToString.Trim
                DG_Menu.Rows(I).Cells(2).Value = Image.FromFile(DG_Menu.Item(23, I).Value.ToString.Trim)
                CType(DG_Menu.Columns(2), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
            End If
            '___________________________________________________________________________________________________________________________________
            If Col4 <> "Image" Then
                DG_Menu.Item(3, I).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(12, I).Value.ToString)
                DG_Menu.Item(3, I).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(13, I).Value.ToString)
            Else
                DG_Menu.Rows(I).Cells(3).Value = Image.FromFile(DG_Menu.Item(25, I).Value.ToString.Trim)
                CType(DG_Menu.Columns(3), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
            End If
            '___________________________________________________________________________________________________________________________________
            If Col5 <> "Image" Then
                DG_Menu.Item(4, I).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(14, I).Value.ToString)
                DG_Menu.Item(4, I).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(15, I).Value.ToString)
            Else
                DG_Menu.Rows(I).Cells(4).Value = Image.FromFile(DG_Menu.Item(27, I).Value.ToString.Trim)
                CType(DG_Menu.Columns(4), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
            End If
            '___________________________________________________________________________________________________________________________________
            If Col6 <> "Image" Then
                DG_Menu.Item(5, I).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(16, I).Value.ToString)
                DG_Menu.Item(5, I).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(17, I).Value.ToString)
            Else
                DG_Menu.Rows(I).Cells(5).Value = Image.FromFile(DG_Menu.Item(29, I).Value.ToString.Trim)
                CType(DG_Menu.Columns(5), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
            End If
            '__________________________________________________________________________________________________________________________________
        Next

        ' The final grid size comes from settings, after all columns and rows are in place.
        DG_Menu.Width = CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Width"))
        DG_Menu.Height = CInt(System.Configuration.ConfigurationManager.AppSettings.Get("Grid Height"))
    End Sub


    ''' <summary>
    ''' Finds the service behind the double-clicked tile and opens the details form for it. A
    ''' double-click anywhere in the eleventh grid row does nothing.
    ''' </summary>
    Private Sub DG_Menu_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Menu.CellDoubleClick
        If DG_Menu.CurrentCell.RowIndex + 1 = 11 Then Exit Sub

            Column = DG_Menu.CurrentCell.ColumnIndex + 1
            ' The page number p is recomputed here, and the grid row is offset by 10 × (p − 1).
            ' For example, page 10, grid row 3 gives 3 + 90 = 93, so each page owns ten
            ' consecutive row numbers.
            Row = DG_Menu.CurrentCell.RowIndex + 1 + (((CInt(Header) + (7 * (CInt(Header_Row) - 1))) * 10) - 10)
        Try
            ' The 1-based tile column picks which of the c1 to c6 fields to read, matching the sd1
            ' to sd6 joins in Load_Grid.
            If Column = "1" Then
                sql = " select c1 from da_fast_sales where row ='" & Row & "' and type ='" & CInt(Header) + (7 * (CInt(Header_Row) - 1)) & "'"
            ElseIf Column = "2" Then
                sql = " select c2 from da_fast_sales where row ='" & Row & "' and type ='" & CInt(Header) + (7 * (CInt(Header_Row) - 1)) & "'"
            ElseIf Column = "3" Then
                sql = " select c3 from da_fast_sales where row ='" & Row & "' and type ='" & CInt(Header) + (7 * (CInt(Header_Row) - 1)) & "'"
            ElseIf Column = "4" Then
                sql = " select c4 from da_fast_sales where row ='" & Row & "' and type ='" & CInt(Header) + (7 * (CInt(Header_Row) - 1)) & "'"
            ElseIf Column = "5" Then
                sql = " select c5 from da_fast_sales where row ='" & Row & "' and type ='" & CInt(Header) + (7 * (CInt(Header_Row) - 1)) & "'"
            ElseIf Column = "6" Then
                sql = " select c6 from da_fast_sales where row ='" & Row & "' and type ='" & CInt(Header) + (7 * (CInt(Header_Row) - 1)) & "'"
            End If

            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            Dim row_count As String
            row_count = dt.Rows.Count
            ' Only the first matching row is used. With no match, Rows(0) throws and the Catch
            ' branch below takes over.
            Service_ID = dt.Rows(0).ItemArray(0).ToString.Trim
            Frm_Setup_Service_Details.Service_ID = Service_ID.Trim
            ' Passes the id through the details form's default instance before showing it.
            Frm_Setup_Service_Details.Show()
        Catch
            ' Any failure, from a missing row to a database error, still opens the details form,
            ' this time with an empty id.
            Service_ID = ""
            Frm_Setup_Service_Details.Service_ID = ""
            Frm_Setup_Service_Details.Show()
        End Try
    End Sub


End Class

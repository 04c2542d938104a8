' Fills the DG_Menu tile grid from two queries and handles clicks on its tiles. Load_Grid_Main
' first frees bitmaps left by the previous load through Dispose_Grid_Images. It then reads the six
' column kinds (Text or Image) into the shared fields Col1 to Col6 and binds the tiles for the
' current Header and Header_Row. After that it swaps in image columns, sizes everything from app
' settings and paints the first ten rows. Pictures come from Load_Grid_Image as separate bitmaps
' owned by the cells, so they must be disposed before the next reload clears the columns.
' DG_Menu_CellClick checks the client and, in appointment mode, the room and therapist before
' handing the click to Order_Grid.
Imports System.Configuration
Imports System.Data.SqlClient

Partial Public Class Frm_Operations_Quotation_Order
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Expects the shared connection con to be closed on entry, since it opens and closes it twice.
    ''' Every hard-coded column index below depends on the fixed layout of the second query: six
    ''' texts, twelve colour fields and twelve image fields.
    ''' </summary>
    Public Sub Load_Grid_Main()
        ' Runs before Columns.Clear because it finds the bitmaps through the image columns; once
        ' those columns are gone the bitmaps can no longer be reached to dispose them.
        Dispose_Grid_Images()
        DG_Menu.Columns.Clear()
        Try
            ' Col1 to Col6 still hold the kinds from the previous load here; they are reread from
            ' Setup_Services_Columns further down. Each removal has its own empty Catch, so a
            ' failure on one does not skip the others.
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
        ' Seven types per Header_Row, counting Header_Row from 1; e.g. Header 3 on Header_Row 2
        ' gives 3 + 7 * (2 - 1) = 10.
        Dim Type = CInt(Header) + (7 * (CInt(Header_Row) - 1))
        sql = "Select Col1,Col2,Col3,Col4,Col5,Col6 From Setup_Services_Columns"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        ' Opened before the Try, so the Finally only ever closes a connection that was actually
        ' opened.
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        ' Only the first row of Setup_Services_Columns is used. With no row, every column defaults
        ' to Text, so no image column is created.
        If dt.Rows.Count > 0 Then
            Col1 = dt.Rows(0).ItemArray(0).ToString
            Col2 = dt.Rows(0).ItemArray(1).ToString
            Col3 = dt.Rows(0).ItemArray(2).ToString
            Col4 = dt.Rows(0).ItemArray(3).ToString
            Col5 = dt.Rows(0).ItemArray(4).ToString
            Col6 = dt.Rows(0).ItemArray(5).ToString
        Else
            Col1 = "Text"
            Col2 = "Text"
            Col3 = "Text"
            Col4 = "Text"
            Col5 = "Text"
            Col6 = "Text"
        End If
        ' Result layout: fields 0-5 are the six tile texts. Fields 6-17 are fore/back colour
        ' pairs, with column k using 6+2k and 7+2k. Fields 18-29 are Image_Flag/Image_Location
        ' pairs, with the location at 19+2k. The joins are inner, so a DA_FAST_SALES row whose
        ' c1-c6 id has no setup_description match is left out.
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
        where type='" & Type & "' and sd1.id=c1 and sd2.id=c2 and sd3.id=c3 
        and sd4.id=c4 and sd5.id=c5 and sd6.id=c6  order by row asc "

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
        Finally
            con.Close()
        End Try
        ' The column indices used below assume the grid's columns follow the select order of this
        ' query.
        DG_Menu.DataSource = dt1

        If ConfigurationManager.AppSettings.Get("Grid Cell Font") <> "" Then
            ' Both branches convert the size with CSng, so a fractional setting such as 10.5
            ' is kept as 10.5.
            If ConfigurationManager.AppSettings.Get("Grid Cell Bold") = "True" Then
                DG_Menu.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", CSng(ConfigurationManager.AppSettings.Get("Grid Cell Font")), FontStyle.Bold)
            Else
                DG_Menu.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", CSng(ConfigurationManager.AppSettings.Get("Grid Cell Font")))
            End If
        End If

        ' Each image column replaces the bound text column at the same index, so positions 0-5
        ' still match Col1 to Col6 and the hidden fields keep indices 6-29. The new column has no
        ' DataPropertyName, so its cells stay empty until the loop below fills them.
        If Col1 = "Image" Then
            DG_Menu.Columns.RemoveAt(0)
            DG_Menu.Columns.Insert(0, New DataGridViewImageColumn())
        End If
        If Col2 = "Image" Then
            DG_Menu.Columns.RemoveAt(1)
            DG_Menu.Columns.Insert(1, New DataGridViewImageColumn())
        End If
        If Col3 = "Image" Then
            DG_Menu.Columns.RemoveAt(2)
            DG_Menu.Columns.Insert(2, New DataGridViewImageColumn())
        End If
        If Col4 = "Image" Then
            DG_Menu.Columns.RemoveAt(3)
            DG_Menu.Columns.Insert(3, New DataGridViewImageColumn())
        End If
        If Col5 = "Image" Then
            DG_Menu.Columns.RemoveAt(4)
            DG_Menu.Columns.Insert(4, New DataGridViewImageColumn())
        End If
        If Col6 = "Image" Then
            DG_Menu.Columns.RemoveAt(5)
            DG_Menu.Columns.Insert(5, New DataGridViewImageColumn())
        End If

        ' All six tiles share one configured width; the order of these assignments makes no
        ' difference.
        DG_Menu.Columns(0).Width = CInt(ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(1).Width = CInt(ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(2).Width = CInt(ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(4).Width = CInt(ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(5).Width = CInt(ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(3).Width = CInt(ConfigurationManager.AppSettings.Get("Grid Cell Width"))

        ' Both scroll buttons sit 5 pixels right of the configured grid width, with the down
        ' button 78 pixels below the up one. For example, a Grid Width of 600 places them at (605,
        ' 177) and (605, 255).
        BP_Scroll_Up.Location = New Point((CInt(ConfigurationManager.AppSettings.Get("Grid Width"))) + 5, 177)
        BP_Scroll_Down.Location = New Point((CInt(ConfigurationManager.AppSettings.Get("Grid Width"))) + 5, 177 + 78)

        ' The colour and image fields stay in each row for the painting loop to read but are not
        ' shown. The Image_Flag fields (18, 20, ... 28) are hidden and not read here.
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

        ' Only SelectedCells(0) is deselected; any other selected cells keep their selection.
        If DG_Menu.SelectedCells.Count > 0 Then DG_Menu.SelectedCells(0).Selected = False
        Try
            ' At most ten rows are styled, and rows past the tenth never are. With fewer rows,
            ' Rows(i) throws and the empty Catch ends the loop, but rows already done keep their
            ' styling. The same happens when an image file cannot be loaded, leaving the later
            ' rows unstyled.
            For i As Int16 = 0 To 10 - 1
                DG_Menu.Rows(i).Height = CInt(ConfigurationManager.AppSettings.Get("Grid Cell Height")) 'Cell Height
                If Col1 <> "Image" Then
                    ' A text tile in column k takes its colours from the hidden pair 6+2k and
                    ' 7+2k, which is 6 and 7 for column 0.
                    DG_Menu.Item(0, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(6, i).Value.ToString) ' FORE COLOR
                    DG_Menu.Item(0, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(7, i).Value.ToString) ' BACK COLOR
                Else
                    ' Load_Grid_Image copies the picture, so the file is not kept locked.
                    DG_Menu.Rows(i).Cells(0).Value = Load_Grid_Image(DG_Menu.Item(19, i).Value.ToString.Trim)
                    ' Stretch scales the picture to the cell's size without keeping its aspect
                    ' ratio; it is set on every pass with the same value.
                    CType(DG_Menu.Columns(0), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If
                If Col2 <> "Image" Then
                    DG_Menu.Item(1, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(8, i).Value.ToString) ' FORE COLOR
                    DG_Menu.Item(1, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(9, i).Value.ToString) ' BACK COLOR
                Else
                    DG_Menu.Rows(i).Cells(1).Value = Load_Grid_Image(DG_Menu.Item(21, i).Value.ToString.Trim)
                    CType(DG_Menu.Columns(1), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If
                If Col3 <> "Image" Then
                    DG_Menu.Item(2, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(10, i).Value.ToString) ' FORE COLOR
                    DG_Menu.Item(2, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(11, i).Value.ToString) ' BACK COLOR
                Else
                    Dim ss As String
                    ss = DG_Menu.Item(23, i).Value.ToString.Trim
                    ' An image tile in column k reads its path from field 19+2k, so column 2 uses
                    ' field 23; the path is trimmed before loading.
                    DG_Menu.Rows(i).Cells(2).Value = Load_Grid_Image(DG_Menu.Item(23, i).Value.ToString.Trim)
                    CType(DG_Menu.Columns(2), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If
                If Col4 <> "Image" Then
                    DG_Menu.Item(3, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(12, i).Value.ToString) ' FORE COLOR
                    DG_Menu.Item(3, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(13, i).Value.ToString) ' BACK COLOR
                Else
                    DG_Menu.Rows(i).Cells(3).Value = Load_Grid_Image(DG_Menu.Item(25, i).Value.ToString.Trim)
                    CType(DG_Menu.Columns(3), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If
                If Col5 <> "Image" Then
                    DG_Menu.Item(4, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(14, i).Value.ToString) ' FORE COLOR
                    DG_Menu.Item(4, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(15, i).Value.ToString) ' BACK COLOR
                Else
                    DG_Menu.Rows(i).Cells(4).Value = Load_Grid_Image(DG_Menu.Item(27, i).Value.ToString.Trim)
                    CType(DG_Menu.Columns(4), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If
                If Col6 <> "Image" Then
                    DG_Menu.Item(5, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(16, i).Value.ToString) ' FORE COLOR
                    DG_Menu.Item(5, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(17, i).Value.ToString) ' BACK COLOR
                Else
                    DG_Menu.Rows(i).Cells(5).Value = Load_Grid_Image(DG_Menu.Item(29, i).Value.ToString.Trim)
                    CType(DG_Menu.Columns(5), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If
            Next
        Catch
        End Try
        ' Runs even when the painting loop stopped early, because its Catch swallows the failure.
        DG_Menu.Width = CInt(ConfigurationManager.AppSettings.Get("Grid Width"))
        DG_Menu.Height = CInt(ConfigurationManager.AppSettings.Get("Grid Height"))

    End Sub

    ''' <summary>
    ''' Returns a new Bitmap that the grid cell then holds; Dispose_Grid_Images releases it on the
    ''' next reload. A missing or unreadable file makes Image.FromFile throw, and that exception
    ''' reaches the caller.
    ''' </summary>
    Private Function Load_Grid_Image(path As String) As Image
        Using src As Image = Image.FromFile(path)
            Return New Bitmap(src)
        End Using
    End Function

    ''' <summary>
    ''' Each Image found in an image column is detached from its cell before it is disposed, so the
    ''' grid never keeps a reference to a disposed picture. Text columns are skipped.
    ''' </summary>
    Private Sub Dispose_Grid_Images()
        For Each col As DataGridViewColumn In DG_Menu.Columns
            If TypeOf col Is DataGridViewImageColumn Then
                For Each row As DataGridViewRow In DG_Menu.Rows
                    Dim img = TryCast(row.Cells(col.Index).Value, Image)
                    If img IsNot Nothing Then
                        row.Cells(col.Index).Value = Nothing
                        img.Dispose()
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Checks run in order, and the first failure shows its message and exits. The client is always
    ''' required. Only when Appointment is exactly "True" are the room and therapist texts checked,
    ''' followed by Room_ID and Therapist_Id.
    ''' </summary>
    Private Sub DG_Menu_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Menu.CellClick
        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Selection is Mandatory")
            Exit Sub
        End If
        If CB_Room.Text = "" And ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            Cls_Other_Functions.LocalizedMsgBox("Room Selection is Mandatory")
            Exit Sub
        End If
        If CB_Therapist.Text = "" And ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            Cls_Other_Functions.LocalizedMsgBox("Therapist Selection is Mandatory")
            Exit Sub
        End If
        If Room_ID = "" And ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            Cls_Other_Functions.LocalizedMsgBox("Room Selection is Mandatory")
            Exit Sub
        End If
        If Therapist_Id = "" And ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            Cls_Other_Functions.LocalizedMsgBox("Therapist Selection is Mandatory")
            Exit Sub
        End If
        ' Uses the grid's current cell, not e.RowIndex. Row index 10, the eleventh row, is
        ' excluded because 10 + 1 = 11 skips Order_Grid. Any other row calls it, e.g. index 3
        ' gives 3 + 1 = 4.
        If Not DG_Menu.CurrentCell.RowIndex + 1 = 11 Then Order_Grid()

    End Sub

End Class

' Loads one day's rows from the Appointment_Loader table into the appointment grid and styles
' them. Load_Details queries the rows for the date in DTP_1 and binds them to DG_APPT. It then
' sizes or hides columns according to the "Appointment Columns" app setting, colours each doctor
' cell from its matching status column, and hides leading and trailing rows. It uses form-level
' fields shared with the rest of the class: the connection and command objects, the cell sizes,
' Default_Color, the Row_Head and Row_Tail counts, and new_load with ThisRow for the scroll
' position. Grid columns are addressed by position, so the SELECT list must stay in step with
' every index used below.
Imports System.Data.SqlClient
Imports System.Configuration
Imports Microsoft.Win32
Imports System.Windows.Forms.DataVisualization.Charting
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared


Partial Public Class Frm_Appointment_Load
    Inherits System.Windows.Forms.Form


    Public Sub Load_Details()

        ' The SELECT yields 81 columns: TIME at 0, then for doctor n from 1 to 20 the DOCn, IDn
        ' and Colorn columns at 3n-2, 3n-1 and 3n, then A_ID1 to A_ID20 at 61 to 80. Each DOCn is
        ' aliased with the text of T_DOCn, so that text becomes the grid header; single quotes are
        ' doubled so a name containing an apostrophe stays inside the quoted alias.
        sql = " Select TIME, DOC1 as '" + T_DOC1.Text.Replace("'", "''") + "', ID1,Color1, DOC2 as '" + T_DOC2.Text.Replace("'", "''") + "', ID2,Color2, DOC3 as '" + T_DOC3.Text.Replace("'", "''") + "', ID3,Color3, DOC4 as '" + T_DOC4.Text.Replace("'", "''") + "', ID4,Color4, DOC5 as '" + T_DOC5.Text.Replace("'", "''") + "', ID5,Color5, DOC6 as '" + T_DOC6.Text.Replace("'", "''") + "', ID6,Color6, DOC7 as '" + T_DOC7.Text.Replace("'", "''") + "', ID7,Color7, DOC8 as '" + T_DOC8.Text.Replace("'", "''") + "', ID8,Color8, DOC9 as '" + T_DOC9.Text.Replace("'", "''") + "', ID9,Color9, DOC10 as '" + T_DOC10.Text.Replace("'", "''") + "', ID10,Color10, DOC11 as '" + T_DOC11.Text.Replace("'", "''") + "', ID11,Color11, DOC12 as '" + T_DOC12.Text.Replace("'", "''") + "', ID12,Color12, DOC13 as '" + T_DOC13.Text.Replace("'", "''") + "', ID13,Color13, DOC14 as '" + T_DOC14.Text.Replace("'", "''") + "', ID14,Color14, DOC15 as '" + T_DOC15.Text.Replace("'", "''") + "', ID15,Color15, DOC16 as '" + T_DOC16.Text.Replace("'", "''") + "', ID16,Color16, DOC17 as '" + T_DOC17.Text.Replace("'", "''") + "', ID17,Color17, DOC18 as '" + T_DOC18.Text.Replace("'", "''") + "', ID18,Color18, DOC19 as '" + T_DOC19.Text.Replace("'", "''") + "', ID19,Color19, DOC20 as '" + T_DOC20.Text.Replace("'", "''") + "', ID20,Color20, A_ID1,A_ID2,A_ID3,A_ID4,A_ID5,A_ID6,A_ID7,A_ID8,A_ID9,A_ID10,A_ID11,A_ID12,A_ID13,A_ID14,A_ID15,A_ID16,A_ID17,A_ID18,A_ID19,A_ID20 from Appointment_Loader where Entry_Date = @Entry_Date and archive ='0' order by id asc"
        cmd = New SqlCommand(sql, con)
        ' The date goes in as the picker's display text, so SQL Server must convert that string to
        ' compare it with Entry_Date, and the match depends on the picker's format.
        cmd.Parameters.AddWithValue("@Entry_Date", DTP_1.Text)
        adp = New SqlDataAdapter(cmd)

        Dim dt As New DataTable
        ' The connection is opened here and closed in Finally, so it is released even if the query
        ' throws; Fill leaves an already open connection open.
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try

        ' Binding rebuilds the grid columns from the DataTable, so every index-based setting below
        ' must come after this line.
        DG_APPT.DataSource = dt
        DG_APPT.Columns(0).Frozen = True
        ' DOC1 to DOC5 (columns 1, 4, 7, 10 and 13) are always shown at Cell_Width.
        DG_APPT.Columns(1).Width = Cell_Width
        DG_APPT.Columns(4).Width = Cell_Width
        DG_APPT.Columns(7).Width = Cell_Width
        DG_APPT.Columns(10).Width = Cell_Width
        DG_APPT.Columns(13).Width = Cell_Width

        ' The setting picks how many doctor columns show, in blocks of five: "5" hides DOC6 to
        ' DOC20, "10" hides DOC11 to DOC20, "15" hides DOC16 to DOC20, and any other value,
        ' including a missing key, shows all 20 at Cell_Width.
        If ConfigurationManager.AppSettings.Get("Appointment Columns") = "5" Then
            DG_APPT.Columns(16).Visible = False
            DG_APPT.Columns(19).Visible = False
            DG_APPT.Columns(22).Visible = False
            DG_APPT.Columns(25).Visible = False
            DG_APPT.Columns(28).Visible = False
        Else
            DG_APPT.Columns(16).Width = Cell_Width
            DG_APPT.Columns(19).Width = Cell_Width
            DG_APPT.Columns(22).Width = Cell_Width
            DG_APPT.Columns(25).Width = Cell_Width
            DG_APPT.Columns(28).Width = Cell_Width
        End If

        If ConfigurationManager.AppSettings.Get("Appointment Columns") = "5" Or ConfigurationManager.AppSettings.Get("Appointment Columns") = "10" Then
            DG_APPT.Columns(31).Visible = False
            DG_APPT.Columns(34).Visible = False
            DG_APPT.Columns(37).Visible = False
            DG_APPT.Columns(40).Visible = False
            DG_APPT.Columns(43).Visible = False
        Else
            DG_APPT.Columns(31).Width = Cell_Width
            DG_APPT.Columns(34).Width = Cell_Width
            DG_APPT.Columns(37).Width = Cell_Width
            DG_APPT.Columns(40).Width = Cell_Width
            DG_APPT.Columns(43).Width = Cell_Width
        End If

        If ConfigurationManager.AppSettings.Get("Appointment Columns") = "5" Or ConfigurationManager.AppSettings.Get("Appointment Columns") = "10" Or ConfigurationManager.AppSettings.Get("Appointment Columns") = "15" Then
            DG_APPT.Columns(46).Visible = False
            DG_APPT.Columns(49).Visible = False
            DG_APPT.Columns(52).Visible = False
            DG_APPT.Columns(55).Visible = False
            DG_APPT.Columns(58).Visible = False
        Else
            DG_APPT.Columns(46).Width = Cell_Width
            DG_APPT.Columns(49).Width = Cell_Width
            DG_APPT.Columns(52).Width = Cell_Width
            DG_APPT.Columns(55).Width = Cell_Width
            DG_APPT.Columns(58).Width = Cell_Width
        End If
        ' The ID and Color columns of each doctor stay hidden even though the colouring loop still
        ' reads them; columns 59 to 80 cover ID20, Color20 and A_ID1 to A_ID20.
        DG_APPT.Columns(2).Visible = False
        DG_APPT.Columns(3).Visible = False

        DG_APPT.Columns(5).Visible = False
        DG_APPT.Columns(6).Visible = False

        DG_APPT.Columns(8).Visible = False
        DG_APPT.Columns(9).Visible = False

        DG_APPT.Columns(11).Visible = False
        DG_APPT.Columns(12).Visible = False


        DG_APPT.Columns(14).Visible = False
        DG_APPT.Columns(15).Visible = False

        DG_APPT.Columns(17).Visible = False
        DG_APPT.Columns(18).Visible = False

        DG_APPT.Columns(20).Visible = False
        DG_APPT.Columns(21).Visible = False

        DG_APPT.Columns(23).Visible = False
        DG_APPT.Columns(24).Visible = False

        DG_APPT.Columns(26).Visible = False
        DG_APPT.Columns(27).Visible = False

        DG_APPT.Columns(29).Visible = False
        DG_APPT.Columns(30).Visible = False

        DG_APPT.Columns(32).Visible = False
        DG_APPT.Columns(33).Visible = False

        DG_APPT.Columns(35).Visible = False
        DG_APPT.Columns(36).Visible = False

        DG_APPT.Columns(38).Visible = False
        DG_APPT.Columns(39).Visible = False

        DG_APPT.Columns(41).Visible = False
        DG_APPT.Columns(42).Visible = False

        DG_APPT.Columns(44).Visible = False
        DG_APPT.Columns(45).Visible = False

        DG_APPT.Columns(47).Visible = False
        DG_APPT.Columns(48).Visible = False

        DG_APPT.Columns(50).Visible = False
        DG_APPT.Columns(51).Visible = False

        DG_APPT.Columns(53).Visible = False
        DG_APPT.Columns(54).Visible = False

        DG_APPT.Columns(56).Visible = False
        DG_APPT.Columns(57).Visible = False

        DG_APPT.Columns(59).Visible = False
        DG_APPT.Columns(60).Visible = False
        DG_APPT.Columns(61).Visible = False
        DG_APPT.Columns(62).Visible = False
        DG_APPT.Columns(63).Visible = False
        DG_APPT.Columns(64).Visible = False
        DG_APPT.Columns(65).Visible = False
        DG_APPT.Columns(66).Visible = False
        DG_APPT.Columns(67).Visible = False
        DG_APPT.Columns(68).Visible = False
        DG_APPT.Columns(69).Visible = False
        DG_APPT.Columns(70).Visible = False
        DG_APPT.Columns(71).Visible = False
        DG_APPT.Columns(72).Visible = False
        DG_APPT.Columns(73).Visible = False
        DG_APPT.Columns(74).Visible = False
        DG_APPT.Columns(75).Visible = False
        DG_APPT.Columns(76).Visible = False
        DG_APPT.Columns(77).Visible = False
        DG_APPT.Columns(78).Visible = False
        DG_APPT.Columns(79).Visible = False
        DG_APPT.Columns(80).Visible = False

        Dim i As Integer
        Dim j As Integer
        Dim Work_Details As String
        i = 0
        ' The test comes before the body, so no row is read when there are fewer than two. Rows 0
        ' to RowCount-2 are processed here, and the last row is handled after the loop.
        Do While i < DG_APPT.RowCount - 1
            Work_Details = DG_APPT(1, i).Value.ToString()

            Work_Details = DG_APPT(2, i).Value.ToString()

            Work_Details = DG_APPT(3, i).Value.ToString()



            ' For j up to 60, j is the Colorn column of doctor n = j/3 and j-2 is that doctor's
            ' DOCn cell; for example, j=6 reads Color2 and styles DOC2 in column 4. The background
            ' follows the stage: Confirmed is yellow, checked in is green, checked out is red and
            ' Reserve uses Default_Color. The text colour follows the suffix: Complimentary is
            ' light coral, Therapist is dodger blue, Package is purple and no suffix is black. A
            ' value that matches no branch leaves the cell style as it was.
            For j = 3 To 75 Step 3
                ' A database null becomes an empty string through ToString, so empty slots fall
                ' into this white branch.
                If DG_APPT(j, i).Value.ToString().Trim = "" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.White
                    DG_APPT(j - 2, i).Style.ForeColor = Color.Black
                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Confirmed-Complimentary" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Yellow
                    DG_APPT(j - 2, i).Style.ForeColor = Color.LightCoral
                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Checked_In-Complimentary" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Green
                    DG_APPT(j - 2, i).Style.ForeColor = Color.LightCoral
                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Checked_Out-Complimentary" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Red
                    DG_APPT(j - 2, i).Style.ForeColor = Color.LightCoral
                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Confirmed-Therapist" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Yellow
                    DG_APPT(j - 2, i).Style.ForeColor = Color.DodgerBlue
                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Checked_In-Therapist" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Green
                    DG_APPT(j - 2, i).Style.ForeColor = Color.DodgerBlue
                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Checked_Out-Therapist" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Red
                    DG_APPT(j - 2, i).Style.ForeColor = Color.DodgerBlue
                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Confirmed" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Yellow
                    DG_APPT(j - 2, i).Style.ForeColor = Color.Black
                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Checked-In" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Green
                    DG_APPT(j - 2, i).Style.ForeColor = Color.Black
                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Checked-Out" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Red
                    DG_APPT(j - 2, i).Style.ForeColor = Color.Black
                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Therapist-Not-Available" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.DarkSlateGray
                    DG_APPT(j - 2, i).Style.ForeColor = Color.White

                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Reserve-Complimentary" Then
                    DG_APPT(j - 2, i).Style.BackColor = Default_Color
                    DG_APPT(j - 2, i).Style.ForeColor = Color.LightCoral

                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Reserve-Therapist" Then
                    DG_APPT(j - 2, i).Style.BackColor = Default_Color
                    DG_APPT(j - 2, i).Style.ForeColor = Color.DodgerBlue


                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Reserve" Then
                    DG_APPT(j - 2, i).Style.BackColor = Default_Color
                    DG_APPT(j - 2, i).Style.ForeColor = Color.Black

                ElseIf DG_APPT(j, i).Value.ToString().Trim = "OFF" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.SlateGray
                    DG_APPT(j - 2, i).Style.ForeColor = Color.White

                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Confirmed-Package" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Yellow
                    DG_APPT(j - 2, i).Style.ForeColor = Color.Purple

                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Checked_In-Package" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Green
                    DG_APPT(j - 2, i).Style.ForeColor = Color.Purple

                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Checked_Out-Package" Then
                    DG_APPT(j - 2, i).Style.BackColor = Color.Red
                    DG_APPT(j - 2, i).Style.ForeColor = Color.Purple

                ElseIf DG_APPT(j, i).Value.ToString().Trim = "Reserve-Package" Then
                    DG_APPT(j - 2, i).Style.BackColor = Default_Color
                    DG_APPT(j - 2, i).Style.ForeColor = Color.Purple

                End If
                ' Any Row_Head other than "0" hides row 0. The current cell is cleared first
                ' because a DataGridView cannot hide the row that holds its current cell.
                If Row_Head = "0" Then

                Else
                    DG_APPT.CurrentCell = Nothing


                    DG_APPT.Rows(0).Visible = False

                End If
                ' Together with the hiding of row 0 above, this hides rows 0 to Row_Head-1; for
                ' Row_Head "3", rows 0, 1 and 2 are hidden. CInt throws if Row_Head is not
                ' numeric.
                If CInt(Row_Head) > i And i <> 0 Then
                    DG_APPT.Rows(i).Visible = False
                End If

                ' Hides the last Row_Tail rows within the loop's range. With 10 rows and Row_Tail
                ' "2", 10 - 1 - 2 = 7, so row 8 is hidden here, and row 9, which the loop never
                ' reaches, is hidden after it.
                If i > DG_APPT.RowCount - 1 - CInt(Row_Tail) Then
                    DG_APPT.Rows(i).Visible = False
                End If
                ' Height is set only for the rows the loop visits, so the last row keeps the
                ' grid's default height.
                DG_APPT.Rows(i).Height = Cell_Height
            Next
            i += 1
        Loop
        ' Any Row_Tail other than "0" hides the last row, which completes the tail count started
        ' in the loop; the RowCount check keeps an empty result from indexing row -1.
        If Row_Tail = "0" Then

        ElseIf DG_APPT.RowCount > 0 Then
            DG_APPT.Rows(DG_APPT.RowCount - 1).Visible = False
        End If
        Try
            ' A fresh load scrolls to the top, and any other load scrolls back to ThisRow; the
            ' string "0" is converted to an integer implicitly. Setting the first displayed row
            ' throws for a hidden row or an index past the end, such as row 0 when Row_Head is not
            ' "0". In that case the empty Catch leaves the scroll position unchanged.
            If new_load = "1" Then
                DG_APPT.FirstDisplayedScrollingRowIndex = "0"
            Else
                DG_APPT.FirstDisplayedScrollingRowIndex = ThisRow
            End If
        Catch
        End Try
    End Sub

End Class

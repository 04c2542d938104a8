' Maps therapists to up to twenty appointment columns, kept as dated rows in
' RT_APPOINTMENT_COLUMNS. Load fills all twenty combos with active therapist names. Then load_grid
' finds the row whose date range contains the current time, shows its names and copies its IDs
' into ID1 to ID20. Each combo's change handler resolves the shown name to an ID, so those fields
' follow the user's edits. Save turns blank IDs into "0" and then inserts a row, updates the
' active row if it started today, or ends it yesterday and inserts one from today. All queries
' share one connection, opened and closed around each call.
Imports System.Data.SqlClient

Public Class Frm_Setup_Appointment_Headers
    ''' <summary>
    ''' sql, cmd and adp are shared by every query method and reassigned by each combo handler. Each
    ''' method therefore builds its command from sql immediately before running it, so a handler
    ''' fired in between cannot swap it out.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created once in Load from the config. Each method opens it only around its own query and
    ''' closes it again, because SqlConnection.Open throws when the connection is already open.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Therapist_ID As String
    ''' <summary>
    ''' Therapist ID shown in column 1, as text; ID2 to ID20 match T_Col2 to T_Col20 the same way.
    ''' It is set by load_grid from the stored row and by the column's handler from the shown name.
    ''' Empty means no therapist.
    ''' </summary>
    Dim ID1 As String
    Dim ID2 As String
    Dim ID3 As String
    Dim ID4 As String
    Dim ID5 As String
    Dim ID6 As String
    Dim ID7 As String
    Dim ID8 As String
    Dim ID9 As String
    Dim ID10 As String
    ''' <summary>
    ''' Start date of the active row, read by load_grid as text. Save compares it with Today to
    ''' choose between updating that row and closing it.
    ''' </summary>
    Dim Start_Date As String
    ''' <summary>
    ''' ID of the active row, from the same load_grid run that set Map_Flag to 1. It is kept as
    ''' text, and both update statements in Save are limited to it.
    ''' </summary>
    Dim Row_ID As String
    Dim ID11 As String
    Dim ID12 As String
    Dim ID13 As String
    Dim ID14 As String
    Dim ID15 As String
    Dim ID16 As String
    Dim ID17 As String
    Dim ID18 As String
    Dim ID19 As String
    Dim ID20 As String
    ''' <summary>
    ''' 0 when no row covers the current time, so Save inserts an open-ended row; 1 when load_grid
    ''' found one, so Save updates or replaces it. load_grid's error path also reads it to decide
    ''' whether Save stays enabled.
    ''' </summary>
    Dim Map_Flag = 0
    ''' <summary>
    ''' Closes without writing anything; the IDs chosen so far go away with the form.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Me.Close()
    End Sub

    Private Sub Frm_Setup_Appointment_Headers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so its place in the
        ' config file matters, not its key.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Map_Flag = 0
        ' Only panel visibility depends on this setting: the code below fills all twenty combos,
        ' and Save writes all twenty columns whatever its value. A value other than 5, 10 or 15
        ' hides no panel.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment Columns") = "5" Then
            Panel2.Visible = False
            Panel3.Visible = False
            Panel4.Visible = False
        ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Appointment Columns") = "10" Then
            Panel3.Visible = False
            Panel4.Visible = False
        ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Appointment Columns") = "15" Then
            Panel4.Visible = False
        End If
        '******load combo box
        sql = " select Therapist  FROM Setup_Therapists where delete_flag ='0' order by therapist asc "
        ' Only therapists with delete_flag '0' are listed, sorted by name. The column handlers use
        ' the same filter, so any listed name resolves to an ID.
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' DG_Temp holds this name list only until load_grid binds it to the active row's names.
        DG_Temp.DataSource = dt

        '******Fillcombo serve
        Dim i As Int16
        ' Each pass copies one name into all twenty combos, so they share one list in one order.
        ' The Do body runs once before the exit test. An exception while reading a row ends the
        ' filling silently and keeps the names already added.
        Try
            Do
                T_Col1.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col2.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col3.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col4.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col5.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col6.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col7.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col8.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col9.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col10.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col11.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col12.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col13.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col14.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col15.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col16.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col17.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col18.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col19.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                T_Col20.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                i = i + 1
            Loop Until i = DG_Temp.Rows.Count - 1
        Catch
        End Try

        ' Runs after the combos are filled and with con closed, since it opens the connection
        ' itself and its text assignments fire the handlers.
        load_grid()
    End Sub
    ''' <summary>
    ''' Finds the configuration row whose start_date to end_date range contains the current time,
    ''' keeps its start date and ID for Save, and shows its twenty names. With no such row it sets
    ''' Map_Flag to 0 and leaves the combos blank. Every ID then stays unassigned, and Save inserts
    ''' a row of "0" columns unless the user picks names.
    ''' </summary>
    Sub load_grid()
        Try
            ' Now() is put into the SQL as ISO 8601 text, which the server reads the same under
            ' any date format setting. Save puts its Today values in the same way.
            sql = "Select COUNT(ID) from RT_APPOINTMENT_COLUMNS where '" & Now().ToString("s") & "' between start_date and end_date"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            Dim Count_Text As String = DG.Item(0, 0).Value.ToString
            ' Zero matching rows is the case before any save: nothing is shown, and Map_Flag 0
            ' sends Save to the insert path.
            If DG.Item(0, 0).Value = 0 Then
                Map_Flag = 0
            Else
                Map_Flag = 1
                ' If several rows cover the current time, Start_Date and Row_ID come from the
                ' first row returned.
                sql = "Select START_DATE,ID from RT_APPOINTMENT_COLUMNS where '" & Now().ToString("s") & "' between start_date and end_date"
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim dta As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dta)
                con.Close()
                DG.DataSource = dta
                Start_Date = DG.Item(0, 0).Value.ToString
                Row_ID = DG.Item(1, 0).Value.ToString
                ' Each UNION ALL branch returns one row for its column. A column holding "0" or an
                ' ID that matches no therapist gives an empty name and ID, which CHECK_ID stores
                ' as "0", so the positional reads below keep every name in its own column.
                sql = "Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col1 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col2 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col3 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col4 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col5 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col6 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select  st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col7 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col8 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col9 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col10 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col11 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col12 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col13 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col14 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col15 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col16 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col17 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col18 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col19 where '" & Now().ToString("s") & "' between start_date and end_date " &
                    "Union All Select st.Therapist,st.ID from RT_APPOINTMENT_COLUMNS rt left join Setup_therapists ST on st.id=rt.col20 where '" & Now().ToString("s") & "' between start_date and end_date "
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim dts As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dts)
                ' The connection must be closed before the Text assignments. The column handler
                ' raised by them opens con again and would fail on an open connection.
                con.Close()
                DG_Temp.DataSource = dts
                ' Setting Text raises the column's handler, which rebinds DG and replaces the ID
                ' with a lookup by name, so these reads must come from DG_Temp, which the handlers
                ' do not touch.
                T_Col1.Text = DG_Temp.Item(0, 0).Value.ToString.Trim
                ' Read after T_Col1.Text is set, so it overwrites the ID the handler just looked
                ' up. This keeps the stored ID even when the name has no active match. The left
                ' join shows a therapist's name whatever its delete_flag, while the handler's
                ' lookup would find none and clear ID1.
                ID1 = DG_Temp.Item(1, 0).Value.ToString.Trim
                T_Col2.Text = DG_Temp.Item(0, 1).Value.ToString.Trim
                ID2 = DG_Temp.Item(1, 1).Value.ToString.Trim
                T_Col3.Text = DG_Temp.Item(0, 2).Value.ToString.Trim
                ID3 = DG_Temp.Item(1, 2).Value.ToString.Trim
                T_Col4.Text = DG_Temp.Item(0, 3).Value.ToString.Trim
                ID4 = DG_Temp.Item(1, 3).Value.ToString.Trim
                T_Col5.Text = DG_Temp.Item(0, 4).Value.ToString.Trim
                ID5 = DG_Temp.Item(1, 4).Value.ToString.Trim
                T_Col6.Text = DG_Temp.Item(0, 5).Value.ToString.Trim
                ID6 = DG_Temp.Item(1, 5).Value.ToString.Trim
                T_Col7.Text = DG_Temp.Item(0, 6).Value.ToString.Trim
                ID7 = DG_Temp.Item(1, 6).Value.ToString.Trim
                T_Col8.Text = DG_Temp.Item(0, 7).Value.ToString.Trim
                ID8 = DG_Temp.Item(1, 7).Value.ToString.Trim
                T_Col9.Text = DG_Temp.Item(0, 8).Value.ToString.Trim
                ID9 = DG_Temp.Item(1, 8).Value.ToString.Trim
                T_Col10.Text = DG_Temp.Item(0, 9).Value.ToString.Trim
                ID10 = DG_Temp.Item(1, 9).Value.ToString.Trim
                T_Col11.Text = DG_Temp.Item(0, 10).Value.ToString.Trim
                ID11 = DG_Temp.Item(1, 10).Value.ToString.Trim
                T_Col12.Text = DG_Temp.Item(0, 11).Value.ToString.Trim
                ID12 = DG_Temp.Item(1, 11).Value.ToString.Trim
                T_Col13.Text = DG_Temp.Item(0, 12).Value.ToString.Trim
                ID13 = DG_Temp.Item(1, 12).Value.ToString.Trim
                T_Col14.Text = DG_Temp.Item(0, 13).Value.ToString.Trim
                ID14 = DG_Temp.Item(1, 13).Value.ToString.Trim
                T_Col15.Text = DG_Temp.Item(0, 14).Value.ToString.Trim
                ID15 = DG_Temp.Item(1, 14).Value.ToString.Trim
                T_Col16.Text = DG_Temp.Item(0, 15).Value.ToString.Trim
                ID16 = DG_Temp.Item(1, 15).Value.ToString.Trim
                T_Col17.Text = DG_Temp.Item(0, 16).Value.ToString.Trim
                ID17 = DG_Temp.Item(1, 16).Value.ToString.Trim
                T_Col18.Text = DG_Temp.Item(0, 17).Value.ToString.Trim
                ID18 = DG_Temp.Item(1, 17).Value.ToString.Trim
                T_Col19.Text = DG_Temp.Item(0, 18).Value.ToString.Trim
                ID19 = DG_Temp.Item(1, 18).Value.ToString.Trim
                T_Col20.Text = DG_Temp.Item(0, 19).Value.ToString.Trim
                ID20 = DG_Temp.Item(1, 19).Value.ToString.Trim
            End If
        Catch
            ' Closes con in case the failure came between an Open and its Close, so the handlers
            ' and Save can open it again.
            con.Close()
            ' Save is disabled only if Map_Flag is still 0, for example when the count query
            ' failed. A failure after Map_Flag became 1 leaves Save enabled.
            If Map_Flag = 0 Then Button6.Enabled = False
        End Try
    End Sub


    ''' <summary>
    ''' Looks up the ID for the chosen or typed name, and the first matching row wins if names
    ''' repeat. If no active therapist matches (e.g. the name was erased), ID1 is cleared, so Save
    ''' stores the column as unset.
    ''' </summary>
    Private Sub T_Col1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col1.SelectedIndexChanged, T_Col1.TextChanged
        ' Runs on both events, so picking from the list may look the name up twice, and typing
        ' looks it up on each keystroke. ID1 follows the text as of the last change.
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col1.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            ' If con is already open, this Open throws and the Catch clears ID1, even for a valid
            ' name.
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ' DG.Item(0, 0) throws when the query returns no rows, and that exception is what
            ' routes an unmatched name to the Catch.
            ID1 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID1 = ""
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup as column 1. Columns 3 to 20 follow this pattern.
    ''' </summary>
    Private Sub T_Col2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col2.SelectedIndexChanged, T_Col2.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col2.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID2 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID2 = ""
        End Try
    End Sub

    Private Sub T_Col3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col3.SelectedIndexChanged, T_Col3.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            ' AddWithValue passes the text as a string parameter, so a name containing a quote is
            ' matched as typed rather than breaking the SQL.
            cmd.Parameters.AddWithValue("@Therapist", T_Col3.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID3 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID3 = ""
        End Try
    End Sub

    Private Sub T_Col4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col4.SelectedIndexChanged, T_Col4.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col4.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID4 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID4 = ""
        End Try
    End Sub

    ''' <summary>
    ''' Each handler makes its own round trip to the server. load_grid's twenty Text assignments
    ''' therefore cost twenty lookups before its own reads replace the results.
    ''' </summary>
    Private Sub T_Col5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col5.SelectedIndexChanged, T_Col5.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col5.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID5 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID5 = ""
        End Try
    End Sub

    ''' <summary>
    ''' Empty handler: key presses in column 6 get the combo's default handling, so typed text still
    ''' reaches the TextChanged lookup below.
    ''' </summary>
    Private Sub T_Col6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Col6.KeyPress

    End Sub

    Private Sub T_Col6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col6.SelectedIndexChanged, T_Col6.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col6.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID6 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID6 = ""
        End Try
    End Sub

    Private Sub T_Col7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col7.SelectedIndexChanged, T_Col7.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col7.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID7 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID7 = ""
        End Try
    End Sub

    ''' <summary>
    ''' Panel visibility set in Load doesn't gate this handler. load_grid's Text assignment fires it
    ''' for column 8 like every other column.
    ''' </summary>
    Private Sub T_Col8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col8.SelectedIndexChanged, T_Col8.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col8.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID8 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID8 = ""
        End Try
    End Sub

    Private Sub T_Col9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col9.SelectedIndexChanged, T_Col9.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col9.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID9 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID9 = ""
        End Try
    End Sub

    ''' <summary>
    ''' Save reads whatever the last handler run left. A name typed into column 10 that matches no
    ''' active therapist leaves ID10 empty, and the column is saved as "0".
    ''' </summary>
    Private Sub T_Col10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col10.SelectedIndexChanged, T_Col10.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col10.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID10 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID10 = ""
        End Try
    End Sub
    ''' <summary>
    ''' Replaces each empty column ID with "0", which is how an unset column is stored. Fields never
    ''' assigned are caught too, because VB's string = treats Nothing like "". Save calls it right
    ''' before each statement that writes the twenty columns, but not before the end-date update,
    ''' which writes no IDs.
    ''' </summary>
    Public Sub CHECK_ID()
        If ID1 = "" Then
            ID1 = "0"
        End If
        If ID2 = "" Then
            ID2 = "0"
        End If
        If ID3 = "" Then
            ID3 = "0"
        End If
        If ID4 = "" Then
            ID4 = "0"
        End If
        If ID5 = "" Then
            ID5 = "0"
        End If
        If ID6 = "" Then
            ID6 = "0"
        End If
        If ID7 = "" Then
            ID7 = "0"
        End If
        If ID8 = "" Then
            ID8 = "0"
        End If
        If ID9 = "" Then
            ID9 = "0"
        End If
        If ID10 = "" Then
            ID10 = "0"
        End If
        If ID11 = "" Then
            ID11 = "0"
        End If
        If ID12 = "" Then
            ID12 = "0"
        End If
        If ID13 = "" Then
            ID13 = "0"
        End If
        If ID14 = "" Then
            ID14 = "0"
        End If
        If ID15 = "" Then
            ID15 = "0"
        End If
        If ID16 = "" Then
            ID16 = "0"
        End If
        If ID17 = "" Then
            ID17 = "0"
        End If
        If ID18 = "" Then
            ID18 = "0"
        End If
        If ID19 = "" Then
            ID19 = "0"
        End If
        If ID20 = "" Then
            ID20 = "0"
        End If
    End Sub
    ''' <summary>
    ''' Saves the twenty IDs by one of three paths chosen from Map_Flag and Start_Date, then
    ''' confirms and closes the form. Example: if the active row started on an earlier day, its
    ''' end_date is set to yesterday and a new row starting today is inserted. Next time, load_grid
    ''' finds only the new row for the current time, and the old mapping stays on record for its own
    ''' range.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Closed first so the Open calls below don't throw if an earlier error left con open.
        con.Close()
        ' No active row: the inserted row runs from the far past to the far future, so load_grid
        ' finds it at any time. The next Save then takes the Else path, which closes this row and
        ' starts a new one.
        If Map_Flag = 0 Then
            CHECK_ID()
            sql = "insert into RT_Appointment_Columns (col1,Col2,Col3,Col4,Col5,Col6,Col7,Col8,Col9,Col10,col11,Col12,Col13,Col14,Col15,Col16,Col17,Col18,Col19,Col20,start_date,end_date) values " & _
                " (N'" & ID1 & "',N'" & ID2 & "',N'" & ID3 & "',N'" & ID4 & "',N'" & ID5 & "',N'" & ID6 & "',N'" & ID7 & "',N'" & ID8 & "',N'" & ID9 & "',N'" & ID10 & "',N'" & ID11 & "',N'" & ID12 & "',N'" & ID13 & "',N'" & ID14 & "',N'" & ID15 & "',N'" & ID16 & "',N'" & ID17 & "',N'" & ID18 & "',N'" & ID19 & "',N'" & ID20 & "','01-JAN-1900','01-JAN-2900')"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Else
            ' A row that started today is updated in place, so several saves on one day don't pile
            ' up rows with one-day ranges. A row from an earlier day goes to the Else branch and
            ' is kept as history.
            If Start_Date = Today Then
                CHECK_ID()
                ' Only the twenty columns change; start_date and end_date stay as they are, and
                ' Row_ID limits the update to the row load_grid read.
                sql = " update RT_Appointment_Columns set Col1=N'" & ID1 & "', Col2=N'" & ID2 & "',Col3=N'" & ID3 & "',Col4=N'" & ID4 & "',Col5=N'" & ID5 & "',Col6 =N'" & ID6 & "',Col7=N'" & ID7 & "',Col8=N'" & ID8 & "',Col9=N'" & ID9 & "',Col10=N'" & ID10 & "',Col11=N'" & ID11 & "', Col12=N'" & ID12 & "',Col13=N'" & ID13 & "',Col14=N'" & ID14 & "',Col15=N'" & ID15 & "',Col16 =N'" & ID16 & "',Col17=N'" & ID17 & "',Col18=N'" & ID18 & "',Col19=N'" & ID19 & "',Col20=N'" & ID20 & "' where id ='" & Row_ID & "'"
                cmd = New SqlCommand(sql, con)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
                ' Today.AddDays(-1) is yesterday at midnight. Ending the old row there and
                ' starting the new one at today's midnight leaves only the new row covering the
                ' current time, so load_grid's count finds one row.
                sql = " update RT_Appointment_Columns set end_date ='" & Today.AddDays(-1).ToString("s") & "' where id ='" & Row_ID & "'"
                cmd = New SqlCommand(sql, con)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                ' CHECK_ID runs here and not before the end-date update, which uses no IDs.
                CHECK_ID()
                ' The new row starts at today's midnight and ends at the same far-future date as
                ' the first-run insert.
                sql = "insert into RT_Appointment_Columns (col1,Col2,Col3,Col4,Col5,Col6,Col7,Col8,Col9,Col10,col11,Col12,Col13,Col14,Col15,Col16,Col17,Col18,Col19,Col20,start_date,end_date) values " & _
                " (N'" & ID1 & "',N'" & ID2 & "',N'" & ID3 & "',N'" & ID4 & "',N'" & ID5 & "',N'" & ID6 & "',N'" & ID7 & "',N'" & ID8 & "',N'" & ID9 & "',N'" & ID10 & "',N'" & ID11 & "',N'" & ID12 & "',N'" & ID13 & "',N'" & ID14 & "',N'" & ID15 & "',N'" & ID16 & "',N'" & ID17 & "',N'" & ID18 & "',N'" & ID19 & "',N'" & ID20 & "','" & Today.ToString("s") & "','01-JAN-2900')"
                cmd = New SqlCommand(sql, con)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        End If

        ' Reached after any of the three paths. A failing statement throws out of this handler
        ' before this point, so the form is not closed by it.
        MsgBox("Appointment Headers successfully Saved")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Empty handler like column 6's: key presses keep the default behaviour, and typed text
    ''' reaches the lookup below.
    ''' </summary>
    Private Sub T_Col11_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Col11.KeyPress

    End Sub

    Private Sub T_Col11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col11.SelectedIndexChanged, T_Col11.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col11.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID11 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID11 = ""
        End Try
    End Sub

    ''' <summary>
    ''' ID12 is written only here, by load_grid and by CHECK_ID; columns 11 to 20 keep the same rule
    ''' for their own fields.
    ''' </summary>
    Private Sub T_Col12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col12.SelectedIndexChanged, T_Col12.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col12.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID12 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID12 = ""
        End Try
    End Sub

    Private Sub T_Col13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col13.SelectedIndexChanged, T_Col13.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col13.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            ' Rebinding DG discards load_grid's START_DATE and ID table. That is why load_grid
            ' copies Start_Date and Row_ID into fields before its Text assignments fire these
            ' handlers.
            DG.DataSource = dt
            ID13 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID13 = ""
        End Try
    End Sub

    Private Sub T_Col14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col14.SelectedIndexChanged, T_Col14.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col14.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID14 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID14 = ""
        End Try
    End Sub

    Private Sub T_Col15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col15.SelectedIndexChanged, T_Col15.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col15.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID15 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID15 = ""
        End Try
    End Sub

    ''' <summary>
    ''' For column 16, as for every column, a failure in Open, the query or the row read leaves ID16
    ''' empty rather than raising an error to the user.
    ''' </summary>
    Private Sub T_Col16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col16.SelectedIndexChanged, T_Col16.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col16.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID16 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID16 = ""
        End Try
    End Sub

    ''' <summary>
    ''' When the form opens with no active row, this handler fires only if the user edits column 17.
    ''' An untouched column keeps ID17 unassigned until CHECK_ID makes it "0".
    ''' </summary>
    Private Sub T_Col17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col17.SelectedIndexChanged, T_Col17.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col17.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID17 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID17 = ""
        End Try
    End Sub

    Private Sub T_Col18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col18.SelectedIndexChanged, T_Col18.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col18.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID18 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID18 = ""
        End Try
    End Sub

    ''' <summary>
    ''' Like the other handlers, this rebinds DG, so after any text change DG holds this lookup's
    ''' one-column result.
    ''' </summary>
    Private Sub T_Col19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col19.SelectedIndexChanged, T_Col19.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col19.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ID19 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID19 = ""
        End Try
    End Sub

    Private Sub T_Col20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Col20.SelectedIndexChanged, T_Col20.TextChanged
        Try
            sql = "Select ID from Setup_therapists where Therapist =@Therapist and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Therapist", T_Col20.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ' Trim drops any padding around the ID text, which Save places inside quotes in its
            ' SQL.
            ID20 = DG.Item(0, 0).Value.ToString.Trim
        Catch
            ID20 = ""
        End Try
    End Sub
End Class

' Maintains links between therapists and services. Two combo boxes pick a therapist and a service,
' and selection handlers turn each chosen name into an ID held in form fields. The buttons then
' insert, edit or soft-delete rows in Setup_Therapists_Services. Every handler reuses one
' connection and the shared sql, cmd and adp fields, opening and closing the connection around its
' own query, while the hidden DG_Drop grid serves as a scratch view for reading results. Load_Grid
' ends every change by reloading the grid and clearing both combos and both IDs, so a fresh pick
' is needed before the next save.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Setup_Therapists_Services_Mapping
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Set only by CB_Therapists_SelectedIndexChanged or a grid click, and emptied by Load_Grid; an
    ''' empty string means no therapist is chosen, which blocks saving.
    ''' </summary>
    Dim Therapist_Id As String
    ''' <summary>
    ''' Set only by CB_Service_SelectedIndexChanged or a grid click, and emptied by Load_Grid; an
    ''' empty string blocks saving.
    ''' </summary>
    Dim Service_ID As String
    ''' <summary>
    ''' Lets through only backspace (character code 8) and swallows every other key, so the text can
    ''' be cleared but new text comes only from picking a list item.
    ''' </summary>
    Private Sub CB_Therapists_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_Therapists.KeyPress
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same key filter as the therapist box: only backspace gets through.
    ''' </summary>
    Private Sub CB_Service_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_Service.KeyPress
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Language and layout are applied first. The connection string is the first appSettings entry,
    ''' and it must be set before the lists and grid load, since both run queries on con.
    ''' </summary>
    Private Sub Frm_Setup_Therapists_Services_Mapping_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        load_drop_down_lists()
        Load_Grid()
    End Sub
    ''' <summary>
    ''' Fills both combo boxes from active rows by binding each result to DG_Drop and reading its
    ''' first column row by row; services with id 0 are left out.
    ''' </summary>
    Sub load_drop_down_lists()
        CB_Service.Items.Clear()
        sql = " select Description FROM Setup_Description where delete_flag='0'  and id<>0 order by Description ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Drop.DataSource = dt
        Try
            Dim I As Short
            I = 0
            Do
                CB_Service.Items.Add(DG_Drop.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Drop.Rows.Count - 1
        Catch ex As Exception
        End Try

        CB_Therapists.Items.Clear()
        sql = " select Therapist  FROM Setup_Therapists where delete_flag ='0' order by therapist asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        dt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Drop.DataSource = dt
        ' Same reading loop as above, now over the therapist names.
        Try
            Dim I As Short
            I = 0
            Do
                CB_Therapists.Items.Add(DG_Drop.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Drop.Rows.Count - 1
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the ID of the chosen therapist name among active rows; ordering by id descending
    ''' means that if two active rows share a name, the newest ID is used.
    ''' </summary>
    Private Sub CB_Therapists_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Therapists.SelectedIndexChanged
        sql = " select ID  FROM Setup_Therapists where delete_flag ='0' and Therapist =@Therapist order by id Desc  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Therapist", CB_Therapists.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Drop.DataSource = dt
        ' With no matching active therapist, row 0 is the blank new row, so the id is cleared
        ' instead.
        If dt.Rows.Count > 0 Then Therapist_Id = DG_Drop.Item(0, 0).Value.ToString Else Therapist_Id = ""
    End Sub

    ''' <summary>
    ''' Adds a mapping only when both IDs are set and no active row already joins the same service
    ''' and therapist. Rows flagged '1' don't count, so a deleted pair can be added again.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Service_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Service Is mandatory")
            Exit Sub
        End If
        If Therapist_Id = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Therapsit is mandatory")
            Exit Sub
        End If
        sql = " select count(id) from Setup_Therapists_Services where S_ID=@S_ID and TH_ID =@TH_ID and delete_Flag ='0' "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@S_ID", Service_ID)
        cmd.Parameters.AddWithValue("@TH_ID", Therapist_Id)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Drop.DataSource = dt

        ' count(id) always returns one row, so cell (0,0) holds the count; any value above 0 stops
        ' the insert.
        If DG_Drop.Item(0, 0).Value > 0 Then
            Cls_Other_Functions.LocalizedMsgBox("Service Mapping Already Exist")
            Exit Sub
        End If
        sql = "Insert into Setup_Therapists_Services (S_ID,TH_ID,Delete_Flag) values(@S_ID,@TH_ID,'0')"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@S_ID", Service_ID)
        cmd.Parameters.AddWithValue("@TH_ID", Therapist_Id)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' Reloading also clears the picks, so pressing the button again right away shows the
        ' service message.
        Load_Grid()
    End Sub
    ''' <summary>
    ''' Joins each active mapping to its therapist name and service description, sorted by therapist
    ''' ID, then resets the selection state.
    ''' </summary>
    Sub Load_Grid()
        sql = " select TS.ID,ST.Therapist,SD.Description,TS.TH_ID,TS.S_ID  FROM Setup_Therapists_Services TS,Setup_Therapists ST, Setup_Description SD  where ts.delete_flag ='0' and sd.id=ts.S_ID and st.id=ts.TH_ID order by Ts.TH_id asc  "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' Other handlers read column 1 as the mapping ID, columns 2 and 3 as the names and columns
        ' 4 and 5 as the two keys, one place after the query's own order. These lines hide the ID
        ' columns and leave the names visible.
        DG.Columns(1).Visible = False
        DG.Columns(4).Visible = False
        DG.Columns(5).Visible = False
        CB_Service.Text = ""
        CB_Therapists.Text = ""
        Therapist_Id = ""
        Service_ID = ""
    End Sub


    ''' <summary>
    ''' A click on any row but the last copies its names into the combos and its keys into the
    ''' fields, then shows Update and Delete; the keys come straight from the hidden columns rather
    ''' than from a lookup.
    ''' </summary>
    Private Sub DG_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellContentClick
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            B_Delete.Visible = True
            B_Update.Visible = True
            CB_Therapists.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
            CB_Service.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
            Therapist_Id = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
            Service_ID = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
        End If
    End Sub

    Private Sub B_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Update.Click
        Try
            Dim msg, style, title, response
            Dim dt As DataTable

            msg = "Are you sure you want to Update the Selected Entry ?"
            style = vbYesNo + vbCritical + vbDefaultButton2
            title = "Confirm Update !"
            response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
            If response = vbYes Then    ' User chose Yes.
                If Therapist_Id = "" Then
                    Cls_Other_Functions.LocalizedMsgBox("Therapist is mandatory")
                ElseIf Therapist_Id = "" Then
                    Cls_Other_Functions.LocalizedMsgBox("Therapsit is mandatory")
                Else
                    sql = " select count(id) FROM Setup_Therapists_Services  where delete_flag ='0' and S_ID=@S_ID and TH_ID=@TH_ID and ID<> @ID "
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@S_ID", Service_ID)
                    cmd.Parameters.AddWithValue("@TH_ID", Therapist_Id)
                    cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                    adp = New SqlDataAdapter(cmd)
                    dt = New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt)
                    con.Close()
                    DG_Drop.DataSource = dt
                    If DG_Drop.Item(0, 0).Value > 0 Then
                        Cls_Other_Functions.LocalizedMsgBox("New Combination Already exist")
                    Else
                        sql = "Update Setup_Therapists_Services set S_ID=@S_ID,TH_ID=@TH_ID  where ID= @ID"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@S_ID", Service_ID)
                        cmd.Parameters.AddWithValue("@TH_ID", Therapist_Id)
                        cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                        con.Open()
                        cmd.ExecuteNonQuery()
                        con.Close()
                    End If
                End If
            End If
        Catch
        End Try
        ' Runs whether the update succeeded, was refused or failed, so the form always returns to
        ' its unselected state with both buttons hidden.
        Load_Grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    ''' <summary>
    ''' Marks the selected row deleted instead of removing it, storing the upper-cased login name
    ''' from Frm_Login and the current time as text. Load_Grid filters on delete_flag '0', so the
    ''' row disappears from the grid.
    ''' </summary>
    Private Sub B_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Delete.Click
        Try
            Dim msg, style, title, response
            msg = "Are you sure you want to Delete the Selected Entry ?"
            style = vbYesNo + vbCritical + vbDefaultButton2
            title = "Confirm Delete !"
            response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
            If response = vbYes Then    ' User chose Yes.
                sql = " Update Setup_Therapists_Services Set delete_flag='1',delete_user=@delete_user,delete_date =@delete_date  where ID= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@delete_user", Frm_Login.T_USER.Text.ToUpper())
                cmd.Parameters.AddWithValue("@delete_date", CStr(Now))
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch
        End Try
        Load_Grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mirrors the therapist lookup against Setup_Description: the newest active ID with that
    ''' description becomes Service_ID, or it is emptied when none matches.
    ''' </summary>
    Private Sub CB_Service_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_Service.SelectedIndexChanged
        sql = " select ID  FROM Setup_Description where delete_flag ='0' and Description =@Description order by id desc  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Description", CB_Service.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Drop.DataSource = dt
        If dt.Rows.Count > 0 Then Service_ID = DG_Drop.Item(0, 0).Value.ToString Else Service_ID = ""
    End Sub
End Class

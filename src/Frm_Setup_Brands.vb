' Maintains a list of brand names stored in the Setup_Brands table through a form with one text
' box and a grid. Load builds the shared connection and fills the grid. The save, update and
' delete handlers each run a parameterized command and then call load_grid, which reloads the grid
' in name order and empties the text box. Clicking a grid row copies its brand into the text box
' and shows the update and delete buttons, which those two handlers hide again afterwards. Every
' handler reuses the sql, con, cmd and adp fields, so load_grid depends on Load having created con
' first.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Setup_Brands
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Setup_Brands_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, My.Forms.Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is read by position as the first application setting, so the order
        ' of the settings decides which database is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If T_Brands.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Brands can not be Empty")
            Exit Sub
        End If
        ' The existence check and the insert both send the text exactly as typed, with no
        ' trimming.
        sql = " select count(ID)FROM Setup_Brands where Brand=@Brand "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Brand", T_Brands.Text)
        adp = New SqlDataAdapter(cmd)
        Dim Dt_Temp As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Dt_Temp)
        Finally
            con.Close()
        End Try
        DG1.DataSource = Dt_Temp
        ' The count query returns one row with one column. The hidden DG1 only holds it so the
        ' cell can be read. Any count other than "0" stops the insert.
        Dim count As String = DG1.Item(0, 0).Value.ToString
        If count <> "0" Then
            Cls_Other_Functions.LocalizedMsgBox("Brand Already Exists!")
            Exit Sub
        End If
        sql = "insert into Setup_Brands (Brand) values (@Brand)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Brand", T_Brands.Text)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
        load_grid()
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Brand Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Confirm Update !") = MsgBoxResult.Yes Then
                ' Rows are matched on the brand text shown in the selected row, so every row
                ' holding that same text is renamed at once.
                sql = "Update Setup_Brands set Brand=@NewBrand where Brand= @OldBrand"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@NewBrand", T_Brands.Text.ToString)
                cmd.Parameters.AddWithValue("@OldBrand", DG(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            ' On any failure the connection is closed and the message is shown, and the grid is
            ' still reloaded below either way.
            con.Close()
            MsgBox(ex.Message)
        End Try
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Brand Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Confirm Delete !") = MsgBoxResult.Yes Then
                sql = " Delete Setup_Brands  where Brand= @Brand"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Brand", DG(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    ''' <summary>
    ''' Opens and closes con itself, so a caller must not already have it open, since opening an
    ''' open SqlConnection throws.
    ''' </summary>
    Public Sub load_grid()
        sql = " select Brand as [Brand] FROM Setup_Brands order by Brand ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Dt_TEMP As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt_TEMP)
        con.Close()
        DG.DataSource = Dt_TEMP
        T_Brands.Clear()
        T_Brands.Focus()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' With five rows RowCount - 1 is 4, so selecting the row at index 4 leaves the buttons
        ' hidden and the text box unchanged.
        If DG.SelectedRows(0).Index = (DG.RowCount - 1) Then
            Exit Sub
        Else
            B_Delete.Visible = True
            B_Update.Visible = True
            ' The text box then holds the name that the update handler sends as the new value,
            ' while the old value is read again from the same selected row.
            T_Brands.Text = DG(1, DG.SelectedRows(0).Index).Value.ToString
        End If
    End Sub

    Private Sub T_Bank_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Brands.KeyPress
        ' Marking the event handled drops a key whose character code is 39 so it never reaches the
        ' text box, and every other key passes through.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else : e.Handled = False
        End If
    End Sub

End Class

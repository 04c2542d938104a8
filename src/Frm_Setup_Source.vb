Imports System.Data.SqlClient
Imports System.Configuration

''' <summary>
''' Setup window for the sales sources (Setup_Source) that the sale screen, the sales report and
''' the admin portal's default sales source list. Picking a row in the grid shows Update and Delete.
''' </summary>
Public Class Frm_Setup_Source
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Setup_Source_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub

    Sub load_grid()
        sql = " select Source as [SOURCE],ID FROM Setup_Source order by Source ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' Column 0 is the designer's button column; SOURCE is 1 and the ID (hidden) is 2.
        DG.Columns(1).Width = 300
        DG.Columns(2).Visible = False
        T_Source.Clear()
        T_Source.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If T_Source.Text.Trim = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Source can not be Empty")
                Return
            End If
            sql = " select count(ID) FROM Setup_Source where Source=@Source "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Source", T_Source.Text.Trim)
            con.Open()
            Dim count As Integer = CInt(cmd.ExecuteScalar())
            con.Close()
            If count > 0 Then
                Cls_Other_Functions.LocalizedMsgBox("Source Already Exists!")
                Return
            End If
            sql = "insert into Setup_Source (Source) values (@Source)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Source", T_Source.Text.Trim.ToUpper)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
            load_grid()
        Catch ex As Exception
            con.Close()
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            If T_Source.Text.Trim = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Source can not be Empty")
                Return
            End If
            Dim x = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Source Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !")
            If x = vbYes Then
                sql = "Update Setup_Source set Source=@Source where ID=@ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Source", T_Source.Text.Trim.ToUpper)
                cmd.Parameters.AddWithValue("@ID", DG.Item(2, DG.SelectedRows.Item(0).Index).Value)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            con.Close()
        End Try
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim x = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Source Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
            If x = vbYes Then
                sql = " Delete Setup_Source where ID=@ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@ID", DG.Item(2, DG.SelectedRows.Item(0).Index).Value)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            con.Close()
        End Try
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        If e.RowIndex < 0 Then Return
        DG.Rows(e.RowIndex).Selected = True
        B_Delete.Visible = True
        B_Update.Visible = True
        T_Source.Text = DG.Item(1, e.RowIndex).Value.ToString.Trim
    End Sub

    Private Sub T_Source_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Source.KeyPress
        ' Apostrophe keystrokes are dropped, as in the other setup windows.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class

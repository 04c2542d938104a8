Imports System.Data.SqlClient
Imports System.Configuration

''' <summary>
''' Setup window for the management recipients (email_library): the reports are mailed to every
''' Email and the SMS reports sent to every Mobile. The table has no key, so a row is found by its
''' Email and Mobile.
''' </summary>
Public Class Frm_Setup_Email_Library
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Old_Email As String
    Dim Old_Mobile As String

    Private Sub Frm_Setup_Email_Library_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub

    Sub load_grid()
        sql = " select Email as [EMAIL],Mobile as [MOBILE] FROM email_library order by Email ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        DG.Columns(1).Width = 250
        DG.Columns(2).Width = 150
        T_Email.Clear()
        T_Mobile.Clear()
        T_Email.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If T_Email.Text.Trim = "" And T_Mobile.Text.Trim = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Email or Mobile is mandatory")
                Return
            End If
            sql = " select count(*) FROM email_library where isnull(Email,'')=@Email and isnull(Mobile,'')=@Mobile "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Email", T_Email.Text.Trim)
            cmd.Parameters.AddWithValue("@Mobile", T_Mobile.Text.Trim)
            con.Open()
            Dim count As Integer = CInt(cmd.ExecuteScalar())
            con.Close()
            If count > 0 Then
                Cls_Other_Functions.LocalizedMsgBox("Entry Already Exists!")
                Return
            End If
            sql = "insert into email_library (Email,Mobile) values (@Email,@Mobile)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Email", T_Email.Text.Trim)
            cmd.Parameters.AddWithValue("@Mobile", T_Mobile.Text.Trim)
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
            If T_Email.Text.Trim = "" And T_Mobile.Text.Trim = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Email or Mobile is mandatory")
                Return
            End If
            Dim x = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !")
            If x = vbYes Then
                sql = "Update email_library set Email=@Email, Mobile=@Mobile where isnull(Email,'')=@Old_Email and isnull(Mobile,'')=@Old_Mobile"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Email", T_Email.Text.Trim)
                cmd.Parameters.AddWithValue("@Mobile", T_Mobile.Text.Trim)
                cmd.Parameters.AddWithValue("@Old_Email", Old_Email)
                cmd.Parameters.AddWithValue("@Old_Mobile", Old_Mobile)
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
            Dim x = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
            If x = vbYes Then
                sql = " Delete email_library where isnull(Email,'')=@Old_Email and isnull(Mobile,'')=@Old_Mobile"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Old_Email", Old_Email)
                cmd.Parameters.AddWithValue("@Old_Mobile", Old_Mobile)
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
        ' Column 0 is the designer's button column; EMAIL is 1 and MOBILE 2.
        Old_Email = DG.Item(1, e.RowIndex).Value.ToString.Trim
        Old_Mobile = DG.Item(2, e.RowIndex).Value.ToString.Trim
        T_Email.Text = Old_Email
        T_Mobile.Text = Old_Mobile
    End Sub

    Private Sub T_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Email.KeyPress, T_Mobile.KeyPress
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

' Loads the single barcode prefix from the Barcode_Prefix table into a text box and, after a
' confirmed save, writes the edited text back to that table. Load creates the connection that the
' save handler reuses, so Load must run before any save.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Setup_Barcode_Prefix
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub Frm_Setup_Barcode_Prefix_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is taken by position, as the first appSettings entry.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        sql = " select Prefix from Barcode_Prefix"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' Reads the first column of the first row; if the table has no rows, Rows(0) throws.
        T_Prefix.Text = dt.Rows(0).ItemArray(0).ToString.Trim
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only fully empty text is rejected, so whitespace-only text still passes.
        If T_Prefix.Text = "" Then
            MsgBox("Prefix is mandatory")
            Exit Sub
        End If
        Dim msg As String = "Are you sure you want to Update the Barcode Prefix ?"
        Dim buttons As Integer = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        Dim title As String = "Confirm Update !"
        Dim confirmation
        confirmation = Cls_Other_Functions.LocalizedMsgBox(msg, buttons, title)
        If confirmation = MsgBoxResult.Yes Then
            ' With no WHERE clause, every row in Barcode_Prefix receives the new prefix.
            sql = "Update Barcode_Prefix set Prefix=@Prefix"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Prefix", T_Prefix.Text)
            Try
                con.Open()
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "")
                ' Exit Sub still runs Finally, which closes the connection, and skips the success
                ' message and form close.
                Exit Sub
            Finally
                con.Close()
            End Try
            MsgBox("Updated Sucessfully", MsgBoxStyle.Information, "")
            Me.Close()
        End If
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class

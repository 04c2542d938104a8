' A popup that shows and toggles the highlight flag of one Order_Details row. The caller sets ID
' and Highlight before showing it. Load copies Highlight into the checkbox and builds a connection
' from the first appSettings entry. The load button writes '1' or '0' to that row's highlight
' column and closes, while B_Export closes without saving.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_PopUp_Sales_Report
    Public ID As String
    Public Highlight As String
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_PopUp_Sales_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        ' Only the exact string "1" checks the box, so Nothing or any other value shows the row as
        ' not highlighted.
        If Highlight = "1" Then
            CB_Highlight_Sales.Checked = True
        Else
            CB_Highlight_Sales.Checked = False
        End If


    End Sub

    Private Sub B_Load_Export_Click(sender As Object, e As EventArgs) Handles B_Load_Export.Click

        If CB_Highlight_Sales.Checked = False Then
            sql = "Update Order_Details set highlight='0' where ID= @ID"
        Else
            sql = "Update Order_Details set highlight='1' where ID= @ID"
        End If

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", If(ID, ""))
        Try
            con.Open()
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
            cmd.Dispose()
        End Try
        Me.Close()

    End Sub

    Private Sub B_Export_Click(sender As Object, e As EventArgs) Handles B_Export.Click
        Me.Close()
    End Sub
End Class

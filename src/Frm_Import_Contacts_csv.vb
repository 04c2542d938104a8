Imports System.Data.SqlClient
Imports System.Configuration

''' <summary>
''' Help > Import Other Contacts From CSV File: the mobile numbers in the first column of a CSV file become
''' Other_Contacts rows, with the checks Frm_Other_Contacts makes for one number (8 digits, not there already).
''' </summary>
Public Class Frm_Import_Contacts_csv
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim sql As String

    Private Sub Frm_Import_Contacts_csv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub B_Browse_Click(sender As Object, e As EventArgs) Handles B_Browse.Click
        Using dialog As New OpenFileDialog With {.Filter = "CSV files (*.csv)|*.csv|All files (*.*)|*.*"}
            If dialog.ShowDialog() = DialogResult.OK Then T_File.Text = dialog.FileName
        End Using
    End Sub

    Private Sub B_Import_Click(sender As Object, e As EventArgs) Handles B_Import.Click
        If T_File.Text = "" OrElse Not IO.File.Exists(T_File.Text) Then
            LocalizedMsgBox("Please select the CSV file")
            Exit Sub
        End If

        Dim dt As DataTable = Cls_Other_Functions.txt_to_data(T_File.Text, False, ",")
        If dt Is Nothing Then
            LocalizedMsgBox("The file is empty")
            Exit Sub
        End If
        DG.DataSource = dt

        Dim Imported As Integer = 0
        Dim Skipped As Integer = 0
        con.Open()
        For Each row As DataRow In dt.Rows
            Dim Mobile As String = row(0).ToString.Trim
            If Len(Mobile) <> 8 OrElse Not IsNumeric(Mobile) Then
                Skipped += 1
                Continue For
            End If
            cmd = New SqlCommand("select count(Mobile) from Other_Contacts where Mobile=@Mobile and Delete_Flag='0'", con)
            cmd.Parameters.AddWithValue("@Mobile", Mobile)
            If CInt(cmd.ExecuteScalar()) <> 0 Then
                Skipped += 1
                Continue For
            End If
            sql = "insert into Other_Contacts (Mobile,Delete_Flag) values (@Mobile,'0')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Mobile", Mobile)
            cmd.ExecuteNonQuery()
            Imported += 1
        Next
        con.Close()

        L_Result.Text = Imported & " imported, " & Skipped & " skipped"
        LocalizedMsgBox("Import finished: " & Imported & " imported, " & Skipped & " skipped")
    End Sub
End Class

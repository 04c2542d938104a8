' Records a manual loyalty-session count for a client by inserting one row into
' Appointment_Loyalty_Details. Load prepares the connection from the main form's cloud connection
' string, and the save button checks both text boxes, inserts the row, reports success and closes
' the form.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Operation_Override_Loyalty_Program_Counter
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer

    Public Client_Code As String
    Private Sub Frm_Operation_Override_Loyalty_Program_Counter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, My.Forms.Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection()
        ' The connection is only created here, so the save handler depends on Load having run; it
        ' is opened and closed around each insert.
        con.ConnectionString = Frm_Main.Connection_String_Cloud

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only empty text is rejected, so spaces or a non-numeric counter pass through to the
        ' insert.
        If T_Client_Code.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Code is mandatory")
        ElseIf T_Counter.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Counter Value is mandatory")
        Else

            sql = " Insert into  Appointment_Loyalty_Details (Tenant,Employee,Client,Client_Code,Entry_Date,Count_Sessions)
                        values (@Tenant,@Employee,@Client,@Client_Code,@Entry_Date,@Count_Sessions)
                                        "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@Tenant", SqlDbType.NVarChar).Value = ConfigurationManager.AppSettings.Get("Tenant")
            cmd.Parameters.Add("@Employee", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper()
            ' The fixed text "ADMIN UPDATE" goes in place of a client name, leaving Client_Code as
            ' the only link to the client.
            cmd.Parameters.Add("@Client", SqlDbType.NVarChar).Value = "ADMIN UPDATE"
            cmd.Parameters.Add("@Client_Code", SqlDbType.NVarChar).Value = T_Client_Code.Text
            ' The date is stored as text in the current culture's format, so its layout follows
            ' the machine's regional settings.
            cmd.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = CStr(Now())
            cmd.Parameters.Add("@Count_Sessions", SqlDbType.NVarChar).Value = T_Counter.Text
            ' An exception from Open or ExecuteNonQuery skips the message and closing the
            ' form; the connection is still closed.
            Try
                con.Open()
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try
            Cls_Other_Functions.LocalizedMsgBox("Updated Successfully")
            Me.Close()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes without saving anything.
        Me.Close()
    End Sub
End Class

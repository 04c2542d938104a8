' Lets the user renew a license by checking and saving keys in a SQL Server License table. On
' load, the form reads the connection string and counter from appSettings and shows the
' motherboard serial as the client key. Save accepts Key1 only if it equals the encrypted client
' key, then stores both keys. An admin-code path writes the encrypted client key itself and then
' launches the application.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_License_Renewal
    Private sql As String
    Private con As SqlConnection
    Private cmd As SqlCommand
    Private adp As SqlDataAdapter
    Private pB As Integer
    Dim service As System.ServiceProcess.ServiceController
    ''' <summary>
    ''' Set by the caller before the form is shown; only the value "Expire" makes the Proceed button
    ''' visible on load.
    ''' </summary>
    Public Receiver As String
    Public Server_NAME As String
    Public Instance_Name As String

    Private Sub Frm_License_Renewal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ControlCustomizer.LayoutConfigFromMain(Me)
        Me.TopMost = True
        Frm_LOGO.Timer1.Stop()
        Frm_LOGO.Timer1.Enabled = False
        Frm_LOGO.Visible = False
        con = New System.Data.SqlClient.SqlConnection
        ' Get(0) reads the first appSettings entry by position, so that entry must hold the
        ' connection string.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Dim Counter As String
        Counter = System.Configuration.ConfigurationManager.AppSettings.Get("Counter")
        ' The counter text later selects which License row the updates change.
        T_Counter.Text = Counter


        Dim CPU As String
        CPU = SystemSerialNumber()
        T_Client_Key.Text = CPU

        If Receiver = "Expire" Then B_Proceed.Visible = True Else B_Proceed.Visible = False


    End Sub

    ''' <summary>
    ''' Queries WMI for every Win32_BaseBoard instance and joins their serials with ", ". For
    ''' example, serials A and B build ", A, B", and Substring(2) strips the leading separator to
    ''' give "A, B". With no instances, the result is an empty string.
    ''' </summary>
    Private Function SystemSerialNumber() As String

        Dim objWMIService, objItems
        Dim strTempResult As String
        Dim strSystemSerialNumber As String
        strTempResult = ""



        objWMIService = GetObject("WinMgmts:")
        objItems = objWMIService.InstancesOf("Win32_BaseBoard")

        For Each objItem In objItems
            strTempResult &= ", " & objItem.SerialNumber
        Next


        strSystemSerialNumber = strTempResult

        If strSystemSerialNumber.Length > 0 Then
            strSystemSerialNumber = strSystemSerialNumber.Substring(2)
        End If

        Return strSystemSerialNumber
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles B_Save.Click

        If T_Key1.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Key1 is mandatory")
            Exit Sub
        End If

        If T_Key2.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Key2 is mandatory")
            Exit Sub
        End If

        ' The typed Key1 must match encryptString of the displayed client key, so a key made for
        ' one board fails on another.
        If T_Key1.Text = Security1.encryptString(T_Client_Key.Text) Then

            ' Parameterised values keep key text out of the SQL string.
            sql = "Update License set License_Key=@License_Key, " _
                & "License_Key2 =@License_Key2 " _
                & "where Counter =@Counter"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@License_Key", T_Key1.Text)
            cmd.Parameters.AddWithValue("@License_Key2", T_Key2.Text)
            cmd.Parameters.AddWithValue("@Counter", T_Counter.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            sql = "Update License set License_Key2 =@License_Key2 "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@License_Key2", T_Key2.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            Cls_Other_Functions.LocalizedMsgBox("License successfully Updated")

            Frm_LOGO.Close()

        Else
            Cls_Other_Functions.LocalizedMsgBox("Incorrect Key Provided")

        End If

    End Sub

    Private Sub B_Cancel_Click(sender As Object, e As EventArgs) Handles B_Cancel.Click
        Frm_LOGO.Close()


    End Sub

    ''' <summary>
    ''' Opens the login form and hides this one, so the expired-license path can still continue to
    ''' login.
    ''' </summary>
    Private Sub B_Proceed_Click(sender As Object, e As EventArgs) Handles B_Proceed.Click
        Frm_Login.Show()
        Me.Hide()

    End Sub

    Private Sub T_Key1_TextChanged(sender As Object, e As EventArgs) Handles T_Key1.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles B_Renew.Click
        Panel1.Visible = True
    End Sub

    Private Sub T_Key2_TextChanged(sender As Object, e As EventArgs) Handles T_Key2.TextChanged

    End Sub

    ''' <summary>
    ''' Returns the physical address of the first interface in the enumeration order, as hex digits
    ''' without separators, such as "001122334455".
    ''' </summary>
    Public Function getMacAddress()
        Dim mac() As System.Net.NetworkInformation.NetworkInterface = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces
        Return mac(0).GetPhysicalAddress.ToString
    End Function

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        ' On a matching admin code, the form generates Key1 itself instead of asking for it.
        If T_Pass.Text = "ADMIN_CODE_PLACEHOLDER" Then
            sql = "Update License set License_Key=@License_Key
            where Counter =@Counter"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@License_Key", Security1.encryptString(T_Client_Key.Text))
            cmd.Parameters.AddWithValue("@Counter", T_Counter.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' Launch failures, such as a missing or invalid "Application Location" setting, are
            ' swallowed, so the splash form still closes.
            Try
                Process.Start(ConfigurationManager.AppSettings.Get("Application Location"))

            Catch
            End Try

            Frm_LOGO.Close()

        Else
            Cls_Other_Functions.LocalizedMsgBox("Invalid Admin Code")
        End If


    End Sub

    Private Sub T_Key1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Key1.KeyPress

        ' Character code 39 is the single quote; setting Handled discards it so it never reaches
        ' the textbox.
        If (Asc(e.KeyChar) = 39) Then
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub

    Private Sub T_Key2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Key2.KeyPress

        ' Applies the same single-quote filter to Key2 as to Key1.
        If (Asc(e.KeyChar) = 39) Then
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub

End Class

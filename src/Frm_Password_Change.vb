Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography

Public Class Frm_Password_Change
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim strFileToEncrypt As String
    Dim strFileToDecrypt As String
    Dim strOutputEncrypt As String
    Dim strOutputDecrypt As String
    Dim fsInput As FileStream
    Dim fsOutput As FileStream

    'Creates a 256 bit (32 char * 8 bits = 256) key from string
    Private Function CreateKey(ByVal strPassword As String) As Byte()
        Dim chrData() As Char = strPassword.ToCharArray
        ' GetUpperBound returns the character count minus one, and VB array bounds are inclusive,
        ' so the buffer gets one byte per character. For "abc" the upper bound is 2 and the buffer
        ' holds three bytes.
        Dim intLength As Integer = chrData.GetUpperBound(0)
        Dim bytDataToHash(intLength) As Byte

        For i As Integer = 0 To chrData.GetUpperBound(0)
            ' Asc uses the current ANSI code page, and CByte throws OverflowException for any code
            ' outside 0 to 255, so only single-byte characters can get through.
            bytDataToHash(i) = CByte(Asc(chrData(i)))
        Next

        'Hash the data and get back a Hashed key object
        Dim SHA512 As New SHA512Managed
        ' SHA-512 yields 64 bytes. Bytes 0 to 31 become the key here and bytes 32 to 47 the IV in
        ' CreateIV, so both functions must hash the same bytes for key and IV to stay paired.
        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)

        'Returns the first 32 chars from the Hash as our key
        'The remaining chars are ignored and discarded
        Dim bytKey(31) As Byte
        For i As Integer = 0 To 31
            bytKey(i) = bytResult(i)
        Next
        'Returns our byte array which equals a 256 bit key
        'to be used with the symmetric algorithm
        Return bytKey

    End Function
    'Creates a 128 bit initialization vector for the symmetric algorithm

    Private Function CreateIV(ByVal strPassword As String) As Byte()
        'Get the string passed by the user and store as a character array
        Dim chrData() As Char = strPassword.ToCharArray
        Dim intLength As Integer = chrData.GetUpperBound(0)
        'Ready our byte to hash for the key creation
        Dim bytDataToHash(intLength) As Byte
        'Populate our byte from the password

        For i As Integer = 0 To chrData.GetUpperBound(0)
            bytDataToHash(i) = CByte(Asc(chrData(i)))
        Next
        'Hash the data and get back a Hashed key object
        Dim SHA512 As New SHA512Managed
        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)
        'Returns the 16 bytes after the key from the Hash as our iv
        Dim bytIV(15) As Byte
        ' Bytes 48 to 63 of the digest are never used.
        For i As Integer = 32 To 47
            bytIV(i - 32) = bytResult(i)
        Next
        'Returns our byte array which equals a 128 bit iv
        'to be used with the symmetric algorithm
        Return bytIV
    End Function
    Private Sub Bt_Cancel_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Password_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        tx_user.Text = Frm_Login.T_USER.Text
    End Sub


    Private Sub T_Old_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Old.KeyPress
        ' Character code 39, the single quote, is swallowed when typed; every other key passes
        ' through.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same single quote rule as T_Old.
    ''' </summary>
    Private Sub T_New_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_New.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same single quote rule as T_Old.
    ''' </summary>
    Private Sub T_Confirm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Confirm.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub bt_ok_Click(sender As Object, e As EventArgs) Handles bt_ok.Click
        ' Read again on submit so the hidden box holds the name currently in the login form.
        tx_user.Text = Frm_Login.T_USER.Text
        con = New SqlClient.SqlConnection
        Dim dts As New DataSet
        ' The connection string is the first appSettings entry, so entry order in the config file
        ' matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        ' Passwords are compared in the form Security1.encryptString returns, and the box keeps
        ' what was typed.
        Dim oldPassword As String = Security1.encryptString(T_Old.Text)
        sql = "select count(user_name) from users where user_name=@user_name and password" &
            " =@password"

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@user_name", tx_user.Text.ToString)
        cmd.Parameters.AddWithValue("@password", oldPassword)
        adp = New SqlClient.SqlDataAdapter(cmd)

        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dts)
        Finally
            con.Close()
        End Try
        Dim result As String
        ' count() always returns exactly one row, so Rows(0) exists, and no match gives 0.
        result = dts.Tables(0).Rows(0).Item(0).ToString
        Dim y = CType(result, Integer)
        If y > 0 Then
            ' Two empty boxes are equal and pass this check.
            If T_New.Text = T_Confirm.Text Then
                T_New.Text = Security1.encryptString(T_New.Text)
                sql = "update users set password =@password where " &
                    " user_name=@user_name"
                ' Reuses the connection closed above, and the update applies to every row with
                ' this user name.
                cmd = New SqlClient.SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@password", T_New.Text.ToString)
                cmd.Parameters.AddWithValue("@user_name", tx_user.Text.ToString)
                con.Open()
                Try
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try
                LocalizedMsgBox("Password Succesfully Changed!", MsgBoxStyle.Exclamation, " Password Change Succeeded")
                T_Old.Clear()
                T_New.Clear()
                T_Confirm.Clear()
                Me.Close()

            Else
                LocalizedMsgBox("New Password is different form the Confirmed one ", MsgBoxStyle.Exclamation, " Password Change Failure")
                T_New.Clear()
                T_Confirm.Clear()
            End If
        Else
            LocalizedMsgBox("Incorrect Password!", MsgBoxStyle.Exclamation, " Password Change Failure")
            T_Old.Clear()
            T_New.Clear()
            T_Confirm.Clear()
        End If


    End Sub

    Private Sub bt_Accept_Click(sender As Object, e As EventArgs)

    End Sub
End Class

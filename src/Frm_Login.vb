Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography
''' <summary>
''' Sign-in form with three routes: user name plus password, a personal code, or a fingerprint
''' matched against stored templates. On success it fills T_USER and T_Access_Right and shows
''' Frm_Main.
''' </summary>
Public Class Frm_Login
    Implements DPFP.Capture.EventHandler

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim temp As Integer
    Dim password As String
    Dim x As String
    Private Verificator As DPFP.Verification.Verification
    Private Capturer As DPFP.Capture.Capture
    Private Enroller As DPFP.Processing.Enrollment
    Public User_ID As String
    Public Layout_Template_ID As String
    Public Default_Language As String
    Private strFileToEncrypt As String
    Private strFileToDecrypt As String
    Private strOutputEncrypt As String
    Private strOutputDecrypt As String
    Private fsInput As FileStream
    Private fsOutput As FileStream

    Public Delegate Sub FunctionCall()

    ''' <summary>
    ''' The key is the first 32 bytes of the SHA-512 hash of the password characters. CreateIV uses
    ''' bytes 32 to 47 of the same hash, so one password always gives the same key and IV pair.
    ''' </summary>
    Private Function CreateKey(ByVal strPassword As String) As Byte()
        'Convert strPassword to an array and store in chrData.
        Dim chrData() As Char = strPassword.ToCharArray
        'Use intLength to get strPassword size.
        Dim intLength As Integer = chrData.GetUpperBound(0)
        'Declare bytDataToHash and make it the same size as chrData.
        Dim bytDataToHash(intLength) As Byte

        'Use For Next to convert and store chrData into bytDataToHash.
        For i As Integer = 0 To chrData.GetUpperBound(0)
            ' Asc gives the character code in the current ANSI code page, and CByte needs it to
            ' fit in 0 to 255.
            bytDataToHash(i) = CByte(Asc(chrData(i)))
        Next

        'Declare what hash to use.
        Dim SHA512 As New System.Security.Cryptography.SHA512Managed
        'Declare bytResult, Hash bytDataToHash and store it in bytResult.
        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)
        'Declare bytKey(31).  It will hold 256 bits.
        Dim bytKey(31) As Byte

        'Copy the contents of bytResult (32 bytes) to bytKey.
        For i As Integer = 0 To 31
            bytKey(i) = bytResult(i)
        Next
        'Return the key.
        Return bytKey
    End Function
    Private Function CreateIV(ByVal strPassword As String) As Byte()
        'Convert strPassword to an array and store in chrData.
        Dim chrData() As Char = strPassword.ToCharArray
        'Use intLength to get strPassword size.
        Dim intLength As Integer = chrData.GetUpperBound(0)
        'Declare bytDataToHash and make it the same size as chrData.
        Dim bytDataToHash(intLength) As Byte

        'Use For Next to convert and store chrData into bytDataToHash.
        For i As Integer = 0 To chrData.GetUpperBound(0)
            bytDataToHash(i) = CByte(Asc(chrData(i)))
        Next

        'Declare what hash to use.
        Dim SHA512 As New System.Security.Cryptography.SHA512Managed
        'Declare bytResult, Hash bytDataToHash and store it in bytResult.
        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)
        'Declare bytIV(15).  It will hold 128 bits.
        Dim bytIV(15) As Byte

        'Copy the contents of bytResult (32 to 47) to bytIV.
        For i As Integer = 32 To 47
            bytIV(i - 32) = bytResult(i)
        Next
        'Return the IV.
        Return bytIV
    End Function

    Private Sub Init()
        Try
            Capturer = New DPFP.Capture.Capture
            Enroller = New DPFP.Processing.Enrollment
            Verificator = New DPFP.Verification.Verification()

            If Not Capturer Is Nothing Then Capturer.EventHandler = Me    'Subscribe for capturing events.
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Start_Capture()
        Try

            If Not Capturer Is Nothing Then Capturer.StartCapture()    'Start capture operation.

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub Stop_Capture()
        Try

            If Not Capturer Is Nothing Then Capturer.StopCapture()    'Stop capture operation.

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub DrawPicture(ByVal bitmap As Bitmap)
        PictureBox1.Image = New Bitmap(bitmap, PictureBox1.Size)    'fit the image into the picture box
    End Sub

    ''' <summary>
    ''' ConvertToPicture fills bitmap through its ByRef argument, so the Nothing set here is
    ''' replaced by the converted image.
    ''' </summary>
    Protected Function ConvertSampleToBitmap(ByVal Sample As DPFP.Sample) As Bitmap
        Dim Convertor As New DPFP.Capture.SampleConversion()
        Dim bitmap As Bitmap = Nothing
        Convertor.ConvertToPicture(Sample, bitmap)
        Return bitmap
    End Function

    ''' <summary>
    ''' Samples whose features are not Good are dropped here without any message. A verified match
    ''' fills the form and opens Frm_Main.
    ''' </summary>
    Private Sub Process_Login(ByVal Sample As DPFP.Sample)
        DrawPicture(ConvertSampleToBitmap(Sample))
        Dim features As DPFP.FeatureSet = ExtractFeatures(Sample, DPFP.Processing.DataPurpose.Verification)
        If Not features Is Nothing Then
            Dim dr As SqlDataReader
            Dim result As New DPFP.Verification.Verification.Result()
            ' Controls, Frm_Main and the shared sql field are only touched inside Invoke, so that
            ' work runs on the thread that owns the form.
            Me.Invoke(New FunctionCall(Sub()
                                           sql = "select ThumbImp, User_name,Access_Right from users  Where  delete_Flag='0'  ;"
                                       End Sub))
            cmd = New SqlCommand(sql, con)
            con.Open()
            dr = cmd.ExecuteReader()
            ' Rows with a null ThumbImp are skipped. The first row whose template verifies wins,
            ' and any later rows are never checked.
            If dr.HasRows Then
                While dr.Read()
                    If Not dr.IsDBNull(0) Then
                        Dim template As New DPFP.Template(dr.GetStream(0))
                        Verificator.Verify(features, template, result)
                        If result.Verified Then
                            Me.Invoke(New FunctionCall(Sub()
                                                           T_USER.Text = dr.GetString(1)
                                                           T_Access_Right.Text = CStr(dr.GetInt32(2))
                                                           Frm_Main.Show()
                                                           con.Close()
                                                       End Sub))
                            Return
                        End If
                    End If
                End While
            Else
                ' With no rows, this message is shown and then the "Finger Print not found."
                ' message below is shown as well.
                Cls_Other_Functions.LocalizedMsgBox("No rows found.")
                con.Close()
            End If
            dr.Close()
            Cls_Other_Functions.LocalizedMsgBox("Finger Print not found.")
            con.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing unless the extractor reports Good feedback. Callers must check for Nothing
    ''' before using the result.
    ''' </summary>
    Private Function ExtractFeatures(ByVal Sample As DPFP.Sample, ByVal Purpose As DPFP.Processing.DataPurpose) As DPFP.FeatureSet
        Dim Extractor As New DPFP.Processing.FeatureExtraction()    ' Create a feature extractor
        Dim feedback As DPFP.Capture.CaptureFeedback = DPFP.Capture.CaptureFeedback.None
        Dim features As New DPFP.FeatureSet
        Extractor.CreateFeatureSet(Sample, Purpose, feedback, features)
        If (feedback = DPFP.Capture.CaptureFeedback.Good) Then
            Return features
        Else
            Return Nothing
        End If
    End Function

    Private Sub Login_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Frm_LOGO.Close()
    End Sub


    Private Sub Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con = New SqlConnection
        ' The connection string is the first appSettings entry, so the order of entries in the
        ' config file matters.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Item(0)

        Call Frm_Main.Load_TJS_Layout_Config()
        Frm_LOGO.Visible = False

        temp = 0

        T_USER.Items.Clear()

        ' Users with Access_Right 999 and deleted users are left out of the drop-down. They can
        ' still sign in by typing a code.
        sql = " select user_name FROM users  Where delete_Flag='0' and Access_Right <> '999'  order by user_name asc  "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        ' The grid adds a blank new-row, so Rows.Count is one more than the data rows. The loop
        ' below stops at Rows.Count - 1.
        DG_DROP.DataSource = dt


        ' With one user, Rows.Count is 2 and the loop adds row 0, then stops at I = 1. With no
        ' users, row 0 is the blank row, its Value is Nothing, ToString throws, and the Catch
        ' leaves the list empty.
        Try
            Dim I As Int16
            I = 0
            Do
                T_USER.Items.Add(DG_DROP.Item(0, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_DROP.Rows.Count - 1
        Catch ex As Exception

        End Try

    End Sub

    Private Sub t_password_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_password.KeyPress
        ' 39 is the apostrophe. Marking it handled keeps that key press out of the box. 13 is
        ' Enter, which submits the form.
        If Asc(e.KeyChar) = 39 Then

            e.Handled = True


        Else


            e.Handled = False
        End If

        If Asc(e.KeyChar) = 13 Then
            B_OK_Click(Nothing, Nothing)
        End If


    End Sub

    Private Sub T_Access_Key_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 39 Then

            e.Handled = True


        Else


            e.Handled = False
        End If
    End Sub

    Private Sub T_Access_Key_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        B_OK_Click(Nothing, Nothing)
    End Sub

#Region "Numbers"
    ''' <summary>
    ''' The first digit replaces any text in the box. After that, temp stays 1 and digits are
    ''' appended. Login_Load resets temp to 0.
    ''' </summary>
    Sub Number()
        If (temp = 0) Then
            t_password.Text = x
        Else

            Me.t_password.Text = t_password.Text & x
        End If
        temp = 1
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' x is a String, so the number is stored as its text, here "1".
        x = 1
        Number()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        x = 2
        Number()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        x = 3
        Number()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        x = 4
        Number()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        x = 5
        Number()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        x = 6
        Number()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        x = 7
        Number()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        x = 8
        Number()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        x = 9
        Number()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        x = 0
        Number()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        t_password.Clear()
        t_password.Focus()
    End Sub

    Private Sub CB_USER_NAME_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_USER.KeyPress
        ' Only Enter reaches B_OK_Click. Every other key press is swallowed, so a name can only be
        ' picked from the list, not typed.
        If Asc(e.KeyChar) = 13 Then
            Call B_OK_Click(Nothing, Nothing)

        Else

            e.Handled = True

        End If
    End Sub

    Private Sub CB_USER_NAME_SelectedIndexChanged(sender As Object, e As EventArgs) Handles T_USER.SelectedIndexChanged
        t_password.Focus()
    End Sub

    Private Sub T_Code_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Code.KeyPress
        If Asc(e.KeyChar) = 39 Then

            e.Handled = True


        Else


            e.Handled = False
        End If

        If Asc(e.KeyChar) = 13 Then
            B_OK_Click(Nothing, Nothing)
        End If
    End Sub


#End Region

    Public Sub B_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_OK.Click
        ' Capture is stopped first, so no fingerprint sample is processed while this sign-in runs.
        Stop_Capture()
        ' A non-empty T_Code takes priority. The name and password are then ignored.
        If T_Code.Text = "" Then
            ' The password is compared in its encrypted form, so the stored Password column must
            ' hold the output of Security1.encryptString.
            password = Security1.encryptString(t_password.Text)
            sql = " select count(User_Name) from users where User_Name=@User_Name and Password =@Password  and delete_Flag='0' "
            cmd = New SqlCommand(sql, con)
            ' The name is upper-cased before the comparison, so a stored name matches only if the
            ' database comparison treats it as equal to the upper-case form.
            cmd.Parameters.AddWithValue("@User_Name", T_USER.Text.ToString.ToUpper)
            cmd.Parameters.AddWithValue("@Password", password)
            adp = New SqlDataAdapter(cmd)
            Dim DT1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT1)
            con.Close()

            DG1.DataSource = DT1

            Dim count As Integer = DG1.Item(0, 0).Value
            ' Sign-in needs exactly one matching row. Zero or duplicate matches clear the password
            ' and leave the form open.
            If count = 1 Then


                sql = " select * from users where User_Name=@User_Name and Password =@Password  and delete_Flag='0' "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@User_Name", T_USER.Text.ToString.ToUpper)
                cmd.Parameters.AddWithValue("@Password", password)
                adp = New SqlDataAdapter(cmd)
                Dim DT As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(DT)
                con.Close()

                DG1.DataSource = DT

                ' Columns are read by position: index 0 is taken as the user name and index 2 as
                ' the access level. Changing the column order of users changes what is read here.
                Dim Access_Level As Integer = DG1.Item(2, 0).Value
                T_USER.Text = DG1.Item(0, 0).Value.ToString.ToUpper
                Frm_Main.Default_Language = DT.Rows(0).Item("Default_Language")
                Frm_Main.Layout_Template_ID = DT.Rows(0).Item("Layout_Template_ID")
                ' Only levels 0, 1, 2, 3, 4, 5 and 10 open Frm_Main on this route. Any other level
                ' leaves the form open with nothing shown.
                If Access_Level = 0 Then
                    T_Access_Right.Text = "0"
                    Frm_Main.Show()
                ElseIf Access_Level = 10 Then
                    T_Access_Right.Text = "10"
                    Frm_Main.Show()

                ElseIf Access_Level = 2 Then
                    T_Access_Right.Text = "2"
                    Frm_Main.Show()

                ElseIf Access_Level = 3 Then
                    T_Access_Right.Text = "3"
                    Frm_Main.Show()

                ElseIf Access_Level = 4 Then
                    T_Access_Right.Text = "4"
                    Frm_Main.Show()

                ElseIf Access_Level = 5 Then
                    T_Access_Right.Text = "5"
                    Frm_Main.Show()


                ElseIf Access_Level = 1 Then
                    T_Access_Right.Text = "1"
                    Frm_Main.Show()

                End If

            Else
                t_password.Text = ""
                Exit Sub
            End If

        Else
            sql = " select count(User_Name) from users where Code =@Code  and delete_Flag='0'  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Code", T_Code.Text)
            adp = New SqlDataAdapter(cmd)
            Dim DT1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT1)
            con.Close()

            DG1.DataSource = DT1

            ' Two users sharing one code give a count of 2, and neither of them can sign in by
            ' code.
            Dim count As Integer = DG1.Item(0, 0).Value
            If count = 1 Then


                sql = " select * from users where Code =@Code  and delete_Flag='0' "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Code", T_Code.Text)
                adp = New SqlDataAdapter(cmd)
                Dim DT As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(DT)
                con.Close()

                DG1.DataSource = DT

                Dim Access_Level As Integer = DG1.Item(2, 0).Value
                T_USER.Text = DG1.Item(0, 0).Value.ToString.ToUpper
                Frm_Main.Default_Language = DT.Rows(0).Item("Default_Language")
                Frm_Main.Layout_Template_ID = DT.Rows(0).Item("Layout_Template_ID")
                ' On the code route, only levels 0, 1, 2, 4 and 10 open Frm_Main. Levels 3 and 5
                ' do not, unlike the password route.
                If Access_Level = 0 Then
                    T_Access_Right.Text = "0"
                    Frm_Main.Show()
                ElseIf Access_Level = 10 Then
                    T_Access_Right.Text = "10"
                    Frm_Main.Show()

                ElseIf Access_Level = 2 Then
                    T_Access_Right.Text = "2"
                    Frm_Main.Show()


                ElseIf Access_Level = 4 Then
                    T_Access_Right.Text = "4"
                    Frm_Main.Show()


                ElseIf Access_Level = 1 Then
                    T_Access_Right.Text = "1"
                    Frm_Main.Show()

                End If

            Else
                t_password.Text = ""
                Exit Sub
            End If

        End If

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Close()
    End Sub

    Private Sub T_Code_TextChanged(sender As Object, e As EventArgs) Handles T_Code.TextChanged

    End Sub

    Private Sub t_password_Enter(sender As Object, e As EventArgs) Handles t_password.Enter

    End Sub

    Private Sub t_password_Leave(sender As Object, e As EventArgs) Handles t_password.Leave

    End Sub

    ''' <summary>
    ''' The reader calls this when a sample is complete. Process_Login marshals its UI work through
    ''' Invoke.
    ''' </summary>
    Public Sub OnComplete(ByVal Capture As Object, ByVal ReaderSerialNumber As String, ByVal Sample As DPFP.Sample) Implements DPFP.Capture.EventHandler.OnComplete
        Process_Login(Sample)
    End Sub

    Public Sub OnFingerGone(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerGone
    End Sub

    Public Sub OnFingerTouch(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerTouch
    End Sub

    Public Sub OnReaderConnect(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderConnect
    End Sub

    Public Sub OnReaderDisconnect(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderDisconnect
    End Sub

    Public Sub OnSampleQuality(ByVal Capture As Object, ByVal ReaderSerialNumber As String, ByVal CaptureFeedback As DPFP.Capture.CaptureFeedback) Implements DPFP.Capture.EventHandler.OnSampleQuality
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Init()
        Start_Capture()
    End Sub

    Private Sub t_password_TextChanged(sender As Object, e As EventArgs) Handles t_password.TextChanged

    End Sub

    Private Sub L_Finger_Print_Click(sender As Object, e As EventArgs)
        Init()
        Start_Capture()
    End Sub

    Private Sub BP_Facial_Click(sender As Object, e As EventArgs) Handles BP_Facial.Click

    End Sub
End Class

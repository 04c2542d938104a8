' Records daily attendance by fingerprint. On load it seeds one "N/A" row per active user if the
' operation day has no attendance rows yet. A captured sample is then checked against every stored
' user template. A match sets U_ID and Employee and calls Load_Status, which reads that user's
' latest row for the day into A_ID and Status and enables either check-in or check-out. Each
' button handler writes the row, may send an SMS when the "Send Attendance SMS" setting is "True",
' and closes the form. All database work shares one connection, command and adapter held in
' fields, each opened and closed around a single statement.
Imports System.Data.SqlClient
Imports System.Media
Imports System.Runtime.CompilerServices
Imports System.Security.Cryptography
Imports System.Text.RegularExpressions
Imports System.Text
Imports System.ServiceProcess
Imports System.Configuration
Imports DPFP
Imports DPFP.Capture
Imports DPFP.Processing
Imports DPFP.Verification


''' <summary>
''' Implements the DPFP capture event interface so that the capture object started in Init delivers
''' its samples and reader events to this form.
''' </summary>
Public Class Frm_Operations_Attendance_Log
    Implements DPFP.Capture.EventHandler

    ''' <summary>
    ''' Shared by every method: each query reassigns sql, cmd and adp, so one statement finishes
    ''' before the next method builds its own.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created in the Load handler and reused everywhere; every step opens it and closes it again,
    ''' because calling Open on an SqlConnection that is already open throws.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Holds the matched user's ID as text, set in Process_Login and read by Load_Status and the
    ''' check-in insert.
    ''' </summary>
    Dim U_ID As String
    ''' <summary>
    ''' Set only by Load_Status: "0" when the user has no row for the day, otherwise the ID of their
    ''' latest row. Before any match it is Nothing, which VB compares equal to "", so both check
    ''' handlers then do nothing.
    ''' </summary>
    Dim A_ID As String
    Dim Status As String
    Dim Verificator As DPFP.Verification.Verification
    Dim Capturer As DPFP.Capture.Capture
    Dim Enroller As DPFP.Processing.Enrollment
    Dim Template As DPFP.Template
    Public SMS_BODY As String
    Public Email_Body As String
    Public Mobile As String
    Public Email As String
    Public Employee As String
    ''' <summary>
    ''' Holds Now converted to text in the current culture's format; that same string goes into the
    ''' varchar date columns and into the SMS body.
    ''' </summary>
    Public Entry_Date As String

    Public Delegate Sub FunctionCall()

    Private Sub Frm_Operations_Attendance_Log_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Takes the first appSettings entry by position, so the connection string must stay first
        ' in the configuration file.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        T_Operation_Day.Text = Frm_Main.T_Operation_Day.Text
        ' Removes the midnight time but keeps the space before it, so the text ends with a
        ' trailing space. Every Operation_Day lookup on this form compares against this exact
        ' text.
        T_Operation_Day.Text = Replace(T_Operation_Day.Text, "12:00:00 AM", "")
        '---Check if the record already in table(s)----------
        sql = "Select count(*) from Attendance_Log where Operation_Day =@Operation_Day "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@Operation_Day", SqlDbType.NVarChar).Value = T_Operation_Day.Text
        adp = New SqlDataAdapter(cmd)
        Dim dtb5 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dtb5)
        con.Close()
        ' A count of zero means the day has not been prepared yet, so every active user gets a
        ' placeholder row.
        If dtb5.Rows(0).ItemArray(0) = 0 Then
            sql = "Select ID,User_Name from users where delete_Flag='0' "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dtb55 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtb55)
            con.Close()
            '------------------------------------------------------

            Entry_Date = Now

            ' Inserts one "N/A" row per user returned above, all stamped with the same Entry_Date,
            ' the logged-in user and the tenant from the main form.
            Dim i As Int16 = 0
            Do

                sql = "Insert into Attendance_Log (Operation_Day,U_ID,Status,Modified_By,Entry_Date,Tenant)  values (@Operation_Day,@U_ID,@Status,@Modified_By,@Entry_Date,@Tenant) "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.Add("@Operation_Day", SqlDbType.NVarChar).Value = T_Operation_Day.Text
                cmd.Parameters.Add("@U_ID", SqlDbType.VarChar).Value = dtb55.Rows(i).ItemArray(0)
                cmd.Parameters.Add("@Status", SqlDbType.NVarChar).Value = "N/A"
                cmd.Parameters.Add("@Modified_By", SqlDbType.VarChar).Value = Frm_Login.T_USER.Text.ToUpper
                cmd.Parameters.Add("@Entry_Date", SqlDbType.VarChar).Value = Entry_Date
                cmd.Parameters.Add("@Tenant", SqlDbType.VarChar).Value = Frm_Main.Tenant
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                i = i + 1
            Loop Until i = dtb55.Rows.Count

        End If
    End Sub
    ''' <summary>
    ''' Each click builds new capture objects and starts reading. Samples then arrive through
    ''' OnComplete, not through this handler.
    ''' </summary>
    Private Sub B_Finger_Print_Click(sender As Object, e As EventArgs) Handles BP_Finger_Print.Click
        L_Finger_Print.Visible = True
        Init()
        Start_Capture()
    End Sub
    ''' <summary>
    ''' Replaces any earlier capture, enrollment and verification objects. Verificator is the one
    ''' Process_Login uses to compare prints.
    ''' </summary>
    Private Sub Init()
        Try
            Capturer = New DPFP.Capture.Capture()				' Create a capture operation.
            Enroller = New DPFP.Processing.Enrollment()     ' Create an enrollment.
            Verificator = New DPFP.Verification.Verification()      ' Create a verification.
            If Not Capturer Is Nothing Then
                ' Without this assignment the capture would run but OnComplete would never be
                ' called on this form.
                Capturer.EventHandler = Me      ' Subscribe for capturing events.
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Start_Capture()
        Try
            If Not Capturer Is Nothing Then Capturer.StartCapture()		' Start capture operation.
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Public so that FormClosing can call it; it does nothing if Init never ran.
    ''' </summary>
    Public Sub Stop_Capture()
        Try
            If Not Capturer Is Nothing Then Capturer.StopCapture()      ' Stop capture operation.
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Takes ownership of the bitmap passed in. It shows a copy scaled to the picture box size,
    ''' then disposes the image previously shown and the source bitmap.
    ''' </summary>
    Private Sub DrawPicture(bitmap As Bitmap)
        Dim OldImage As Image = PictureBox1.Image
        PictureBox1.Image = New Bitmap(bitmap, PictureBox1.Size)    ' Fit the picture to PictureBox.
        If OldImage IsNot Nothing Then OldImage.Dispose()
        bitmap.Dispose()
    End Sub
    ''' <summary>
    ''' ConvertToPicture fills the bitmap through its reference argument, so the returned value is
    ''' whatever the converter produced.
    ''' </summary>
    Protected Function ConvertSampleToBitmap(ByVal Sample As DPFP.Sample) As Bitmap
        Dim Convertor As New DPFP.Capture.SampleConversion()    ' Create a sample convertor.
        Dim bitmap As Bitmap = Nothing
        Convertor.ConvertToPicture(Sample, bitmap)
        Return bitmap
    End Function
    ''' <summary>
    ''' Shows the sample, then extracts verification features. Samples whose quality is not Good get
    ''' Nothing and are ignored without any message. Good samples are compared against every user's
    ''' stored template until one verifies.
    ''' </summary>
    Private Sub Process_Login(ByVal Sample As DPFP.Sample)
        DrawPicture(ConvertSampleToBitmap(Sample))

        ' Process the sample and create a feature set for the verification purpose.
        Dim features As DPFP.FeatureSet = ExtractFeatures(Sample, DPFP.Processing.DataPurpose.Verification)

        ' Check quality of the sample and start verification if it's good
        If Not features Is Nothing Then
            ' Compare the feature set with our template
            Dim Result As DPFP.Verification.Verification.Result = New DPFP.Verification.Verification.Result
            ' Me.Invoke runs this on the UI thread and waits for it. The reader and connection
            ' below are also used on the UI thread, since OnComplete hands the sample over to it.
            Me.Invoke(New FunctionCall(Sub()
                                           sql = "select ThumbImp, User_name,ID,Image_File_Directory from users ;"
                                       End Sub))

            ' Reads all users, including deleted ones, since the query has no delete_Flag filter.
            cmd = New SqlCommand(sql, con)
            con.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader
            Try

            If dr.HasRows Then      ' Read each row from the reader.
                Do While dr.Read
                    ' Users with no stored print are skipped. A DPFP template is built from each
                    ' stored stream and compared with the sample's features.
                    If Not dr.IsDBNull(0) Then
                        Dim Template As DPFP.Template = New DPFP.Template(dr.GetStream(0))
                        Verificator.Verify(features, Template, Result)
                        If Result.Verified Then
                            Me.Invoke(New FunctionCall(Sub()
                                                           L_Welcome.Text = "Welcome ".ToUpper & dr.GetString(1)
                                                           Employee = dr.GetString(1)
                                                           L_Welcome.Visible = True
                                                           Dim UID As Integer = Convert.ToInt32(dr.GetDecimal(2))
                                                           ' The ID column is read as a decimal and converted
                                                           ' to text for the later VarChar parameters.
                                                           U_ID = dr.GetDecimal(2)
                                                           Try
                                                               ' Reading the file into memory first means the
                                                               ' picture box does not keep the photo file open.
                                                               PB_Gallery1.BackgroundImage = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(dr.GetString(3))))
                                                               PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
                                                           Catch
                                                               ' Any failure loading the user's photo, such as a
                                                               ' missing path, shows a placeholder image instead.
                                                               PB_Gallery1.BackgroundImage = Image.FromFile("C:\Backoffice\Gallery\Empty.jpg")
                                                               PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
                                                           End Try
                                                           ' The connection is closed here because Load_Status
                                                           ' opens it again. All the columns needed were
                                                           ' already read from the reader above.
                                                           con.Close()
                                                           Load_Status()
                                                       End Sub))

                            ' Stops at the first template that verifies. The Finally block still
                            ' closes the reader and the connection.
                            Exit Sub
                        End If

                    End If
                Loop
            Else
                ' With no rows, execution continues past the If, so the "Finger Print not found."
                ' message is shown as well.
                Cls_Other_Functions.LocalizedMsgBox("No rows found.")
                con.Close()
            End If
            dr.Close()
            ' Reached only when no stored template verified the sample.
            Cls_Other_Functions.LocalizedMsgBox("Finger Print not found.")
            con.Close()
            Finally
                dr.Close()
                con.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Called by the capture object when a sample is complete. Invoke runs Process_Login on the
    ''' form's UI thread so it can update controls directly.
    ''' </summary>
    Sub OnComplete(Capture As Object, ReaderSerialNumber As String, Sample As Sample) Implements DPFP.Capture.EventHandler.OnComplete
        Me.Invoke(New FunctionCall(Sub() Process_Login(Sample)))
    End Sub
    ''' <summary>
    ''' Loads the user's most recent row for the day (highest ID first) and sets A_ID, Status and
    ''' the button states that the check handlers depend on.
    ''' </summary>
    Sub Load_Status()
        sql = "Select ID,Status from Attendance_Log where Operation_Day =@Operation_Day and U_ID=@U_ID order by id desc "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@Operation_Day", SqlDbType.NVarChar).Value = T_Operation_Day.Text
        cmd.Parameters.Add("@U_ID", SqlDbType.VarChar).Value = U_ID
        adp = New SqlDataAdapter(cmd)
        Dim dtb555 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dtb555)
        con.Close()
        ' No row for this user on this day: A_ID "0" tells the check-in handler to insert instead
        ' of update.
        If dtb555.Rows.Count = 0 Then
            A_ID = "0"
            P_Check.Enabled = True
            B_Check_In.Enabled = True
            B_Check_Out.Enabled = False
        Else
            A_ID = dtb555.Rows(0).ItemArray(0)
            Status = dtb555.Rows(0).ItemArray(1)
            ' "N/A" and "Check Out" allow a new check-in; "Check In" allows only check-out. Any
            ' other status leaves the buttons as they were.
            If Status = "N/A" Then
                B_Check_In.Enabled = True
                B_Check_Out.Enabled = False
            ElseIf Status = "Check In" Then
                B_Check_In.Enabled = False
                B_Check_Out.Enabled = True
            ElseIf Status = "Check Out" Then
                B_Check_In.Enabled = True
                B_Check_Out.Enabled = False
            End If
            P_Check.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Returns the feature set only when the extractor reports Good feedback. Any other quality
    ''' returns Nothing, which Process_Login treats as a rejected sample.
    ''' </summary>
    Private Function ExtractFeatures(ByVal Sample As DPFP.Sample, ByVal Purpose As DPFP.Processing.DataPurpose) As DPFP.FeatureSet
        Dim Extractor As DPFP.Processing.FeatureExtraction = New DPFP.Processing.FeatureExtraction()
        Dim Feedback As DPFP.Capture.CaptureFeedback = DPFP.Capture.CaptureFeedback.None
        Dim Features As DPFP.FeatureSet = New DPFP.FeatureSet()

        Extractor.CreateFeatureSet(Sample, Purpose, Feedback, Features)
        If Feedback = DPFP.Capture.CaptureFeedback.Good Then Return Features Else Return Nothing
    End Function
    Private Sub B_Check_In_Click(sender As Object, e As EventArgs) Handles B_Check_In.Click
        If A_ID <> "" Then
            Entry_Date = Now
            '------------Check_In-------------------
            If Status = "Check Out" OrElse A_ID = "0" Then
                sql = "Insert into Attendance_Log (Operation_Day,U_ID,Status,Modified_By,Entry_Date,Check_In_Date)  values (@Operation_Day,@U_ID,@Status,@Modified_By,@Entry_Date,@Check_In_Date) "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.Add("@Operation_Day", SqlDbType.NVarChar).Value = T_Operation_Day.Text
                cmd.Parameters.Add("@U_ID", SqlDbType.VarChar).Value = U_ID
                cmd.Parameters.Add("@Status", SqlDbType.NVarChar).Value = "Check In"
                cmd.Parameters.Add("@Modified_By", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
                cmd.Parameters.Add("@Entry_Date", SqlDbType.VarChar).Value = Entry_Date
                cmd.Parameters.Add("@Check_In_Date", SqlDbType.VarChar).Value = Entry_Date
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' Only this insert branch sends the check-in SMS; the update branch below sends
                ' none.
                If System.Configuration.ConfigurationManager.AppSettings.Get("Send Attendance SMS") = "True" Then Send_Check_In_SMS()
            Else
                ' Updates the row Load_Status found by its ID, so the user and day are not needed
                ' again here.
                sql = "Update Attendance_Log set Status=@Status ,Modified_By=@Modified_By,Check_In_Date=@Check_In_Date where ID=@ID "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.Add("@ID", SqlDbType.VarChar).Value = A_ID
                cmd.Parameters.Add("@Status", SqlDbType.NVarChar).Value = "Check In"
                cmd.Parameters.Add("@Modified_By", SqlDbType.VarChar).Value = Frm_Login.T_USER.Text.ToUpper
                cmd.Parameters.Add("@Entry_Date", SqlDbType.VarChar).Value = Entry_Date
                cmd.Parameters.Add("@Check_In_Date", SqlDbType.VarChar).Value = Entry_Date
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
            '------------Close Check_In-------------
            B_Check_In.Enabled = False
            B_Check_Out.Enabled = True

            ' Access right "2" leaves the check panel enabled; any other value disables it.
            If Frm_Login.T_Access_Right.Text = "2" Then P_Check.Enabled = True Else P_Check.Enabled = False
            ' Closing raises FormClosing, which stops the fingerprint capture.
            Close()
        End If
    End Sub
    ''' <summary>
    ''' Builds a comma-separated list of the mobile numbers in email_library by going through the
    ''' DG_Temp grid. It sends one message through the SMS helper with the next bulk ID. Any
    ''' exception is discarded, so a failed SMS does not interrupt the check-in, which was already
    ''' saved.
    ''' </summary>
    Sub Send_Check_In_SMS()
        Try
            sql = "Select Mobile from email_library"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dtb5 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtb5)
            con.Close()
            DG_Temp.DataSource = dtb5
            Dim n As Integer = 1
            Mobile = DG_Temp.Item(0, 0).Value.ToString
            Try
                If Mobile <> "" Then
                    ' Starts from row 0 and appends rows 1 onward until n equals RowCount - 1. For
                    ' example, with RowCount 4 it joins rows 0, 1 and 2. If an index falls outside
                    ' the grid, the empty Catch keeps the numbers joined so far.
                    Do
                        Mobile = Mobile & "," & DG_Temp.Item(0, n).Value.ToString
                        n = n + 1
                    Loop Until n = DG_Temp.RowCount - 1
                End If
            Catch
            End Try
            If Mobile <> "" Then
                Dim Date_Text As String = Frm_Main.T_Operation_Day.Text
                ' Parses the main form's operation day text, not the stripped copy, and prints it
                ' as day-month-year.
                SMS_BODY = "Operation Day: " & CDate(Frm_Main.T_Operation_Day.Text).ToString("dd-MM-yyyy") &
                                                        vbNewLine & "Employee:" & Employee &
                                                        vbNewLine & "Check IN:" & Entry_Date

                sql = " select max(Bulk_ID) from Bulk_SMS_Details "
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim dtb As New DataTable
                Dim ID As String
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dtb)
                con.Close()
                DG_Temp.DataSource = dtb
                ID = DG_Temp.Item(0, 0).Value.ToString
                ' MAX over an empty table gives NULL, which shows as "" in the grid, so numbering
                ' starts at 1. Otherwise, for example, a maximum of 41 gives 42.
                If ID = "" Then ID = "1" Else ID = CInt(ID) + 1
                Dim Sender_ID As String = ConfigurationManager.AppSettings.Get("Sender_ID")
                Dim Response As String = Cls_Send_SMS_Broadnet.FnSendSMSType3(ID, Mobile, SMS_BODY, Sender_ID)
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Works exactly like Send_Check_In_SMS, but the message is labelled "Check Out" and uses the
    ''' check-out time in Entry_Date.
    ''' </summary>
    Sub Send_Check_Out_SMS()
        Try
            sql = "Select Mobile from email_library"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dtb5 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtb5)
            con.Close()
            DG_Temp.DataSource = dtb5
            Dim n As Integer = 1
            Mobile = DG_Temp.Item(0, 0).Value.ToString
            Try
                If Mobile <> "" Then
                    Do
                        Mobile = Mobile & "," & DG_Temp.Item(0, n).Value.ToString
                        n = n + 1
                    Loop Until n = DG_Temp.RowCount - 1
                End If
            Catch
            End Try
            If Mobile <> "" Then
                Dim Date_Text As String = Frm_Main.T_Operation_Day.Text
                SMS_BODY = "Operation Day: " & CDate(Frm_Main.T_Operation_Day.Text).ToString("dd-MM-yyyy") &
                                                        vbNewLine & "Employee:" & Employee &
                                                        vbNewLine & "Check Out:" & Entry_Date

                sql = " select max(Bulk_ID) from Bulk_SMS_Details "
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim dtb As New DataTable
                Dim ID As String
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dtb)
                con.Close()
                DG_Temp.DataSource = dtb
                ID = DG_Temp.Item(0, 0).Value.ToString
                If ID = "" Then ID = "1" Else ID = CInt(ID) + 1
                Dim Sender_ID As String = ConfigurationManager.AppSettings.Get("Sender_ID")
                Dim Response As String = Cls_Send_SMS_Broadnet.FnSendSMSType3(ID, Mobile, SMS_BODY, Sender_ID)
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Marks the latest row found by Load_Status as checked out, then may send the SMS, update the
    ''' buttons and close the form the same way check-in does.
    ''' </summary>
    Private Sub B_Check_Out_Click(sender As Object, e As EventArgs) Handles B_Check_Out.Click
        If A_ID <> "" Then
            Entry_Date = Now
            sql = "Update Attendance_Log set Status=@Status ,Modified_By=@Modified_By,Check_Out_Date=@Check_Out_Date where ID=@ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@ID", SqlDbType.VarChar).Value = A_ID
            cmd.Parameters.Add("@Status", SqlDbType.NVarChar).Value = "Check Out"
            cmd.Parameters.Add("@Modified_By", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
            cmd.Parameters.Add("@Entry_Date", SqlDbType.VarChar).Value = Entry_Date
            cmd.Parameters.Add("@Check_Out_Date", SqlDbType.VarChar).Value = Entry_Date
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            If System.Configuration.ConfigurationManager.AppSettings.Get("Send Attendance SMS") = "True" Then Send_Check_Out_SMS()
            B_Check_In.Enabled = False
            B_Check_Out.Enabled = True
            If Frm_Login.T_Access_Right.Text = "2" Then P_Check.Enabled = True Else P_Check.Enabled = False
            Close()

        End If
    End Sub
    ''' <summary>
    ''' These capture events must be implemented for the interface, but they take no action here.
    ''' </summary>
    Sub OnFingerGone(Capture As Object, ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerGone

    End Sub
    Sub OnFingerTouch(Capture As Object, ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerTouch

    End Sub
    Sub OnReaderConnect(Capture As Object, ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderConnect

    End Sub
    ''' <summary>
    ''' Closes the form, which also stops capture through FormClosing.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub
    Sub OnReaderDisconnect(Capture As Object, ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderDisconnect

    End Sub
    Sub OnSampleQuality(Capture As Object, ReaderSerialNumber As String, CaptureFeedback As DPFP.Capture.CaptureFeedback) Implements DPFP.Capture.EventHandler.OnSampleQuality

    End Sub
    ''' <summary>
    ''' Stops the reader so it no longer calls OnComplete on this form after it closes.
    ''' </summary>
    Private Sub Frm_Operations_Attendance_Log_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Stop_Capture()
    End Sub

End Class

' Identifies a client by fingerprint and records one counted session for the current operation
' day. Clicking the fingerprint button creates the capture and verification objects and starts the
' reader. The reader's completion event passes the sample to Process_Login. That routine shows the
' image, extracts verification features and compares them with the stored template of each
' eligible client. On a match, the client's session counter is either advanced or, once it reaches
' a configured threshold, reset with a free-session package entry; the shared connection, command
' and SQL fields carry each step, and closing the form stops capture.
Imports System.Configuration
Imports System.ComponentModel
Imports DPFP
Imports DPFP.Capture
Imports DPFP.Verification
Imports System.Data.SqlClient
Public Class Frm_Operations_Client_Session_Counter
    Inherits Form
    Implements DPFP.Capture.EventHandler

    ''' <summary>
    ''' Shared by every query step: each step overwrites sql and cmd, then opens and closes con
    ''' around its own execution.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Holds the id of the client whose template matched; it is cleared to an empty string after a
    ''' compared row that does not verify.
    ''' </summary>
    Public C_ID As String
    Public ID As String
    Public frm As String
    Public Receiver As String
    Public Receiver_Email As String
    ''' <summary>
    ''' Created in Init and reused to compare the captured features against each stored template in
    ''' turn.
    ''' </summary>
    Private Verificator As DPFP.Verification.Verification
    Private Capturer As DPFP.Capture.Capture
    Private Enroller As DPFP.Processing.Enrollment
    ''' <summary>
    ''' Rebuilt from the ThumbImp column for every row the reader visits, so it only ever holds the
    ''' template currently being compared.
    ''' </summary>
    Private Template As DPFP.Template
    Dim Therapist_Id As String
    Dim Room_ID As String

    ''' <summary>
    ''' The connection string comes from the first appSettings entry; this must run before any
    ''' capture, because Process_Login opens con without creating it.
    ''' </summary>
    Private Sub Frm_Operations_Client_Session_Counter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    ''' <summary>
    ''' Stops any earlier capturer before replacing it so two instances are not left running. It
    ''' then registers the form as the event handler so OnComplete receives finished samples. Errors
    ''' are shown, not thrown.
    ''' </summary>
    Private Sub Init()
        Try
            If (Not Capturer Is Nothing) Then Capturer.StopCapture()
            Me.Capturer = New DPFP.Capture.Capture()
            Me.Enroller = New DPFP.Processing.Enrollment()
            Me.Verificator = New DPFP.Verification.Verification()

            If (Not Capturer Is Nothing) Then Capturer.EventHandler = Me
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing if Init has not produced a capturer; a start failure is reported in a message
    ''' box and the form stays open.
    ''' </summary>
    Private Sub Start_Capture()
        Try
            If (Not Capturer Is Nothing) Then Capturer.StartCapture()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Public so the form's closing handler, and any caller, can halt the reader; it is safe to
    ''' call when no capturer exists.
    ''' </summary>
    Public Sub Stop_Capture()
        Try
            If (Not Capturer Is Nothing) Then Capturer.StopCapture()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Called from OnComplete. Every read or write of form controls goes through Me.Invoke so it
    ''' runs on the form's own thread, while the reading loop and the verification run on the
    ''' calling thread.
    ''' </summary>
    Private Sub Process_Login(ByVal Sample As DPFP.Sample)

        Try
            Me.DrawPicture(Me.ConvertSampleToBitmap(Sample))
            ' Returns Nothing unless the library reports Good feedback; a poor sample then ends
            ' the routine silently, with no message.
            Dim features As DPFP.FeatureSet = ExtractFeatures(Sample, DPFP.Processing.DataPurpose.Verification)
            If Not features Is Nothing Then
                Dim result As DPFP.Verification.Verification.Result = New DPFP.Verification.Verification.Result()
                Dim reader As SqlDataReader
                Dim operationDay As String = ""

                ' The operation day is read from a text box on the main form, so it is fetched
                ' inside Invoke and copied into a local before the query is built.
                Me.Invoke(DirectCast(Sub()

                                         ' Eligible rows are clients that are not deleted, have no
                                         ' Client_Sessions row for that day, and have a
                                         ' non-deleted order that day with Total above zero. The
                                         ' one @Operation_Day parameter serves both subqueries.
                                         sql = "select ThumbImp,ID,Sessions from Clients where delete_Flag='0' and id not in  (Select C_ID from Client_Sessions where Operation_day =@Operation_Day )and id in (select C_ID from Order_Main where delete_Flag='0' and operation_day=@Operation_Day and Total > 0) ;"
                                         operationDay = Frm_Main.T_Operation_Day.Text
                                     End Sub, FunctionCall))

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.Add("@Operation_Day", SqlDbType.NVarChar).Value = operationDay
                con.Open()
                reader = cmd.ExecuteReader

                ' No eligible rows means either the client is unknown or there is no qualifying
                ' order today; the user is told and the routine returns after releasing the reader
                ' and connection.
                If reader.HasRows = True Then
                    Try
                        Do While reader.Read
                            ' Rows without a stored template are skipped, so they show no message.
                            If Not reader.IsDBNull(0) Then
                                Me.Template = New DPFP.Template(reader.GetStream(0))
                                Me.Verificator.Verify(features, Me.Template, result)
                                ' The first verified row wins; the Exit Sub after the invoked
                                ' block stops the loop, so later rows are never compared.
                                If result.Verified Then
                                    Me.Invoke(DirectCast(Sub()
                                                             ' Id and Sessions are stored as decimals; for
                                                             ' example, a Sessions value of 4 becomes the integer
                                                             ' 4 here.
                                                             C_ID = reader.GetDecimal(1)
                                                             Dim Sessions As Integer = Convert.ToInt32(reader.GetDecimal(2))
                                                             ' The connection is closed before the writes, since
                                                             ' each following statement opens and closes con
                                                             ' itself.
                                                             con.Close()
                                                             ' The threshold is the "Sessions Counter" app
                                                             ' setting. With a threshold of 10, a stored count of
                                                             ' 10 takes the reset branch and the message reports
                                                             ' 11. A stored count of 4 goes to the else branch
                                                             ' and is written as 5.
                                                             If Sessions >= CInt(ConfigurationManager.AppSettings.Get("Sessions Counter")) Then

                                                                 ' Records the free session as a package line with
                                                                 ' Session_Number 1. The item id comes from the
                                                                 ' "Sessions Feature Service ID" setting, or is empty
                                                                 ' if that setting is missing.
                                                                 sql = " Insert into Package_Management (OD_ID,C_ID,Tenant,Employee,O_ID,Operation_day,Operation_Day_Order_id,Shift_ID,Entry_Date,Item_ID,description,Session_Number,Consumed_Flag,Delete_Flag)  values ('0',@C_ID,@Tenant,@Employee,'0',@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@Entry_Date,@Item_ID,N'Free Session','" & 1 & "','0','0')"
                                                                 cmd = New SqlCommand(sql, con)
                                                                 cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = C_ID
                                                                 cmd.Parameters.Add("@Tenant", SqlDbType.NVarChar).Value = If(Frm_Main.Tenant, "")
                                                                 cmd.Parameters.Add("@Employee", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
                                                                 cmd.Parameters.Add("@Operation_Day", SqlDbType.NVarChar).Value = Frm_Main.T_Operation_Day.Text
                                                                 cmd.Parameters.Add("@Operation_Day_Order_ID", SqlDbType.NVarChar).Value = Frm_Main.T_Operation_Day_Order_ID.Text
                                                                 cmd.Parameters.Add("@Shift_ID", SqlDbType.NVarChar).Value = Frm_Main.T_Shift_ID.Text
                                                                 cmd.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = CStr(Now)
                                                                 cmd.Parameters.Add("@Item_ID", SqlDbType.NVarChar).Value = If(ConfigurationManager.AppSettings.Get("Sessions Feature Service ID"), "")
                                                                 con.Open()
                                                                 cmd.ExecuteNonQuery()
                                                                 con.Close()

                                                                 ' Logs the visit with Accumulated_Sessions 0 and the
                                                                 ' remark Reset. Like the normal-branch insert, this
                                                                 ' row removes the client from the eligibility query
                                                                 ' for the rest of the day.
                                                                 sql = "Insert into Client_Sessions (C_ID,Entry_Date,Employee,Accumulated_Sessions,Remarks,Operation_Day) Values (  @C_ID,@Entry_Date,@Employee,@Accumulated_Sessions,@Remarks,@Operation_Day) "
                                                                 cmd = New SqlCommand(sql, con)
                                                                 cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = C_ID
                                                                 cmd.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = CStr(Now)
                                                                 cmd.Parameters.Add("@Employee", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
                                                                 cmd.Parameters.Add("@Accumulated_Sessions", SqlDbType.NVarChar).Value = "0"
                                                                 cmd.Parameters.Add("@Remarks", SqlDbType.NVarChar).Value = "Reset"
                                                                 cmd.Parameters.Add("@Operation_Day", SqlDbType.NVarChar).Value = Frm_Main.T_Operation_Day.Text
                                                                 con.Open()

                                                                 cmd.ExecuteNonQuery()
                                                                 con.Close()
                                                                 ' Puts the client's counter back to 0 and stamps the
                                                                 ' transaction date, so counting starts over from the
                                                                 ' next visit.
                                                                 sql = "Update Clients Set Last_Transaction_Date=@Last_Transaction_Date, Sessions ='" & "0" & "' where id =@C_ID "
                                                                 cmd = New SqlCommand(sql, con)
                                                                 cmd.Parameters.Add("@Last_Transaction_Date", SqlDbType.NVarChar).Value = CStr(Now)
                                                                 cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = C_ID
                                                                 con.Open()
                                                                 cmd.ExecuteNonQuery()
                                                                 con.Close()
                                                                 ' Adds one so the reported total includes this
                                                                 ' visit, even though the stored counter is now 0.
                                                                 Cls_Other_Functions.LocalizedMsgBox("Total Accumulated Sessions:" & Sessions + 1 & ". You have been granted a free session!")
                                                                 Close()

                                                             Else


                                                                 ' Counts this visit: the stored value read from
                                                                 ' Clients plus one.
                                                                 Sessions = Sessions + 1
                                                                 sql = "Insert into Client_Sessions (C_ID,Entry_Date,Employee,Accumulated_Sessions,Remarks,Operation_Day) Values (  @C_ID,@Entry_Date,@Employee,@Accumulated_Sessions,@Remarks,@Operation_Day) "
                                                                 cmd = New SqlCommand(sql, con)
                                                                 cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = C_ID
                                                                 cmd.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = CStr(Now)
                                                                 cmd.Parameters.Add("@Employee", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
                                                                 cmd.Parameters.Add("@Accumulated_Sessions", SqlDbType.Decimal).Value = CStr(Sessions)
                                                                 cmd.Parameters.Add("@Remarks", SqlDbType.NVarChar).Value = ""
                                                                 cmd.Parameters.Add("@Operation_Day", SqlDbType.NVarChar).Value = Frm_Main.T_Operation_Day.Text
                                                                 con.Open()
                                                                 cmd.ExecuteNonQuery()
                                                                 con.Close()

                                                                 ' Stores the incremented count, for example 5,
                                                                 ' together with the current time as the last
                                                                 ' transaction date.
                                                                 sql = "Update Clients Set Last_Transaction_Date=@Last_Transaction_Date, Sessions ='" & Sessions & "' where id =@C_ID "
                                                                 cmd = New SqlCommand(sql, con)
                                                                 cmd.Parameters.Add("@Last_Transaction_Date", SqlDbType.NVarChar).Value = CStr(Now)
                                                                 cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = C_ID
                                                                 con.Open()


                                                                 cmd.ExecuteNonQuery()
                                                                 con.Close()
                                                                 Cls_Other_Functions.LocalizedMsgBox("Total Accumulated Sessions:" & Sessions)
                                                                 Close()

                                                             End If


                                                         End Sub, FunctionCall))
                                    ' Leaves the routine after a match has been handled, so the
                                    ' Finger Print not found message below is never shown for a
                                    ' successful lookup.
                                    Exit Sub
                                Else

                                    ' Shown once for each non-matching row that has a template, so
                                    ' a finger checked against several eligible clients can
                                    ' produce several such messages.
                                    MsgBox("Not Eligible CLient")
                                    C_ID = ""
                                End If
                            End If
                        Loop
                    Catch ex As Exception
                        ' Rethrown so the outer handler closes the connection and shows the error.
                        Throw
                    End Try

                Else
                    Cls_Other_Functions.LocalizedMsgBox("Client Doesnt exist or No operations detected today.")
                    reader.Close()
                    con.Close()
                    Exit Sub
                End If
                ' Reached only when eligible rows existed but none of their templates verified.
                reader.Close()

                Cls_Other_Functions.LocalizedMsgBox("Finger Print not found.")
                con.Close()


            End If

        Catch ex As Exception
            ' Any failure in reading, verifying or writing lands here; the connection is closed
            ' before the error text is shown.
            con.Close()
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Scales the captured bitmap to the picture box's size on the form's thread.
    ''' </summary>
    Private Sub DrawPicture(ByVal bitmap As Bitmap)
        Me.Invoke(DirectCast(Sub()
                                 Me.PictureBox1.Image = New Bitmap(bitmap, Me.PictureBox1.Size)
                             End Sub, FunctionCall))
    End Sub

    ''' <summary>
    ''' The library fills the bitmap through its reference argument; that filled bitmap is returned.
    ''' </summary>
    Protected Function ConvertSampleToBitmap(ByVal Sample As DPFP.Sample) As Bitmap
        Dim Convertor As DPFP.Capture.SampleConversion = New DPFP.Capture.SampleConversion()
        Dim bitmap As Bitmap = Nothing
        Convertor.ConvertToPicture(Sample, bitmap)
        Return bitmap
    End Function

    ''' <summary>
    ''' Builds a verification feature set and returns it only when extraction feedback is Good; any
    ''' other feedback yields Nothing, which Process_Login treats as no usable sample.
    ''' </summary>
    Private Function ExtractFeatures(ByVal Sample As DPFP.Sample, ByVal Purpose As DPFP.Processing.DataPurpose) As DPFP.FeatureSet
        Dim Extractor As DPFP.Processing.FeatureExtraction = New DPFP.Processing.FeatureExtraction()
        Dim feedback As DPFP.Capture.CaptureFeedback = DPFP.Capture.CaptureFeedback.None
        Dim features As DPFP.FeatureSet = New DPFP.FeatureSet

        Extractor.CreateFeatureSet(Sample, Purpose, feedback, features)
        If feedback = DPFP.Capture.CaptureFeedback.Good Then
            Return features
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Every completed sample triggers a full eligibility lookup and comparison.
    ''' </summary>
    Public Sub OnComplete(ByVal Capture As Object, ByVal ReaderSerialNumber As String, ByVal Sample As Sample) Implements DPFP.Capture.EventHandler.OnComplete
        Process_Login(Sample)
    End Sub
    Public Sub OnSampleQuality(ByVal Capture As Object, ByVal ReaderSerialNumber As String, ByVal CaptureFeedback As DPFP.Capture.CaptureFeedback) Implements DPFP.Capture.EventHandler.OnSampleQuality
    End Sub
    ''' <summary>
    ''' Each click runs Init again, replacing the previous capturer before starting a new capture.
    ''' </summary>
    Private Sub B_Finger_Print_Click(sender As Object, e As EventArgs) Handles BP_Finger_Print.Click
        Init()
        Start_Capture()

    End Sub
    ''' <summary>
    ''' Lets the inline lambdas be cast to a concrete delegate type that Control.Invoke accepts.
    ''' </summary>
    Public Delegate Sub FunctionCall()
    ''' <summary>
    ''' Also runs after a successful match calls Close, so the reader is stopped on every path that
    ''' shuts the form.
    ''' </summary>
    Private Sub Frm_Operations_Package_Management_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Stop_Capture()
    End Sub

    ''' <summary>
    ''' Finger and reader events get no response; only OnComplete drives the form.
    ''' </summary>
    Public Sub OnFingerGone(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerGone
    End Sub

    Public Sub OnFingerTouch(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerTouch
    End Sub

    Public Sub OnReaderConnect(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderConnect
    End Sub

    Public Sub OnReaderDisconnect(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderDisconnect
    End Sub


End Class

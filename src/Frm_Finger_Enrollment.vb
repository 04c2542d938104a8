Imports DPFP
Imports DPFP.Capture
Imports DPFP.Processing
Public Class Frm_Finger_Enrollment
    Inherits Form
    Implements DPFP.Capture.EventHandler


    Public Delegate Sub FunctionCall()

    Dim Capturer As DPFP.Capture.Capture
    Public Enroller As DPFP.Processing.Enrollment
    Public Is_Finger_Enrolled As Boolean = False
    Private Sub Init()
        Try
            Capturer = New DPFP.Capture.Capture()
            Enroller = New Enrollment()
            If Not Capturer Is Nothing Then
                Capturer.EventHandler = Me

            End If
        Catch ex As Exception
            ' Errors are shown, not rethrown; if Capturer stays Nothing, the start and stop
            ' methods skip it.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Start_Capture()
        Try
            If Not Capturer Is Nothing Then

                Capturer.StartCapture()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Stop_Capture()
        Try

            If Not Capturer Is Nothing Then

                Capturer.StopCapture()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DrawPicture(ByVal bitmap As System.Drawing.Bitmap)

        ' Draws a copy scaled to the picture box size.
        Picture.Image = New Bitmap(bitmap, Picture.Size)
    End Sub

    Protected Function ConvertSampleToBitmap(ByVal Sample As DPFP.Sample) As System.Drawing.Bitmap
        Dim Convertor As SampleConversion = New SampleConversion()
        Dim bitmap As Bitmap = Nothing
        ' ConvertToPicture fills bitmap through its ByRef argument.
        Convertor.ConvertToPicture(Sample, bitmap)
        Return bitmap

    End Function

    Private Sub Process(ByVal Sample As Sample)
        DrawPicture(ConvertSampleToBitmap(Sample))
        ' Nothing comes back for any scan whose feedback is not Good, so that scan is skipped and
        ' the remaining count stays the same.
        Dim features As FeatureSet = ExtractFeatures(Sample, DataPurpose.Enrollment)
        If Not features Is Nothing Then
            Dim success As Boolean
            Try
                Enroller.AddFeatures(features)
                success = True
            Catch
                success = False
            Finally
                ' Invoke waits for the UI thread to run the lambda, so it reads success after the
                ' Try or Catch has set it, and the UI updates run on the form's thread.
                Me.Invoke(New FunctionCall(Sub()
                                               If success Then
                                                   nTry.Text = Enroller.FeaturesNeeded.ToString
                                               End If
                                           End Sub))

                ' This runs in the Finally, so the template status is checked even when
                ' AddFeatures throws.
                Select Case Enroller.TemplateStatus
                    Case Enrollment.Status.Ready
                        ' Set before Close so the caller can read this flag, and the public
                        ' Enroller, once the form has closed.
                        Is_Finger_Enrolled = True
                        Me.Invoke(New FunctionCall(Sub()
                                                       Close()
                                                   End Sub))
                    Case Enrollment.Status.Failed
                        ' Clears the collected features before asking, so a retry never reuses the
                        ' failed set.
                        Enroller.Clear()
                        Stop_Capture()
                        Me.Invoke(New FunctionCall(Sub()
                                                       If MessageBox.Show("Thumb Impression Enrollment Failed." & vbLf & "Are you want to try again?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                                                           ' Put back to the designer's starting count, since
                                                           ' nothing else resets this label before the next
                                                           ' scan.
                                                           nTry.Text = "4"
                                                           Stop_Capture()
                                                           ' Init makes a new Capturer and Enroller and
                                                           ' registers this form again before capture restarts.
                                                           Init()

                                                           Start_Capture()
                                                       Else
                                                           Close()
                                                       End If
                                                   End Sub))
                End Select
            End Try
        End If
    End Sub

    Private Function ExtractFeatures(ByVal Sample As Sample, ByVal Purpose As DPFP.Processing.DataPurpose) As FeatureSet
        Dim Extractor As FeatureExtraction = New FeatureExtraction()
        Dim feedback As CaptureFeedback = CaptureFeedback.None
        Dim features As FeatureSet = New FeatureSet()
        Extractor.CreateFeatureSet(Sample, Purpose, feedback, features)
        If feedback = CaptureFeedback.Good Then
            Return features
        Else
            Return Nothing
        End If
    End Function

    Private Sub Frm_Finger_Enrollment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        TopMost = True
        Init()
        Start_Capture()

    End Sub

    Public Sub OnComplete(ByVal Capture As Object, ByVal ReaderSerialNumber As String, ByVal Sample As Sample) Implements DPFP.Capture.EventHandler.OnComplete
        Process(Sample)
    End Sub

    Public Sub OnFingerGone(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerGone

    End Sub

    Public Sub OnFingerTouch(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerTouch

    End Sub

    Public Sub OnReaderConnect(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderConnect

    End Sub

    Public Sub OnReaderDisconnect(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderDisconnect

    End Sub

    Public Sub OnSampleQuality(ByVal Capture As Object, ByVal ReaderSerialNumber As String, ByVal CaptureFeedback As CaptureFeedback) Implements DPFP.Capture.EventHandler.OnSampleQuality

    End Sub

    Private Sub Frm_Finger_Enrollment_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Stops capture so no more samples reach a closed form.
        Stop_Capture()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class

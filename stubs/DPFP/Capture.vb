' Stand-in for the DigitalPersona One Touch for Windows SDK (.NET), namespace DPFP.Capture: the capture
' operation on a fingerprint reader. No reader is attached to these machines: StartCapture starts
' listening and no sample ever arrives, so the EventHandler is never called.
Imports System.Drawing

Namespace DPFP.Capture

    Public Enum CaptureFeedback
        None = 0
        Good = 1
    End Enum

    Public Interface EventHandler
        Sub OnComplete(ByVal Capture As Object, ByVal ReaderSerialNumber As String, ByVal Sample As DPFP.Sample)
        Sub OnFingerGone(ByVal Capture As Object, ByVal ReaderSerialNumber As String)
        Sub OnFingerTouch(ByVal Capture As Object, ByVal ReaderSerialNumber As String)
        Sub OnReaderConnect(ByVal Capture As Object, ByVal ReaderSerialNumber As String)
        Sub OnReaderDisconnect(ByVal Capture As Object, ByVal ReaderSerialNumber As String)
        Sub OnSampleQuality(ByVal Capture As Object, ByVal ReaderSerialNumber As String, ByVal CaptureFeedback As CaptureFeedback)
    End Interface

    Public Class Capture
        Public Property EventHandler As EventHandler

        ' No reader: nothing to start or stop, and no sample is reported.
        Public Sub StartCapture()
        End Sub

        Public Sub StopCapture()
        End Sub
    End Class

    Public Class SampleConversion
        ' Draws the sample's bytes as a square grey-scale picture (one byte per pixel).
        Public Sub ConvertToPicture(ByVal Sample As DPFP.Sample, ByRef Bitmap As Bitmap)
            Dim bytes As Byte() = If(Sample Is Nothing, New Byte() {}, Sample.Bytes)
            Dim side As Integer = Math.Max(1, CInt(Math.Ceiling(Math.Sqrt(bytes.Length))))
            Bitmap = New Bitmap(side, side)
            For i As Integer = 0 To side * side - 1
                Dim v As Integer = If(i < bytes.Length, CInt(bytes(i)), 255)
                Bitmap.SetPixel(i Mod side, i \ side, Color.FromArgb(v, v, v))
            Next
        End Sub
    End Class

End Namespace

' Stand-in for the DigitalPersona One Touch for Windows SDK (.NET), namespace DPFP.Processing: feature
' extraction and enrollment. The features of a sample are its bytes; an enrollment takes four feature
' sets that must all be the same, and is then Ready.
Namespace DPFP.Processing

    Public Enum DataPurpose
        Unknown = 0
        Verification = 1
        Enrollment = 2
    End Enum

    Public Class FeatureExtraction
        ' Good when the sample holds data; otherwise None and the feature set stays empty.
        Public Sub CreateFeatureSet(ByVal Sample As DPFP.Sample, ByVal Purpose As DataPurpose, ByRef Feedback As DPFP.Capture.CaptureFeedback, ByRef Features As DPFP.FeatureSet)
            If Sample Is Nothing OrElse Sample.Bytes.Length = 0 Then
                Feedback = DPFP.Capture.CaptureFeedback.None
                Exit Sub
            End If
            If Features Is Nothing Then Features = New DPFP.FeatureSet()
            Features.Bytes = CType(Sample.Bytes.Clone(), Byte())
            Feedback = DPFP.Capture.CaptureFeedback.Good
        End Sub
    End Class

    Public Class Enrollment
        Public Enum Status
            Unknown = 0
            Insufficient = 1
            Failed = 2
            Ready = 3
        End Enum

        Private Const FeaturesRequired As Integer = 4
        Private _first As DPFP.FeatureSet
        Private _needed As Integer = FeaturesRequired
        Private _status As Status = Status.Unknown

        Public ReadOnly Property FeaturesNeeded As Integer
            Get
                Return _needed
            End Get
        End Property

        Public ReadOnly Property TemplateStatus As Status
            Get
                Return _status
            End Get
        End Property

        Public Sub AddFeatures(ByVal FeatureSet As DPFP.FeatureSet)
            If FeatureSet Is Nothing OrElse FeatureSet.Bytes.Length = 0 Then Throw New ArgumentException("The feature set is empty.")
            If _status = Status.Ready OrElse _status = Status.Failed Then Throw New InvalidOperationException("The enrollment is complete; call Clear first.")
            If _first Is Nothing Then
                _first = FeatureSet
            ElseIf Not _first.SameBytes(FeatureSet) Then
                _status = Status.Failed
                Exit Sub
            End If
            _needed -= 1
            If _needed = 0 Then
                _status = Status.Ready
            Else
                _status = Status.Insufficient
            End If
        End Sub

        Public Sub Clear()
            _first = Nothing
            _needed = FeaturesRequired
            _status = Status.Unknown
        End Sub
    End Class

End Namespace

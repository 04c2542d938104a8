' Stand-in for the DigitalPersona One Touch for Windows SDK (.NET), namespace DPFP.Verification:
' matching a feature set against a stored template. They match when their bytes are the same.
Namespace DPFP.Verification

    Public Class Verification
        Public Class Result
            Public Verified As Boolean
        End Class

        Public Sub Verify(ByVal FeatureSet As DPFP.FeatureSet, ByVal Template As DPFP.Template, ByRef Result As Result)
            If Result Is Nothing Then Result = New Result()
            Result.Verified = Template IsNot Nothing AndAlso Template.SameBytes(FeatureSet)
        End Sub
    End Class

End Namespace

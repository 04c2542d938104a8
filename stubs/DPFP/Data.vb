' Stand-in for the DigitalPersona One Touch for Windows SDK (.NET), namespace DPFP: the data objects
' Sample, FeatureSet and Template. Each holds plain bytes; Serialize writes them to a stream with a
' 4-byte length in front, and the Stream constructor reads them back the same way, so bytes stored
' with trailing padding (MemoryStream.GetBuffer) read back unchanged.
Imports System.IO

Namespace DPFP

    Public MustInherit Class Data
        Friend Bytes As Byte() = New Byte() {}

        Protected Sub New()
        End Sub

        Protected Sub New(ByVal stream As Stream)
            Dim reader As New BinaryReader(stream)
            Dim length As Integer = reader.ReadInt32()
            Bytes = reader.ReadBytes(length)
            If Bytes.Length <> length Then Throw New IOException("The fingerprint data is incomplete.")
        End Sub

        Public Sub Serialize(ByVal stream As Stream)
            Dim writer As New BinaryWriter(stream)
            writer.Write(Bytes.Length)
            writer.Write(Bytes)
            writer.Flush()
        End Sub

        Friend Function SameBytes(ByVal other As Data) As Boolean
            If other Is Nothing OrElse Bytes.Length = 0 OrElse other.Bytes.Length <> Bytes.Length Then Return False
            For i As Integer = 0 To Bytes.Length - 1
                If Bytes(i) <> other.Bytes(i) Then Return False
            Next
            Return True
        End Function
    End Class

    ' A fingerprint image as a reader delivers it (through Capture.EventHandler.OnComplete).
    Public Class Sample
        Inherits Data

        Public Sub New()
        End Sub

        Public Sub New(ByVal stream As Stream)
            MyBase.New(stream)
        End Sub
    End Class

    Public Class FeatureSet
        Inherits Data

        Public Sub New()
        End Sub
    End Class

    Public Class Template
        Inherits Data

        Public Sub New(ByVal stream As Stream)
            MyBase.New(stream)
        End Sub
    End Class

End Namespace

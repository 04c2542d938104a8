' Stand-in for Windows Management Instrumentation (WMI), an operating-system service that Mono on Linux lacks.
' The program reaches it as GetObject("WinMgmts:") (VB's moniker binding, which Mono doesn't have) and reads
' InstancesOf("Win32_BaseBoard") -> SerialNumber. This module sits in the program's namespace, so that unqualified
' GetObject binds here; a WinMgmts moniker answers with the machine's board serial as Linux reports it
' (/sys/class/dmi/id/board_serial; no board when it can't be read), any other moniker goes on to VB's GetObject.
Imports System.Collections.Generic
Imports System.IO

Namespace POS

    Public Module WmiStandIn
        Public Function GetObject(Optional PathName As String = Nothing, Optional [Class] As String = Nothing) As Object
            If PathName IsNot Nothing AndAlso PathName.StartsWith("WinMgmts", StringComparison.OrdinalIgnoreCase) Then
                Return New WmiServices()
            End If
            Return Microsoft.VisualBasic.Interaction.GetObject(PathName, [Class])
        End Function
    End Module

    Public Class WmiServices
        Public Function InstancesOf(className As String) As List(Of WmiBaseBoard)
            Dim boards As New List(Of WmiBaseBoard)
            If String.Equals(className, "Win32_BaseBoard", StringComparison.OrdinalIgnoreCase) Then
                Dim path = "/sys/class/dmi/id/board_serial"
                Try
                    If File.Exists(path) Then boards.Add(New WmiBaseBoard With {.SerialNumber = File.ReadAllText(path).Trim()})
                Catch ex As UnauthorizedAccessException
                End Try
            End If
            Return boards
        End Function
    End Class

    Public Class WmiBaseBoard
        Public Property SerialNumber As String
    End Class

End Namespace

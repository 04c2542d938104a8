' Restores a database from a chosen folder by copying its data and log files over the ones a SQL
' Server instance uses. On load the file names and target folder are read from app settings. The
' browse button enables Proceed only when both files exist in the picked folder, and Proceed asks
' for confirmation before importing. The import stops the instance's Windows service, waits for it
' to stop, overwrites both files, then restarts the service and waits for it to run or stop again.
' The shared service field carries the controller through these steps and is disposed at the end.
Imports System.IO
Imports CydeVik.TextToSpeech
Imports System.Media
Imports System.Resources
Imports System.ServiceProcess
Imports System.Threading

Public Class Frm_Import_Data_From_Backup
    Dim Dialog1 As New FolderBrowserDialog
    Public Directory As String
    Public File_Name As String
    Public Inventory_ID As String
    Private Target As String
    Private Google_Drive_Directory As String
    Private MDF As String
    Private LDF As String
    Private PC_Drive_Directory As String
    Private USB_Drive_Directory As String
    Private Source As String

    Private Sub Frm_Import_Data_From_Backup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        ' MDF and LDF are bare file names appended straight to both the chosen folder and Target,
        ' so Target is used as a prefix with no separator added.
        MDF = Configuration.ConfigurationManager.AppSettings.Get("MDF")
        LDF = Configuration.ConfigurationManager.AppSettings.Get("LDF")
        Target = Configuration.ConfigurationManager.AppSettings.Get("Source")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub B_RefNum_Check_Click(sender As Object, e As EventArgs) Handles B_RefNum_Check.Click
        Dialog1.ShowDialog()
        Try
            ' The trailing backslash lets the file names be joined directly, as in Directory &
            ' MDF.
            Directory = Dialog1.SelectedPath & "\"
            T_Directory.Text = Directory
            ' Disabled first so it stays off unless both files are found in the newly chosen
            ' folder.
            B_Proceed.Enabled = False
            If File.Exists(Directory & MDF) Then
                If File.Exists(Directory & LDF) Then
                    B_Proceed.Enabled = True
                End If
            End If

        Catch

        End Try
    End Sub

    Private Sub B_Proceed_Click(sender As Object, e As EventArgs) Handles B_Proceed.Click
        Dim Result As Object = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to proceed with data import ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Import !")
        If (Result = vbYes) Then
            Import_DB_Backup()
        End If
    End Sub
    Dim service As ServiceController
    Sub Import_DB_Backup()
        Try
        ' The "MSSQL$" prefix plus the instance name gives the service name of a named SQL Server
        ' instance on the given server.
        service =
             New ServiceController("MSSQL$" & Frm_LOGO.Instance_Name, Frm_LOGO.Server_NAME)
        If service.Status = ServiceControllerStatus.Running Then
            service.Stop()
        End If
        service.Refresh()
        ' Polls with no timeout, and re-issues Stop if the service reports Running again.
        While True
            If service.Status = ServiceControllerStatus.Stopped Then
                Exit While
            End If
            service.Refresh()
            If service.Status = ServiceControllerStatus.Running Then
                service.Stop()
            End If
        End While
        Catch
        End Try
        Try
            Thread.Sleep(5000)
            ' True overwrites the existing files; the log file is copied before the data file.
            IO.File.Copy(Directory & LDF, Target & LDF, True)
            IO.File.Copy(Directory & MDF, Target & MDF, True)
            Debug.Print(Target & MDF)
            Try
            service.Refresh()
            If service.Status = ServiceControllerStatus.Stopped Then
                service.Start()
            End If
            Debug.Print(service.Status.ToString())
            service.Refresh()
            ' Ends on Running; a Stopped status reports failure and exits with the form still
            ' open, while the outer Finally still disposes the controller.
            While True
                If service.Status = ServiceControllerStatus.Running Then
                    Exit While
                End If
                ' Stopped again after Start: the service did not start, so the import failed.
                If service.Status = ServiceControllerStatus.Stopped Then
                    Cls_Other_Functions.LocalizedMsgBox("Backup Import Failed - Retry Again")
                    Exit Sub
                End If
                service.Refresh()
            End While
            Catch
            End Try
            Cls_Other_Functions.LocalizedMsgBox("Backup Import succeeded")
            Me.Close()
        Catch ex As Exception
            ' A failed copy still restarts the service if it is stopped, so it is not left down.
            Try
                service.Refresh()
                If service.Status = ServiceControllerStatus.Stopped Then
                    service.Start()
                End If
            Catch

            End Try
            Cls_Other_Functions.LocalizedMsgBox("Backup Import Failed - Retry Again")
        Finally
            If service IsNot Nothing Then service.Dispose()
        End Try
    End Sub
End Class

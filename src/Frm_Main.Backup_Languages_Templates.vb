' Backs up the SQL Server database files, switches the interface language and loads label
' templates for the main form. Backup reads paths from app settings and stops the named SQL Server
' instance service, waiting until it reports Stopped. It then copies the data and log files into a
' weekday subfolder on three destinations, starts the service again and reports the outcome in a
' message box. Each language handler stores a code in Default_Language and passes the form to
' SwitchLanguage. loadTemplatecombo queries non-deleted templates and binds them to CB_Template by
' name and ID.
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.IO
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    'Backup the data
    Public Sub Backup()

        ' Paths are joined by plain concatenation here and below, so the directory settings must
        ' end with a separator and MDF and LDF must hold file names only.
        Google_Drive_Directory = ConfigurationManager.AppSettings.Get("Google_Drive")
        MDF = ConfigurationManager.AppSettings.Get("MDF")
        LDF = ConfigurationManager.AppSettings.Get("LDF")
        PC_Drive_Directory = ConfigurationManager.AppSettings.Get("PC_Drive")
        USB_Drive_Directory = ConfigurationManager.AppSettings.Get("USB_Drive")
        Source = ConfigurationManager.AppSettings.Get("Source")


        ' Only the PC base folder is created up front; the USB and Google Drive base folders get
        ' created when their weekday subfolder is made below, because CreateDirectory builds every
        ' missing parent.
        If Not Directory.Exists(PC_Drive_Directory) Then
            Directory.CreateDirectory(PC_Drive_Directory)
        End If


        Try
        ' The service name is built from the instance name, so this targets a named instance such
        ' as MSSQL$NAME on the given server; any error here, including a missing service, is
        ' swallowed and the copy is still attempted.
        service = New System.ServiceProcess.ServiceController("MSSQL$" + Frm_LOGO.Instance_Name, Frm_LOGO.Server_NAME)

        If (service.Status = System.ServiceProcess.ServiceControllerStatus.Running) Then
            service.Stop()
        End If
        service.Refresh()
        ' Polls until the status reads Stopped, issuing Stop again if the service is seen running;
        ' the loop has no timeout, so it ends only once the service stops or a call throws.
        Do
            If (service.Status = System.ServiceProcess.ServiceControllerStatus.Stopped) Then
                Exit Do
            Else
                service.Refresh()
                If (service.Status = System.ServiceProcess.ServiceControllerStatus.Running) Then
                    service.Stop()
                End If
            End If
        Loop
        Catch
        End Try

        Try
            ' Assigning the DayOfWeek enum to a String gives its number, so backups rotate through
            ' seven folders: on a Wednesday the value is 3, the PC path becomes PC_Drive + "3\",
            ' and the same folder is written again the next Wednesday.
            Dim Day_Of_Week As String = Today.DayOfWeek
            PC_Drive_Directory = PC_Drive_Directory + Day_Of_Week + "\"
            USB_Drive_Directory = USB_Drive_Directory + Day_Of_Week + "\"
            Google_Drive_Directory = Google_Drive_Directory + Day_Of_Week + "\"
            If Not Directory.Exists(PC_Drive_Directory) Then
                Directory.CreateDirectory(PC_Drive_Directory)
            End If
            If Not Directory.Exists(USB_Drive_Directory) Then
                Directory.CreateDirectory(USB_Drive_Directory)
            End If
            If Not Directory.Exists(Google_Drive_Directory) Then
                Directory.CreateDirectory(Google_Drive_Directory)
            End If
            ' SQL Server keeps its data and log files open while the instance runs, which is why
            ' the copies come only after the stop and this five-second pause.
            Threading.Thread.Sleep(5000)
            ' Each copy overwrites the file of the same name from the same weekday; if any copy
            ' throws, the remaining copies are skipped and the outer Catch restarts the service
            ' and reports failure.
            File.Copy(Source + LDF, PC_Drive_Directory + LDF, True)
            File.Copy(Source + MDF, PC_Drive_Directory + MDF, True)
            File.Copy(Source + LDF, Google_Drive_Directory + LDF, True)
            File.Copy(Source + MDF, Google_Drive_Directory + MDF, True)
            File.Copy(Source + LDF, USB_Drive_Directory + LDF, True)
            File.Copy(Source + MDF, USB_Drive_Directory + MDF, True)
            Try
            service.Refresh()
            If (service.Status = System.ServiceProcess.ServiceControllerStatus.Stopped) Then
                service.Start()
            End If
            service.Refresh()
            ' Waits with no timeout for the service to report Running before the success message
            ' is shown.
            Do
                If (service.Status = System.ServiceProcess.ServiceControllerStatus.Running) Then
                    Exit Do
                Else
                    service.Refresh()
                End If
            Loop
            Catch
            End Try
            MsgBox("Database Backup succeeded")
        Catch ex As Exception
            Try
            service.Refresh()
            ' On the failure path the service is started if it is stopped but not awaited, and any
            ' error starting it is ignored so the failure message still appears.
            If (service.Status = System.ServiceProcess.ServiceControllerStatus.Stopped) Then
                service.Start()
            End If
            Catch
            End Try
            MsgBox("Database Backup Failed")
        End Try

    End Sub

    'When the indonesian language is selected, Switch the current language to this language
    Private Sub IndonesianToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IndonesianToolStripMenuItem.Click
        ' Each language handler sets Default_Language before switching, so the chosen code stays
        ' in that variable after the form is translated.
        Default_Language = "id"
        Cls_Other_Functions.SwitchLanguage(Me, Default_Language)
    End Sub

    'When the danish language is selected, Switch the current language to this language
    Private Sub DanishToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DanishToolStripMenuItem.Click
        Default_Language = "du"
        Cls_Other_Functions.SwitchLanguage(Me, Default_Language)
    End Sub

    'When the italian language is selected, Switch the current language to this language
    Private Sub ItalianToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItalianToolStripMenuItem.Click
        Default_Language = "it"
        Cls_Other_Functions.SwitchLanguage(Me, Default_Language)
    End Sub

    'When the arabic language is selected, Switch the current language to this language
    Private Sub ArabicToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArabicToolStripMenuItem.Click
        Default_Language = "ar"
        Cls_Other_Functions.SwitchLanguage(Me, Default_Language)
    End Sub

    'When the spanish language is selected, Switch the current language to this language
    Private Sub SpanishToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SpanishToolStripMenuItem.Click
        Default_Language = "es"
        Cls_Other_Functions.SwitchLanguage(Me, Default_Language)

    End Sub

    'When the french language is selected, Switch the current language to this language
    Private Sub FrenchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FrenchToolStripMenuItem.Click
        Default_Language = "fr"
        Cls_Other_Functions.SwitchLanguage(Me, Default_Language)
    End Sub

    'When the english language is selected, Switch the current language to this language
    Private Sub EnglishToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglishToolStripMenuItem.Click
        Default_Language = "en"
        Cls_Other_Functions.SwitchLanguage(Me, Default_Language)
    End Sub

    'When the portuguese language is selected, Switch the current language to this language
    Private Sub PortugueseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PortugueseToolStripMenuItem.Click
        Default_Language = "po"
        Cls_Other_Functions.SwitchLanguage(Me, Default_Language)
    End Sub

    'Fill the label templates in the list
    Public Sub loadTemplatecombo()


        Dim dtb As New DataTable, cmd As SqlCommand


        dtb.Clear()

        Dim con As New SqlConnection

        ' Uses the first appSettings entry by position as the connection string, so that entry's
        ' order in the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        sql = "Select Template_Name,ID FROM  TJS_Layout_Config where delete_Flag='0' order by id asc "

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)

        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtb)
        Finally
            con.Close()
            con.Dispose()
        End Try
        ' Binding shows Template_Name and makes SelectedValue the row's ID; the table can be bound
        ' after the connection closes because Fill has already loaded every row into memory.
        CB_Template.DataSource = dtb
        CB_Template.DisplayMember = dtb.Columns("Template_Name").ToString
        CB_Template.ValueMember = dtb.Columns("ID").ToString
        cmd.Dispose()
        Refresh()
    End Sub

End Class

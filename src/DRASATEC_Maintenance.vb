' A maintenance form that bundles one-off administrative tools. It reads and records database
' version rows, runs typed or file-based SQL against the configured database, and resizes JPG
' images. It also scans forms and source files for user-visible text to support translation, and
' rewrites designer files to restyle buttons and combo boxes. Every database handler shares the
' one connection created on load, and each opens it just before executing and closes it right
' after, so the handlers can run in any order once the form has loaded. Load_HF refreshes the
' version label after a version row is deleted.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions

Public Class DRASATEC_Maintenance
    ''' <summary>
    ''' Shared by all handlers: each handler overwrites sql, cmd and adp before use, and con is
    ''' created once in the Load handler, so no handler can run before the form has loaded.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Set only by the Button7 handler from the displayed database version, then written to the new
    ''' DB_Version row.
    ''' </summary>
    Dim HF_ID As String

    ''' <summary>
    ''' Localizes and lays out the form, builds the shared connection, then shows the application
    ''' version, the latest database version and the current sales archive query.
    ''' </summary>
    Private Sub DRASATEC_Users_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Takes the first entry of appSettings by position, so reordering the config file changes
        ' which connection string is used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Item(0)

        T_Application_Version.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)

        Try

            ' Sorting by ID descending puts the newest version row first, and only Rows(0) is
            ' read.
            sql = " Select DB_Version from DB_Version order by ID desc "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim DBV_TABLE As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DBV_TABLE)
            con.Close()

            ' With no version rows the label keeps its designer text; any error is swallowed after
            ' closing the connection.
            If DBV_TABLE.Rows.Count <> 0 Then
                T_Database_Version.Text = DBV_TABLE.Rows(0).ItemArray(0)
            End If

        Catch
            con.Close()
        End Try
        ' Copied from the shared value on the main form, which B_Sales_Archive_Query_Click writes
        ' back after saving.
        T_Sales_Archive_Query.Text = Frm_Main.Sales_Archive_Query

    End Sub
    ''' <summary>
    ''' Runs whatever SQL is typed in T_Query, choosing the grid path or the non-query path from the
    ''' first word of the text.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Leading whitespace is ignored and case does not matter, so "  select * from X" goes to
        ' the grid, while a statement starting with WITH goes to the else branch and shows no rows
        ' even if it returns some.
        If T_Query.Text.TrimStart().StartsWith("Select", StringComparison.OrdinalIgnoreCase) Then

            sql = T_Query.Text
            cmd = New SqlCommand(sql, con)

            adp = New SqlDataAdapter(cmd)
            Dim RV_UPDATE As New DataTable

            con.Open()
            Try
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(RV_UPDATE)
            Finally
                con.Close()
            End Try

            ' Bound only after the connection is closed; Fill needs no open connection to keep the
            ' data.
            DataGrid.DataSource = RV_UPDATE
            MsgBox("Select Successfully Executed")

        Else

            ' Exceptions are not caught here: Finally closes the connection and the error
            ' propagates out of the click handler.
            sql = T_Query.Text
            cmd = New SqlCommand(sql, con)

            con.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try
            MsgBox("Update/Delete Successfully Executed")

        End If

    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Me.Close()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        Frm_Print_P1_C1.Show()

    End Sub


    ''' <summary>
    ''' Widens or changes the Reason column of Adjustments to nvarchar(60); any SQL error is shown
    ''' as a message and the connection is always closed.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click


        Try
            con.Open()
            Dim command = New SqlCommand("ALTER TABLE Adjustments Alter column Reason nvarchar(60)", con)
            command.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Appends a DB_Version row whose HF_ID is chosen from the version currently shown in
    ''' T_Database_Version.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ' Only a Yes answer proceeds; any other result leaves the database untouched.
        Dim R = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update  ?", 276, "Confirm Update !")
        If R = MsgBoxResult.Yes Then


            ' The displayed version must match one of these strings exactly; for example "2.0.0"
            ' gives HF_ID "6" and "4.0.0" gives "13".
            If T_Database_Version.Text = "1.15.0" Then
                HF_ID = "1"

            ElseIf T_Database_Version.Text = "1.15.1" Then
                HF_ID = "2"

            ElseIf T_Database_Version.Text = "1.16.0" Then
                HF_ID = "3"

            ElseIf T_Database_Version.Text = "1.16.2" Then
                HF_ID = "4"

            ElseIf T_Database_Version.Text = "1.17.0" Then
                HF_ID = "5"

            ElseIf T_Database_Version.Text = "2.0.0" Then
                HF_ID = "6"

            ElseIf T_Database_Version.Text = "2.1.0" Then
                HF_ID = "7"

            ElseIf T_Database_Version.Text = "2.2.0" Then
                HF_ID = "8"

            ElseIf T_Database_Version.Text = "3.0.0" Then
                HF_ID = "9"

            ElseIf T_Database_Version.Text = "3.2.0" Then
                HF_ID = "10"

            ElseIf T_Database_Version.Text = "3.3.0" Then
                HF_ID = "11"

            ElseIf T_Database_Version.Text = "3.4.0" Then
                HF_ID = "12"

            ElseIf T_Database_Version.Text = "4.0.0" Then
                HF_ID = "13"

            Else
                ' Any version not in the list stops here before anything is written.
                MsgBox("Invalid DB Version")
                Exit Sub
            End If

            ' Parameters carry all three values, so the version text and HF_ID are sent as
            ' nvarchar values, not spliced into the SQL.
            sql = "Insert into DB_Version (DB_Version,Entry_Date,HF_ID) values (@version,@entry_date,@hf_id) "

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@version", SqlDbType.NVarChar).Value = T_Database_Version.Text
            ' Now is converted with the current culture's date format, so the stored text depends
            ' on the machine's regional settings.
            cmd.Parameters.Add("@entry_date", SqlDbType.NVarChar).Value = CStr(Now)
            cmd.Parameters.Add("@hf_id", SqlDbType.NVarChar).Value = HF_ID
            Try
                con.Open()
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
                ' Exit Sub skips the success message, but Finally still runs first and closes the
                ' connection.
                Exit Sub
            Finally
                con.Close()
            End Try
            MsgBox("DB Version updated successfully")
        End If
    End Sub


    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        Frm_Dashboard.Show()

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

    End Sub


    ''' <summary>
    ''' Resizes every JPG under the chosen folder, including subfolders, to a fixed size and writes
    ''' the copies into a Resized subfolder, counting files that fail.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim skippedFiles As Integer = 0

        Dim sourceFolder As String = T_Image_Directory.Text
        ' Resized sits inside the source folder, and the search covers subfolders, so files
        ' already in it are found again on later runs.
        Dim destinationFolder As String = Path.Combine(T_Image_Directory.Text, "Resized")

        ' Create the destination folder if it doesn't exist
        Directory.CreateDirectory(destinationFolder)

        ' Get all JPG files from the source folder and its subfolders
        Dim directoryInfo As New IO.DirectoryInfo(sourceFolder)
        ' Enumerated after the destination folder is created; files from different subfolders with
        ' the same name end up at the same path in Resized, and the later one overwrites the
        ' earlier.
        Dim jpgFiles() As IO.FileInfo = directoryInfo.GetFiles("*.jpg", IO.SearchOption.AllDirectories)

        ' A failure on one file, such as a corrupt image, only increments the counter and the loop
        ' continues with the next file.
        For Each file As IO.FileInfo In jpgFiles
            Try
                ' Open and resize the image
                Using originalImage As Bitmap = Image.FromFile(file.FullName)
                    ' Change the dimensions as per your requirement
                    Dim newWidth As Integer = 500
                    ' Fixed target size; the aspect ratio of the original is not kept, so a
                    ' 1000x1000 image becomes 500x374.
                    Dim newHeight As Integer = 374

                    ' Resize the image
                    Using resizedImage As New Bitmap(originalImage, newWidth, newHeight)
                        ' Save the resized image to the destination folder
                        resizedImage.Save(Path.Combine(destinationFolder, file.Name), Imaging.ImageFormat.Jpeg)
                    End Using
                End Using
            Catch ex As Exception
                ' Handle any exceptions
                skippedFiles += 1
            End Try
        Next
        ' The user is told only about failures; a run with no errors ends silently.
        If skippedFiles > 0 Then
            MsgBox(skippedFiles & " image(s) could not be processed.")
        End If

    End Sub

    ''' <summary>
    ''' Performs the same resize into the same Resized folder as the Button11 handler, with the same
    ''' fixed size and skip counting.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim skippedFiles As Integer = 0

        Dim sourceFolder As String = T_Image_Directory.Text
        Dim destinationFolder As String = Path.Combine(T_Image_Directory.Text, "Resized")

        ' Create the destination folder if it doesn't exist
        Directory.CreateDirectory(destinationFolder)

        ' Get all JPG files from the source folder and its subfolders
        Dim directoryInfo As New IO.DirectoryInfo(sourceFolder)
        Dim jpgFiles() As IO.FileInfo = directoryInfo.GetFiles("*.jpg", IO.SearchOption.AllDirectories)

        For Each file As IO.FileInfo In jpgFiles
            Try
                ' Open and resize the image
                Using originalImage As Bitmap = Image.FromFile(file.FullName)
                    ' Change the dimensions as per your requirement
                    Dim newWidth As Integer = 500
                    Dim newHeight As Integer = 374

                    ' Resize the image
                    Using resizedImage As New Bitmap(originalImage, newWidth, newHeight)
                        ' Save the resized image to the destination folder
                        resizedImage.Save(Path.Combine(destinationFolder, file.Name), Imaging.ImageFormat.Jpeg)
                    End Using
                End Using
            Catch ex As Exception
                ' Handle any exceptions
                skippedFiles += 1
            End Try
        Next
        If skippedFiles > 0 Then
            MsgBox(skippedFiles & " image(s) could not be processed.")
        End If

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so no event calls this method.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

    Private Sub T_Image_Directory_TextChanged(sender As Object, e As EventArgs) Handles T_Image_Directory.TextChanged

    End Sub

    ''' <summary>
    ''' Sends a fixed test message to two fixed numbers through the SMS helper class.
    ''' </summary>
    Private Sub Button13_Click_1(sender As Object, e As EventArgs) Handles Button13.Click
        Cls_Send_SMS_Broadnet.FnSendSMSType3("123", "96100000001,96100000002", "This is a test @$%^*() 123", "FATDEV")
    End Sub

    ''' <summary>
    ''' Requests a balance report from the SMS helper class with the fixed argument "1".
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Cls_Send_SMS_Broadnet.FnBalanceReport("1")
    End Sub

    ''' <summary>
    ''' Lets the user pick a .sql file, splits it into batches and executes each batch in order on
    ''' the shared connection.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        Dim Fichier As String
        Dim FDialog As New OpenFileDialog
        FDialog.Filter = "Fichiers Sql (*.sql)|*.sql"

        FDialog.RestoreDirectory = True

        If FDialog.ShowDialog = DialogResult.OK Then

            Fichier = FDialog.FileName

            Using tmpStream As New IO.StreamReader(Fichier)

                ' Reuses the shared cmd, so it relies on an earlier handler having created it; its
                ' connection is always con, since every assignment of cmd passes con.
                cmd.CommandText = tmpStream.ReadToEnd
            End Using

            ' Splits on lines holding only GO or on semicolons followed by an even number of
            ' single quotes to the end of the text, that is, semicolons outside string literals;
            ' "INSERT T VALUES('a;b'); SELECT 1" splits only at the second semicolon.
            Dim Scripts() As String = Regex.Split(cmd.CommandText, "^\s*GO\s*$|;(?=(?:[^']*'[^']*')*[^']*\z)", RegexOptions.Multiline Or RegexOptions.IgnoreCase)

            ' Opens only if closed, which protects against an already open connection left by an
            ' earlier error.
            If cmd.Connection.State <> ConnectionState.Open Then
                cmd.Connection.Open()
            End If

            Try
                For I As Integer = 0 To Scripts.Length - 1
                    cmd.CommandText = Scripts.GetValue(I)
                    ' Blank pieces, produced by trailing semicolons or empty lines around GO, are
                    ' skipped instead of sent to the server.
                    If cmd.CommandText.Trim <> "" Then
                        cmd.ExecuteNonQuery()
                    End If
                Next
            Finally
                cmd.Connection.Close()
            End Try

        Else
            ' Cancelling the dialog leaves cmd and the connection as they were.
            Exit Sub

        End If

        cmd.Connection.Close()
        cmd.Dispose()


    End Sub

    ''' <summary>
    ''' Deletes the DB_Version row that sorts first by HF_ID descending, then reloads the version
    ''' label.
    ''' </summary>
    Private Sub B_View_Click(sender As Object, e As EventArgs) Handles B_View.Click


        Try

            ' The first row of this result is the one deleted; its ID is the key and its HF_ID is
            ' shown in the confirmation.
            sql = "Select ID,HF_ID FROM     DB_Version
ORDER BY HF_ID DESC "
            cmd = New SqlCommand(sql, con)

            adp = New SqlDataAdapter(cmd)
            Dim BV_DELETE As New DataTable

            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(BV_DELETE)
            con.Close()

            sql = "Delete DB_Version where ID =@id "
            cmd = New SqlCommand(sql, con)
            ' With an empty table Rows(0) throws, which lands in the Catch below, so nothing is
            ' deleted.
            cmd.Parameters.AddWithValue("@id", BV_DELETE.Rows(0).ItemArray(0))

            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            MsgBox("HF " & BV_DELETE.Rows(0).ItemArray(1) & " was successfully Deleted!")
        Catch
            ' Closing is wrapped in its own Try because the connection may already be closed or in
            ' a failed state.
            MsgBox("Error Occurred")
            Try
                con.Close()
            Catch

            End Try
        End Try
        ' Runs whether or not the delete succeeded, so the label always reflects the table
        ' afterwards.
        Load_HF()

    End Sub
    ''' <summary>
    ''' Refreshes T_Database_Version from the newest row by ID, then shows the HF_ID of the row that
    ''' sorts first by HF_ID; each part swallows its own errors.
    ''' </summary>
    Sub Load_HF()

        'LABEL

        Try

            sql = " Select DB_Version,HF_ID from DB_Version order by ID desc "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim DBV_TABLE As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DBV_TABLE)
            con.Close()

            If DBV_TABLE.Rows.Count <> 0 Then
                T_Database_Version.Text = DBV_TABLE.Rows(0).ItemArray(0)
            End If

        Catch
            con.Close()
        End Try
        'END OF LABEL

        'MSG
        Try

            ' Same ordering as B_View_Click, so the message shows the HF_ID that would be deleted
            ' next.
            sql = "Select ID,HF_ID FROM     DB_Version
ORDER BY HF_ID DESC "
            cmd = New SqlCommand(sql, con)

            adp = New SqlDataAdapter(cmd)
            Dim BV_DELETE As New DataTable

            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(BV_DELETE)
            con.Close()

            ' With no rows, Rows(0) throws and the Catch only closes the connection, so no message
            ' appears.
            MsgBox("DB Version " + BV_DELETE.Rows(0)("HF_ID"))
        Catch
            con.Close()
        End Try
        'END OF MSG

    End Sub

    ''' <summary>
    ''' Saves the text of T_Sales_Archive_Query to the database and, only if that succeeds, to the
    ''' main form's shared copy.
    ''' </summary>
    Private Sub B_Sales_Archive_Query_Click(sender As Object, e As EventArgs) Handles B_Sales_Archive_Query.Click
        ' No WHERE clause, so every row of TJS_Config receives the same query text.
        sql = "Update TJS_Config 
            Set Sales_Archive_Query=@query  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@query", SqlDbType.NVarChar).Value = T_Sales_Archive_Query.Text

        Try
            con.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            con.Close()
        End Try
        ' Reached only on success because the Catch exits first, keeping the in-memory value
        ' matched to the stored one.
        Frm_Main.Sales_Archive_Query = T_Sales_Archive_Query.Text
        MsgBox("Updated Successfully!")
    End Sub

    ''' <summary>
    ''' Collects the non-empty texts of controls, tab pages and menu items from every form type in
    ''' this assembly and writes them, one per line, to a text file.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim currentAssembly As Assembly = Assembly.GetExecutingAssembly()
        Dim allControlTexts As New List(Of String)()

        For Each type As Type In currentAssembly.GetTypes()
            If type.IsSubclassOf(GetType(Form)) Then
                ' Create an instance of the form
                Dim formInstance As Form = Nothing
                Dim ownsInstance As Boolean = False
                ' Forms with a parameterless constructor are always created fresh; other forms
                ' reuse an open instance of that type if there is one.
                Dim defaultCtor As ConstructorInfo = type.GetConstructor(Type.EmptyTypes)
                If defaultCtor IsNot Nothing Then
                    formInstance = DirectCast(Activator.CreateInstance(type), Form)
                    ownsInstance = True
                Else
                    ' Look for an already opened instance
                    For Each openForm As Form In Application.OpenForms
                        If openForm.GetType() Is type Then
                            formInstance = openForm
                            Exit For
                        End If
                    Next

                    ' If no opened instance found, try to create a new instance
                    If formInstance Is Nothing Then
                        Try
                            ' The array holds one Nothing element, so this looks for a constructor
                            ' taking one argument; if none fits, the form is skipped and only a
                            ' console line is written.
                            formInstance = DirectCast(Activator.CreateInstance(type, New Object(0) {}), Form)
                            ownsInstance = True
                        Catch ex As Exception
                            Console.WriteLine($"Skipping form {type.Name}: {ex.Message}")
                            Continue For
                        End Try
                    End If
                End If

                If formInstance IsNot Nothing Then
                    ' Traverse controls of the form instance
                    Dim controlStack As New Stack(Of Control.ControlCollection)()
                    ' An explicit stack replaces recursion: each popped collection is scanned and
                    ' any child collections are pushed, so nested containers of any depth are
                    ' visited.
                    controlStack.Push(formInstance.Controls)

                    While controlStack.Count > 0
                        Dim currentControls = controlStack.Pop()
                        For Each control As Control In currentControls
                            ' Check if control has Text property
                            If Not String.IsNullOrEmpty(control.Text) Then
                                allControlTexts.Add(control.Text)
                            End If

                            ' Check if control is a TabControl
                            If TypeOf control Is TabControl Then
                                ' Tab page texts are read here directly, and their controls are
                                ' pushed for scanning.
                                Dim tabControl As TabControl = DirectCast(control, TabControl)
                                For Each tabPage As TabPage In tabControl.TabPages
                                    ' Check if tab page has Text property
                                    If Not String.IsNullOrEmpty(tabPage.Text) Then
                                        allControlTexts.Add(tabPage.Text)
                                    End If

                                    ' Push tab page's controls onto the stack for further traversal
                                    controlStack.Push(tabPage.Controls)
                                Next
                            End If

                            ' Check if control is a MenuStrip
                            If TypeOf control Is MenuStrip Then
                                Dim menuStrip As MenuStrip = DirectCast(control, MenuStrip)
                                ' Only top-level menu items and their direct dropdown items are
                                ' read; deeper submenu levels are not visited.
                                For Each menuItem As ToolStripItem In menuStrip.Items
                                    ' Check if menu item has Text property
                                    If TypeOf menuItem Is ToolStripMenuItem Then
                                        allControlTexts.Add(menuItem.Text)

                                        ' Check if the menu item has a dropdown menu
                                        Dim subMenuItem As ToolStripMenuItem = DirectCast(menuItem, ToolStripMenuItem)
                                        For Each subItem As ToolStripItem In subMenuItem.DropDownItems
                                            ' Check if submenu item has Text property
                                            If TypeOf subItem Is ToolStripMenuItem Then
                                                allControlTexts.Add(subItem.Text)
                                            End If
                                        Next
                                    End If
                                Next
                            End If

                            ' Check if control is a ContextMenuStrip
                            If TypeOf control Is ContextMenuStrip Then
                                ' Only the top-level items of a context menu are read.
                                Dim contextMenuStrip As ContextMenuStrip = DirectCast(control, ContextMenuStrip)
                                For Each menuItem As ToolStripItem In contextMenuStrip.Items
                                    ' Check if menu item has Text property
                                    If TypeOf menuItem Is ToolStripMenuItem Then
                                        allControlTexts.Add(menuItem.Text)
                                    End If
                                Next
                            End If

                            ' Push control's child controls onto the stack for further traversal
                            If control.HasChildren Then
                                ' Any control with children, such as a panel or group box,
                                ' contributes its own collection to the stack.
                                controlStack.Push(control.Controls)
                            End If
                        Next
                    End While
                    ' Only instances created here are disposed; an already open form found in
                    ' OpenForms is left alive.
                    If ownsInstance Then formInstance.Dispose()
                End If
            End If
        Next

        ' Export all control texts to a file
        Dim filePath As String = "C:\Backoffice\Control_texts1.txt"
        ' Overwrites the file each run, and an exception such as a missing folder is not caught.
        File.WriteAllLines(filePath, allControlTexts)

    End Sub

    ''' <summary>
    ''' Scans every .vb file under a fixed source folder for message box calls and Msg assignments,
    ''' then writes the extracted texts to a file in that folder.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim sourceDirectory As String = "C:\Users\devuser\Desktop\CydeVik Version7.1\POS_V7.1.0\POS\" ' Replace with the path to your source directory

        If Not Directory.Exists(sourceDirectory) Then
            Cls_Other_Functions.LocalizedMsgBox("Source directory not found: " & sourceDirectory)
            Return
        End If

        Dim vbFiles As String() = Directory.GetFiles(sourceDirectory, "*.vb", SearchOption.AllDirectories)
        Dim allMessages As New Text.StringBuilder()

        ' Group 1 is the function name and group 2 the first argument, either one identifier or a
        ' quoted literal kept with its quotes; MsgBox("Saved", 64, "Info") yields function MsgBox
        ' and message "Saved".
        Dim messageBoxRegex As String = "(MsgBox|Cls_Other_Functions\.LocalizedMsgBox)\(\s*(\w+|""[^""]*"")\s*(?:,\s*[^,]*)?(?:,\s*""[^""]*"")?\s*\)"
        ' Matches any name = "literal" assignment in the file, giving the name in group 1 and the
        ' text without quotes in group 2.
        Dim variableRegex As String = "(\w+)\s*=\s*""([^""]*)"""

        For Each vbFile As String In vbFiles
            Dim content As String = My.Computer.FileSystem.ReadAllText(vbFile)

            ' Map variables to their assigned messages
            Dim variables As Dictionary(Of String, String) = New Dictionary(Of String, String)()
            Dim matches As MatchCollection = Regex.Matches(content, variableRegex)
            For Each match As Match In matches
                Dim variableName As String = match.Groups(1).Value
                Dim variableValue As String = match.Groups(2).Value
                ' The first assignment found for a name wins; later assignments to the same
                ' variable in that file are ignored.
                If Not variables.ContainsKey(variableName) Then
                    variables.Add(variableName, variableValue)
                End If
            Next

            ' Extract messages from MsgBox and Cls_Other_Functions.LocalizedMsgBox calls
            matches = Regex.Matches(content, messageBoxRegex)
            ' When the first argument is a known variable, its text replaces the name: Msg =
            ' "Done" followed by MsgBox(Msg) records message Done.
            For Each match As Match In matches
                Dim functionName As String = match.Groups(1).Value
                Dim message As String = match.Groups(2).Value

                ' Check if the message is a variable
                If variables.ContainsKey(message) Then
                    ' Replace variable with its assigned value
                    message = variables(message)
                End If

                ' Append function name and message to StringBuilder
                allMessages.AppendLine("Function: " & functionName)
                allMessages.AppendLine("Message: " & message)
                allMessages.AppendLine()
            Next
        Next
        If Not Directory.Exists(sourceDirectory) Then
            Cls_Other_Functions.LocalizedMsgBox("Source directory not found: " & sourceDirectory)
            Return
        End If

        ' Second pass: every literal assigned to a variable named exactly Msg is appended as a
        ' bare line after all the function/message blocks.
        Dim messageBoxRegex1 As String = "\bMsg\s*=\s*""([^""]*)"""
        For Each vbFile As String In vbFiles
            Dim content As String = My.Computer.FileSystem.ReadAllText(vbFile)

            Dim matches As MatchCollection = Regex.Matches(content, messageBoxRegex1)

            For Each match As Match In matches
                Dim message As String = match.Groups(1).Value
                allMessages.AppendLine(message)
            Next
        Next
        ' Save all extracted messages to a text file
        Dim outputFilePath As String = Path.Combine(sourceDirectory, "ExtractedMessagesMSGBX.txt")
        ' Write errors are reported to the user instead of propagating.
        Try
            File.WriteAllText(outputFilePath, allMessages.ToString())
            Cls_Other_Functions.LocalizedMsgBox("Messages have been successfully extracted and saved to: " & outputFilePath)
        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox("Error exporting messages: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Collects every string literal assigned to a variable named Title across the fixed source
    ''' folder's .vb files and writes them one per line to a fixed output file.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim sourceDirectory As String = "C:\Users\devuser\Desktop\CydeVik Version7.1\POS_V7.1.0\POS\" ' Replace with the path to your source directory

        If Not Directory.Exists(sourceDirectory) Then
            Cls_Other_Functions.LocalizedMsgBox("Source directory not found: " & sourceDirectory)
            Return
        End If

        Dim vbFiles As String() = Directory.GetFiles(sourceDirectory, "*.vb", SearchOption.AllDirectories)
        Dim allMessages As New Text.StringBuilder()

        If Not Directory.Exists(sourceDirectory) Then
            Cls_Other_Functions.LocalizedMsgBox("Source directory not found: " & sourceDirectory)
            Return
        End If

        ' The word boundary keeps names such as SubTitle from matching, while Title = "x" matches
        ' anywhere in a line.
        Dim messageBoxRegex1 As String = "\bTitle\s*=\s*""([^""]*)"""
        For Each vbFile As String In vbFiles
            Dim content As String = My.Computer.FileSystem.ReadAllText(vbFile)

            Dim matches As MatchCollection = Regex.Matches(content, messageBoxRegex1)

            For Each match As Match In matches
                Dim message As String = match.Groups(1).Value
                allMessages.AppendLine(message)
            Next
        Next
        ' Save all extracted messages to a text file
        Dim outputFilePath As String = Path.Combine("C:\Backoffice\", "ExtractedMessagesMSGBXTitle.txt")
        ' The output folder is fixed; if it does not exist, the write fails and the error is
        ' shown.
        Try
            File.WriteAllText(outputFilePath, allMessages.ToString())
            Cls_Other_Functions.LocalizedMsgBox("Messages have been successfully extracted and saved to: " & outputFilePath)
        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox("Error exporting messages: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Delegates to Cls_Reconcile_Missing_Translation.ExtractAllControlsAndMessages with a fixed
    ''' source folder and output file; the folder dialog created here is never shown.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim folderBrowserDialog As New FolderBrowserDialog()
        Dim sourceDirectory As String = "C:\Users\devuser\Desktop\CydeVik Version7.1\POS_V7.1.0\POS\"
        Dim outputFilePath As String = "C:\Backoffice\AllControls.txt"

        ' Call the Cls_Reconcile_Missing_Translation class to extract controls from the folder and save to file
        Cls_Reconcile_Missing_Translation.ExtractAllControlsAndMessages(sourceDirectory, outputFilePath)
    End Sub

    ''' <summary>
    ''' Compares a fixed .resx file against the control list produced by Button16 and writes the
    ''' lines missing from the .resx, so Button16 must run first.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Dim resxFilePath As String = "C:\Users\devuser\Desktop\CydeVik Version7.1\POS_V7.1.0\POS\RS_SwitchLanguage.resx"
        Dim allMessagesFilePath As String = "C:\Backoffice\AllControls.txt"
        Dim outputFilePath As String = "C:\Backoffice\MissingControls.txt"

        ' Call the function to compare files and save missing lines to output file
        Cls_Reconcile_Missing_Translation.CompareFiles(resxFilePath, allMessagesFilePath, outputFilePath)

    End Sub

    ''' <summary>
    ''' Strips BackgroundImage assignments for controls named B_, Button or CB_ from every designer
    ''' file under the fixed source folder.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click

        Dim sourceDirectory As String = "C:\Users\devuser\Desktop\CydeVik Version7.1\POS_V7.1.0\POS\"
        ' Replace with the path to your source directory

        Dim designerFiles As String() = Directory.GetFiles(sourceDirectory, "*.designer.vb", SearchOption.AllDirectories)

        ' The trailing .* stops at the end of the line, so only the assignment text is removed and
        ' an empty line stays in place.
        Dim buttonBackgroundPattern As String = "Me\.(B_\w+|Button\w+)\.BackgroundImage\s*=\s*.*"
        Dim checkboxComboBackgroundPattern As String = "Me\.CB_\w+\.BackgroundImage\s*=\s*.*"

        For Each designerFile As String In designerFiles
            Dim content As String = File.ReadAllText(designerFile)

            ' Remove BackgroundImage properties for buttons
            Dim updatedContent As String = Regex.Replace(content, buttonBackgroundPattern, String.Empty)

            ' Remove BackgroundImage properties for checkboxes and comboboxes
            updatedContent = Regex.Replace(updatedContent, checkboxComboBackgroundPattern, String.Empty)

            ' Any file with non-empty text is written back, whether or not a pattern matched.
            If Not String.IsNullOrEmpty(updatedContent) Then
                File.WriteAllText(designerFile, updatedContent)
                Console.WriteLine("Updated file: " & designerFile)
            End If
        Next

        Console.WriteLine("BackgroundImage properties for Buttons, CheckBoxes, and ComboBoxes removed successfully.")
    End Sub

    ''' <summary>
    ''' Edits every designer file under the fixed source folder so that controls named B_, Button or
    ''' CB_ get a gray BackColor and white ForeColor, and B_ controls also get a flat FlatStyle.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Dim sourceDirectory As String = "C:\Users\devuser\Desktop\CydeVik Version7.1\POS_V7.1.0\POS\"
        ' Replace with the path to your source directory

        Dim designerFiles As String() = Directory.GetFiles(sourceDirectory, "*.designer.vb", SearchOption.AllDirectories)

        ' Group 1 captures the control name, and each "Me.Name." occurrence is one match, so a
        ' control set up in several lines is processed several times.
        Dim controlPattern As String = "Me\.(B_\w+|Button\w+|CB_\w+)\."

        ' Names in this list are left unchanged; the comparison is case-sensitive, which is why
        ' names differing only by case appear separately.
        Dim controlsToExclude As New List(Of String) From {
            "CB_Bts_CB_Font",
    "CB_Integration_Type",
    "CB_Warehouse",
    "CB_Group",
    "CB_DeliveredBy",
    "CB_Status",
    "CB_Payment_Method",
    "CB_PackageColor",
    "CB_Chain_Type",
    "CB_SIZE",
    "CB_Color",
    "CB_Type",
    "CB_Source",
    "CB_Stock_Type",
    "CB_Stone_Name",
    "CB_Clarity",
    "CB_Cut",
    "CB_Type_Of_Service",
    "CB_Product_Status",
    "CB_Transfer_Type",
    "CB_TO_SUPPPLIER",
    "CB_FROM_SUPPLIER",
    "CB_COLOR",
    "CB_Employee",
    "CB_Description",
    "CB_Filter_Type",
    "CB_Order_By",
    "CB_Supplier",
    "CB_Collection",
    "CB_S_Category",
    "CB_Product",
    "CB_S_STATUS",
    "CB_Purity",
    "CB_Payment_Reminders",
    "CB_Stone_Type",
    "CB_Return_Default_Warehouse",
    "CB_DEFAULT_PRODUCTION_DESCRIPTION",
    "CB_SLA_TYPE",
    "CB_Camera",
    "CB_COUNTER",
    "CB_S_Collection",
    "CB_Appraisal_Remarks",
    "CB_Location",
    "CB_LOCATION",
    "CB_Warehouse_Target",
    "CB_Warehouse_Source",
    "CB_Warehouse_To",
    "CB_Warehouse_From",
    "CB_SERVICE_TYPE",
    "CB_Unit",
    "CB_Finish_Cut",
    "CB_Finish_Symmetry",
    "CB_Finish_Polish",
    "CB_Shades",
    "CB_FL",
    "CB_Category",
    "CB_Certificate_Type",
    "CB_Loss_Type",
    "CB_S_Stock_Type",
    "CB_Employees",
    "CB_Orders_1",
    "CB_Profile_Name",
    "CB_GD_Warehouse",
    "CB_Country",
    "CB_Account",
    "CB_Bank",
    "CB_Card_Type",
    "CB_Language",
    "CB_Sender_ID",
    "CB_Prefix3",
    "CB_Prefix2",
    "CB_Prefix1",
    "CB_Stock_Type_B",
    "CB_Stock_Type_A",
    "CB_Chart4_Period",
    "CB_Charts4",
    "CB_Chart3_Period",
    "CB_Charts3",
    "CB_Chart2_Period",
    "CB_Charts2",
    "CB_Chart1_Period",
    "CB_Charts1",
    "CB_Exclude_Wrong_Items",
    "CB_Category_Filter",
    "CB_INVENTORY_TYPE",
    "CB_Access_Right",
    "CB_DT_Stock_Type",
    "CB_Expense_Type",
    "CB_S_Clarity",
    "CB_S_Warehouse",
    "CB_Warehouse_Search",
    "CB_Origin",
    "CB_Stock_Type2",
    "CB_Worker_Details",
    "CB_Worker",
    "CB_D_Employee",
    "CB_Supplier_Filter",
    "CB_STATUS_JOB",
    "CB_Product_Detail_Type",
    "CB_Resource_Filter",
    "CB_Resource",
    "CB_Source2",
    "CB_Product_Name",
    "CB_SubCategory",
    "CB_D_Shape",
    "CB_D_Size",
    "CB_D_Status",
    "CB_D_Item_Description",
    "CB_Delivered_By",
    "CB_Users",
    "CB_Item_Type",
    "CB_HandShake",
    "CB_StopBit",
    "CB_Parity",
    "CB_DataBit",
    "CB_BaudRate",
    "CB_COM_PORT",
    "CB_Barcode_Printer",
    "CB_Orders_2",
    "CB_Cashier",
    "CB_warehouse_Banks",
    "CB_Warehouse_Transfer",
    "CB_TF_Supplier2",
    "CB_TF_Supplier1",
    "CB_Option",
    "CB_Set_Pieces",
    "CB_G_Stock_Type",
    "CB_G_SIZE",
    "CB_G_COLOR"
        }

        For Each designerFile As String In designerFiles
            Dim content As String = File.ReadAllText(designerFile)
            Dim updatedContent As String = content

            ' Matches come from the original text while edits go into updatedContent, so repeated
            ' matches for one control see the result of the first pass.
            Dim matches As MatchCollection = Regex.Matches(content, controlPattern)
            For Each match As Match In matches
                Dim controlName As String = match.Groups(1).Value

                ' Only controls in the exclusion list are skipped; Button-named controls are never
                ' excluded.
                If controlsToExclude.Contains(controlName) Then
                    Continue For ' Skip to the next control if it's in the exclusion list
                End If

                ' Used as an anchor: a missing property is inserted on a new line after each
                ' Location line of the control.
                Dim locationPattern As String = "Me\." & controlName & "\.Location.*"

                ' Update BackColor property of controls to gray
                Dim backColorPattern As String = "Me\." & controlName & "\.BackColor\s*=\s*.*"
                ' An existing assignment is overwritten; otherwise one is added after Location,
                ' and on the next match for the same control the added line exists and is simply
                ' rewritten to the same value.
                If Regex.IsMatch(updatedContent, backColorPattern) Then
                    updatedContent = Regex.Replace(updatedContent, backColorPattern, $"Me.{controlName}.BackColor = System.Drawing.Color.Gray")
                Else
                    ' If BackColor property doesn't exist, add it next to the Location property
                    If Regex.IsMatch(updatedContent, locationPattern) Then
                        ' $0 keeps the matched Location line and appends the new assignment after
                        ' a line break.
                        updatedContent = Regex.Replace(updatedContent, locationPattern, $"$0{Environment.NewLine}Me.{controlName}.BackColor = System.Drawing.Color.Gray")
                    End If
                End If

                ' Update ForeColor property of controls to white
                Dim foreColorPattern As String = "Me\." & controlName & "\.ForeColor\s*=\s*.*"
                If Regex.IsMatch(updatedContent, foreColorPattern) Then
                    updatedContent = Regex.Replace(updatedContent, foreColorPattern, $"Me.{controlName}.ForeColor = System.Drawing.Color.White")
                Else
                    ' If ForeColor property doesn't exist, add it next to the Location property
                    If Regex.IsMatch(updatedContent, locationPattern) Then
                        updatedContent = Regex.Replace(updatedContent, locationPattern, $"$0{Environment.NewLine}Me.{controlName}.ForeColor = System.Drawing.Color.White")
                    End If
                End If

                ' If the control is a button (B_), update FlatStyle property to Flat
                If controlName.StartsWith("B_") Then
                    ' FlatStyle is set only for B_ controls; Button and CB_ controls keep their
                    ' style.
                    Dim flatStylePattern As String = "Me\." & controlName & "\.FlatStyle\s*=\s*.*"
                    If Regex.IsMatch(updatedContent, flatStylePattern) Then
                        updatedContent = Regex.Replace(updatedContent, flatStylePattern, $"Me.{controlName}.FlatStyle = System.Windows.Forms.FlatStyle.Flat")
                    Else
                        ' If FlatStyle property doesn't exist, add it next to the Location property
                        If Regex.IsMatch(updatedContent, locationPattern) Then
                            updatedContent = Regex.Replace(updatedContent, locationPattern, $"$0{Environment.NewLine}Me.{controlName}.FlatStyle = System.Windows.Forms.FlatStyle.Flat")
                        End If
                    End If
                End If
            Next

            ' A file is written only when at least one property changed, so untouched designer
            ' files keep their timestamps.
            If updatedContent <> content Then
                File.WriteAllText(designerFile, updatedContent)
                Console.WriteLine("Updated file: " & designerFile)
            End If
        Next

        Console.WriteLine("Button and CheckBox BackColor updated to Gray and ForeColor updated to Black successfully.")

    End Sub
End Class

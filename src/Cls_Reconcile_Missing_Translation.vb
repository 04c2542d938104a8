Imports System.IO
Imports System.Xml
Imports System.Text.RegularExpressions
Imports System.Reflection

Public Class Cls_Reconcile_Missing_Translation
    ''' <summary>
    ''' Writes one normalized key per line. Union removes duplicates before NormalizeKey runs, so
    ''' "Save" and "SAVE " both appear as "SAVE".
    ''' </summary>
    Public Shared Sub ExtractAllControlsAndMessages(sourceDirectory As String, outputPath As String)
        Dim dynamicControlData As New List(Of String)()
        Dim extractedMessages As New List(Of String)()

        ' Extract text from static controls
        ExtractControlTexts(dynamicControlData)

        ' Extract messages from the source directory
        ExtractMessagesAndTitles(extractedMessages, sourceDirectory)

        ' Combine and normalize data
        Dim allData = dynamicControlData.Union(extractedMessages).Select(Function(key) NormalizeKey(key)).ToList()

        ' Write the data to the output file
        File.WriteAllLines(outputPath, allData)

        MessageBox.Show($"Extraction complete. Data saved to: {outputPath}")
    End Sub

    ''' <summary>
    ''' Matches the normalization in LoadResourceKeysFromResx and also removes line breaks. It
    ''' does not strip $ or = as TranslateMessage does.
    ''' </summary>
    Private Shared Function NormalizeKey(text As String) As String
        Return text.ToUpper().Replace(" ", "").Replace(vbCr, "").Replace(vbLf, "").Trim()
    End Function

    Private Shared Sub ExtractControlTexts(controlData As List(Of String))
        Dim assembly = Reflection.Assembly.GetExecutingAssembly()

        ' Recursively extract text from all forms in the assembly
        Dim types = assembly.GetTypes()

        For Each type In types
            ' Every Form type in this assembly is examined, and forms are created but never shown.
            If type.IsSubclassOf(GetType(Form)) Then
                ' Create an instance of the form if the type supports it
                Dim formInstance As Form = Nothing
                Dim createdHere As Boolean = False

                ' Check if the form has a default constructor
                Dim defaultConstructor = type.GetConstructor(System.Type.EmptyTypes)
                If defaultConstructor IsNot Nothing Then
                    ' Use the default constructor
                    formInstance = CType(Activator.CreateInstance(type), Form)
                    createdHere = True
                Else
                    ' Try to find the form among already opened forms
                    For Each openForm As Form In Application.OpenForms
                        If openForm.GetType() Is type Then
                            formInstance = openForm
                            Exit For
                        End If
                    Next

                    ' If the form is not already open, try creating it with null arguments
                    If formInstance Is Nothing Then
                        Try
                            ' New Object(0) {} is a one-element array holding Nothing, so this
                            ' only reaches a constructor with a single parameter that accepts
                            ' Nothing.
                            formInstance = CType(Activator.CreateInstance(type, New Object(0) {}), Form)
                            createdHere = True
                        Catch ex As Exception
                            ' Forms that cannot be created are left out of the output.
                            Console.WriteLine($"Skipping form {type.Name}: {ex.Message}")
                            Continue For
                        End Try
                    End If
                End If

                ' Extract text from all controls within the form
                If formInstance IsNot Nothing Then
                    ' Use a stack-based approach for control iteration
                    Dim controlStack As New Stack(Of Control.ControlCollection)()
                    controlStack.Push(formInstance.Controls)

                    While controlStack.Count > 0
                        Dim currentControls = controlStack.Pop()

                        For Each control As Control In currentControls
                            ' Add text from the control if it exists
                            If Not String.IsNullOrEmpty(control.Text) Then
                                ' Text is taken from every control type, including ones
                                ' TranslateControls never translates.
                                controlData.Add(control.Text)
                            End If

                            ' Handle TabControls explicitly to process their TabPages' text
                            If TypeOf control Is TabControl Then
                                For Each tabPage As TabPage In CType(control, TabControl).TabPages
                                    If Not String.IsNullOrEmpty(tabPage.Text) Then
                                        controlData.Add(tabPage.Text)
                                    End If
                                    ' Push TabPage controls onto the stack
                                    controlStack.Push(tabPage.Controls)
                                Next
                            End If

                            ' Handle MenuStrip and its items
                            If TypeOf control Is MenuStrip Then
                                ProcessMenuItems(CType(control, MenuStrip), controlData)
                            End If

                            ' Handle ContextMenuStrip (if it's linked directly to any control)
                            If TypeOf control Is ContextMenuStrip Then
                                ProcessContextMenuItems(CType(control, ContextMenuStrip), controlData)
                            End If

                            ' Push the control's child controls onto the stack
                            If control.HasChildren Then
                                controlStack.Push(control.Controls)
                            End If
                        Next
                    End While
                    If createdHere Then formInstance.Dispose()
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only two menu levels are read; items nested deeper are not listed.
    ''' </summary>
    Private Shared Sub ProcessMenuItems(menuStrip As MenuStrip, controlData As List(Of String))
        For Each item As ToolStripItem In menuStrip.Items
            If TypeOf item Is ToolStripMenuItem Then
                controlData.Add(item.Text)

                ' Process submenu items
                For Each subItem As ToolStripItem In CType(item, ToolStripMenuItem).DropDownItems
                    If TypeOf subItem Is ToolStripMenuItem Then
                        controlData.Add(subItem.Text)
                    End If
                Next
            End If
        Next
    End Sub

    Private Shared Sub ProcessContextMenuItems(contextMenu As ContextMenuStrip, controlData As List(Of String))
        For Each item As ToolStripItem In contextMenu.Items
            If TypeOf item Is ToolStripMenuItem Then
                controlData.Add(item.Text)
            End If
        Next
    End Sub


    Private Shared Sub ExtractMessagesAndTitles(extractedMessages As List(Of String), sourceDirectory As String)
        ' Scans every .vb file under sourceDirectory, including subfolders.
        Dim files = Directory.GetFiles(sourceDirectory, "*.vb", SearchOption.AllDirectories)
        ' Takes the first argument only. MsgBox("Saved") yields Saved (group 3, quotes removed),
        ' MsgBox(msg) yields msg (group 2). A literal containing "" stops at the first quote.
        Dim msgBoxPattern As String = "(MsgBox|Cls_Other_Functions\.LocalizedMsgBox)\(\s*(\w+|""([^""]*)"")"
        ' Collects string literals assigned to a Title property.
        Dim titlePattern As String = "\bTitle\s*=\s*""([^""]*)"""

        For Each filePath In files
            Dim content = File.ReadAllText(filePath)

            ' Extract messages
            Dim msgMatches = Regex.Matches(content, msgBoxPattern)
            For Each match As Match In msgMatches
                Dim message As String = If(match.Groups(3).Success, match.Groups(3).Value, match.Groups(2).Value)
                extractedMessages.Add(message)
            Next

            ' Extract titles
            Dim titleMatches = Regex.Matches(content, titlePattern)
            For Each match As Match In titleMatches
                extractedMessages.Add(match.Groups(1).Value)
            Next
        Next
    End Sub

    ' Compare resource keys with extracted file and create a report
    Public Shared Sub CompareFiles(resourcePath As String, extractedFilePath As String, reportPath As String)
        ' Load keys from the resource file
        Dim resourceKeys = LoadResourceKeysFromResx(resourcePath)

        ' Load keys from the extracted file
        Dim extractedKeys = New HashSet(Of String)(File.ReadAllLines(extractedFilePath))

        ' Identify missing keys in both directions
        Dim missingInResource = extractedKeys.Except(resourceKeys).ToList()
        Dim missingInExtracted = resourceKeys.Except(extractedKeys).ToList()

        ' Write results to the report file
        Using writer As New StreamWriter(reportPath)
            ' The report lists only keys that were extracted but have no resource entry. Extracted
            ' lines are compared as read, so they must already be normalized.
            writer.WriteLine("MISSING KEYS NOT IN THE RESOURCE FILE:")
            For Each key In missingInResource
                writer.WriteLine(key)
            Next
        End Using

        MessageBox.Show($"Comparison complete. Report saved to: {reportPath}")
    End Sub

    ' Load resource keys from a .resx file
    Private Shared Function LoadResourceKeysFromResx(resourcePath As String) As HashSet(Of String)
        Dim keys As New HashSet(Of String)()
        ' Reads the .resx as plain XML and takes only the name attribute of each data element;
        ' values are not read.
        Using reader As XmlReader = XmlReader.Create(resourcePath)
            While reader.Read()
                If reader.NodeType = XmlNodeType.Element AndAlso reader.Name = "data" Then
                    Dim name = reader.GetAttribute("name")
                    If Not String.IsNullOrEmpty(name) Then
                        keys.Add(name.ToUpper().Replace(" ", ""))
                    End If
                End If
            End While
        End Using
        Return keys
    End Function
End Class

Imports System
Imports System.IO
Imports System.Windows.Forms
Imports System.Collections.Generic
Imports Newtonsoft.Json.Linq
Imports System.Net
Imports System.Text
Imports System.Linq
Imports System.Resources
Imports Microsoft.VisualBasic

Public Class Cls_Other_Functions
    ''' <summary>
    ''' Reads the whole file and returns Nothing when it has no non-empty lines. The first line
    ''' fixes the column count. Shorter lines leave their trailing columns DBNull, and a line with
    ''' more fields than the first makes dr(colIndex) throw.
    ''' </summary>
    Public Shared Function txt_to_data(ByVal filename As String, ByVal header As Boolean, ByVal delimiter As String) As System.Data.DataTable
        Dim tmp As New System.Data.DataTable

        Dim sr As New System.IO.StreamReader(filename)
        ' Splits on "\r\n", "\n" and "\r", so files with any of these line endings are read
        ' line by line.
        Dim lines As String() = sr.ReadToEnd().Split(New String() {vbCrLf, vbLf, vbCr}, StringSplitOptions.RemoveEmptyEntries)
        sr.Close()

        If lines.Count = 0 Then
            Return Nothing
        End If

        'first line to build the structure
        Dim cols As String() = lines(0).Split(New String() {delimiter}, StringSplitOptions.None)
        Dim colIndex As Int32 = 0
        For Each col As String In cols
            If header Then
                ' Header text becomes the column name, so a repeated header makes Columns.Add
                ' throw a DuplicateNameException.
                tmp.Columns.Add(col)
                tmp.Columns(colIndex).Caption = col
            Else
                ' The name is zero-based and the caption one-based, e.g. the third column is named
                ' Column2 with caption Column3.
                tmp.Columns.Add(String.Format("Column{0}", colIndex))
                tmp.Columns(colIndex).Caption = String.Format("Column{0}", colIndex + 1)
            End If
            colIndex += 1
        Next
        If header Then
            For index As Int32 = 1 To Enumerable.Count(lines) - 1
                Dim dr As DataRow = tmp.NewRow
                colIndex = 0
                Dim values As String() = lines(index).Split(New String() {delimiter}, StringSplitOptions.None)
                For Each value As String In values
                    dr(colIndex) = value
                    colIndex += 1
                Next
                tmp.Rows.Add(dr)
            Next
        Else
            ' Starts at 0 because without a header the first line is data too.
            For index As Int32 = 0 To Enumerable.Count(lines) - 1
                Dim dr As DataRow = tmp.NewRow
                colIndex = 0
                Dim values As String() = lines(index).Split(New String() {delimiter}, StringSplitOptions.None)
                For Each value As String In values
                    dr(colIndex) = value
                    colIndex += 1
                Next
                tmp.Rows.Add(dr)
            Next
        End If

        Return tmp

    End Function
    ''' <summary>
    ''' Returns the response body as the short link. The URL is escaped before it is sent as the
    ''' url parameter.
    ''' </summary>
    Public Shared Function ShrinkURL(ByVal strURL As String) As String
        Dim strTinyURL As String = "http://tinyurl.com/api-create.php?url=" + Uri.EscapeDataString(strURL)
        Dim objHttpReq = DirectCast(WebRequest.Create(strTinyURL), HttpWebRequest)
        objHttpReq.Method = "GET"

        Dim objHttpRes = DirectCast(objHttpReq.GetResponse(), HttpWebResponse)
        Dim objSR As StreamReader = New StreamReader(objHttpRes.GetResponseStream())
        Dim strResult = objSR.ReadToEnd()
        objSR.Close()
        objHttpRes.Close()
        objHttpReq.Abort()

        Return strResult
    End Function

    ''' <summary>
    ''' Returns True only if at least one control or menu item received text for the culture. The
    ''' resource source is reloaded on every call.
    ''' </summary>
    Public Shared Function SwitchLanguage(form As Form, culture As String) As Boolean
        Dim resourceManager As Resources.ResourceManager = Nothing
        Dim resourceDictionary As Dictionary(Of String, String) = Nothing
        ' The .resx file on disk wins when it exists. The embedded resources are used only when
        ' the file is absent.
        Dim resourcePath As String = "C:\Backoffice\RS_SwitchLanguage.resx"
        Dim fallbackResourceName As String = "POS.RS_SwitchLanguage"
        Dim translationFound As Boolean = False ' Flag to track if a translation was found

        ' Load the resources
        LoadResources(resourceManager, resourceDictionary, resourcePath, fallbackResourceName)

        ' Translate all controls recursively
        TranslateControls(form.Controls, resourceDictionary, resourceManager, culture, translationFound)

        ' Return whether any translation was found
        Return translationFound
    End Function

    ''' <summary>
    ''' Returns messageKey unchanged when there is no entry or no text for the culture. A found
    ''' value must be JSON object text or JObject.Parse throws.
    ''' </summary>
    Public Shared Function TranslateMessage(messageKey As String, culture As String) As String
        Dim resourceManager As Resources.ResourceManager = Nothing
        Dim resourceDictionary As Dictionary(Of String, String) = Nothing
        Dim resourcePath As String = "C:\Backoffice\RS_SwitchLanguage.resx"
        Dim fallbackResourceName As String = "POS.RS_SwitchLanguage"

        ' Load the resources
        LoadResources(resourceManager, resourceDictionary, resourcePath, fallbackResourceName)

        ' Normalize the message key for consistency
        Dim key As String = messageKey.Replace(" ", "").Replace("$", "").Replace("=", "").Trim().ToUpper()

        ' Attempt to retrieve the translation
        Dim translation As String = Nothing
        If resourceDictionary IsNot Nothing AndAlso resourceDictionary.ContainsKey(key) Then
            translation = resourceDictionary(key)
        ElseIf resourceManager IsNot Nothing Then
            translation = resourceManager.GetString(key)
        End If

        ' The translation is stored as a JSON object holding one text per language
        If translation IsNot Nothing Then
            Dim translationJson As JObject = JObject.Parse(translation)
            Dim translatedText As String = translationJson(culture)?.ToString()
            If translatedText IsNot Nothing Then
                Return translatedText
            End If
        End If

        ' No translation for the given culture, return the original message
        Return messageKey
    End Function

    ''' <summary>
    ''' Only Button, Label, CheckBox and MenuStrip text is translated, but children of every control
    ''' are still visited. translationFound is only ever set to True here, never reset.
    ''' </summary>
    Public Shared Sub TranslateControls(controls As System.Windows.Forms.Control.ControlCollection, resourceDictionary As Dictionary(Of String, String), resourceManager As Resources.ResourceManager, culture As String, ByRef translationFound As Boolean)
        For Each control As Control In controls
            ' Handle regular controls like buttons, labels, etc.
            If TypeOf control Is Button OrElse TypeOf control Is Label OrElse TypeOf control Is CheckBox Then
                TranslateControlText(control, resourceDictionary, resourceManager, culture, translationFound)
            ElseIf TypeOf control Is MenuStrip Then
                ' This handles menus and menu items
                Dim menuStrip As MenuStrip = CType(control, MenuStrip)
                ' Only top-level ToolStripMenuItem entries are translated; other
                ' ToolStripItem types at that level are skipped.
                For Each menuItem As ToolStripItem In menuStrip.Items
                    If TypeOf menuItem Is ToolStripMenuItem Then
                        TranslateMenuItem(CType(menuItem, ToolStripMenuItem), resourceDictionary, resourceManager, culture, translationFound)
                    End If
                Next
            End If

            ' Recursively process child controls (e.g., for containers)
            If control.HasChildren Then
                TranslateControls(control.Controls, resourceDictionary, resourceManager, culture, translationFound)
            End If
        Next
    End Sub

    Private Shared Sub TranslateControlText(ctrl As Control, resourceDictionary As Dictionary(Of String, String), resourceManager As Resources.ResourceManager, culture As String, ByRef translationFound As Boolean)
        ' Tag keeps the original caption so later switches look up the original key, not already
        ' translated text. A Tag set elsewhere becomes the key instead.
        If ctrl.Tag Is Nothing Then
            ctrl.Tag = ctrl.Text ' Store the original text for future lookups
        End If

        ' Get the translation key
        Dim key As String = ctrl.Tag.ToString().Replace(" ", "").Trim().ToUpper()

        ' Retrieve translation from the JSON resource file
        Dim translation As String = Nothing
        If resourceDictionary IsNot Nothing AndAlso resourceDictionary.ContainsKey(key) Then
            translation = resourceDictionary(key)
        ElseIf resourceManager IsNot Nothing Then
            translation = resourceManager.GetString(key)
        End If

        ' Parse the JSON and get the text for the given culture
        If translation IsNot Nothing Then
            Dim translationJson As JObject = JObject.Parse(translation)
            If culture IsNot Nothing AndAlso translationJson.ContainsKey(culture) Then
                Dim translatedText As String = translationJson(culture)?.ToString()
                If translatedText IsNot Nothing Then
                    ctrl.Text = translatedText

                    ' Set the flag if a translation was applied
                    translationFound = True
                End If
            End If
        End If
    End Sub

    Private Shared Sub TranslateMenuItem(menuItem As ToolStripMenuItem, resourceDictionary As Dictionary(Of String, String), resourceManager As Resources.ResourceManager, culture As String, ByRef translationFound As Boolean)
        If menuItem.Tag Is Nothing Then
            menuItem.Tag = menuItem.Text ' Store the original text for future lookups
        End If

        ' Get the translation key
        Dim key As String = menuItem.Tag.ToString().Replace(" ", "").Trim().ToUpper()

        ' Retrieve translation from the JSON resource file
        Dim translation As String = Nothing
        If resourceDictionary IsNot Nothing AndAlso resourceDictionary.ContainsKey(key) Then
            translation = resourceDictionary(key)
        ElseIf resourceManager IsNot Nothing Then
            translation = resourceManager.GetString(key)
        End If

        ' Parse the JSON and get the text for the given culture
        If translation IsNot Nothing Then
            Dim translationJson As JObject = JObject.Parse(translation)
            Dim translatedText As String = translationJson(culture)?.ToString()
            If translatedText IsNot Nothing Then
                menuItem.Text = translatedText

                ' Set the flag if a translation was applied
                translationFound = True
            End If
        End If

        For Each subItem As ToolStripItem In menuItem.DropDownItems
            If TypeOf subItem Is ToolStripMenuItem Then
                TranslateMenuItem(CType(subItem, ToolStripMenuItem), resourceDictionary, resourceManager, culture, translationFound)
            End If
        Next
    End Sub


    ''' <summary>
    ''' Sets exactly one of the two ByRef outputs. Dictionary keys are stored as written in the
    ''' .resx, while lookups use uppercase keys without spaces, so resource names must already have
    ''' that form.
    ''' </summary>
    Private Shared Sub LoadResources(ByRef resourceManager As Resources.ResourceManager, ByRef resourceDictionary As Dictionary(Of String, String), primaryResourcePath As String, fallbackResourceName As String)
        If File.Exists(primaryResourcePath) Then
            resourceDictionary = New Dictionary(Of String, String)()
            Using reader As New Resources.ResXResourceReader(primaryResourcePath)
                For Each entry As Collections.DictionaryEntry In reader
                    resourceDictionary.Add(entry.Key.ToString(), entry.Value.ToString())
                Next
            End Using
        Else
            resourceManager = New Resources.ResourceManager(fallbackResourceName, GetType(Cls_Other_Functions).Assembly)
        End If
    End Sub

    ''' <summary>
    ''' Prompt and title go through TranslateMessage with Frm_Main.Default_Language. Text without a
    ''' translation is shown as passed.
    ''' </summary>
    Public Shared Function LocalizedMsgBox(prompt As String, buttons As MsgBoxStyle, title As String) As MsgBoxResult
        Dim resourceManager As Resources.ResourceManager = Nothing
        Dim resourceDictionary As Dictionary(Of String, String) = Nothing
        Dim resourcePath As String = "C:\Backoffice\RS_SwitchLanguage.resx"
        Dim fallbackResourceName As String = "POS.RS_SwitchLanguage"
        Dim culture As String = Frm_Main.Default_Language

        ' Load resources
        LoadResources(resourceManager, resourceDictionary, resourcePath, fallbackResourceName)

        ' Translate the prompt and title messages
        Dim localizedPrompt As String = TranslateMessage(prompt, culture)
        Dim localizedTitle As String = TranslateMessage(title, culture)

        ' Show the localized message box
        Return MsgBox(localizedPrompt, buttons, localizedTitle)
    End Function

    ''' <summary>
    ''' This overload shows the prompt untranslated with the fixed title "Message".
    ''' </summary>
    Public Shared Function LocalizedMsgBox(prompt As String) As MsgBoxResult
        Return MsgBox(prompt, MsgBoxStyle.OkOnly, "Message")
    End Function

    ''' <summary>
    ''' One field of a CSV export: text holding a comma is quoted, with its quotes doubled.
    ''' </summary>
    Public Shared Function CsvField(value As String) As String
        If Not value.Contains(",") Then Return value
        Return """" & value.Replace("""", """""") & """"
    End Function
End Class

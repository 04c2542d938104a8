' Test helpers: the program's default form instances, a message-box answerer and database reads.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Reflection
Imports Xunit.Abstractions
Imports Xunit.Sdk

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: TestCollectionOrderer("POS.Tests.ByName", "POS.Tests")>
<Assembly: TestCaseOrderer("POS.Tests.ByName", "POS.Tests")>

''' <summary>Runs the classes and their tests by name, so every clone runs them in the same order.</summary>
Public Class ByName
    Implements ITestCollectionOrderer, ITestCaseOrderer

    Public Function OrderTestCollections(collections As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return collections.OrderBy(Function(c) c.DisplayName, StringComparer.Ordinal)
    End Function

    Public Function OrderTestCases(Of T As ITestCase)(cases As IEnumerable(Of T)) As IEnumerable(Of T) Implements ITestCaseOrderer.OrderTestCases
        Return cases.OrderBy(Function(c) c.TestMethod.Method.Name, StringComparer.Ordinal)
    End Function
End Class

Friend Module Ui
    ''' <summary>The texts of the message boxes shown (and answered) during the last Run.</summary>
    Public Messages As New List(Of String)
    ''' <summary>Answers given to Yes/No and OK/Cancel boxes, in order; when empty, Yes/OK.</summary>
    Public Answers As New Queue(Of DialogResult)

    ''' <summary>The program's own default instances (My.Forms), as its code reaches them.</summary>
    Public ReadOnly Property Forms As POS.My.MyProject.MyForms
        Get
            Return POS.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs an action on this thread while any message box it shows is read and answered.</summary>
    Public Function Run(action As Action) As List(Of String)
        Messages = New List(Of String)
        Dim answerer As New Timer With {.Interval = 100}
        AddHandler answerer.Tick, Sub() AnswerOpenBoxes()
        answerer.Start()
        Try
            action()
            Pump(300)
        Finally
            answerer.Stop()
            answerer.Dispose()
        End Try
        Return Messages
    End Function

    Public Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    Private Sub AnswerOpenBoxes()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Visible Then Continue For
            Dim textField = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Messages.Add(If(textField Is Nothing, f.Text, CStr(textField.GetValue(f))))
            Dim answer = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.Yes)
            Dim buttonsField = f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim buttons = If(buttonsField Is Nothing, MessageBoxButtons.OK, CType(buttonsField.GetValue(f), MessageBoxButtons))
            If buttons = MessageBoxButtons.OK Then answer = DialogResult.OK
            If buttons = MessageBoxButtons.OKCancel AndAlso answer = DialogResult.Yes Then answer = DialogResult.OK
            f.DialogResult = answer
        Next
    End Sub

    ''' <summary>Opens Frm_Main behind the licence gate as Frm_Login does after a login, with the given role.</summary>
    Public Function OpenMain(Optional accessRight As String = "2", Optional user As String = "ADMIN") As POS.Frm_Main
        CloseMain()
        Forms.Frm_Login.T_USER.Text = user
        Forms.Frm_Login.T_Access_Right.Text = accessRight
        Forms.Frm_Main.Default_Language = "en"
        Forms.Frm_Main.Layout_Template_ID = "2"
        Run(Sub() Forms.Frm_Main.Show())
        Return Forms.Frm_Main
    End Function

    ''' <summary>Closes a loaded Frm_Main as Switch User does (no exit prompt), so the next Show loads it anew.</summary>
    Public Sub CloseMain()
        For Each f In Application.OpenForms.OfType(Of POS.Frm_Main)().ToList()
            f.Switch_User_Flag = 1
            Run(Sub() f.Close())
        Next
        Forms.Frm_Login.Hide()
    End Sub

    ''' <summary>Clicks a menu item or button of a shown form and answers the boxes it shows.</summary>
    Public Function Click(item As Object) As List(Of String)
        Return Run(Sub()
                       If TypeOf item Is ToolStripItem Then
                           CType(item, ToolStripItem).PerformClick()
                       Else
                           CType(item, Button).PerformClick()
                       End If
                   End Sub)
    End Function

    ''' <summary>Calls a form's own (private) event handler, as the control's event would.</summary>
    Public Sub Raise(form As Object, handler As String, ParamArray args() As Object)
        form.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(form, args)
    End Sub

    ''' <summary>Picks a client in the shared lookup (Frm_LookUp) by name, as the user does.</summary>
    Public Sub PickInLookUp(name As String)
        Run(Sub()
                Forms.Frm_LookUp.T_LookUp.Text = name
                Forms.Frm_LookUp.B_Search.PerformClick()
            End Sub)
        ' One match is taken by the lookup itself (its "direct bind"); several need a click.
        If Not Forms.Frm_LookUp.Visible OrElse Forms.Frm_LookUp.DG.RowCount < 2 Then Return
        Run(Sub()
                Dim dg = Forms.Frm_LookUp.DG
                dg.CurrentCell = dg(1, 0)
                dg.Rows(0).Selected = True
                Raise(Forms.Frm_LookUp, "DataGridView1_CellContentClick", dg, New DataGridViewCellEventArgs(0, 0))
            End Sub)
    End Sub

    ''' <summary>Closes a shown form and answers the boxes its closing shows.</summary>
    Public Sub CloseForm(f As Form)
        If f.Visible Then Run(Sub() f.Close())
    End Sub

    ''' <summary>
    ''' Sets appSettings values in memory, as the program reads them (ConfigurationManager), and returns the
    ''' action that puts the old values back.
    ''' </summary>
    Public Function ChangeSettings(ParamArray pairs() As String) As Action
        ConfigurationManager.AppSettings.Get(0) ' loads the configuration
        Dim sysField = GetType(ConfigurationManager).GetField("configSystem", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim sys = sysField.GetValue(Nothing)
        Dim cfgField = sys.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).First(Function(x) x.FieldType Is GetType(System.Configuration.Configuration))
        Dim cfg = CType(cfgField.GetValue(sys), System.Configuration.Configuration)
        Dim old As New Dictionary(Of String, String)
        For i = 0 To pairs.Length - 2 Step 2
            old(pairs(i)) = cfg.AppSettings.Settings(pairs(i)).Value
            cfg.AppSettings.Settings(pairs(i)).Value = pairs(i + 1)
        Next
        Return Sub()
                   For Each k In old.Keys
                       cfg.AppSettings.Settings(k).Value = old(k)
                   Next
               End Sub
    End Function

    ''' <summary>The rows a report viewer shows (the Crystal stand-in lists the report's data in grids), as "a|b|c".</summary>
    Public Function ViewerRows(viewer As Control) As List(Of String)
        Dim l As New List(Of String)
        Dim walk As Action(Of Control) = Nothing
        walk = Sub(c)
                   Dim g = TryCast(c, DataGridView)
                   If g IsNot Nothing Then
                       For Each r As DataGridViewRow In g.Rows
                           If Not r.IsNewRow Then l.Add(String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(x) If(x.Value Is Nothing, "", x.Value.ToString()))))
                       Next
                   End If
                   For Each ch As Control In c.Controls
                       walk(ch)
                   Next
               End Sub
        walk(viewer)
        Return l
    End Function

    ''' <summary>Saves a picture of the screen (Xvfb) for a person to look at.</summary>
    Public Sub Screenshot(path As String)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        Dim b = Screen.PrimaryScreen.Bounds
        Using bmp As New Drawing.Bitmap(b.Width, b.Height), g = Drawing.Graphics.FromImage(bmp)
            g.CopyFromScreen(0, 0, 0, 0, b.Size)
            bmp.Save(path, Drawing.Imaging.ImageFormat.Png)
        End Using
    End Sub

    ''' <summary>Runs an action on a machine of the given culture (dates and numbers as it writes them).</summary>
    Public Function InCulture(Of T)(name As String, action As Func(Of T)) As T
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
        Try
            Return action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Function

    ''' <summary>Runs an action while closing any dialog it opens, as the user's Cancel does (a folder dialog keeps the SelectedPath set beforehand).</summary>
    Public Function RunClosingDialogs(action As Action) As List(Of String)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If f.Modal AndAlso f.Visible AndAlso f.GetType().Name <> "MessageBoxForm" AndAlso f.GetType().Assembly Is GetType(Form).Assembly Then
                                            f.DialogResult = DialogResult.Cancel
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            Return Run(action)
        Finally
            closer.Stop()
            closer.Dispose()
        End Try
    End Function
End Module

Public Module Db
    Public ReadOnly Property ConnectionString As String
        Get
            Return ConfigurationManager.AppSettings.Get(0)
        End Get
    End Property

    ''' <summary>Reads the program's database; values are passed as @p0, @p1 ...</summary>
    Public Function Query(sql As String, ParamArray values() As Object) As DataTable
        Return QueryOn(ConnectionString, sql, values)
    End Function

    ''' <summary>Query on the cloud database (the second database on the stand-in) that Frm_Main names.</summary>
    Public Function CloudQuery(sql As String, ParamArray values() As Object) As DataTable
        Return QueryOn(Forms.Frm_Main.Connection_String_Cloud, sql, values)
    End Function

    Private Function QueryOn(connection As String, sql As String, values() As Object) As DataTable
        Using con As New SqlConnection(connection), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim dt As New DataTable
            con.Open()
            dt.Load(cmd.ExecuteReader())
            Return dt
        End Using
    End Function

    ''' <summary>A w x h picture for the item where Stock Update keeps it: STOCK_Directory &amp; ID &amp; "\" &amp; name.</summary>
    Public Sub NewPicture(stockId As Decimal, w As Integer, h As Integer)
        Dim folder = ConfigurationManager.AppSettings.Get("STOCK_Directory") & stockId & "\"
        IO.Directory.CreateDirectory(folder)
        Using bmp As New Drawing.Bitmap(w, h), ms As New IO.MemoryStream
            bmp.Save(ms, Drawing.Imaging.ImageFormat.Jpeg)
            IO.File.WriteAllBytes(folder & "pic.jpg", ms.ToArray())
        End Using
        Exec("update Stock set Image_File_Name='pic.jpg',Image_File_Directory=@p0 where id=@p1", folder & "pic.jpg", stockId)
    End Sub

    Public Sub Exec(sql As String, ParamArray values() As Object)
        ExecOn(ConnectionString, sql, values)
    End Sub

    ''' <summary>Exec on the cloud database.</summary>
    Public Sub CloudExec(sql As String, ParamArray values() As Object)
        ExecOn(Forms.Frm_Main.Connection_String_Cloud, sql, values)
    End Sub

    Private Sub ExecOn(connection As String, sql As String, values() As Object)
        Using con As New SqlConnection(connection), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Scalar(sql As String, ParamArray values() As Object) As Object
        Dim dt = Query(sql, values)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    ''' <summary>A name no earlier test run has used, so tests share the database without meeting.</summary>
    Public Function Unique(prefix As String) As String
        Return prefix & DateTime.Now.ToString("HHmmssfff")
    End Function
End Module

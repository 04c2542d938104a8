''' <summary>
''' Help > Compress Images: every JPEG picture in the chosen folder is stored again as a compressed JPEG
''' (Cls_Image_Compress_Save), under its own name, so the image folders the program fills stay small.
''' </summary>
Public Class Frm_Compress_Images

    Private Sub Frm_Compress_Images_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
    End Sub

    Private Sub B_Browse_Click(sender As Object, e As EventArgs) Handles B_Browse.Click
        Using dialog As New FolderBrowserDialog
            If dialog.ShowDialog() = DialogResult.OK Then T_Directory.Text = dialog.SelectedPath
        End Using
    End Sub

    Private Sub B_Compress_Click(sender As Object, e As EventArgs) Handles B_Compress.Click
        If T_Directory.Text = "" OrElse Not IO.Directory.Exists(T_Directory.Text) Then
            LocalizedMsgBox("Please select the images folder")
            Exit Sub
        End If

        Dim dt As New DataTable
        dt.Columns.Add("Image")
        dt.Columns.Add("Size Before", GetType(Long))
        dt.Columns.Add("Size After", GetType(Long))
        Dim Folder As String = IO.Path.GetFullPath(T_Directory.Text) & IO.Path.DirectorySeparatorChar
        For Each File_Name As String In IO.Directory.GetFiles(Folder)
            Dim Extension As String = IO.Path.GetExtension(File_Name).ToLower
            If Extension <> ".jpg" And Extension <> ".jpeg" Then Continue For
            Dim Before As Long = New IO.FileInfo(File_Name).Length
            Image_Compress_Save(File_Name, Folder, IO.Path.GetFileName(File_Name))
            dt.Rows.Add(IO.Path.GetFileName(File_Name), Before, New IO.FileInfo(File_Name).Length)
        Next
        DG.DataSource = dt
        L_Result.Text = dt.Rows.Count & " images compressed"
    End Sub
End Class

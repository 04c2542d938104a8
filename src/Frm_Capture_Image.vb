Imports System.Drawing.Imaging
Imports System.IO

''' <summary>
''' Camera screen. The camera is a device these machines do not have, so this is a plain stand-in:
''' the frame shown is a picture file the user picks (Pick Image) or, without one, a blank frame.
''' Capture saves the frame as a JPEG file and hands it to the form named in Receiver, the same way
''' that form's own Upload button does: its Directory (the file's path), File_Name and PB_Gallery
''' picture. The form then stores the picture in its own folder when it saves.
''' </summary>
Public Class Frm_Capture_Image
    ''' <summary>"User", "Therapist", "PO", "PO Update", "Stock Update" or "Consultation1" to "Consultation4".</summary>
    Public Receiver As String

    Private OpenFileDialog1 As New OpenFileDialog

    Private Sub Frm_Capture_Image_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        PB_Frame.Image = Blank_Frame()
    End Sub

    Private Function Blank_Frame() As Bitmap
        Dim frame As New Bitmap(640, 480)
        Using g As Graphics = Graphics.FromImage(frame)
            g.Clear(Color.White)
        End Using
        Return frame
    End Function

    Private Sub B_Pick_Image_Click(sender As Object, e As EventArgs) Handles B_Pick_Image.Click
        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            ' Read through memory so the picked file is not kept locked.
            Using ms As New MemoryStream(File.ReadAllBytes(OpenFileDialog1.FileName))
                PB_Frame.Image = New Bitmap(Image.FromStream(ms))
            End Using
        Catch
            Cls_Other_Functions.LocalizedMsgBox("The selected file is not an image")
        End Try
    End Sub

    Private Sub B_Capture_Click(sender As Object, e As EventArgs) Handles B_Capture.Click
        Dim File_Name As String = "Capture_" & Now.ToString("yyyyMMdd_HHmmssfff") & ".jpg"
        Dim Directory As String = Path.Combine(Path.GetTempPath(), File_Name)
        PB_Frame.Image.Save(Directory, ImageFormat.Jpeg)

        Select Case Receiver
            Case "User"
                Dim f = Open_Form(Of Frm_New_User)()
                If f IsNot Nothing Then f.Directory = Directory : f.File_Name = File_Name : Show_Picture(f.PB_Gallery1, Directory)
            Case "Therapist"
                Dim f = Open_Form(Of Frm_Setup_Therapist)()
                If f IsNot Nothing Then f.Directory = Directory : f.File_Name = File_Name : Show_Picture(f.PB_Gallery1, Directory)
            Case "PO Update"
                Dim f = Open_Form(Of Frm_Operations_Move_PO_To_Stock_Item_Update)()
                If f IsNot Nothing Then f.Directory = Directory : f.File_Name = File_Name : Show_Picture(f.PB_Gallery1, Directory)
            Case "Stock Update"
                Dim f = Open_Form(Of Frm_Operations_Stock_Update)()
                If f IsNot Nothing Then f.Directory = Directory : f.File_Name = File_Name : Show_Picture(f.PB_Gallery1, Directory)
            Case "PO"
                ' Both purchase-order screens send "PO"; the picture goes to the one that is open.
                Dim f1 = Open_Form(Of Frm_Operations_PO_New)()
                If f1 IsNot Nothing Then
                    f1.Directory = Directory : f1.File_Name = File_Name : Show_Picture(f1.PB_Gallery1, Directory)
                Else
                    Dim f2 = Open_Form(Of Frm_Operations_Purchase_Order)()
                    If f2 IsNot Nothing Then f2.Directory = Directory : f2.File_Name = File_Name : Show_Picture(f2.PB_Gallery1, Directory)
                End If
            Case "Consultation1", "Consultation2", "Consultation3", "Consultation4"
                Dim f = Open_Form(Of Frm_Client_Consultations)()
                If f IsNot Nothing Then
                    Select Case Receiver
                        Case "Consultation1" : f.Directory1 = Directory : f.File_Name1 = File_Name : Show_Picture(f.PB_Gallery1, Directory)
                        Case "Consultation2" : f.Directory2 = Directory : f.File_Name2 = File_Name : Show_Picture(f.PB_Gallery2, Directory)
                        Case "Consultation3" : f.Directory3 = Directory : f.File_Name3 = File_Name : Show_Picture(f.PB_Gallery3, Directory)
                        Case "Consultation4" : f.Directory4 = Directory : f.File_Name4 = File_Name : Show_Picture(f.PB_Gallery4, Directory)
                    End Select
                End If
        End Select
        Me.Close()
    End Sub

    ''' <summary>The open form of this type (its default instance or one made with New).</summary>
    Private Function Open_Form(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    Private Sub Show_Picture(ByVal PB As PictureBox, ByVal File_Path As String)
        Using ms As New MemoryStream(File.ReadAllBytes(File_Path))
            PB.BackgroundImage = New Bitmap(Image.FromStream(ms))
        End Using
        PB.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class

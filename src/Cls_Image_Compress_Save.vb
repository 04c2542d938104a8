Imports System.Drawing.Imaging
Imports System.IO

''' <summary>
''' Stores a picture the user picked (user photo, therapist, purchase order, stock item, consultation)
''' as a JPEG-compressed copy in the program's image folder.
''' </summary>
Public Module Cls_Image_Compress_Save
    Private Const JpegQuality As Long = 50L

    ''' <summary>
    ''' Saves sourcePath as JPEG at quality 50 to targetDirectory &amp; fileName (callers pass the
    ''' folder with its trailing separator, as they build the same path themselves). The source is
    ''' read into memory first, so it stays unlocked and may even be the target. The copy is written
    ''' through a FileStream: Mono maps a "\" in that path to a folder (MONO_IOMAP), while
    ''' Image.Save(path) hands the path to GDI+ unmapped (a file named "7\x.jpg" in the parent folder).
    ''' </summary>
    Public Sub Image_Compress_Save(ByVal sourcePath As String, ByVal targetDirectory As String, ByVal fileName As String)
        Dim target As String = targetDirectory & fileName
        Using source As New MemoryStream(File.ReadAllBytes(sourcePath))
            Using picture As Image = Image.FromStream(source)
                Dim jpeg As ImageCodecInfo = ImageCodecInfo.GetImageEncoders().First(Function(c) c.FormatID = ImageFormat.Jpeg.Guid)
                Using parameters As New EncoderParameters(1)
                    parameters.Param(0) = New EncoderParameter(Encoder.Quality, JpegQuality)
                    Using output As New FileStream(target, FileMode.Create)
                        picture.Save(output, jpeg, parameters)
                    End Using
                End Using
            End Using
        End Using
    End Sub
End Module

Public Class Frm_Compress_Images

End Class

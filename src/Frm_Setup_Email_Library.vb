Public Class Frm_Setup_Email_Library

End Class

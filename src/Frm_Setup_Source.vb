Public Class Frm_Setup_Source

End Class

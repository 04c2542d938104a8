Public Class Frm_Setup_Type_Service

End Class

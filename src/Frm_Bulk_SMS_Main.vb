Public Class Frm_Bulk_SMS_Main

End Class

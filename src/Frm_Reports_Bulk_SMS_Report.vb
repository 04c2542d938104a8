Public Class Frm_Reports_Bulk_SMS_Report

End Class

Public Class Frm_Reports_Helpers_Reminders

End Class

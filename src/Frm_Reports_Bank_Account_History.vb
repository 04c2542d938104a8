Public Class Frm_Reports_Bank_Account_History

End Class

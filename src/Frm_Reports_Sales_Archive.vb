Public Class Frm_Reports_Sales_Archive

End Class

Public Class Frm_Reports_Warehouses_Funds

End Class

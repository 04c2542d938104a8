Public Class Frm_Setup_Inventory_Warehouses

End Class

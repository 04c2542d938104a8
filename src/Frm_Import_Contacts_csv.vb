Public Class Frm_Import_Contacts_csv

End Class

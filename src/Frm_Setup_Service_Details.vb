Public Class Frm_Setup_Service_Details
    Public Service_ID As String
End Class

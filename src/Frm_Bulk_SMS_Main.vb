''' <summary>
''' The SEND SMS screen: picks who gets the SMS and opens the screen that sends it.
''' </summary>
Public Class Frm_Bulk_SMS_Main

    Private Sub Frm_Bulk_SMS_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
    End Sub

    Private Sub B_SMS_All_Click(sender As Object, e As EventArgs) Handles B_SMS_All.Click
        Cls_Common.CheckMinimized(Frm_Bulk_SMS_New)
        Frm_Bulk_SMS_New.Show()
    End Sub

    Private Sub B_SMS_Personalised_Click(sender As Object, e As EventArgs) Handles B_SMS_Personalised.Click
        Cls_Common.CheckMinimized(Frm_Bulk_SMS_Personalised_New)
        Frm_Bulk_SMS_Personalised_New.Show()
    End Sub

    Private Sub B_SMS_Other_Contacts_Click(sender As Object, e As EventArgs) Handles B_SMS_Other_Contacts.Click
        Cls_Common.CheckMinimized(Frm_Bulk_SMS_Other_Contacts_New)
        Frm_Bulk_SMS_Other_Contacts_New.Show()
    End Sub

    Private Sub B_SMS_Single_Client_Click(sender As Object, e As EventArgs) Handles B_SMS_Single_Client.Click
        Cls_Common.CheckMinimized(Frm_Bulk_SMS_Single_Client)
        Frm_Bulk_SMS_Single_Client.Show()
    End Sub

    Private Sub B_SMS_Call_Log_Click(sender As Object, e As EventArgs) Handles B_SMS_Call_Log.Click
        Cls_Common.CheckMinimized(Frm_Bulk_SMS_Call_Log)
        Frm_Bulk_SMS_Call_Log.Show()
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
End Class

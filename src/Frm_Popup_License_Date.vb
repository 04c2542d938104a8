''' <summary>
''' A topmost popup that collects a license renewal date and stores it in
''' Frm_Operations_New.License_Date; Button1 closes without storing anything.
''' </summary>
Public Class Frm_Popup_License_Date
    Private Sub Frm_Popup_License_Date_Load(sender As Object, e As EventArgs) Handles Me.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        Me.TopMost = True

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub B_Set_Price_Click(sender As Object, e As EventArgs) Handles B_Set_Price.Click

        ' Today has no time part, so picking today's date is rejected along with past dates, and
        ' only a later date is stored.
        If CDate(DTP_Renenwal_Date.Text) <= Today Then
            Cls_Other_Functions.LocalizedMsgBox("License Renewal Date should be in the future")
            Exit Sub
        Else
            Frm_Operations_New.License_Date = CDate(DTP_Renenwal_Date.Text)
            Me.Close()
        End If

    End Sub
End Class

' When loaded, the form passes itself to SwitchLanguage with Frm_Main.Default_Language, then to
' ControlCustomizer.LayoutConfigFromMain.
Imports System.Data.SqlClient
Imports DevExpress.Utils.Drawing
Imports System.Data.Common
Public Class Frm_Temp
    Private Sub Frm_Temp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
    End Sub
End Class

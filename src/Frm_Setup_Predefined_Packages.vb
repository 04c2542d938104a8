''' <summary>
''' Form whose load only applies the main form's language and layout settings.
''' </summary>
Public Class Frm_Setup_Predefined_Packages

    Private Sub Frm_Setup_Predefined_Packages_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
    End Sub
End Class

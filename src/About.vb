''' <summary>
''' Help > About: the program's name, version, copyright and description from its assembly (My.Application.Info).
''' </summary>
Public Class About

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ControlCustomizer.LayoutConfigFromMain(Me)
        L_Title.Text = My.Application.Info.ProductName
        L_Version.Text = "Version " & My.Application.Info.Version.ToString
        L_Copyright.Text = My.Application.Info.Copyright
        L_Description.Text = My.Application.Info.Description
    End Sub

    Private Sub B_OK_Click(sender As Object, e As EventArgs) Handles B_OK.Click
        Me.Close()
    End Sub
End Class

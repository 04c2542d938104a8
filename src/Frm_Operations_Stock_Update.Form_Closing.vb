' Hooks the form's closing event with a handler that takes no action.
Imports System.Data.OleDb
Partial Public Class Frm_Operations_Stock_Update
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form closes normally because e.Cancel is left unchanged.
    ''' </summary>
    Private Sub Frm_Operations_Stock_Update_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

End Class

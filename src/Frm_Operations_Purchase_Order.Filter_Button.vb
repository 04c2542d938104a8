Partial Public Class Frm_Operations_Purchase_Order
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filter: Load_Grid narrows the lines to the text in T_Filter (description or Choice2).
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Load_Grid()
    End Sub
End Class

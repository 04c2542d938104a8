Partial Class Frm_Operations_Stock_Transfer

    Private Sub B_CLose_Click(sender As Object, e As EventArgs) Handles B_CLose.Click
        Me.Close()
    End Sub
End Class

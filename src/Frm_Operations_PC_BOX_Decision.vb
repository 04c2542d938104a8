Public Class Frm_Operations_PC_BOX_Decision
    Private Sub Frm_Operations_PC_BOX_Decision_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)
        Me.TopMost = True


    End Sub

    Private Sub B_Select_Click(sender As Object, e As EventArgs) Handles B_Select.Click
        ' An empty (or unreadable) quantity ordered is one, as the sale screen takes an empty one.
        If Not IsNumeric(T_QTY_Ordered.Text) Then T_QTY_Ordered.Text = "1"
        If RB_PIECES.Checked = True Then
            ' An item without a pack size cannot be sold by the piece.
            If Val(T_QTY_PACK.Text) = 0 Then Cls_Other_Functions.LocalizedMsgBox("Qty in Pack is mandatory ") : Exit Sub
            ' Pieces become boxes, rounded to three decimals: 10 pieces at 12 per pack gives
            ' 0.833.
            Frm_Operations_New.T_Item_Qty.Text = Math.Round(CDbl(T_QTY_Ordered.Text) / CDbl(T_QTY_PACK.Text), 3)
        Else
            Frm_Operations_New.T_Item_Qty.Text = T_QTY_Ordered.Text
        End If


        ' Runs after the quantity is written, so the refresh sees it.
        Frm_Operations_New.Order_Main_Grid()
        Frm_Operations_New.con.ConnectionString = Configuration.ConfigurationManager.AppSettings.Get("Connectionstring")

        Me.Close()
    End Sub

End Class

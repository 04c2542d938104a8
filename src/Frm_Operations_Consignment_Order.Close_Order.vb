' Closes a consignment order from the order screen. The code first checks the detail grid and the
' pending-submission grid, then asks for a Yes/No confirmation. It then marks the order closed in
' Consignment_Order_Main. Only after that update matches a row does it copy the order's
' identifiers, client data, totals and notification choices onto the closing form. Finally it
' shows that form and closes this one.
Imports System.Data.SqlClient

Partial Public Class Frm_Operations_Consignment_Order
    Inherits System.Windows.Forms.Form

    Private Sub B_Close_Order_Click(sender As Object, e As EventArgs) Handles B_Close_Order.Click
        ' A detail grid with exactly one row is treated as an empty order, and closing is refused.
        If DG_Details.RowCount = 1 Then
            Cls_Other_Functions.LocalizedMsgBox("You Can't Close and empty Order")
            Exit Sub
        End If
        ' More than one row in the submission grid means items are still waiting to be submitted,
        ' so closing is blocked until they are.
        If DG_Submit_Order.RowCount > 1 Then
            Cls_Other_Functions.LocalizedMsgBox("You Have Pending Order for submission")
            Exit Sub
        End If
        Dim result As Object
        ' vbDefaultButton2 makes No the default, so pressing Enter cancels the close.
        result = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Close Order #" & O_ID & " ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Delete !")
        If result = vbYes Then
            ' Only an open order ('0') with this ID and date is updated. If no row matches, the
            ' closing screen is not opened.
            sql = " Update Consignment_Order_Main set A_ID=@A_ID,Col_ID=@Col_ID,C_ID=@C_ID,O_status ='1' " _
                  & "where O_ID =@O_ID  and O_date=@O_date and O_status='0'"
            cmd = New SqlCommand(sql, con)
            ' If(x, "") sends an empty string for any field that is Nothing, so every parameter is
            ' given a value.
            cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
            cmd.Parameters.AddWithValue("@Col_ID", If(Col_ID, ""))
            cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
            cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
            cmd.Parameters.AddWithValue("@O_date", If(Entry_date, ""))
            ' The connection is closed even if ExecuteNonQuery throws; nothing is handed over then.
            con.Open()
            Dim rows As Integer
            Try
                rows = cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try
            ' Zero affected rows means no open order matched this ID and date, for example because
            ' it was already closed.
            If rows = 0 Then
                Cls_Other_Functions.LocalizedMsgBox("Order #" & O_ID & " is already closed or could not be found")
                Exit Sub
            End If
            ' The fidelity remark is filled in only for a discount other than "" or "0". For
            ' example, "5" sets it.
            If Client_Discount <> "" And Client_Discount <> "0" Then Frm_Operations_Close_Consignment_Order.T_Remarks.Text = "Fidelity Client Discount"
            ' The closing form receives "0" for an empty A_ID, while the update above stored the
            ' empty string.
            If A_ID = "" Then A_ID = "0"
            Frm_Operations_Close_Consignment_Order.A_ID = A_ID
            Frm_Operations_Close_Consignment_Order.Col_Id = Col_ID
            Frm_Operations_Close_Consignment_Order.T_O_ID.Text = O_ID
            Frm_Operations_Close_Consignment_Order.T_Entry_Date.Text = Entry_date
            Frm_Operations_Close_Consignment_Order.Client = T_Client_Name.Text
            Frm_Operations_Close_Consignment_Order.Client_Room = Client_Room
            Frm_Operations_Close_Consignment_Order.L_Before_Discount.Text = L_Before_Discount.Text
            Frm_Operations_Close_Consignment_Order.Before_Discount = Before_Discount
            Frm_Operations_Close_Consignment_Order.T_Operation_Day.Text = Operation_Day
            Frm_Operations_Close_Consignment_Order.T_Operation_Day_Order_ID.Text = Operation_Day_Order_ID
            Frm_Operations_Close_Consignment_Order.T_Shift_ID.Text = Shift_ID
            If CB_Send_SMS.Checked = True Then
                Frm_Operations_Close_Consignment_Order.CB_Send_SMS.Checked = True
            End If
            If CB_Send_Email.Checked = True Then
                Frm_Operations_Close_Consignment_Order.CB_Send_Email.Checked = True
            End If
            ' "Report" and "M" are passed on to the closing form and receiver is then cleared. Any
            ' other value leaves the closing form's Receiver as it was.
            If receiver = "Report" Then
                Frm_Operations_Close_Consignment_Order.Receiver = "Report"
                receiver = ""
            ElseIf receiver = "M" Then
                Frm_Operations_Close_Consignment_Order.Receiver = "M"
                Frm_Operations_Close_Consignment_Order.T_Operation_Day.Text = Operation_Day
                Frm_Operations_Close_Consignment_Order.T_Operation_Day_Order_ID.Text = Operation_Day_Order_ID
                Frm_Operations_Close_Consignment_Order.T_Shift_ID.Text = Shift_ID
                receiver = ""
            End If
            Frm_Operations_Close_Consignment_Order.C_ID = C_ID
            If receiver = "M" Then
                Frm_Operations_Close_Consignment_Order.Receiver = "M"
            End If
            ' Every field of the closing form is set before it is shown. This form is then closed.
            Frm_Operations_Close_Consignment_Order.Show()
            Me.Close()
        End If
    End Sub
End Class

' Looks up an order typed into T_O_Number when Enter is pressed. It fills the order panel's labels
' and delivery fields from a joined Product and Clients query, and stores the client's name, ID
' and mobile in form-level variables. The sql, cmd, adp and con fields are shared, so each lookup
' opens and closes con itself. Label double-clicks open other forms. The three general counters
' load a config value into Input_Trigger before calling Counter_Double_Click_Trigger, which reads
' it.
Imports System.Data.SqlClient
Imports System.Configuration
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    '=============Global variable

    Private Sub T_O_Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_O_Number.KeyPress
        ' Character code 13 is carriage return, so a lookup runs only when Enter is pressed.
        If Asc(e.KeyChar) = 13 Then
            Try
                Dim dt_temp As DataTable
                Dim Param_Value As String = ""

                ' This check comes before the "R" branch because "RO..." also starts with "R". For
                ' example, "RO123" is matched whole against ref_number, while "R45" goes to the
                ' next branch. A mixed-case "Ro" also falls to the next branch.
                If T_O_Number.Text.StartsWith("RO") Or T_O_Number.Text.StartsWith("ro") Then
                    Temp_ID = T_O_Number.Text
                    ' get the ID of the order separately
                    sql = "select id from product where ref_number = @Value "
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Value", Temp_ID)
                    adp = New SqlDataAdapter(cmd)
                    Dim Dt_Temp_ID As DataTable = New DataTable
                    con.Open()
                    ' ExecuteNonQuery runs the select once more before Fill runs it again, and
                    ' only Fill's rows are kept.
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(Dt_Temp_ID)
                    con.Close()

                    ' Rows(0) throws when no order has this reference, and the Catch then reports
                    ' the order as missing. Temp_ID becomes the numeric id, though the main query
                    ' below still matches on Ref_Number.
                    Temp_ID = Dt_Temp_ID.Rows(0).ItemArray(0).ToString
                    '==================================================================
                    sql = "Select status,C.Name,C.Account_Balance,Type,Total_Selling_Price,Delivery_Status,Delivered_To,Delivered_By,Delivered_Time,Delivery_Notes,Paid_Amount,C.ID,C.Mobile FROM   Product o, Clients C  where Client_ID = C.ID and O.Ref_Number = @Value "
                    Param_Value = T_O_Number.Text
                ElseIf T_O_Number.Text.StartsWith("R") Or T_O_Number.Text.StartsWith("r") Then
                    ' The leading letter is dropped, so "r45" gives "45", which is compared with
                    ' O.ID.
                    Temp_ID = T_O_Number.Text.Substring(1)
                    sql = "Select status,C.Name,C.Account_Balance,Type,Total_Selling_Price,Delivery_Status,Delivered_To,Delivered_By,Delivered_Time,Delivery_Notes,Paid_Amount,C.ID,C.Mobile FROM   Product o, Clients C  where Client_ID = C.ID and O.ID = @Value "
                    Param_Value = T_O_Number.Text.Substring(1).ToString
                End If
                ' If the text starts with neither prefix, sql keeps whatever value the shared
                ' field last held and @Value is an empty string.
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", Param_Value)
                adp = New SqlDataAdapter(cmd)
                dt_temp = New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt_temp)
                con.Close()
                ' Values are read from the grid by column position, so the column order in the
                ' SELECT decides which label gets which value. Index 10 (Paid_Amount) is not shown
                ' anywhere. With zero rows, Item(0, 0) throws and the Catch handles it.
                DG_Temp.DataSource = dt_temp
                L_O_Status.Text = "Status: " & DG_Temp.Item(0, 0).Value.ToString
                L_O_Client.Text = "Client: " & DG_Temp.Item(1, 0).Value.ToString
                Client_Name = DG_Temp.Item(1, 0).Value.ToString
                L_O_Balance.Text = "Balance: " & DG_Temp.Item(2, 0).Value.ToString
                L_O_Type.Text = "Type: " & DG_Temp.Item(3, 0).Value.ToString
                L_O_Total.Text = "Total: " & DG_Temp.Item(4, 0).Value.ToString
                L_O_Delivery_Status.Text = "Delivery Status: " & DG_Temp.Item(5, 0).Value.ToString
                T_O_D_Delivered_To.Text = DG_Temp.Item(6, 0).Value.ToString
                L_O_D_Delivered_By.Text = "Delivered By: " & DG_Temp.Item(7, 0).Value.ToString
                L_O_D_Delivery_Time.Text = "Delivered Date/Time: " & DG_Temp.Item(8, 0).Value.ToString
                T_O_D_Notes.Text = DG_Temp.Item(9, 0).Value.ToString

                Client_ID = DG_Temp.Item(11, 0).Value.ToString
                Mobile = DG_Temp.Item(12, 0).Value.ToString

                ' A pending delivery hides the delivered-by and time labels and clears the
                ' delivery text boxes. P_O_Delivery.Enabled is left unchanged in this branch.
                If DG_Temp.Item(5, 0).Value.ToString = "Pending" Then
                    L_O_D_Delivered_By.Visible = False 'disappear delivery time and delivery person
                    L_O_D_Delivery_Time.Visible = False
                    T_O_D_Delivered_To.Clear()
                    T_O_D_Notes.Clear()
                Else


                    L_O_D_Delivered_By.Visible = True
                    L_O_D_Delivery_Time.Visible = True
                    ' Outside the pending case, the delivery panel is editable only when the login
                    ' form's access right is "1" or "2".
                    If Frm_Login.T_Access_Right.Text = "1" Or Frm_Login.T_Access_Right.Text = "2" Then
                        P_O_Delivery.Enabled = True
                    Else
                        P_O_Delivery.Enabled = False
                    End If

                End If



                P_O_Delivery.Visible = True
                L_O_Status.Visible = True
                L_O_Client.Visible = True
                L_O_Balance.Visible = True
                L_O_Type.Visible = True
                L_O_Total.Visible = True
                L_O_Delivery_Status.Visible = True
                ' Clearing the input and moving focus to B_O_Close readies the form for the next
                ' lookup.
                T_O_Number.Clear()
                B_O_Close.Focus()
            Catch
                ' Any exception, not only an empty result, closes the connection and is reported
                ' as a missing order.
                con.Close()
                MsgBox("Order doesn't exist")
            End Try
        End If
    End Sub


    Private Sub T_O_D_Delivered_To_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_O_D_Delivered_To.KeyPress
        ' Character code 39 is the apostrophe; marking it handled stops it from being typed into
        ' the box.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' The notes box blocks the apostrophe in the same way as the delivered-to box.
    ''' </summary>
    Private Sub T_O_D_Notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_O_D_Notes.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub





    Private Sub L_Open_Orders_DoubleClick(sender As Object, e As EventArgs) Handles L_Open_Orders.DoubleClick
        Frm_LookUp_Orders.Show()
    End Sub

    Private Sub L_Unpaid_Orders_DoubleClick(sender As Object, e As EventArgs) Handles L_Unpaid_Orders.DoubleClick
        Frm_Lookup_Order_Payment.Show()
    End Sub

    Private Sub L_Pending_SMS_DoubleClick(sender As Object, e As EventArgs) Handles L_Pending_SMS.DoubleClick
        Frm_Bulk_SMS_Reprocess_Pending.Show()
    End Sub

    Private Sub L_General_1_DoubleClick(sender As Object, e As EventArgs) Handles L_General_1.DoubleClick
        ' AppSettings.Get returns Nothing when the key is absent, and then no branch in
        ' Counter_Double_Click_Trigger matches.
        Input_Trigger = ConfigurationManager.AppSettings.Get("Main Screen Counter General1")
        Counter_Double_Click_Trigger()
    End Sub

    Private Sub L_General_2_DoubleClick(sender As Object, e As EventArgs) Handles L_General_2.DoubleClick
        Input_Trigger = ConfigurationManager.AppSettings.Get("Main Screen Counter General2")
        Counter_Double_Click_Trigger()
    End Sub

    Private Sub L_General_3_DoubleClick(sender As Object, e As EventArgs) Handles L_General_3.DoubleClick
        Input_Trigger = ConfigurationManager.AppSettings.Get("Main Screen Counter General3")
        Counter_Double_Click_Trigger()
    End Sub

    ''' <summary>
    ''' Input_Trigger is compared with fixed names using exact, case-sensitive text, and any value
    ''' that matches none of them opens nothing.
    ''' </summary>
    Sub Counter_Double_Click_Trigger()


        If Input_Trigger = "Birthday_Reminder" Then
            Frm_Bulk_SMS_Birthday_New.Show()
        ElseIf Input_Trigger = "Helper_Reminders" Then
            Frm_Reports_Helpers_Reminders.Show()
        ElseIf Input_Trigger = "Stock_Expiry" Then
            Frm_Reports_Stock_Expiry_Log.Show()
        ElseIf Input_Trigger = "Scheduled_Tasks" Then
            Frm_Operations_Scheduled_Tasks_Management.Show()
        ElseIf Input_Trigger = "License_Renewal" Then
            Frm_Reports_Licenses_Alert.Show()
        ElseIf Input_Trigger = "Minimum QTY" Then
            ' The checkbox is set before Show, and the load is called directly with Nothing
            ' arguments, so the stock report first appears already filtered to minimum quantity.
            Frm_Reports_Stock.CB_Minimum_Qty.Checked = True
            Frm_Reports_Stock.Show()
            Frm_Reports_Stock.B_Load_Click(Nothing, Nothing)

        End If
    End Sub

    Private Sub BP_Dashboard_MouseEnter(sender As Object, e As EventArgs) Handles BP_Dashboard.MouseEnter
        L_My_Dashboard.Visible = True
        ' The caption is left-aligned with the button, 5 pixels below its bottom edge. For
        ' example, a button at Y 10 with height 40 puts the label at Y 55.
        L_My_Dashboard.Location = New Point(BP_Dashboard.Location.X, BP_Dashboard.Location.Y + BP_Dashboard.Height + 5)
    End Sub

    Private Sub BP_Dashboard_MouseLeave(sender As Object, e As EventArgs) Handles BP_Dashboard.MouseLeave
        L_My_Dashboard.Visible = False

    End Sub

    ''' <summary>
    ''' The refresh caption uses the same placement, shown only while the pointer is over the
    ''' button.
    ''' </summary>
    Private Sub BP_Refresh_MouseEnter(sender As Object, e As EventArgs) Handles BP_Refresh.MouseEnter
        L_Refresh.Visible = True
        L_Refresh.Location = New Point(BP_Refresh.Location.X, BP_Refresh.Location.Y + BP_Refresh.Height + 5)
    End Sub

    Private Sub BP_Refresh_MouseLeave(sender As Object, e As EventArgs) Handles BP_Refresh.MouseLeave
        L_Refresh.Visible = False
    End Sub
End Class

''' <summary>
''' Mirrors the appointment-setting form onto a second display. On load it moves itself to another
''' monitor if one exists, and a timer then keeps copying the client name, detail rows, a price
''' total and the free-session notice from Frm_Appointment_Set.
''' </summary>
Public Class Frm_Display_Screen_Appointment

    Private Sub Frm_Display_Screen_Appointment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        Timer1.Start()

        ' With two or more monitors, the form fills the working area of the screen at index 1.
        ' With only one, it opens centred.
        If System.Windows.Forms.Screen.AllScreens.Length > 1 Then
            Dim s As System.Windows.Forms.Screen = System.Windows.Forms.Screen.AllScreens(1)
            Me.StartPosition = FormStartPosition.Manual
            Me.Location = s.WorkingArea.Location
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.StartPosition = FormStartPosition.CenterScreen
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        L_Name.Text = Frm_Appointment_Set.T_Client_Name.Text
        Dim dt As DataTable = Frm_Appointment_Set.DG_Details.DataSource
        If (dt IsNot Nothing) Then
            ' Binding a copy keeps this grid from sharing rows with the source table.
            DG.DataSource = dt.Copy()
        End If
        ' Any error here, such as a missing column, skips the rest of the block and leaves the
        ' previous total text in place.
        Try
            DG.Columns(0).Visible = False
            DG.Columns("ID").Visible = False
            DG.Columns("id1").Visible = False
            Dim i As Integer = 0
            Dim tot As Double = 0
            ' The last grid row is left out of the sum, so prices of 20 and 35 give "TOTAL $55".
            Do While i < DG.Rows.Count - 1

                tot += DG.Item("Price", i).Value
                i += 1
            Loop

            L_TOTAL.Text = "TOTAL $" & tot
        Catch

        End Try

        If Frm_Appointment_Set.L_Free_Session.Visible = True And Frm_Appointment_Set.L_Free_Session.Text = "Client Is Eligible for a Free Session" Then
            L_FREE.Text = "FREE SESSION   جلسة مجانية"
            L_FREE.Visible = True
        Else
            L_FREE.Visible = Frm_Appointment_Set.L_Free_Session.Visible
            ' The eligibility text itself is never copied here, so L_FREE keeps its earlier text
            ' in that case.
            If Frm_Appointment_Set.L_Free_Session.Text <> "Client Is Eligible for a Free Session" Then
                L_FREE.Text = Frm_Appointment_Set.L_Free_Session.Text
            End If

        End If

    End Sub
End Class

' When the form closes without a save, soft-deletes a newly created appointment row under the
' SYSTEM user, then clears Source_Receiver and closes the appointment display screen.
Partial Public Class Frm_Appointment_Set
    Inherits System.Windows.Forms.Form

    Private Sub Frm_Appointments_Set_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Only an unsaved new record (save not 1, new_flag 1) is flagged deleted, not removed.
            If save <> 1 Then
                If new_flag = 1 Then
                    sql = " update Appointment_Details set delete_flag='1', Delete_User='SYSTEM',Delete_Date =@Delete_Date where A_id=@A_ID"
                    cmd = New SqlClient.SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                    ' A null A_ID is sent as an empty string.
                    cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
                    con.Open()
                    cmd.CommandTimeout = 360
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If

            End If
            ' Also cleared in the Catch block if the update throws.
            Me.Source_Receiver = ""
        Catch ex As Exception
            Me.Source_Receiver = ""
            System.Windows.Forms.MessageBox.Show(ex.Message)
        Finally
            ' Closes the connection if the update threw after opening it.
            If con IsNot Nothing AndAlso con.State <> System.Data.ConnectionState.Closed Then con.Close()
        End Try
        ' Runs even after errors, since the Catch does not rethrow.
        Frm_Display_Screen_Appointment.Close()
    End Sub

End Class

' Handles the main form's closing. When no user switch is under way, it asks the user to confirm
' the exit. On the machine whose name matches Frm_LOGO.Server_NAME, it also offers a backup. It
' then writes any changed layout or language setting back to the Users row of the logged-in user,
' and closes Frm_LOGO. During a user switch it only shows Frm_Login again.
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports DPFP
Imports DPFP.Capture
Imports DPFP.Verification
Imports DPFP.Processing
Imports System.Security.Cryptography
Imports AForge.Video.DirectShow

Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.Win32
Imports System.Web
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Native
Imports Newtonsoft.Json

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    Private Sub Frm_Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Switch_User_Flag = 0 Then
            Dim Fullcomputername = My.Computer.Name
            If (MessageBox.Show("Are you Sure you want to exit?", "Exit Confirmaiton", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes) Then
                If Fullcomputername = Frm_LOGO.Server_NAME Then
                    If (MessageBox.Show("Do you want to perfrom system backup?", "Exit Confirmaiton", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes) Then
                        L_Backup.Visible = True
                        Backup()
                    End If
                End If
                ' And binds tighter than Or, so the update runs when either value is non-empty and
                ' differs from Frm_Login's copy. For example, an unchanged layout with language
                ' "EN" against "AR" still writes both columns.
                If Layout_Template_ID <> Frm_Login.Layout_Template_ID And Layout_Template_ID <> "" Or Default_Language <> Frm_Login.Default_Language And Default_Language <> "" Then

                    sql = " Update Users Set Layout_Template_ID =@Layout_Template_ID ,Default_Language =@Default_Language
                    where user_name=@user_name"
                    cmd = New SqlClient.SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Layout_Template_ID", Layout_Template_ID)
                    cmd.Parameters.AddWithValue("@Default_Language", Default_Language)
                    cmd.Parameters.AddWithValue("@user_name", Frm_Login.T_USER.Text)
                    Try
                        con.Open()
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    Finally
                        ' The shared connection is closed even if the update fails. The error is
                        ' only shown to the user, so closing goes on.
                        con.Close()
                    End Try
                End If

                Frm_LOGO.Close()
            Else
                ' Cancelling here keeps the form open.
                e.Cancel = True
            End If
        Else
            Frm_Login.Visible = True
        End If
    End Sub

End Class

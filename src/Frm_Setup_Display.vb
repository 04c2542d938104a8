' Lets the user view and edit six text lines stored in the Display table. On load the form
' localizes and lays itself out, creates one shared connection and calls Load_Details.
' Load_Details reads the table into DG1 and copies the first row into the six boxes. Each box
' blocks apostrophe keystrokes. Save asks for confirmation, writes the boxes back with a
' parameterized update, and closes the form only if the update succeeds.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Setup_Display
    ''' <summary>
    ''' These fields are shared by Load_Details and B_Save_Click, and each method builds a fresh
    ''' command and overwrites them before use.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub B_Cancel_Click(sender As Object, e As EventArgs) Handles B_Cancel.Click
        Me.Close()
    End Sub

    Private Sub Frm_Setup_Display_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        ' Load_Details and B_Save_Click both use con, so it must be created here first; its
        ' connection string is the first value under appSettings, so that entry's position in the
        ' config file matters.
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Load_Details()
    End Sub

    Public Sub Load_Details()

        Try

            sql = " select Line1,Line2,Line3,Line4,line5,Line6 from Display"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)

            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            ' After this point, columns are read by position, 0 to 5 following the select order
            ' Line1 to Line6, and only row 0 is used.
            DG1.DataSource = dt

            ' If Display has no rows this throws; the Catch reports it, leaves the boxes as they
            ' were and turns off Save. A NULL column gives an empty string.
            T_Line1.Text = DG1.Item(0, 0).Value.ToString
            T_Line2.Text = DG1.Item(1, 0).Value.ToString
            T_Line3.Text = DG1.Item(2, 0).Value.ToString
            T_Line4.Text = DG1.Item(3, 0).Value.ToString
            T_Line5.Text = DG1.Item(4, 0).Value.ToString
            T_Line6.Text = DG1.Item(5, 0).Value.ToString
            B_Save.Enabled = True
        Catch ex As Exception
            ' Disabling Save stops the user from writing back boxes that were never filled from
            ' the table.
            B_Save.Enabled = False
            Cls_Other_Functions.LocalizedMsgBox(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub T_Line1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Line1.KeyPress
        ' Character code 39 is the apostrophe; that key is swallowed, and every other key passes
        ' through unchanged. The same check repeats for all six boxes.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Line2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Line2.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Line3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Line3.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Line4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Line4.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Line5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Line5.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Line6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Line6.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click

        Dim msg As Object = "Are you sure you want to Update the Display ?"
        ' The dialog shows Yes and No buttons with the critical icon, and No is the default, so
        ' pressing Enter cancels.
        Dim style As Object = vbYesNo + vbCritical + vbDefaultButton2
        Dim title As Object = "Confirm Update !"    ' Title.
        Dim response As Object = Cls_Other_Functions.LocalizedMsgBox(CStr(msg), CType(CInt(style), MsgBoxStyle), CStr(title))   ' Display message box.
        If response = MsgBoxResult.Yes Then ' User chose Yes.
            ' With no WHERE clause, the same six values are written to every row in Display.
            sql = "Update Display set Line1=@Line1, Line2=@Line2,Line3=@Line3, Line4=@Line4,Line5=@Line5,Line6=@Line6 "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Line1", T_Line1.Text)
            cmd.Parameters.AddWithValue("@Line2", T_Line2.Text)
            cmd.Parameters.AddWithValue("@Line3", T_Line3.Text)
            cmd.Parameters.AddWithValue("@Line4", T_Line4.Text)
            cmd.Parameters.AddWithValue("@Line5", T_Line5.Text)
            cmd.Parameters.AddWithValue("@Line6", T_Line6.Text)
            Try
                con.Open()
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                Cls_Other_Functions.LocalizedMsgBox(ex.Message)
                ' On failure the form stays open with the user's text, and Finally still closes
                ' the connection before leaving.
                Exit Sub
            Finally
                con.Close()
            End Try
            Cls_Other_Functions.LocalizedMsgBox("Updated Sucessfully")
            Me.Close()
        End If

    End Sub
End Class

' An admin settings form that, on load, shows configuration values held on Frm_Main and fills a
' list of sales sources from Setup_Source. Each button or toggle then writes one setting back to
' TJS_Config and copies the same value onto Frm_Main, so the running app and the table stay in
' step. Every handler shares one connection that is created in the Load handler, so Load must run
' before any handler. Each handler opens the connection, runs one statement and closes it again.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Admin_Portal
    ''' <summary>
    ''' Each handler overwrites these form-level fields, and no handler relies on a value left by an
    ''' earlier one.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub B_Update_Dynamic_Print_Layout_Click(sender As Object, e As EventArgs) Handles B_Update_Dynamic_Print_Layout.Click
        Dim msg As String
        If CB_Dynamic_Print_out.Checked = True Then
            ' This update has no WHERE clause, so it changes every row of TJS_Config. The
            ' settings are kept as the strings '1' and '0', matching the values held on Frm_Main.
            sql = "Update TJS_Config Set Dynamic_Print_Layouts='1'  "
            msg = "Enabled"
            ' Frm_Main is set before the table is written, so the in-memory value changes even if
            ' the update then fails.
            Frm_Main.Dynamic_Print_Layouts = "1"
        Else
            sql = "Update TJS_Config Set Dynamic_Print_Layouts='0'  "
            msg = "Disabled"
            Frm_Main.Dynamic_Print_Layouts = "0"
        End If

        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        MsgBox("Dynamic Print Layouts has been  " & msg & " !" & vbNewLine & "Restart the App to take effect")
    End Sub

    Private Sub Frm_Admin_Portal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        ' The connection string is the first appSettings entry by position, so the order of keys
        ' in the config file decides which value is used.
        con = New SqlConnection With {.ConnectionString = ConfigurationManager.AppSettings.Get(0)}

        ' Trim lets a stored value with padding spaces still match "1". Any other value, including
        ' an empty one, leaves the box unchecked.
        If Frm_Main.Dynamic_Print_Layouts.Trim = "1" Then
            CB_Dynamic_Print_out.Checked = True
        Else
            CB_Dynamic_Print_out.Checked = False
        End If
        T_Service_Print_Count.Text = Frm_Main.Service_Print_Count.Trim

        T_Invoice_Print_Count.Text = Frm_Main.Invoice_Print_Count.Trim
        sql = "Select Source
        FROM Setup_Source 
            Order by Source asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        CB_DEFAULT_Sales_Source.DataSource = dt
        CB_DEFAULT_Sales_Source.DisplayMember = dt.Columns("Source").ToString
        CB_DEFAULT_Sales_Source.ValueMember = dt.Columns("Source").ToString
        ' Clearing the selection undoes the automatic pick of the first row. The saved source is
        ' then put in through Text, which selects the matching item when one is in the list.
        CB_DEFAULT_Sales_Source.SelectedIndex = -1

        Dim s As String = Frm_Main.Default_Sales_Source
        CB_DEFAULT_Sales_Source.Text = Frm_Main.Default_Sales_Source
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The value is passed as a parameter rather than joined into the SQL text. Like the other
        ' updates, it has no WHERE clause and so sets the column on every row.
        sql = "Update TJS_Config Set Default_Sales_Source=@Source  "
        Frm_Main.Default_Sales_Source = CB_DEFAULT_Sales_Source.Text
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Source", CB_DEFAULT_Sales_Source.Text)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        MsgBox("Default Sales Source has been updated Successfully")
    End Sub

    ''' <summary>
    ''' Each toggle writes as soon as it changes, with no separate save step. Load does not set
    ''' these toggles from Frm_Main.
    ''' </summary>
    Private Sub TG_Extra_Therapist_Toggled(sender As Object, e As EventArgs) Handles TG_Extra_Therapist.Toggled
        Dim msg As String
        If TG_Extra_Therapist.IsOn = True Then
            sql = "Update TJS_Config Set Extra_Therapist='1'  "
            msg = "ON"
            Frm_Main.Extra_Therapist = "1"
        Else
            sql = "Update TJS_Config Set Extra_Therapist='0'  "
            msg = "OFF"
            Frm_Main.Extra_Therapist = "0"
        End If

        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        MsgBox("Extra Therapist Feature Updated to " & msg & " !" & vbNewLine & "Restart the App to take effect")
    End Sub
    Private Sub TG_Disable_Appointment_Service_List_Toggled(sender As Object, e As EventArgs) Handles TG_Disable_Appointment_Service_List.Toggled
        Dim msg As String
        If TG_Disable_Appointment_Service_List.IsOn = True Then
            sql = "Update TJS_Config Set Disable_Appointment_Service_List='1'  "
            msg = "ON"
            Frm_Main.Disable_Appointment_Service_List = "1"
        Else
            sql = "Update TJS_Config Set Disable_Appointment_Service_List='0'  "
            msg = "OFF"
            Frm_Main.Disable_Appointment_Service_List = "0"
        End If

        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        MsgBox("Disable Appointment Service List to " & msg & " !" & vbNewLine & "Restart the App to take effect")
    End Sub

    Private Sub B_Service_Print_Count_Click(sender As Object, e As EventArgs) Handles B_Service_Print_Count.Click
        ' Only an empty box is skipped. Any other text, such as "2", is stored exactly as typed
        ' and copied to Frm_Main.
        If Not T_Service_Print_Count.Text = "" Then


            sql = "Update TJS_Config Set Service_Print_Count= @Count  "
            Frm_Main.Service_Print_Count = T_Service_Print_Count.Text

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Count", T_Service_Print_Count.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("Updated Successfully")
        End If


    End Sub

    Private Sub B_Invoice_Print_Count_Click(sender As Object, e As EventArgs) Handles B_Invoice_Print_Count.Click
        ' Follows the same rule as the service count, but for the invoice column and the matching
        ' Frm_Main value.
        If Not T_Invoice_Print_Count.Text = "" Then

            sql = "Update TJS_Config Set Invoice_Print_Count= @Count  "
            Frm_Main.Invoice_Print_Count = T_Invoice_Print_Count.Text

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Count", T_Invoice_Print_Count.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("Updated Successfully")
        End If
    End Sub
End Class

Imports System.Configuration
Imports System.Data.SqlClient

''' <summary>
''' Sales archive (Manager Reports > Sales Archive): runs the query kept in TJS_Config.Sales_Archive_Query
''' (read into Frm_Main.Sales_Archive_Query, set from DRASATEC_Maintenance) and shows its rows. The
''' chosen dates go with it as @From and @To for a query that filters on them.
''' </summary>
Public Class Frm_Reports_Sales_Archive
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Reports_Sales_Archive_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub B_Load_Click(sender As Object, e As EventArgs) Handles B_Load.Click
        If Frm_Main.Sales_Archive_Query Is Nothing OrElse Frm_Main.Sales_Archive_Query.Trim = "" Then
            LocalizedMsgBox("Sales archive query is not set")
            Exit Sub
        End If
        cmd = New SqlCommand(Frm_Main.Sales_Archive_Query, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        adp.Fill(dt)
        DG.DataSource = dt
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class

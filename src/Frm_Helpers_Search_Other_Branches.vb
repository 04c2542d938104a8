Imports System.Data.SqlClient
''' <summary>
''' Looks up a client's helper operations in the other branches, on the cloud database
''' (Frm_Main.Connection_String_Cloud). The client is picked through LookUp "Helpers Operations
''' Client Filter Cloud", which sets Client_ID_Filter and calls Client_Filter_Search.
''' </summary>
Public Class Frm_Helpers_Search_Other_Branches
    Dim sql As String
    Dim con2 As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public Client_ID_Filter As String

    Private Sub Frm_Helpers_Search_Other_Branches_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
    End Sub

    Private Sub B_Client_Click(sender As Object, e As EventArgs) Handles B_Client.Click
        Frm_LookUp.T_Receiver.Text = "Helpers Operations Client Filter Cloud"
        Frm_LookUp.Show()
    End Sub

    Public Sub Client_Filter_Search()
        con2 = New SqlConnection
        con2.ConnectionString = Frm_Main.Connection_String_Cloud
        sql = "select HO.ID,H.Name as [Helper],C.Name as [Client],HO.Start_Date,HO.End_Date,HO.Days,HO.Status,HO.Remarks,HO.Entry_Date from Helpers_Operations HO left join Helpers H on H.ID=HO.H_ID left join Clients_V C on C.ID=HO.C_ID where HO.Delete_Flag='0' and HO.C_ID=@C_ID order by HO.ID desc"
        cmd = New SqlCommand(sql, con2)
        cmd.Parameters.AddWithValue("@C_ID", If(Client_ID_Filter, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        Try
            adp.Fill(dt)
        Catch ex As Exception
            L_Status.Text = "Other branches not reachable"
            LocalizedMsgBox("Operation Failed. " & ex.Message)
            Exit Sub
        End Try
        DG.DataSource = dt
        L_Status.Text = dt.Rows.Count & " operation(s)"
        Dim ds As New DataTable
        Try
            cmd = New SqlCommand("select Name from Clients_V where ID=@C_ID", con2)
            cmd.Parameters.AddWithValue("@C_ID", If(Client_ID_Filter, ""))
            adp = New SqlDataAdapter(cmd)
            adp.Fill(ds)
            If ds.Rows.Count > 0 Then T_Client_Name.Text = ds.Rows(0)(0).ToString
        Catch
        End Try
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class

Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' A client's prepaid packages: the sales order writes one Package_Management row per session
''' (Consumed_Flag '0'); this form lists the client's sessions (client picked through LookUp
''' "Package Management", which sets C_ID and T_Client_Name) and consumes sessions of the selected
''' package, lowest session number first.
''' </summary>
Public Class Frm_Operations_Package_Management
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public C_ID As String

    Private Sub Frm_Operations_Package_Management_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        If C_ID <> "" Then B_Search_Click(Nothing, Nothing)
    End Sub

    Private Sub B_Client_Click(sender As Object, e As EventArgs) Handles B_Client.Click
        Frm_LookUp.T_Receiver.Text = "Package Management"
        Frm_LookUp.Show()
    End Sub

    ''' <summary>
    ''' T_Client_Name is set by the lookup together with C_ID, so the list follows the new client.
    ''' </summary>
    Private Sub T_Client_Name_TextChanged(sender As Object, e As EventArgs) Handles T_Client_Name.TextChanged
        If Me.Visible And con IsNot Nothing Then B_Search_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Lists the client's packages, one row per package (OD_ID) with its sessions used and left.
    ''' </summary>
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        If C_ID = "" Or C_ID Is Nothing Then
            LocalizedMsgBox("Client is mandatory")
            Exit Sub
        End If
        sql = "select OD_ID,description as [Package],min(Entry_Date) as [Date],O_ID as [Order#],count(ID) as [Sessions]," &
            " sum(case when Consumed_Flag='1' then 1 else 0 end) as [Consumed]," &
            " sum(case when Consumed_Flag='1' then 0 else 1 end) as [Remaining]" &
            " from Package_Management where C_ID=@C_ID and Delete_Flag='0' group by OD_ID,description,O_ID order by OD_ID desc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        adp.Fill(dt)
        DG.DataSource = dt
        L_Status.Text = dt.Rows.Count & " package(s)"
    End Sub

    Private Sub T_Sessions_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Sessions.KeyPress
        e.Handled = Not (Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8)
    End Sub

    ''' <summary>
    ''' Consumes the given number of the selected package's remaining sessions.
    ''' </summary>
    Private Sub B_Consume_Click(sender As Object, e As EventArgs) Handles B_Consume.Click
        If DG.SelectedRows.Count = 0 Then
            LocalizedMsgBox("Please select a package")
            Exit Sub
        End If
        Dim Count As Integer
        If Not Integer.TryParse(T_Sessions.Text, Count) OrElse Count <= 0 Then
            LocalizedMsgBox("Sessions To Consume is mandatory")
            Exit Sub
        End If
        Dim OD_ID As String = DG.SelectedRows(0).Cells("OD_ID").Value.ToString
        Dim Remaining As Integer = CInt(DG.SelectedRows(0).Cells("Remaining").Value)
        If Count > Remaining Then
            LocalizedMsgBox("Only " & Remaining & " session(s) remaining")
            Exit Sub
        End If
        sql = "select ID from Package_Management where C_ID=@C_ID and OD_ID=@OD_ID and Delete_Flag='0' and Consumed_Flag='0' order by Session_Number asc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        cmd.Parameters.AddWithValue("@OD_ID", OD_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        adp.Fill(dt)
        con.Open()
        Dim transaction As SqlTransaction = con.BeginTransaction()
        Try
            For i As Integer = 0 To Count - 1
                sql = "update Package_Management set Consumed_Flag='1',Modified_By=@Modified_By where ID=@ID"
                cmd = New SqlCommand(sql, con, transaction)
                cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@ID", dt.Rows(i)(0))
                cmd.ExecuteNonQuery()
            Next
            transaction.Commit()
        Catch ex As Exception
            transaction.Rollback()
            con.Close()
            LocalizedMsgBox("Operation Failed. " & ex.Message)
            Exit Sub
        End Try
        con.Close()
        LocalizedMsgBox("Session(s) successfully consumed")
        T_Sessions.Text = "1"
        B_Search_Click(Nothing, Nothing)
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class

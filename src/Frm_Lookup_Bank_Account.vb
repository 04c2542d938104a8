Imports System.Data.SqlClient
Public Class Frm_Lookup_Bank_Account
    ''' <summary>
    ''' These fields are shared by the handlers below; con is only created in the Load handler, so
    ''' the load button depends on the form having loaded first.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public Receiver As String

    Private Sub Frm_Lookup_Bank_Account_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is read by position, as the first entry in appSettings, so the
        ' order of the entries in the config file matters.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

    End Sub


    Private Sub DG_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' A click copies values only when Receiver is "Adjustment"; for any other value the click
        ' does nothing and the form stays open.
        If Receiver = "Adjustment" Then

            ' This reads grid columns 1, 2 and 3 by position from the first selected row.
            Frm_Operations_Adjustments_New.Ref_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString()
            Frm_Operations_Adjustments_New.T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString()
            Frm_Operations_Adjustments_New.Balance_Before = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString()
            Me.Close()

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub B_Close1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles BP_Button2.Click
        ' Only rows whose delete_flag is '0' are listed, ordered by ID.
        sql = " select  ID, Account, Balance FROM Setup_Accounts where delete_flag ='0' order by ID ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim ds As New DataTable

        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(ds)
        Finally
            con.Close()
        End Try

        ' Each click rebinds the grid to a new table, replacing the earlier results.
        DG.DataSource = ds
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

End Class

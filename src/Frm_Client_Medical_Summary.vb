' Loads, edits and saves four free-text medical notes for one client, keyed by the client id held
' in T_ID. On load it takes the connection string and the four label captions from appSettings,
' then fills the note boxes from the client's row. Saving counts that client's rows, then updates
' the row if one exists or inserts a new one. The form then closes.
Imports System.Data.SqlClient

Public Class Frm_Client_Medical_Summary
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        sql = "Select count(id) from CLients_Medical_Summary where C_ID =@CID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@CID", SqlDbType.NVarChar).Value = T_ID.Text
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' COUNT always yields one row, so Rows(0) exists; a count of 1 or more picks UPDATE, 0
        ' picks INSERT.
        If dt.Rows(0).ItemArray(0) > 0 Then
            sql = "Update Clients_Medical_Summary Set Note1=@Note1,Note2=@Note2,Note3=@Note3,Note4=@Note4 where C_ID=@CID"
        Else
            sql = "Insert into  Clients_Medical_Summary (Note1,Note2,Note3,Note4,C_ID) values (@Note1,@Note2,@Note3,@Note4,@CID) "
        End If
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@Note1", SqlDbType.NVarChar).Value = T_Note1.Text
        cmd.Parameters.Add("@Note2", SqlDbType.NVarChar).Value = T_Note2.Text
        cmd.Parameters.Add("@Note3", SqlDbType.NVarChar).Value = T_Note3.Text
        cmd.Parameters.Add("@Note4", SqlDbType.NVarChar).Value = T_Note4.Text
        cmd.Parameters.Add("@CID", SqlDbType.NVarChar).Value = T_ID.Text
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        MsgBox("Client Details successfully Saved")
        Me.Close()
    End Sub

    Private Sub Frm_Client_Medical_Summary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)

        ' The connection is created only here, so B_Save_Click depends on Load having run; its
        ' string is the first appSettings entry by position, not by key.
        con = New SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        Frm_Accounts_Client_New.TopMost = False

        ' A missing key gives Nothing, leaving the label blank.
        L1.Text = System.Configuration.ConfigurationManager.AppSettings.Get("Client Medical History Note1")
        L2.Text = System.Configuration.ConfigurationManager.AppSettings.Get("Client Medical History Note2")
        L3.Text = System.Configuration.ConfigurationManager.AppSettings.Get("Client Medical History Note3")
        L4.Text = System.Configuration.ConfigurationManager.AppSettings.Get("Client Medical History Note4")

        ' Nothing in this class sets T_ID, so it must already hold the client id when the form
        ' loads.
        sql = "Select Note1,Note2,Note3,Note4 from Clients_Medical_Summary where C_ID=@CID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@CID", SqlDbType.NVarChar).Value = T_ID.Text
        adp = New SqlDataAdapter(cmd)
        Dim dt = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' With no saved row, Rows(0) throws and the catch leaves the note boxes as they were; a
        ' null column also throws, after earlier boxes are filled.
        Try
            T_Note1.Text = dt.Rows(0).ItemArray(0)
            T_Note2.Text = dt.Rows(0).ItemArray(1)
            T_Note3.Text = dt.Rows(0).ItemArray(2)
            T_Note4.Text = dt.Rows(0).ItemArray(3)

        Catch
            Try
                con.Close()
            Catch
            End Try
        End Try
    End Sub

    Private Sub B_Cancel_Click(sender As Object, e As EventArgs) Handles B_Cancel.Click
        Me.Close()
    End Sub
End Class

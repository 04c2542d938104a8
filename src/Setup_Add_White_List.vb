' Shows the active entries of Client_White_List, joined to client names, in grid DG; adds a client
' to that list and marks entries deleted on request. All methods share one SqlConnection built on
' load from the first appSettings value, and each command opens and closes it. Adding relies on
' the public field C_ID, which every reload clears, so a client must be chosen again before each
' add. Deletes set Delete_Flag to '1' instead of removing rows, and every query filters on
' Delete_Flag '0'.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Setup_Add_White_List
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public C_ID As String

    Private Sub B_Load_Supplier_Click(sender As Object, e As EventArgs) Handles B_Load_Supplier.Click
        ' Frm_LookUp is shown non-modally, so this handler returns at once without reading any
        ' choice.
        Frm_LookUp.T_Receiver.Text = "White List"
        Frm_LookUp.Show()
    End Sub

    Private Sub Setup_Add_White_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Get(0) takes the first appSettings entry by position, so reordering the config file
        ' changes the database used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Load_White_list()
    End Sub
    Sub Load_White_list()

        sql = "Select cl.ID, c.Name from Client_White_List cl, clients c where cl.C_ID=c.id and  cl.delete_Flag='0'"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt0 As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt0)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt0
        ' Clearing the name and C_ID after every reload forces a fresh client choice, which
        ' B_Add_Click checks.
        T_Client_Name.Clear()
        C_ID = ""

    End Sub

    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        If C_ID = "" Then
            MsgBox("Client is Mandatory")
            Exit Sub
        End If
        sql = "Select Count(ID) from Client_White_List where delete_Flag='0' and C_id=@C_ID "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' Only active rows are counted, so a client whose entry was soft-deleted can be added
        ' again as a new row.
        If dt.Rows(0).ItemArray(0) = 0 Then

            sql = "insert into Client_White_List (C_ID, Modified_by,Last_Modified,Delete_Flag) values (@C_ID,@Modified_by,@Last_Modified,'0')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@C_ID", C_ID)
            cmd.Parameters.AddWithValue("@Modified_by", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("Successfully Added")
            Load_White_list()
        Else
            MsgBox("Client Already Exist")
        End If

    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Only clicks in column 0 act; the header row (index -1) and the grid's last row are
        ' ignored.
        If e.ColumnIndex <> 0 OrElse e.RowIndex < 0 OrElse e.RowIndex = DG.RowCount - 1 Then
            Exit Sub
        End If

        If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete this Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Delete !") = vbYes Then
            sql = "Update Client_White_List Set Delete_Flag ='1' , Modified_by=@Modified_by,Last_Modified=@Last_Modified where id =@ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Modified_by", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
            ' The entry's ID is read from column 1 of the clicked row.
            cmd.Parameters.AddWithValue("@ID", DG.Item(1, e.RowIndex).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("Successfully Added")
            Load_White_list()
        End If
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class

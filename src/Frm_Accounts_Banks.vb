Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Bank accounts (Setup_Accounts: Account, Balance): the list, a new account (balance 0; it moves
''' through receipts by card, adjustments and funds transfers), renaming, deleting (delete_flag '1')
''' and the account's history (Bank_History by A_ID).
''' </summary>
Public Class Frm_Accounts_Banks
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Accounts_Banks_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Load_Grid()
        B_New_Click(Nothing, Nothing)
    End Sub

    Sub Load_Grid()
        sql = " select ID, Account, Balance FROM Setup_Accounts where delete_flag ='0' order by ID ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        adp.Fill(dt)
        DG.DataSource = dt
    End Sub

    Private Sub DG_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellClick
        If e.RowIndex < 0 Or e.RowIndex >= DG.Rows.Count Then Exit Sub
        T_ID.Text = DG.Item(0, e.RowIndex).Value.ToString
        T_Name.Text = DG.Item(1, e.RowIndex).Value.ToString
        T_Balance.Text = DG.Item(2, e.RowIndex).Value.ToString
        B_Save.Enabled = False
        B_Update.Enabled = True
        B_Delete.Enabled = True
        B_History.Enabled = True
    End Sub

    Private Sub B_New_Click(sender As Object, e As EventArgs) Handles B_New.Click
        T_ID.Clear()
        T_Name.Clear()
        T_Balance.Text = "0"
        B_Save.Enabled = True
        B_Update.Enabled = False
        B_Delete.Enabled = False
        B_History.Enabled = False
        DG_History.DataSource = Nothing
    End Sub

    Private Sub T_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Name.KeyPress
        e.Handled = (Asc(e.KeyChar) = 39)
    End Sub

    Function Account_Exists(Own_ID As String) As Boolean
        sql = "Select count(ID) from Setup_accounts where account=@Account and delete_flag='0' and ID<>@ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Account", T_Name.Text.Trim)
        cmd.Parameters.AddWithValue("@ID", If(Own_ID = "", "0", Own_ID))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        adp.Fill(dt)
        Return CInt(dt.Rows(0)(0)) > 0
    End Function

    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        If T_Name.Text.Trim = "" Then
            LocalizedMsgBox("Bank Account is mandatory")
            Exit Sub
        End If
        If Account_Exists("") Then
            LocalizedMsgBox("Bank Account Already Exists")
            Exit Sub
        End If
        sql = "insert into Setup_Accounts (Account,Balance,delete_flag) values (@Account,'0','0')"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Account", T_Name.Text.Trim)
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        LocalizedMsgBox("Bank Account successfully Saved")
        Load_Grid()
        B_New_Click(Nothing, Nothing)
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        If T_ID.Text = "" Then Exit Sub
        If T_Name.Text.Trim = "" Then
            LocalizedMsgBox("Bank Account is mandatory")
            Exit Sub
        End If
        If Account_Exists(T_ID.Text) Then
            LocalizedMsgBox("Bank Account Already Exists")
            Exit Sub
        End If
        sql = "Update Setup_Accounts set Account=@Account where ID=@ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Account", T_Name.Text.Trim)
        cmd.Parameters.AddWithValue("@ID", T_ID.Text)
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        LocalizedMsgBox("Bank Account Successfully Updated")
        Load_Grid()
        B_New_Click(Nothing, Nothing)
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        If T_ID.Text = "" Then Exit Sub
        Dim Ans = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete this Bank Account ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
        If Ans <> MsgBoxResult.Yes Then Exit Sub
        sql = "Update Setup_Accounts set delete_flag='1',Delete_Date=@Delete_Date,Delete_User=@Delete_User where ID=@ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
        cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
        cmd.Parameters.AddWithValue("@ID", T_ID.Text)
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        LocalizedMsgBox("Bank Account Successfully Deleted")
        Load_Grid()
        B_New_Click(Nothing, Nothing)
    End Sub

    Private Sub B_History_Click(sender As Object, e As EventArgs) Handles B_History.Click
        If T_ID.Text = "" Then Exit Sub
        sql = "select Entry_date,Reference,R_ID,Debit,Credit,balance_before,balance_after,Notes,Remarks,Warehouse from Bank_History where A_ID=@A_ID order by ID asc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@A_ID", T_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        adp.Fill(dt)
        DG_History.DataSource = dt
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class

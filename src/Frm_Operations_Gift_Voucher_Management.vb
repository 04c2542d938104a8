Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Manages the gift vouchers that Frm_Operations_Gift_Voucher_New issues (Vouchers): search by
''' reference or client name, purchase date and status, mark a voucher consumed when its holder
''' uses it (Consumed '1'), or cancel it (delete_flag '1' with user and date).
''' </summary>
Public Class Frm_Operations_Gift_Voucher_Management
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Operations_Gift_Voucher_Management_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        CB_Status.Items.Clear()
        CB_Status.Items.AddRange(New Object() {"All", "Active", "Consumed", "Expired", "Cancelled"})
        CB_Status.DropDownStyle = ComboBoxStyle.DropDownList
        CB_Status.Text = "Active"
        DTP_From.Value = Today.AddYears(-1)
        DTP_To.Value = Today
        B_Search_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Lists vouchers bought between the two dates; ID is column 0.
    ''' </summary>
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        sql = "select V.ID,V.Reference,V.Purchase_Date,V.Expiry_Date,V.Amount,F.Name as [From],T.Name as [To],V.Consumed,V.delete_flag as [Cancelled],V.Remarks,V.Warehouse" &
            " from Vouchers V left join Clients F on F.ID=V.C_ID_From left join Clients T on T.ID=V.C_ID_To" &
            " where V.Purchase_Date between @From and @To" &
            " and (@Search='' or V.Reference like '%' + @Search + '%' or F.Name like '%' + @Search + '%' or T.Name like '%' + @Search + '%')"
        Select Case CB_Status.Text
            Case "Active"
                sql &= " and V.delete_flag='0' and V.Consumed='0' and V.Expiry_Date >= @Today"
            Case "Consumed"
                sql &= " and V.delete_flag='0' and V.Consumed='1'"
            Case "Expired"
                sql &= " and V.delete_flag='0' and V.Consumed='0' and V.Expiry_Date < @Today"
            Case "Cancelled"
                sql &= " and V.delete_flag='1'"
        End Select
        sql &= " order by V.ID desc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.ToString("dd MMM yyyy") & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_To.Value.ToString("dd MMM yyyy") & " 11:59:59 PM")
        cmd.Parameters.AddWithValue("@Search", T_Search.Text.Trim)
        cmd.Parameters.AddWithValue("@Today", Today.ToString("dd MMM yyyy") & " 00:00:00 AM")
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        adp.Fill(dt)
        DG.DataSource = dt
    End Sub

    Private Sub T_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Search.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        ElseIf Asc(e.KeyChar) = 13 Then
            e.Handled = True
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub

    Function Selected_Voucher() As String
        If DG.SelectedRows.Count = 0 Then
            LocalizedMsgBox("Please select a voucher")
            Return ""
        End If
        Return DG.SelectedRows(0).Cells(0).Value.ToString
    End Function

    Private Sub B_Consume_Click(sender As Object, e As EventArgs) Handles B_Consume.Click
        Dim ID As String = Selected_Voucher()
        If ID = "" Then Exit Sub
        Dim Ans = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to mark this Voucher as Consumed ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm !")
        If Ans <> MsgBoxResult.Yes Then Exit Sub
        sql = "update Vouchers set Consumed='1' where ID=@ID and delete_flag='0' and Consumed='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", ID)
        con.Open()
        Dim n As Integer
        Try
            n = cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        If n = 0 Then
            LocalizedMsgBox("The voucher is already consumed or cancelled")
        Else
            LocalizedMsgBox("Voucher successfully updated")
        End If
        B_Search_Click(Nothing, Nothing)
    End Sub

    Private Sub B_Cancel_Voucher_Click(sender As Object, e As EventArgs) Handles B_Cancel_Voucher.Click
        Dim ID As String = Selected_Voucher()
        If ID = "" Then Exit Sub
        Dim Ans = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Cancel this Voucher ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
        If Ans <> MsgBoxResult.Yes Then Exit Sub
        sql = "update Vouchers set delete_flag='1',Delete_Date=@Delete_Date,Delete_User=@Delete_User where ID=@ID and delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
        cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
        cmd.Parameters.AddWithValue("@ID", ID)
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        LocalizedMsgBox("Voucher successfully cancelled")
        B_Search_Click(Nothing, Nothing)
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class

' Lists license records whose expiry falls in a date window and lets the user mark one processed,
' soft-delete it, or change its expiry date and amount. Load sets up the shared connection and the
' default window from app settings. B_Search_Click builds a parameterized query and fills the
' grid. A cell click stores the chosen row's ID in the ID field, and each update handler uses that
' ID and then reruns the search to refresh the grid. The one connection is opened and closed
' around each command.
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.ComponentModel
Public Class Frm_Reports_Licenses_Alert
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    ''' <summary>
    ''' Key of the license row picked in the grid, set by DG_CellContentClick and read by all three
    ''' update handlers.
    ''' </summary>
    Dim ID As String
    Private Sub Frm_Reports_Licenses_Alert_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is taken by position, as the first appSettings entry.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        DTP_From.Text = Today
        ' The window ends the configured number of days after today, so a setting of 30 shows
        ' licenses expiring from today to thirty days out.
        DTP_TO.Text = Today.AddDays(CInt(ConfigurationManager.AppSettings.Get("License Renewal Notification Days")))
    End Sub
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        ' Handlers below read the expiry date at grid column 2, the amount at 5, the flag at 6 and
        ' the ID at 7, one past their places in this select list, so reordering these columns
        ' breaks them.
        sql = " Select Entry_date,Expiry_Date as [License Maturity Date],
C.Name,Description,Amount,Process_Flag,ld.ID from license_Details ld, Clients C
where C.ID=ld.C_ID and ld.Delete_Flag='0'
and Expiry_date between @From and @To"

        If T_NAME.Text <> "" Then
            ' The user's text stays a parameter and is only wrapped in wildcards by SQL, so it
            ' matches any part of the client name.
            sql &= " and C.Name like '%' + @Name + '%'"
        End If

        ' With neither radio button checked, no flag filter is added and both states are listed.
        If RB_Processed.Checked = True Then
            sql &= " and Process_Flag='1' "
        ElseIf RB_Not_Processed.Checked = True Then
            sql &= " and Process_Flag='0' "
        End If

        cmd = New SqlCommand(sql, con)
        ' The time suffixes widen the two dates to whole days, from midnight to the last second.
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        If T_NAME.Text <> "" Then
            cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
        End If
        adp = New SqlDataAdapter(cmd)
        Dim dt As DataTable = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        DG.Rows(0).Selected = False

        DG.Columns(6).Visible = False
        DG.Columns(7).Visible = False

        T_Total.Text = "0"
        Try
            Dim i As Int16 = 0
            ' Sums the amount column and paints processed rows yellow, stopping before the last
            ' grid row; with three data rows and a final row, Count is 4 and i runs 0 to 2.
            Do
                DG.Rows(i).Height = 29
                T_Total.Text = CDbl(T_Total.Text) + CDbl(DG.Item(5, i).Value.ToString)
                If DG.Item(6, i).Value.ToString.Trim = "1" Then
                    DG.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                    DG.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If

                i += 1
            Loop Until i = DG.Rows.Count - 1
        Catch

        End Try
        T_Total.Text = Format(T_Total.Text, "Standard")
    End Sub
    Private Sub B_Complete_Tasks_Click(sender As Object, e As EventArgs) Handles B_Complete_Tasks.Click
        ' DefaultButton2 makes No the default answer.
        Dim msgResult = LocalizedMsgBox("Are you sure you want to Process the selected License ?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirm Complete !")

        If msgResult = MsgBoxResult.Yes Then
            ' Processing also stamps Delete_Date and Delete_User, the same columns deletion
            ' writes.
            sql = " Update license_Details set Process_Flag ='1',
          Delete_Date = @Now, 
            Delete_User =@User
            where id =@ID "

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Now", CStr(Now))
            cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@ID", ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("Processed Successfully")
            ' Rerunning the search refreshes the grid, row colours and total after the change.
            B_Search_Click(Nothing, Nothing)
        End If

    End Sub
    Private Sub B_Delete_Task_Click(sender As Object, e As EventArgs) Handles B_Delete_Task.Click
        Dim msgResult = LocalizedMsgBox("Are you sure you want to Delete the selected License ?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirm Complete !")

        If msgResult = MsgBoxResult.Yes Then
            ' Soft delete: the row stays, but the Delete_Flag='0' filter in the search hides it
            ' from then on.
            sql = " Update license_Details set Delete_Flag ='1', 
            Delete_Date = @Now, 
            Delete_User =@User
            where id =@ID "

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Now", CStr(Now))
            cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@ID", ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("Deleted Successfully")
            B_Search_Click(Nothing, Nothing)
        End If

    End Sub
    Private Sub B_Add_Voucher_Click(sender As Object, e As EventArgs) Handles B_Add_Voucher.Click
        Dim msgResult = LocalizedMsgBox("Are you sure you want to Update License Expiry Date ?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirm Complete !")

        If msgResult = MsgBoxResult.Yes Then
            ' Takes the new expiry date and amount from the edit panel filled by the last cell
            ' click.
            sql = " Update license_Details set Expiry_Date =@Expiry ,Amount=@Amount,
          Delete_Date = @Now, 
            Delete_User =@User
            where id =@ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Expiry", DTP_Expiry_Date.Text)
            cmd.Parameters.AddWithValue("@Amount", T_License_Amount.Text)
            cmd.Parameters.AddWithValue("@Now", CStr(Now))
            cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@ID", ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("Processed Successfully")
            B_Search_Click(Nothing, Nothing)
        End If

    End Sub
    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Ignores the last grid row and acts on the selected row rather than the clicked cell's
        ' row.
        If Not DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            ID = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString
            DTP_Expiry_Date.Value = DG.Item(2, DG.SelectedRows(0).Index).Value
            T_License_Amount.Text = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
            ' The edit panels appear only once a row is picked, so ID is set before they can be
            ' used.
            Panel1.Visible = True
            Panel2.Visible = True
        End If
    End Sub
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

End Class

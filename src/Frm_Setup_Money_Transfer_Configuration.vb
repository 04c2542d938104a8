' Sets up money-transfer fee configurations: it fills the type and account lists, saves new
' configuration rows and soft-deletes existing ones in Money_Transfer_Configuration. Picking a
' type or an account looks up that row's ID into T_ID or A_ID, and Submit_Flat_Rate needs both
' before it will insert. All handlers share one SqlConnection plus the sql, cmd and adp fields,
' and each one opens and closes the connection around its own query. After every insert or delete,
' Load_Grid reloads the grid of rows not marked deleted.
Imports System.Data.SqlClient
Public Class Frm_Setup_Money_Transfer_Configuration
    Dim Entry_Date As String
    Dim Threshold_Entry_Date As String
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Filled by CB_Type_SelectedIndexChanged. It is Nothing until a type is picked, which VB's =
    ''' "" check in Submit_Flat_Rate treats as empty.
    ''' </summary>
    Dim T_ID As String
    ''' <summary>
    ''' Filled by CB_Account_SelectedIndexChanged in the same way as T_ID.
    ''' </summary>
    Dim A_ID As String
    ''' <summary>
    ''' Keeps its last value, so it is Nothing until a save is made with one of the radio buttons
    ''' checked.
    ''' </summary>
    Dim Config_Type As String

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub RB_Flat_Rate_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Flat_Rate.CheckedChanged
        Check_RB()
    End Sub

    Private Sub RB_Thresholds_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Thresholds.CheckedChanged
        Check_RB()
    End Sub

    ''' <summary>
    ''' Flat rate pins the range to 0–99999999 and locks both boxes, so one row covers any amount.
    ''' Thresholds unlocks the boxes and blanks them, so the user must enter each band's limits.
    ''' </summary>
    Sub Check_RB()
        If RB_Flat_Rate.Checked = True Then
            T_Max.Enabled = False
            T_Max.Text = "99999999"
            T_Min.Enabled = False
            T_Min.Text = "0"
        ElseIf RB_Thresholds.Checked = True Then
            T_Max.Enabled = True
            T_Min.Enabled = True
            T_Min.Clear()
            T_Max.Clear()
            Entry_Date = Now
            T_Max.Clear()
        End If

    End Sub

    Private Sub Frm_Setup_Money_Transfer_Configuration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is taken from the first appSettings entry by position, not by key.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        CB_Type.Items.Clear()
        sql = " select Type FROM Setup_Money_Transfer_Type  order by Type ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' If the table has no rows, Rows(0) throws, and the empty Catch leaves the list empty.
        ' That same exception is what ends the Do loop early.
        Try
            Dim i As Int16 = 0
            Do
                CB_Type.Items.Add(dt.Rows(i).ItemArray(0).ToString())
                i += 1
            Loop Until i = dt.Rows.Count
        Catch
        End Try

        CB_Account.Items.Clear()
        ' Only accounts not deleted and flagged for money transfer are listed.
        ' CB_Account_SelectedIndexChanged uses the same filter to find the ID.
        sql = " select Account FROM Setup_Accounts_Services where delete_flag ='0' and Money_Transfer='1' order by Account Asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        Try
            Dim i As Int16 = 0
            Do
                CB_Account.Items.Add(dt1.Rows(i).ItemArray(0).ToString())
                i += 1
            Loop Until i = dt1.Rows.Count
        Catch
        End Try

        Load_Grid()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Submit_Flat_Rate()
    End Sub
    Sub Submit_Flat_Rate()

        ' Checks run in this order and only the first missing field is reported. Min and Max are
        ' always filled in flat-rate mode because Check_RB sets them.
        If CB_Section.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Section is mandatory")
        ElseIf T_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Type Value is mandatory")
        ElseIf A_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Account selection is mandatory")
        ElseIf CB_Currency.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Currency Value is mandatory")
        ElseIf T_Min.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Min Value is mandatory")
        ElseIf T_Max.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Max Value is mandatory")
        ElseIf T_Rate.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Rate Value is mandatory")
        ElseIf T_Comission.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Comission Value is mandatory")
        Else

            ' Now is turned into a String using the current culture's date format and stored as
            ' NVarChar, as are Min, Max, Rate and Commission. No numeric checking is done on them
            ' here.
            Entry_Date = Now

            If RB_Flat_Rate.Checked = True Then
                Config_Type = "Flat Rate"
            ElseIf RB_Thresholds.Checked = True Then
                Config_Type = "Thresholds"
            End If


            sql = "Insert into Money_Transfer_Configuration 
                    (Section,Entry_Date,Currency,T_ID,A_ID,Config_Type,Min,Max,Rate,Comission,Delete_Flag,Modified_By)
                     values(@Section,@Entry_Date,@Currency,@T_ID,@A_ID,@Config_Type,@Min,@Max,@Rate,@Comission,@Delete_Flag,@Modified_By)"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@Section", SqlDbType.NVarChar).Value = CB_Section.Text
            cmd.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = Entry_Date
            cmd.Parameters.Add("@Currency", SqlDbType.NVarChar).Value = CB_Currency.Text
            cmd.Parameters.Add("@T_ID", SqlDbType.NVarChar).Value = T_ID
            cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = A_ID
            cmd.Parameters.Add("@Config_Type", SqlDbType.NVarChar).Value = Config_Type
            cmd.Parameters.Add("@Min", SqlDbType.NVarChar).Value = T_Min.Text
            cmd.Parameters.Add("@Max", SqlDbType.NVarChar).Value = T_Max.Text
            cmd.Parameters.Add("@Rate", SqlDbType.NVarChar).Value = T_Rate.Text
            cmd.Parameters.Add("@Comission", SqlDbType.NVarChar).Value = T_Comission.Text
            cmd.Parameters.Add("@Delete_Flag", SqlDbType.NVarChar).Value = "0"
            cmd.Parameters.Add("@Modified_By", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
            ' Finally closes the connection even if the insert fails. The exception still goes up
            ' to the caller, and then Load_Grid is not reached.
            Try
                con.Open()
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try
            Load_Grid()
        End If
    End Sub

    Private Sub CB_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Type.SelectedIndexChanged
        ' On success T_ID is the first matching Id. If there is no match, or the query fails, the
        ' Catch closes the connection and clears T_ID, so Submit_Flat_Rate will refuse to save.
        Try
            sql = "Select Id from Setup_Money_Transfer_Type where type=@Type"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@Type", SqlDbType.NVarChar).Value = CB_Type.Text
            adp = New SqlDataAdapter(cmd)
            Dim dt3 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt3)
            con.Close()
            T_ID = dt3.Rows(0).ItemArray(0).ToString
        Catch ex As Exception
            con.Close()
            T_ID = ""
        End Try

    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Only column 0 acts as a delete trigger, and the grid's last row is excluded.
        If e.ColumnIndex = 0 AndAlso DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            Dim msgboxstr = "Are you sure you want To Delete  ?"
            Dim msgboxbuttons = 276
            Dim msgboxtitle = "Confirm Delete !"

            Dim a = Cls_Other_Functions.LocalizedMsgBox(msgboxstr, msgboxbuttons, msgboxtitle)
            If a = MsgBoxResult.Yes Then
                ' Column 1 is the hidden ID column set up in Load_Grid.
                Dim DGVal As String = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                ' This is a soft delete: the row stays in the table with the deleting user and
                ' time recorded. Load_Grid filters on Delete_Flag='0', so the row then drops out
                ' of the grid.
                sql = " Update Money_Transfer_Configuration Set delete_flag='1',delete_user=@Delete_User,delete_date =@Delete_Date where id= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.Add("@Delete_User", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
                cmd.Parameters.Add("@Delete_Date", SqlDbType.NVarChar).Value = CStr(Now)
                cmd.Parameters.Add("@ID", SqlDbType.NVarChar).Value = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                Cls_Other_Functions.LocalizedMsgBox("Successfully Deleted")
                Load_Grid()
            End If
        End If

    End Sub

    Private Sub CB_Account_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Account.SelectedIndexChanged
        ' Same lookup pattern as the type handler. A name that matches no active money-transfer
        ' account leaves A_ID empty.
        Try
            sql = "Select Id from   Setup_Accounts_Services 
            where Delete_Flag='0' and Money_Transfer ='1'and  Account=@Account"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@Account", SqlDbType.NVarChar).Value = CB_Account.Text
            adp = New SqlDataAdapter(cmd)
            Dim dt3 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt3)
            con.Close()
            A_ID = dt3.Rows(0).ItemArray(0).ToString
        Catch ex As Exception
            con.Close()
            A_ID = ""
        End Try
    End Sub

    ''' <summary>
    ''' The inner join means a configuration row appears only when both its A_ID and its T_ID still
    ''' match rows in the account and type tables.
    ''' </summary>
    Sub Load_Grid()
        ' Load Grid
        sql = "Select C.ID,C.Section,T.Type,A.Account,C.Config_Type,C.Min,C.Max,C.Comission from 
               Money_Transfer_Configuration C,Setup_Accounts_Services A,Setup_Money_Transfer_Type T 
            where c.Delete_Flag='0' and A.ID=C.A_ID and T.ID=C.T_ID  order by C.Section,T.Type asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG.DataSource = dt2
        ' This is the column the delete handler reads as the record ID. It is hidden so users see
        ' only the descriptive fields.
        DG.Columns(1).Visible = False
        ' Clears the default selection on the first row, so no row looks chosen after a reload.
        DG.Rows(0).Selected = False
    End Sub

End Class

Imports System.Data.SqlClient
Imports System.Configuration

''' <summary>
''' Therapist schedule of the old appointment loader: which therapist fills each of its twenty
''' columns (RT_Appointment_Columns Col1..Col20 hold Setup_Therapists IDs) between start_date and
''' end_date. Frm_Appointment_Load reads the row whose dates cover its day, and needs all twenty
''' columns set.
''' </summary>
Public Class Frm_Appointments_Therapists_Schedule_Old
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Combos() As ComboBox
    Dim Selected_ID As String = ""

    Private Sub Frm_Appointments_Therapists_Schedule_Old_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Combos = {CB_Col1, CB_Col2, CB_Col3, CB_Col4, CB_Col5, CB_Col6, CB_Col7, CB_Col8, CB_Col9, CB_Col10,
                  CB_Col11, CB_Col12, CB_Col13, CB_Col14, CB_Col15, CB_Col16, CB_Col17, CB_Col18, CB_Col19, CB_Col20}
        sql = "Select ID,Therapist from Setup_Therapists where delete_flag='0' order by Therapist"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        ' One view per list, so each column keeps its own selection.
        For Each CB As ComboBox In Combos
            CB.DataSource = New DataView(dt)
            CB.DisplayMember = "Therapist"
            CB.ValueMember = "ID"
            CB.SelectedIndex = -1
        Next
        Load_Schedules()
    End Sub

    Sub Load_Schedules()
        Dim Names As String = ""
        Dim Joins As String = ""
        Dim Ids As String = ""
        For k As Integer = 1 To 20
            Names &= ",T" & k & ".Therapist as [" & k & "]"
            Joins &= " left join Setup_Therapists T" & k & " on T" & k & ".ID=rt.Col" & k
            Ids &= ",rt.Col" & k
        Next
        sql = "Select rt.ID,rt.start_date as [From],rt.end_date as [To]" & Names & Ids & " from RT_Appointment_Columns rt" & Joins & " order by rt.start_date desc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        DG.Columns(0).Visible = False
        For k As Integer = 23 To 42
            DG.Columns(k).Visible = False
        Next
        Selected_ID = ""
    End Sub

    ''' <summary>
    ''' Shows the clicked setup in the date pickers and the twenty lists, for UPDATE or DELETE.
    ''' </summary>
    Private Sub DG_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Selected_ID = DG.Item(0, e.RowIndex).Value.ToString
        DTP_From.Value = CDate(DG.Item(1, e.RowIndex).Value)
        DTP_To.Value = CDate(DG.Item(2, e.RowIndex).Value)
        For k As Integer = 0 To 19
            Dim Id As String = DG.Item(23 + k, e.RowIndex).Value.ToString
            If Id = "" Then
                Combos(k).SelectedIndex = -1
            Else
                Combos(k).SelectedValue = CDec(Id)
            End If
        Next
    End Sub

    Private Function All_Columns_Set() As Boolean
        For Each CB As ComboBox In Combos
            If CB.SelectedIndex < 0 Then
                MsgBox("Select a therapist for every column")
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub Add_Column_Parameters()
        For k As Integer = 1 To 20
            cmd.Parameters.AddWithValue("@Col" & k, Combos(k - 1).SelectedValue.ToString)
        Next
        cmd.Parameters.AddWithValue("@start_date", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@end_date", DTP_To.Value.Date)
    End Sub

    Private Sub Execute_Command()
        Try
            con.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
    End Sub

    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        If Not All_Columns_Set() Then Exit Sub
        Dim Cols As String = ""
        Dim Values As String = ""
        For k As Integer = 1 To 20
            Cols &= ",Col" & k
            Values &= ",@Col" & k
        Next
        sql = "Insert into RT_Appointment_Columns (start_date,end_date" & Cols & ") values (@start_date,@end_date" & Values & ")"
        cmd = New SqlCommand(sql, con)
        Add_Column_Parameters()
        Execute_Command()
        Load_Schedules()
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        If Selected_ID = "" Then
            MsgBox("Select a schedule row")
            Exit Sub
        End If
        If Not All_Columns_Set() Then Exit Sub
        Dim Sets As String = ""
        For k As Integer = 1 To 20
            Sets &= ",Col" & k & "=@Col" & k
        Next
        sql = "Update RT_Appointment_Columns set start_date=@start_date,end_date=@end_date" & Sets & " where ID=@ID"
        cmd = New SqlCommand(sql, con)
        Add_Column_Parameters()
        cmd.Parameters.AddWithValue("@ID", Selected_ID)
        Execute_Command()
        Load_Schedules()
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        If Selected_ID = "" Then
            MsgBox("Select a schedule row")
            Exit Sub
        End If
        If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete this Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Delete !") <> vbYes Then
            Exit Sub
        End If
        sql = "Delete from RT_Appointment_Columns where ID=@ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", Selected_ID)
        Execute_Command()
        Load_Schedules()
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Close()
    End Sub
End Class

' Looks up work shifts between two picked dates and passes the chosen shift's details to a report
' form. Load builds the connection, Search fills the grid from operation_Shift with the newest
' shifts first, and a cell click copies the selected row into the form named by Receiver and then
' closes this lookup. The caller must set Receiver before the user clicks a row.
Imports System.Configuration
Imports System.Data.SqlClient
Public Class Frm_lookUp_Shifts
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Only "Receivables" and "Payments" cause values to be copied and a report form to be shown.
    ''' </summary>
    Public Receiver As String
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        sql = " Select Operation_Day as [OPERATION DAY],order_id [ORDER #],SHIFT_ID AS [SHIFT #],EMPLOYEE from operation_Shift where operation_day between @From and @To ORDER BY Operation_Day DESC, Order_ID DESC, Shift_ID DESC"

        cmd = New SqlCommand(sql, con)
        ' The time part is dropped from both pickers, so each bound is midnight of the picked day.
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date)
        adp = New SqlDataAdapter(cmd)
        Dim dt As DataTable = New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try

        DG.DataSource = dt
        DG.Visible = True
    End Sub

    Private Sub Frm_lookUp_Shifts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so the order of
        ' entries in the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' A click does nothing while the grid's last row is selected.
        If Not (DG.SelectedRows(0).Index = DG.RowCount - 1) Then
            Try
                If Receiver = "Receivables" Then
                    Frm_Reports_Receivables_Shift.T_Operation_Day.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString()
                    Frm_Reports_Receivables_Shift.T_Operation_Day_Order_ID.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString()
                    Frm_Reports_Receivables_Shift.T_Shift_ID.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString()
                    Frm_Reports_Receivables_Shift.T_Employee.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString()
                    Frm_Reports_Receivables_Shift.Show()
                ElseIf Receiver = "Payments" Then
                    Frm_Reports_Payments.T_Entry_D.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString()
                    Frm_Reports_Payments.T_Operation_Day_Order_ID.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString()
                    Frm_Reports_Payments.T_Shift_ID.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString()
                    Frm_Reports_Payments.T_Employee.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString()
                    Frm_Reports_Payments.Show()
                End If

                ' The lookup closes even when Receiver matches neither value, but an exception
                ' while copying skips the close without any message.
                Me.Close()
            Catch ex As Exception
            End Try
        End If

    End Sub
End Class

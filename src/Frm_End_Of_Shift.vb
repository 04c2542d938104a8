' Ends the current shift. If the main form reports zero open and zero unpaid orders, it sets
' status '1' on the matching Operation_shift row, disables the order and operation controls on the
' main form, and opens the shift receivables report for that shift. Otherwise it shows a message
' and changes nothing. Either way the form closes after the button is clicked.
Imports System.Configuration
Imports System.Data.SqlClient
Public Class Frm_End_Of_Shift
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub B_END_DAY_Click(sender As Object, e As EventArgs) Handles B_END_DAY.Click


        con = New SqlConnection
        ' The connection string is read by position, as the first appSettings entry, not by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        'Check the number of unpaid orders
        Dim count_unpaid_order As String
        'Check the number of open orders
        Dim count_open_order As String
        'Check the number of open comanda
        count_open_order = Frm_Main.Orders_Open
        'Check the number of unpaid comanda
        count_unpaid_order = Frm_Main.Orders_Unpaid


        ' Both counts are compared with the text "0", so only that exact string lets the shift
        ' end.
        If Frm_Main.Orders_Open = "0" And Frm_Main.Orders_Unpaid = "0" Then
            Dim shift_name As String
            Dim shift_id As String
            shift_name = Frm_Main.T_Operation_Day.Text
            shift_id = Frm_Main.T_Operation_Day_Order_ID.Text
            ' The row is matched on day, order id and shift id, all taken from the main form's
            ' text boxes and upper-cased before binding.
            sql = " update Operation_shift set status='1' where Operation_Day = @Operation_Day and order_id = @Order_ID and shift_id = @Shift_ID  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text.ToString.ToUpper)
            cmd.Parameters.AddWithValue("@Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text.ToString.ToUpper)
            cmd.Parameters.AddWithValue("@Shift_ID", Frm_Main.T_Shift_ID.Text.ToString.ToUpper)
            ' The Finally block closes the connection even if the update throws, but the exception
            ' still propagates and skips the steps below.
            con.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try

            Cls_Other_Functions.LocalizedMsgBox("END OF Shift Successfully Done!")

            Frm_Main.FLAG = 0

            Frm_Main.MI_Order_Management.Enabled = False
            Frm_Main.MI_Order_Return.Enabled = False
            ' The shift's identity is copied into the report form before Show, so the report
            ' covers the shift just ended.
            Frm_Reports_Receivables_Shift.T_Operation_Day.Text = Frm_Main.T_Operation_Day.Text
            Frm_Reports_Receivables_Shift.T_Operation_Day_Order_ID.Text = Frm_Main.T_Operation_Day_Order_ID.Text
            Frm_Reports_Receivables_Shift.T_Shift_ID.Text = Frm_Main.T_Shift_ID.Text
            Frm_Reports_Receivables_Shift.T_Employee.Text = Frm_Main.T_Employee.Text
            Frm_Reports_Receivables_Shift.Show()
            Frm_Main.MI_Order_Management.Enabled = False
            Frm_Main.MI_Order_Return.Enabled = False
            Frm_Main.MI_Operations.Enabled = False
            Frm_Main.B_New_Expense.Enabled = False
            Frm_Main.B_New_Client.Enabled = False

        Else
            Cls_Other_Functions.LocalizedMsgBox("All orders must be closed, and settled to end the shift")
        End If

        ' This runs in both branches, so the form closes whether or not the shift was ended.
        Me.Close()

    End Sub

    Private Sub Frm_End_Of_Shift_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
    End Sub
End Class

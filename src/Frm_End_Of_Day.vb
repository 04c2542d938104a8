Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Ends the open business day that Frm_Main's Start Day opened: the day's operation_day and
''' operation_Shift rows go to status '1', so Load_Operation_Day finds no open day and the next Start
''' Day numbers a new one. Refused while orders are still open or unpaid. With Send SMS, the day's
''' figures (SMS_BODY, filled by Frm_Reports_Statistics in "SMS REPORT" mode) go to the numbers kept
''' in email_library, as Frm_End_Day_Management does.
''' </summary>
Public Class Frm_End_Of_Day
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim transaction As SqlTransaction
    Public SMS_BODY As String

    Private Sub Frm_End_Of_Day_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        CB_Send_SMS.Visible = (ConfigurationManager.AppSettings.Get("Send SMS") = "True")
        Load_Day()
    End Sub

    ''' <summary>
    ''' Shows the open day and its counts: open orders (O_Status '0'), closed but unpaid orders and
    ''' the day's invoiced total.
    ''' </summary>
    Sub Load_Day()
        T_Operation_Day.Text = Frm_Main.T_Operation_Day.Text
        T_Operation_Day_Order_ID.Text = Frm_Main.T_Operation_Day_Order_ID.Text
        T_Shift_ID.Text = Frm_Main.T_Shift_ID.Text
        Dim dt As DataTable = Read_Table("select count(ID) from Order_Main where O_Status='0' and delete_flag='0' and operation_day=@Operation_Day and Operation_Day_Order_ID=@Order_ID",
            "@Operation_Day", T_Operation_Day.Text, "@Order_ID", T_Operation_Day_Order_ID.Text)
        T_Open_Orders.Text = Text_Of(dt.Rows(0)(0), "0")
        dt = Read_Table("select count(ID) from Order_Main where Payment_Flag='0' and delete_flag='0' and total_after_tax is not null and operation_day=@Operation_Day and Operation_Day_Order_ID=@Order_ID",
            "@Operation_Day", T_Operation_Day.Text, "@Order_ID", T_Operation_Day_Order_ID.Text)
        T_Unpaid_Orders.Text = Text_Of(dt.Rows(0)(0), "0")
        dt = Read_Table("select sum(Total_After_Tax) from Order_Main where T_status='1' and delete_flag='0' and operation_day=@Operation_Day and Operation_Day_Order_ID=@Order_ID",
            "@Operation_Day", T_Operation_Day.Text, "@Order_ID", T_Operation_Day_Order_ID.Text)
        T_Total_Sales.Text = Text_Of(dt.Rows(0)(0), "0")
        If T_Total_Sales.Text = "" Then T_Total_Sales.Text = "0"
        B_End_Day.Enabled = (T_Operation_Day.Text <> "")
    End Sub

    Private Sub B_End_Day_Click(sender As Object, e As EventArgs) Handles B_End_Day.Click
        If T_Operation_Day.Text = "" Then
            LocalizedMsgBox("Start Day is not Executed Yet")
            Exit Sub
        End If
        Load_Day()
        If T_Open_Orders.Text <> "0" Or T_Unpaid_Orders.Text <> "0" Then
            LocalizedMsgBox("All orders must be closed, and settled to end the day")
            Exit Sub
        End If
        Dim Ans = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to End the Day ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm !")
        If Ans <> MsgBoxResult.Yes Then Exit Sub
        Try
            con.Open()
            transaction = con.BeginTransaction()
            Run_Sql(" update operation_Shift set status='1' where operation_day=@Operation_Day and order_id=@Order_ID and status='0' ",
                "@Operation_Day", T_Operation_Day.Text, "@Order_ID", T_Operation_Day_Order_ID.Text)
            Run_Sql(" update operation_day set status='1' where operation_day=@Operation_Day and order_id=@Order_ID and status='0' ",
                "@Operation_Day", T_Operation_Day.Text, "@Order_ID", T_Operation_Day_Order_ID.Text)
            transaction.Commit()
        Catch ex As Exception
            Try
                If transaction IsNot Nothing Then transaction.Rollback()
            Catch
            End Try
            transaction = Nothing
            If con.State = ConnectionState.Open Then con.Close()
            LocalizedMsgBox("Operation Failed. " & ex.Message)
            Exit Sub
        End Try
        transaction = Nothing
        If con.State = ConnectionState.Open Then con.Close()

        If CB_Send_SMS.Checked Then
            Send_SMS()
        End If

        ' Frm_Main goes back to the state Load_Operation_Day gives when no day is open.
        Frm_Main.DAY_FLAG = 0
        Frm_Main.FLAG = 0
        Frm_Main.MI_Start_Day.Text = "Start Day"
        Frm_Main.MI_Order_Management.Enabled = False
        Frm_Main.MI_Operations.Enabled = False
        Frm_Main.MI_Order_Return.Enabled = False
        Frm_Main.P1.Enabled = False
        Frm_Main.P2.Enabled = False
        Frm_Main.P3.Enabled = False
        Frm_Main.P4.Enabled = False
        Frm_Main.P5.Enabled = False
        Frm_Main.P6.Enabled = False
        Frm_Main.P7.Enabled = False
        L_Status.Text = "END OF DAY Successfully Done!"
        LocalizedMsgBox("END OF DAY Successfully Done!")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks Frm_Reports_Statistics for the day's figures (it writes SMS_BODY and closes) and sends
    ''' them to the email_library numbers: 961 numbers local, the others international.
    ''' </summary>
    Sub Send_SMS()
        Try
            SMS_BODY = ""
            Frm_Reports_Statistics.Receiver = "SMS REPORT"
            Try
                Frm_Reports_Statistics.Show()
            Catch
                ' The report closes itself in Load once SMS_BODY is set; Mono's Show then throws.
            End Try
            If SMS_BODY = "" Then
                SMS_BODY = "Total Sales:" & T_Total_Sales.Text
            End If
            Dim dt As DataTable = Read_Table("Select Mobile from email_library")
            Dim Local_Numbers As String = ""
            Dim Int_Numbers As String = ""
            For Each r As DataRow In dt.Rows
                Dim Number As String = Text_Of(r(0), "").Trim
                If Number = "" Then Continue For
                If Number.StartsWith("961") Then
                    Local_Numbers &= If(Local_Numbers = "", "", ",") & Number
                Else
                    Int_Numbers &= If(Int_Numbers = "", "", ",") & Number
                End If
            Next
            Dim dtb As DataTable = Read_Table(" select max(Bulk_ID) from Bulk_SMS_Details ")
            Dim Bulk_ID As String = Text_Of(dtb.Rows(0)(0), "")
            Bulk_ID = If(Bulk_ID = "", "1", CStr(CLng(Val_Of(Bulk_ID)) + 1))
            If Local_Numbers <> "" Then Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Local_Numbers, SMS_BODY, Frm_Main.Sender_ID)
            If Int_Numbers <> "" Then Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Int_Numbers, SMS_BODY, Frm_Main.Sender_ID)
        Catch
        End Try
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

#Region "Database helpers"
    Private Function Make_Command(Text As String, Pairs() As Object) As SqlCommand
        Dim c As New SqlCommand(Text, con)
        If transaction IsNot Nothing Then c.Transaction = transaction
        For i As Integer = 0 To Pairs.Length - 2 Step 2
            c.Parameters.AddWithValue(CStr(Pairs(i)), If(Pairs(i + 1), CObj(DBNull.Value)))
        Next
        Return c
    End Function

    Private Function Read_Table(Text As String, ParamArray Pairs() As Object) As DataTable
        Dim dt As New DataTable
        Dim Opened As Boolean = (con.State = ConnectionState.Closed)
        If Opened Then con.Open()
        Try
            adp = New SqlDataAdapter(Make_Command(Text, Pairs))
            adp.Fill(dt)
        Finally
            If Opened Then con.Close()
        End Try
        Return dt
    End Function

    Private Sub Run_Sql(Text As String, ParamArray Pairs() As Object)
        Dim Opened As Boolean = (con.State = ConnectionState.Closed)
        If Opened Then con.Open()
        Try
            cmd = Make_Command(Text, Pairs)
            cmd.ExecuteNonQuery()
        Finally
            If Opened Then con.Close()
        End Try
    End Sub

    Private Shared Function Text_Of(Value As Object, Fallback As String) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return Fallback
        Return Value.ToString
    End Function

    Private Shared Function Val_Of(Value As Object) As Double
        If Value Is Nothing OrElse IsDBNull(Value) Then Return 0
        Dim s As String = Value.ToString.Trim
        If s = "" Or Not IsNumeric(s) Then Return 0
        Return CDbl(s)
    End Function
#End Region
End Class

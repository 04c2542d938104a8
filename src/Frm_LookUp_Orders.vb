' Lists the open orders for the operation day, day order ID and shift taken from Frm_Main, and
' lets the user reopen one in Frm_Operations_New or start a new one there. On load it fills the
' counter list from License, then runs two updates against Order_Main before the grid query, so
' the grid shows the result of those updates. One SqlConnection field is opened and closed around
' each command. Picking a row copies its cells into public fields of Frm_Operations_New, shows
' that form and closes this one, and every close makes Frm_Main reload its counters.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_LookUp_Orders
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Counter As String


    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click

        ' Frm_Operations_New gets its receiver string before Show; the row handler sets "Open
        ' Existing" instead.
        Frm_Operations_New.receiver = "New Order"
        Frm_Operations_New.Show()
        Me.Close()
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Public receiver As String
    Public Operation_Day As String, Operation_Day_Order_ID As String, Shift_ID As String

    Private Sub B_Switch_Counter_Click(sender As Object, e As EventArgs) Handles B_Switch_Counter.Click
        ' An empty combo text is ignored. Frm_Main.Counter is updated too, so the counter check in
        ' the row handler and the next load both use the new value.
        If CB_COUNTER.Text <> "" Then
            Frm_Main.Counter = CB_COUNTER.Text
            Counter = CB_COUNTER.Text
            Cls_Other_Functions.LocalizedMsgBox("Now you are using counter " & Counter)
        End If
    End Sub
    Private Sub Frm_LookUp_Orders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        Shift_ID = Frm_Main.T_Shift_ID.Text
        Counter = Frm_Main.Counter

        ' P_Admin is shown only when the login access right text is exactly "2".
        If Frm_Login.T_Access_Right.Text = "2" Then
            P_Admin.Visible = True
        Else
            P_Admin.Visible = False
        End If


        Dim dtc As DataTable
        sql = " Select Distinct Counter From License"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        dtc = New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtc)
        Finally
            con.Close()
        End Try

        CB_COUNTER.Items.Clear()
        CB_COUNTER.Text = Frm_Main.Counter
        ' Do...Loop Until runs its body before the test. With three rows, y takes 0, 1 and 2 and
        ' the loop stops at 3. With zero rows, Rows(0) throws and the empty Catch leaves the combo
        ' holding only its text.
        Try
            Dim y As Int16 = 0
            Do
                CB_COUNTER.Items.Add(dtc.Rows(y).ItemArray(0))
                y = y + 1
            Loop Until y = dtc.Rows.Count
        Catch
        End Try

        ' For orders on the given day with status '0', no I_ID and a zero total that still have
        ' undeleted detail lines matching date, day, day order ID and counter, this sets C_ID from
        ' one such detail line and clears the delete flag. It runs before the soft delete, so
        ' those orders get a C_ID and are not matched there.
        sql = "
Update Order_Main 
Set C_ID = (Select top 1 C_ID from Order_Details where Order_Details.O_Date=Order_Main.O_Date and order_Details.Delete_Flag='0'
			and order_Details.Operation_Day=order_Main.Operation_Day 
			and order_Details.Operation_Day_Order_ID=Order_Main.Operation_Day_Order_ID
                and Order_Details.Counter=Order_main.Counter
			),Delete_Flag='0'
Where O_Status ='0' and (I_ID is null or I_ID=0)
            and ( total ='0.00' or total='0')
			and 0<(select count(*) from order_Details od where od.O_Date=Order_Main.O_Date and od.Delete_Flag='0'
			and Order_Main.Operation_Day=od.Operation_Day and Order_Main.Operation_Day_Order_ID=od.Operation_Day_Order_ID 
			and Od.Counter=Order_main.Counter and Order_Main.Operation_Day=@Operation_Day
            			)
and Operation_Day=@Operation_Day
                "

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dtpp As DataTable
        dtpp = New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtpp)
        Finally
            con.Close()
        End Try

        ' Soft-deletes this counter's status '0' orders that have no C_ID and total '0', recording
        ' the current time as a string and 'SYSADMIN'. This step is not limited to the operation
        ' day.
        sql = "update Order_Main  set delete_flag ='1', delete_date=@Delete_Date, 
            delete_by= 'SYSADMIN' where C_ID is null and O_Status ='0' and total ='0'
          and counter =@Counter"

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
        cmd.Parameters.AddWithValue("@Counter", Frm_Main.Counter)
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try


        ' The inner join on Clients drops orders whose C_ID matches no client. Column positions
        ' are fixed by this list: 0 Order#, 1 Date, 2 Name, 3 ID, 4 Fidelity_Discount, 5
        ' Account_Balance, 6 Room, 7 A_ID, 8 Col_ID, 9 Counter.
        sql = " Select O_ID as [Order#],OM.O_Date as [Date], C.Name,C.ID,C.Fidelity_Discount,
            C.Account_Balance,C.Room,om.A_ID,om.Col_ID,Om.Counter from Order_Main om, Clients C where C.ID=om.C_ID and om.delete_flag='0' and Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID and O_Status='0' "

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", Operation_Day)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Operation_Day_Order_ID)
        cmd.Parameters.AddWithValue("@Shift_ID", Shift_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dtp As DataTable
        dtp = New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtp)
        Finally
            con.Close()
        End Try

        DG_Open_Orders.DataSource = dtp
        ' Hides positions 4 to 9, leaving Order#, Date, Name and ID visible.
        DG_Open_Orders.Columns(4).Visible = False
        DG_Open_Orders.Columns(5).Visible = False
        DG_Open_Orders.Columns(6).Visible = False
        DG_Open_Orders.Columns(7).Visible = False
        DG_Open_Orders.Columns(8).Visible = False
        DG_Open_Orders.Columns(9).Visible = False

        ' Clears the row the grid selects by default. An empty grid throws here, and the throw is
        ' ignored.
        Try
            DG_Open_Orders.SelectedRows(0).Selected = False
        Catch

        End Try

    End Sub

    Private Sub DG_Open_Orders_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Open_Orders.CellContentClick
        Try
            ' The grid's last row is skipped. With no selected row, SelectedRows(0) throws and the
            ' Catch shows the message.
            If DG_Open_Orders.SelectedRows(0).Index <> DG_Open_Orders.RowCount - 1 Then
                Dim Local_Counter As String = Frm_Main.Counter.ToUpper
                Dim Retrieved_Counter As String = DG_Open_Orders("Counter", DG_Open_Orders.SelectedRows(0).Index).Value.ToString.ToUpper
                ' Counters are compared trimmed and upper-cased, so "c1 " matches "C1".
                If DG_Open_Orders("Counter", DG_Open_Orders.SelectedRows(0).Index).Value.ToString.Trim.ToUpper <> Frm_Main.Counter.Trim.ToUpper Then
                    Cls_Other_Functions.LocalizedMsgBox("Need to open the order from " & DG_Open_Orders("Counter", DG_Open_Orders.SelectedRows(0).Index).Value.ToString)
                    Exit Sub
                End If
                ' Refuses while any Frm_Operations_New instance is open.
                If Application.OpenForms().OfType(Of Frm_Operations_New).Any Then
                    Cls_Other_Functions.LocalizedMsgBox("Please Close the Sales Order first")
                    Exit Sub
                End If
                ' Cells are read by position, so reordering the select list changes what is
                ' passed.
                Frm_Operations_New.O_ID = DG_Open_Orders(1, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                Frm_Operations_New.O_ID_1 = DG_Open_Orders(1, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                Frm_Operations_New.Entry_date = DG_Open_Orders(2, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                Frm_Operations_New.T_Client_Name.Text = DG_Open_Orders(3, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                Frm_Operations_New.C_ID = DG_Open_Orders(4, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                Frm_Operations_New.Client_Discount = DG_Open_Orders(5, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                Frm_Operations_New.Balance_Before = DG_Open_Orders(6, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                Frm_Operations_New.L_Balance.Text = "Balance " & Frm_Main.Main_Currency_Label & DG_Open_Orders(6, DG_Open_Orders.SelectedRows(0).Index).Value.ToString

                ' A_ID and Col_ID are assigned only when column 8 is non-empty. Otherwise the
                ' target form keeps whatever values those fields already held.
                If DG_Open_Orders(8, DG_Open_Orders.SelectedRows(0).Index).Value.ToString <> "" Then
                    Frm_Operations_New.A_ID = DG_Open_Orders(8, DG_Open_Orders.SelectedRows(0).Index).Value.ToString
                    Frm_Operations_New.Col_ID = DG_Open_Orders(9, DG_Open_Orders.SelectedRows(0).Index).Value.ToString

                End If


                Frm_Operations_New.receiver = "Open Existing"
                Frm_Operations_New.Show()
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Frm_LookUp_Orders_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, whether the user picked a row, clicked a button or switched
        ' counter.
        Frm_Main.Load_All_Counters()
    End Sub
End Class

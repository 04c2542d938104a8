' A Windows form that lists each client's net consumption and visit count over a recent span of
' months, optionally narrowed to one client group and to services or stock items. Opening the form
' fills the group list from Setup_Group. The load button runs a union of order totals and negated
' return totals and binds the result to the grid. The grid's Reset column stamps the client's
' Reset_Date and reloads, so only rows dated on or after that stamp are counted. All handlers
' share one connection, opened and closed around each command.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Reports_Clients_Consumption_Stats

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter


    Public C_ID As String

    Private Sub Frm_Reports_Clients_Consumption_Stats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, not by key.
        con.ConnectionString = (ConfigurationManager.AppSettings.Get(0))

        sql = " select Groups FROM Setup_Group where delete_Flag='0' order by Groups asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        Try
            Dim i As Short = 0
            ' Do...Loop Until runs the body before testing, so with no groups Rows(0) throws and
            ' the empty Catch leaves the list empty.
            Do
                CB_Group.Items.Add(dt2.Rows(i).ItemArray(0).ToString)
                i = i + 1
            Loop Until i = dt2.Rows.Count
        Catch : End Try


    End Sub


    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Dim Number_Months As String
    Private Sub B_Load_Click(sender As Object, e As EventArgs) Handles B_Load.Click
        Number_Months = ConfigurationManager.AppSettings.Get("Clients Consumption Report Number Months")
        ' The setting is read as text and prefixed with a minus sign, so "6" becomes "-6" and
        ' AddMonths converts it, giving a start six months before now.
        Number_Months = "-" & Number_Months
        Dim Last_Month = Now.AddMonths(Number_Months)
        ' Only the order branch carries the C.Groups condition; @Group is still added below and
        ' goes unused when the box is empty.
        If CB_Group.Text <> "" Then
            ' Each line's net price is final_price less the order discount percent, rounded to 2
            ' places, e.g. 200 at discount 10 gives 180.
            sql = "Select Temp.ID,Temp.Name,Temp.Mobile, Sum(Temp.TotalConsumption) as [TotalConsumption],Sum(Temp.TotalVisits) as [TotalVisits]
        From (select  C.ID,C.Name,C.Mobile,Sum (round((od.final_price -(od.final_price *o.discount *0.01)),2) ) as [TotalConsumption],Count(O.I_ID) as [TotalVisits]  
                    from Order_Main O, Order_Details OD, Stock S,Clients C
                        where o.C_ID=C.ID  and S.id = od.Item_id and  OD.O_Date=o.O_Date
                        and C.Groups=@Group
                        and od.delete_flag ='0' and Od.O_Date between @From and @To 
                        and o.delete_flag='0' and od.O_Date >= C.Reset_Date"
        Else
            sql = "Select Temp.ID,Temp.Name,Temp.Mobile, Sum(Temp.TotalConsumption) as [TotalConsumption],Sum(Temp.TotalVisits) as [TotalVisits]
        From (select  C.ID,C.Name,C.Mobile,Sum (round((od.final_price -(od.final_price *o.discount *0.01)),2) ) as [TotalConsumption],Count(O.I_ID) as [TotalVisits]  
                    from Order_Main O, Order_Details OD, Stock S,Clients C
                        where o.C_ID=C.ID  and S.id = od.Item_id and  OD.O_Date=o.O_Date
                        and od.delete_flag ='0' and Od.O_Date between @From and @To 
                        and o.delete_flag='0' and od.O_Date >= C.Reset_Date"
        End If

        ' With neither radio button checked, no Type condition is added and both kinds are
        ' counted.
        If RB_Services.Checked = True Then
            sql &= " and od.Type <> 'STOCK' "
        ElseIf RB_Stock.Checked = True Then
            sql &= " and od.Type='STOCK' "
        End If
        ' The return branch negates its sum and count, so a client with 180 consumed and a 50
        ' return nets 130 after the outer Sum.
        sql &= "                Group by C.ID,C.Name,C.Mobile
 Union All  Select  C.ID,C.Name,C.Mobile,Sum (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2)) *(-1),count(SC.Return_Number)*(-1)    from Clients C,Order_return_details sd,Order_return SC, 
                 Order_Details OD , Stock S where sc.C_ID=C.ID and S.id=od.Item_id And
                        OD.ID=sd.OD_ID And sc.return_number=sd.return_number And sd.delete_flag='0'
                        And sd.entry_date between  @From and @To 
                        and Sd.Entry_Date >= C.Reset_Date"
        ' Returns are filtered by the Type of the order detail they join through OD_ID.
        If RB_Services.Checked = True Then
            sql &= " and od.Type <> 'STOCK' "
        ElseIf RB_Stock.Checked = True Then
            sql &= " and od.Type='STOCK' "
        End If
        ' The outer grouping merges each client's order row and return row into one.
        sql &= "      Group by C.ID,C.Name,C.Mobile
                    ) as Temp
            Group by Temp.ID,Temp.Name,Temp.Mobile
                                
"

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Group", CB_Group.Text)
        ' BETWEEN includes both ends of the span, from the start date to the current time.
        cmd.Parameters.AddWithValue("@From", Last_Month)
        cmd.Parameters.AddWithValue("@To", Now)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 = New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt2)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt2
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Header clicks and clicks outside the Reset column are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex <> Reset.Index Then Exit Sub
        Dim MSG1, MSG2, MSG3
        MSG1 = "Are you sure you want to Reset the Client Counter ?"
        MSG2 = 276
        MSG3 = "Confirm !"
        Dim msg4 = LocalizedMsgBox(MSG1, MSG2, MSG3)
        If msg4 = MsgBoxResult.Yes Then


            sql = " Update Clients set Reset_Date =@ResetDate where id= @ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ResetDate", Now)
            ' The client ID comes from column 1 of the first selected row, not from e.RowIndex.
            cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            Dim MSG5 As String = "Cliet Counter Successfully Reset"
            LocalizedMsgBox(MSG5)

            ' The reload runs again after the reset. The client's Reset_Date is now the current
            ' time, so none of their earlier rows meet the date conditions and the client drops
            ' out of the results.
            B_Load_Click(Nothing, Nothing)
        End If
    End Sub


End Class

' Sends one SMS text to many client mobile numbers, and can also send it to a single test number.
' On load, the form fills the sender ID, group and warehouse pickers and counts the matching
' recipients. It reruns that count whenever the warehouse or group changes. For a bulk send, the
' next Bulk_ID is taken from Bulk_SMS_Details, the numbers are fetched again and normalized, and
' they go to Cls_Send_SMS_Broadnet in comma-joined batches. Local and international numbers are
' sent through separate functions. The form shares one connection, command and adapter across all
' queries, and each query opens and closes the connection itself.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Bulk_SMS_New
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    Dim Mob As String
    ''' <summary>
    ''' Two comma-separated recipient lists built up between sends: numbers starting with 961 go to
    ''' Mobiles_String, all others to Mobiles_String_Int.
    ''' </summary>
    Dim Mobiles_String As String
    Dim Mobiles_String_Int As String
    ''' <summary>
    ''' Batch identifier, computed as one more than the largest stored Bulk_ID and passed with every
    ''' send call of one click.
    ''' </summary>
    Dim Bulk_ID As String

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If T_SMS_Body.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("SMS Body is mandatory")
            Exit Sub
        End If

        If CB_Sender_ID.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Sender ID is mandatory")
            Exit Sub
        End If

        Dim Msg_Status As String

        ' Hiding the button stops a second click from starting a duplicate bulk send while this
        ' one runs.
        Button1.Visible = False

        sql = " select max(Bulk_ID) from Bulk_SMS_Details "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Bulk_ID = DG_Temp(0, 0).Value.ToString
        ' An empty table's MAX returns NULL, whose text here is empty, so the first batch is
        ' numbered 1. Otherwise, for example, 41 becomes 42.
        If Bulk_ID = "" Then
            Bulk_ID = "1"
        Else
            Bulk_ID = CInt(Bulk_ID) + 1
        End If

        ' Takes active 8-character client mobiles that are not in Clients_List and do not start
        ' with 01, 09 or 04.
        sql = " select distinct (Mobile) from Clients where delete_Flag='0'  and len(mobile)=8
                     and (Mobile not like '01%' and mobile not like '09%' and mobile not like '04%')
                and mobile not in (select distinct (Mobile) from Clients_List where delete_Flag='0'   ) "
        ' These filters are appended before the UNION ALL, so they narrow only the Clients part.
        If CB_Warehouse.Text <> "" Then
            sql += "  and Warehouse=@Warehouse  "
        End If
        If CB_Group.Text <> "" Then
            sql += "  and Groups=@Groups  "
        End If

        ' Adds every active Clients_List mobile that meets the same prefix and length rules,
        ' whatever warehouse or group is chosen.
        sql += "  Union all select distinct (Mobile) from Clients_List where delete_Flag='0' 
 and (Mobile not like '01%' and mobile not like '09%' and mobile not like '04%') and len(mobile)=8
                    "
        cmd = New SqlCommand(sql, con)
        If CB_Warehouse.Text <> "" Then
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        End If
        If CB_Group.Text <> "" Then
            cmd.Parameters.AddWithValue("@Groups", CB_Group.Text)
        End If
        adp = New SqlDataAdapter(cmd)
        Dim DT_Customers As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Customers)
        con.Close()
        DG_Temp.DataSource = DT_Customers

        Dim i As Integer
        i = 0
        ' Walks the grid rows and stops one short of the grid's row count, the same bound the load
        ' loops use.
        Do While i < DG_Temp.Rows.Count - 1

            Mob = DG_Temp(0, i).Value.ToString.Trim
            ' For example, "03123456" becomes "9613123456" (the leading 0 is dropped), and
            ' "71123456" becomes "96171123456". Longer values are kept as they are, and shorter
            ' ones are skipped, though they still count toward the batch counter.
            If Mob.StartsWith("03") And Mob.Length = 8 Then
                Mob = "961" & Mob.Substring(1, 7)
            ElseIf Mob.Length = 8 Then
                Mob = "961" & Mob
            ElseIf Mob.Length > 8 Then
                Mob = Mob
            Else
                GoTo Skip_Number
            End If
            ' The routing depends only on the 961 prefix, so a longer number that already carries
            ' it is sent as local.
            If Mob.StartsWith("961") Then
                If Mobiles_String = "" Then
                    Mobiles_String = Mob
                Else
                    Mobiles_String = Mobiles_String + "," + Mob

                End If
            Else
                If Mobiles_String_Int = "" Then
                    Mobiles_String_Int = Mob
                Else
                    Mobiles_String_Int = Mobiles_String_Int + "," + Mob

                End If
            End If
Skip_Number:
            i = i + 1

            ' After every tenth row, each non-empty list is sent and then reset, so a single call
            ' carries at most ten numbers.
            If i Mod 10 = 0 Then
                If Mobiles_String <> "" Then
                    Msg_Status = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, Me.T_SMS_Body.Text, CB_Sender_ID.Text)
                    Mobiles_String = ""
                End If
                If Mobiles_String_Int <> "" Then
                    Msg_Status = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mobiles_String_Int, Me.T_SMS_Body.Text, CB_Sender_ID.Text)
                    Mobiles_String_Int = ""
                End If
            End If
        Loop


        ' Sends whatever is left after the loop, when the row count is not a multiple of ten.
        If Mobiles_String <> "" Then

            Msg_Status = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, Me.T_SMS_Body.Text, CB_Sender_ID.Text)


        End If
        If Mobiles_String_Int <> "" Then
            Msg_Status = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mobiles_String_Int, Me.T_SMS_Body.Text, CB_Sender_ID.Text)
        End If


        Cls_Other_Functions.LocalizedMsgBox("SMS Sending in progress...Please wait until page is closed")
        ' Closing the form ends the bulk flow, and the button hidden earlier is never shown again.
        Me.Close()

    End Sub


    Private Sub Frm_Bulk_SMS_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is the first entry in appSettings, read by position rather than by
        ' key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        sql = " select Sender_Id FROM Setup_Sender_Id "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        ' Any exception while filling the sender IDs, for example on an empty table, is swallowed,
        ' and the list just stays short.
        Try

            Dim z As Int16
            z = 0
            Do

                Me.CB_Sender_ID.Items.Add(DG_Temp(0, z).Value.ToString)
                z = z + 1
            Loop Until (z = DG_Temp.Rows.Count - 1)
        Catch ex As Exception

        End Try


        sql = " select Groups FROM Setup_Group where delete_Flag='0' order by Groups asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT_Groups As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Groups)
        con.Close()
        DG.DataSource = DT_Groups
        Try
            Dim z As Int16
            z = 0
            Do
                Me.CB_Group.Items.Add(DG(0, z).Value.ToString)
                z = z + 1
            Loop Until (z = DG.Rows.Count - 1)
        Catch ex As Exception

        End Try

        ' The warehouse box starts with the configured default and is shown only when "Inventory
        ' Warehouses" is exactly "True".
        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If

        ' Only access rights 1, 2 and 4 may change the warehouse. For any other user, the default
        ' warehouse stays fixed.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True

        End If
        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT_Warehouses As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Warehouses)
        con.Close()
        ' This loop reads the DataTable directly, so it runs to the full row count. On an empty
        ' table, Rows(0) throws, and the Catch swallows it.
        Try
            Dim i As Int16
            i = 0
            Do

                CB_Warehouse.Items.Add(DT_Warehouses.Rows(i).ItemArray(0).ToString)


                i = i + 1
            Loop Until i = DT_Warehouses.Rows.Count


        Catch ex As Exception

        End Try
        ' Fills the client count once the warehouse default and the lists are in place.
        Load_Numbers()

    End Sub
    ''' <summary>
    ''' Uses the same recipient query as the bulk send and shows its row count as the expected
    ''' number of clients.
    ''' </summary>
    Sub Load_Numbers()
        sql = " select distinct (Mobile) from Clients where delete_Flag='0'  and len(mobile)=8
                     and (Mobile not like '01%' and mobile not like '09%' and mobile not like '04%')
                and mobile not in (select distinct (Mobile) from Clients_List where delete_Flag='0'   ) "
        If CB_Warehouse.Text <> "" Then
            sql += "  and Warehouse=@Warehouse  "
        End If
        If CB_Group.Text <> "" Then
            sql += "  and Groups=@Groups  "
        End If

        sql += "  Union all select distinct (Mobile) from Clients_List where delete_Flag='0' 
 and (Mobile not like '01%' and mobile not like '09%' and mobile not like '04%') and len(mobile)=8
                    "
        cmd = New SqlCommand(sql, con)
        If CB_Warehouse.Text <> "" Then
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        End If
        If CB_Group.Text <> "" Then
            cmd.Parameters.AddWithValue("@Groups", CB_Group.Text)
        End If
        adp = New SqlDataAdapter(cmd)
        Dim DT_Customers As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Customers)
        con.Close()
        DG_Temp.DataSource = DT_Customers
        ' The count includes both sides of the UNION ALL, so numbers in Clients_List are counted
        ' even when a warehouse or group filter is set.
        T_Total_Clients.Text = DT_Customers.Rows.Count


    End Sub

    ''' <summary>
    ''' Ignoring every keystroke forces the sender ID to be chosen from the list.
    ''' </summary>
    Private Sub CB_Sender_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Sender_ID.KeyPress
        e.Handled = True
    End Sub

    Private Sub T_SMS_Body_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_SMS_Body.KeyPress
        ' Once 160 characters are reached, only backspace (code 8) is accepted.
        If Len(T_SMS_Body.Text) >= 160 And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        Else
            e.Handled = False
            ' Character code 38 is always rejected, even below the limit.
            If Asc(e.KeyChar) = 38 Then
                e.Handled = True

            Else
                e.Handled = False
            End If
        End If

    End Sub

    Private Sub T_SMS_Body_TextChanged(sender As Object, e As EventArgs) Handles T_SMS_Body.TextChanged
        T_Count.Text = T_SMS_Body.Text.Length
        ' Cuts pasted text down to 160 characters. T_Count was set before the cut, so it shows the
        ' length that was entered.
        If Len(T_SMS_Body.Text) >= 160 Then
            T_SMS_Body.Text = T_SMS_Body.Text.Substring(0, 160)
        End If
    End Sub

    ''' <summary>
    ''' Sends the body to the single number in T_Test_Mobile, numbered with a new Bulk_ID like a
    ''' bulk send, and leaves the form open.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If T_SMS_Body.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("SMS Body is mandatory")
            Exit Sub
        End If
        If T_Test_Mobile.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Test Mobile Number is mandatory")
            Exit Sub
        End If

        If CB_Sender_ID.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Sender ID is mandatory")
            Exit Sub
        End If
        sql = " select max(Bulk_ID) from Bulk_SMS_Details "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Bulk_ID = DG_Temp(0, 0).Value.ToString
        If Bulk_ID = "" Then
            Bulk_ID = "1"
        Else
            Bulk_ID = CInt(Bulk_ID) + 1
        End If

        Dim Msg_Status As String

        ' Uses the same 03 and 8-digit rules as the bulk loop, but the value is not trimmed, and
        ' other lengths are sent unchanged.
        Mob = T_Test_Mobile.Text
        If Mob.StartsWith("03") And Mob.Length = 8 Then
            Mob = "961" & Mob.Substring(1, 7)
        ElseIf Mob.Length = 8 Then
            Mob = "961" & Mob
        End If
        Mobiles_String = Mob
        If Mobiles_String <> "" Then
            ' For example, "9715551234" has no 961 prefix, so it goes through the international
            ' function.
            If Mobiles_String.StartsWith("961") Then
                Msg_Status = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobiles_String, Me.T_SMS_Body.Text, CB_Sender_ID.Text)
            Else
                Msg_Status = Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(Bulk_ID, Mobiles_String, Me.T_SMS_Body.Text, CB_Sender_ID.Text)
            End If

            Cls_Other_Functions.LocalizedMsgBox("SMS Sending in progress...Please wait until page is closed")
            T_Test_Mobile.Clear()
            Mobiles_String = ""
        End If

    End Sub


    Private Sub T_Test_Mobile_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Test_Mobile.KeyPress
        ' Only digits and backspace may be typed into the test number.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The selection and text handlers for both warehouse and group all recount, so one change can
    ''' rerun the count query more than once.
    ''' </summary>
    Private Sub CB_Warehouse_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Warehouse.SelectedIndexChanged
        Load_Numbers()
    End Sub

    ''' <summary>
    ''' Typing is blocked, so the group can only be picked from the list loaded on form load.
    ''' </summary>
    Private Sub CB_Group_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Group.KeyPress
        e.Handled = True

    End Sub

    Private Sub CB_Group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Group.SelectedIndexChanged
        Load_Numbers()

    End Sub

    Private Sub CB_Warehouse_TextChanged(sender As Object, e As EventArgs) Handles CB_Warehouse.TextChanged
        Load_Numbers()
    End Sub

    Private Sub CB_Group_TextChanged(sender As Object, e As EventArgs) Handles CB_Group.TextChanged
        Load_Numbers()
    End Sub
End Class

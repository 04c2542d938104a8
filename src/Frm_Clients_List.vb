' A form that lists the non-deleted client entries (name, mobile, remarks, birthday) stored under
' the id in T_ID, and lets the user add new entries or soft-delete existing ones. The Load handler
' creates the shared connection, fills and configures the warehouse combo, then calls Load_Details
' to fill the grid. Every query reuses the con, cmd and adp fields, opening and closing the
' connection around each call, so Load must run before any other handler touches the database.
' Adding and deleting both end by calling Load_Details again, so the grid shows the change.
Imports System.Data.SqlClient

Public Class Frm_Clients_List

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer

    Dim Mob As String
    Dim Mobiles_String As String
    Dim bday_flag As String
    Public Receiver As String

    ''' <summary>
    ''' Digits pass, and character code 8 (backspace) is kept so the user can still correct the
    ''' field.
    ''' </summary>
    Private Sub T_Mobile_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Mobile.KeyPress
        ''Allow only numbers
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub T_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Name.KeyPress
        ' Character code 39 is the single quote, so it can never be typed into the name.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub Frm_Clients_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is whatever app setting comes first in the configuration, taken by
        ' position rather than by key.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Frm_Accounts_Client_New.TopMost = False
        CB_Warehouse.Text = System.Configuration.ConfigurationManager.AppSettings.Get("Default Warehouse").ToString
        If System.Configuration.ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If
        ' Only access rights "1", "2" and "4" may pick another warehouse; every other user keeps
        ' the default set just above.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If

        CB_Warehouse.Items.Clear()

        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt4 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt4)
        con.Close()
        ' With an empty table, Rows(0) throws before the Until test runs, and the empty Catch
        ' leaves the combo with no items.
        Try
            Dim i As Int16 = 0
            Do
                CB_Warehouse.Items.Add(dt4.Rows(i).ItemArray(0).ToString)
                i = i + 1
            Loop Until i = dt4.Rows.Count
        Catch
        End Try
        Load_Details()
    End Sub
    Sub Load_Details()
        ' Only rows whose C_ID matches T_ID and whose delete_flag is '0' are shown, newest id
        ' first, so soft-deleted entries drop out of the list.
        Sql = " Select ID,Name,mobile,Active_Date,remarks,Bday_Flag,Bday_Date from clients_list where C_ID=@C_ID and delete_Flag='0' order by id desc "
        cmd = New SqlCommand(Sql, con)
        cmd.Parameters.AddWithValue("@C_ID", T_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt4 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt4)
        con.Close()
        DG.DataSource = dt4
        ' The delete handler reads the row id from column 1 and treats clicks on column 0 as
        ' delete, so after binding, column 1 holds ID.
        DG.Columns(1).Visible = False
    End Sub


    Private Sub CB_Birthday_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Birthday.CheckedChanged
        If CB_Birthday.Checked = True Then
            bday_flag = "1"
        Else
            bday_flag = "0"
        End If
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Acts only on a click in column 0, and skips the grid's last row. The id comes from the
        ' first selected row, not from e.RowIndex.
        If e.ColumnIndex = 0 AndAlso DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            Dim result = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete this client ?", 276, "Confirm Delete !")
            If result = MsgBoxResult.Yes Then
                ' The row is kept and only flagged, which is enough for Load_Details to hide it.
                sql = " Update Clients_list set delete_flag='1',delete_by=@Delete_By,delete_date =@Delete_Date where id= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Delete_By", Frm_Login.T_USER.Text.ToUpper)
                ' The date is stored as text, in the current culture's format.
                cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                Try
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try

                Cls_Other_Functions.LocalizedMsgBox("Client Successfully Deleted")

                Load_Details()
            Else
                Exit Sub
            End If
        End If

    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Close()
    End Sub

    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click

        If T_Name.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Name is Mandatory")
            Exit Sub
        End If
        If T_Mobile.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Mobile is Mandatory")
            Exit Sub
        End If

        sql = "insert into Clients_List (Warehouse,C_ID,Name,mobile,Active_Date,remarks,delete_flag,Bday_Flag,Bday_Date) values (@Warehouse,@C_ID,@Name,@Mobile,@Active_Date,@Remarks,'0',@Bday_Flag,@Bday_Date)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        cmd.Parameters.AddWithValue("@C_ID", T_ID.Text)
        cmd.Parameters.AddWithValue("@Name", T_Name.Text)
        cmd.Parameters.AddWithValue("@Mobile", T_Mobile.Text)
        cmd.Parameters.AddWithValue("@Active_Date", CStr(Now))
        cmd.Parameters.AddWithValue("@Remarks", T_Remarks.Text)
        ' bday_flag stays Nothing until the check box changes once, so the first add reads the
        ' check box directly.
        cmd.Parameters.AddWithValue("@Bday_Flag", If(bday_flag, If(CB_Birthday.Checked, "1", "0")))
        cmd.Parameters.AddWithValue("@Bday_Date", DTP_DOB.Text)
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try

        Cls_Other_Functions.LocalizedMsgBox("Successfully Added")

        T_Name.Clear()
        T_Mobile.Clear()

        T_Remarks.Clear()
        ' If the box was checked, this fires CheckedChanged, which sets bday_flag back to "0" for
        ' the next add.
        CB_Birthday.Checked = False
        DTP_DOB.Text = Today
        Load_Details()

    End Sub


    Private Sub T_Remarks_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Remarks.KeyPress
        ' Same quote block as the name field, applied to remarks.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
End Class

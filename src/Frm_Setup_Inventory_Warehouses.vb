Imports System.Data.SqlClient
Imports System.Configuration
''' <summary>
''' Accounts > Warehouses: adds, renames and deletes the warehouses (Setup_Warehouses) that the
''' sales, stock and payment screens list. Modelled on Frm_Setup_Rooms.
''' </summary>
Public Class Frm_Setup_Inventory_Warehouses
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Setup_Inventory_Warehouses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If T_Warehouse.Text = "" Then
            LocalizedMsgBox("Warehouse is mandatory")
            Exit Sub
        End If
        sql = " select count(ID) FROM Setup_Warehouses where Warehouse=@Warehouse and delete_flag='0' "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", T_Warehouse.Text)
        con.Open()
        Dim n As Integer = CInt(cmd.ExecuteScalar())
        con.Close()
        If n > 0 Then
            LocalizedMsgBox("Warehouse Already Exists!")
            Exit Sub
        End If
        ' The fund columns start at 0: the payment screens add to and subtract from them.
        sql = "insert into Setup_Warehouses (Warehouse,Account,Account_Cheques,Account_Secondary,Account_USD,Delete_Flag) values (@Warehouse,0,0,0,0,'0')"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", T_Warehouse.Text)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        LocalizedMsgBox("Entry succeffuly Saved")
        load_grid()
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        If LocalizedMsgBox("Are you sure you want to Update the Selected Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Update !") = vbYes Then
            If T_Warehouse.Text = "" Then
                LocalizedMsgBox("Warehouse is mandatory")
            Else
                sql = "Update Setup_Warehouses set Warehouse=@Warehouse where ID= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", T_Warehouse.Text)
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        End If
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        If LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Delete !") = vbYes Then
            sql = " Update Setup_Warehouses Set delete_flag='1',delete_user=@User,delete_date =@Date  where ID= @ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@Date", Now)
            cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End If
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Sub load_grid()
        sql = " select ID,Warehouse FROM Setup_Warehouses where delete_flag='0' order by Warehouse ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As DataTable = New DataTable
        adp.Fill(dt)
        DG.DataSource = dt
        ' Column 0 is the designer's button column, so the bound ID lands at index 1.
        DG.Columns.Item(1).Visible = False
        T_Warehouse.Clear()
        T_Warehouse.Focus()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' The last row is the grid's empty new-row placeholder.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then Exit Sub
        B_Delete.Visible = True
        B_Update.Visible = True
        T_Warehouse.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
    End Sub
End Class

Imports System.Data.SqlClient
Imports System.Configuration

''' <summary>
''' Setup window for the repair service types (Setup_Type_Service: name and price), the sibling of
''' the repair products window. Picking a row in the grid shows Update and Delete.
''' </summary>
Public Class Frm_Setup_Type_Service
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Setup_Type_Service_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub

    Sub load_grid()
        sql = " select Type_Service as [SERVICE],Price as [PRICE],ID FROM Setup_Type_Service order by Type_Service ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' Column 0 is the designer's button column; SERVICE is 1, PRICE 2 and the hidden ID 3.
        DG.Columns(1).Width = 300
        DG.Columns(2).Width = 100
        DG.Columns(3).Visible = False
        T_Type_Service.Clear()
        T_Price.Clear()
        T_Type_Service.Focus()
    End Sub

    ''' <summary>The name is mandatory and the price must be a number.</summary>
    Private Function Entry_Is_Valid() As Boolean
        If T_Type_Service.Text.Trim = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Service name is mandatory")
            Return False
        End If
        If Not IsNumeric(T_Price.Text) Then
            Cls_Other_Functions.LocalizedMsgBox("Price must be a number")
            Return False
        End If
        Return True
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If Not Entry_Is_Valid() Then Return
            sql = " select count(ID) FROM Setup_Type_Service where Type_Service=@Type_Service "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Type_Service", T_Type_Service.Text.Trim)
            con.Open()
            Dim count As Integer = CInt(cmd.ExecuteScalar())
            con.Close()
            If count > 0 Then
                Cls_Other_Functions.LocalizedMsgBox("Service Already Exists!")
                Return
            End If
            sql = "insert into Setup_Type_Service (Type_Service,Price) values (@Type_Service,@Price)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Type_Service", T_Type_Service.Text.Trim.ToUpper)
            cmd.Parameters.AddWithValue("@Price", CDec(T_Price.Text))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
            load_grid()
        Catch ex As Exception
            con.Close()
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            If Not Entry_Is_Valid() Then Return
            Dim x = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Service Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !")
            If x = vbYes Then
                sql = "Update Setup_Type_Service set Type_Service=@Type_Service, Price=@Price where ID=@ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Type_Service", T_Type_Service.Text.Trim.ToUpper)
                cmd.Parameters.AddWithValue("@Price", CDec(T_Price.Text))
                cmd.Parameters.AddWithValue("@ID", DG.Item(3, DG.SelectedRows.Item(0).Index).Value)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            con.Close()
        End Try
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim x = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Service Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
            If x = vbYes Then
                sql = " Delete Setup_Type_Service where ID=@ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@ID", DG.Item(3, DG.SelectedRows.Item(0).Index).Value)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            con.Close()
        End Try
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        If e.RowIndex < 0 Then Return
        DG.Rows(e.RowIndex).Selected = True
        B_Delete.Visible = True
        B_Update.Visible = True
        T_Type_Service.Text = DG.Item(1, e.RowIndex).Value.ToString.Trim
        T_Price.Text = DG.Item(2, e.RowIndex).Value.ToString.Trim
    End Sub

    Private Sub T_Type_Service_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Type_Service.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class

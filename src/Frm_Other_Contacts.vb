' Manages a list of mobile numbers in the Other_Contacts table. The load handler builds the shared
' connection and fills the grid with the rows not flagged as deleted. Adding a number checks that
' it has eight characters and is not already a live entry, then inserts it. Clicking the grid's
' first column soft-deletes the selected row by setting the flag and recording the user and the
' time. Each handler opens and closes the shared connection around its own command and reloads the
' grid after a change.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Other_Contacts
    ''' <summary>
    ''' These fields are shared by all handlers, and con is created only in the load handler, so
    ''' Load_Grid and the button handlers depend on Load having run first.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub T_Mobile_Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Mobile_Number.KeyPress
        ' Lets through only digit keys and backspace (Asc 8); any other key is marked handled so
        ' it never reaches the box.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Frm_Other_Contacts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is taken by position, as the first appSettings entry, so
        ' reordering the config changes the database used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Load_Grid()
    End Sub
    Sub Load_Grid()
        sql = " select id,Mobile from Other_Contacts WHERE Delete_Flag='0' order by Mobile asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' Column 1 is hidden here, and the delete handler reads the row ID from that same column
        ' index.
        DG.Columns(1).Visible = False
        T_Total.Text = DG.RowCount - 1
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        Try

            ' AndAlso means the confirmation appears only for clicks in column 0, and the default
            ' button is No.
            If e.ColumnIndex = 0 AndAlso Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", vbYesNo Or vbCritical Or vbDefaultButton2, "Confirm Delete !") = vbYes Then

                sql = " Update Other_Contacts set delete_flag='1', Delete_User =@Delete_User, Delete_Date =@Delete_Date " & _
                    " where ID= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper())
                ' The date is sent as text from CStr(Now), so its format follows the current
                ' culture.
                cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows.Item(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                Cls_Other_Functions.LocalizedMsgBox("Deleted Successfully")

                T_Mobile_Number.Clear()
            End If

        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox(ex.Message)
        Finally
            ' Closes the connection if an exception left it open; Load_Grid below then runs
            ' whether the delete went ahead, was cancelled or failed.
            If con.State = System.Data.ConnectionState.Open Then con.Close()
        End Try
        Load_Grid()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If T_Mobile_Number.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox(" Mobile Number is mandatory")
        ElseIf (Len(T_Mobile_Number.Text)) <> "8" Then
            Cls_Other_Functions.LocalizedMsgBox(" Wrong Mobile format ")
        Else
            sql = " select count(Mobile) from Other_Contacts where Mobile=@Mobile and Delete_Flag='0'"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Mobile", T_Mobile_Number.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            ' DG_Temp only exposes the single count cell, read below at (0, 0).
            DG_Temp.DataSource = dt

            ' The count leaves out rows flagged as deleted, so a removed number can be added
            ' again. Only a count of exactly 0 inserts.
            Dim exist As Integer = DG_Temp.Item(0, 0).Value
            If exist = 1 Then
                Cls_Other_Functions.LocalizedMsgBox("Mobile Number already Exist")
            ElseIf exist = 0 Then
                sql = "insert into Other_Contacts (Mobile,Delete_Flag) values (@Mobile,'0')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Mobile", T_Mobile_Number.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")

                ' Clearing the box and reloading shows the new number and updates the total.
                T_Mobile_Number.Clear()
                Load_Grid()
            End If
        End If
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles BP_CLOSE.Click
        Me.Close()
    End Sub
End Class

' Edits a two-row header table, RT_HEADER, through fourteen text boxes, seven per row. On load the
' form applies language and layout settings, opens its connection settings from configuration and
' calls load_grid. load_grid reads both rows into DG_Temp and copies every cell into its text box.
' Each update button asks for confirmation, writes one uppercased text box into one column of row
' 1 or row 2, and then calls load_grid again so the boxes show what the database holds. All
' handlers share the con, cmd, adp and sql fields, so Load must run before any other method.
Imports System
Imports System.Data
Imports System.Security.Cryptography
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO.Ports
Public Class Frm_Setup_Header
    ''' <summary>
    ''' Shared scratch fields, overwritten by every handler. sql holds the text of the last command
    ''' built.
    ''' </summary>
    Private sql As [String]
    ''' <summary>
    ''' Created once in Load and reused by every query. Each handler opens it and closes it again,
    ''' so it is not left open between clicks.
    ''' </summary>
    Private con As SqlConnection
    Private cmd As SqlCommand
    Private adp As SqlDataAdapter
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Closes the form without writing anything. Edits in the text boxes that were not saved
        ' with their own button are lost.
        Me.Close()
    End Sub
    Private Sub Frm_Setup_Header_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The language and layout are applied before the data is loaded, so the values read later
        ' are not changed by these calls.
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        'Load Existing Values
        con = New SqlConnection()
        ' Takes the first appSettings entry by position, not by key. Reordering the entries in the
        ' config file changes which database the form uses.
        con.ConnectionString = ConfigurationManager.AppSettings.[Get](0)
        load_grid()
    End Sub
    ''' <summary>
    ''' Reloads both header rows and refreshes all fourteen boxes. The update handlers call it after
    ''' every save, after a No answer and after a failed save, so unsaved text always goes back to
    ''' the stored value.
    ''' </summary>
    Public Sub load_grid()
        ' ORDER BY row puts the row-1 record at grid index 0 and the row-2 record at index 1. The
        ' update handlers target row=1 and row=2, so this mapping relies on those two row values.
        sql = "Select col1,col2,col3,col4,col5, Col6, Col7 from RT_HEADER order by row "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        ' The connection is already open here, so Fill leaves it open. The Close on the next line
        ' is what releases it.
        adp.Fill(dt)
        con.Close()
        ' Binding the DataTable lets the cells be read back through DG_Temp.Item(column, row)
        ' below.
        DG_Temp.DataSource = dt
        ' Item takes the column index first and the row index second, so (0, 0) is col1 of the
        ' first row. If the table has fewer than two rows or seven columns, these reads throw. A
        ' NULL cell comes back as DBNull, whose ToString gives an empty string.
        T_Col1.Text = Me.DG_Temp.Item(0, 0).Value.ToString.Trim
        T_Col2.Text = Me.DG_Temp.Item(1, 0).Value.ToString.Trim
        T_Col3.Text = Me.DG_Temp.Item(2, 0).Value.ToString.Trim
        T_Col4.Text = Me.DG_Temp.Item(3, 0).Value.ToString.Trim
        T_Col5.Text = Me.DG_Temp.Item(4, 0).Value.ToString.Trim
        ' T_Col11 and T_Col12 show col6 and col7 of the first row, not a second block of columns.
        T_Col11.Text = Me.DG_Temp.Item(5, 0).Value.ToString.Trim
        T_Col12.Text = Me.DG_Temp.Item(6, 0).Value.ToString.Trim
        ' T_Col6 to T_Col10 show col1 to col5 of the second row. T_Col13 and T_Col14 show its col6
        ' and col7.
        T_Col6.Text = Me.DG_Temp.Item(0, 1).Value.ToString.Trim
        T_Col7.Text = Me.DG_Temp.Item(1, 1).Value.ToString.Trim
        T_Col8.Text = Me.DG_Temp.Item(2, 1).Value.ToString.Trim
        T_Col9.Text = Me.DG_Temp.Item(3, 1).Value.ToString.Trim
        T_Col10.Text = Me.DG_Temp.Item(4, 1).Value.ToString.Trim
        T_Col13.Text = Me.DG_Temp.Item(5, 1).Value.ToString.Trim
        T_Col14.Text = Me.DG_Temp.Item(6, 1).Value.ToString.Trim
    End Sub
    ''' <summary>
    ''' Saves T_Col1 into COL1 of row 1. The twelve other update handlers follow the same confirm,
    ''' update and reload pattern and differ only in the text box, column and row.
    ''' </summary>
    Private Sub B_Col1_Click(sender As Object, e As EventArgs) Handles B_Col1.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 1 Entry ?"
            ' 276 is the sum of the MsgBoxStyle values YesNo (4), Critical (16) and DefaultButton2
            ' (256). This gives Yes/No buttons with No as the default.
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            ' Any answer other than Yes skips the update but still reaches load_grid below. That
            ' reload overwrites the box with the stored value.
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL1=@Value where row=1"
                cmd = New SqlCommand(sql, con)
                ' The value is sent as a parameter and uppercased first. Typing "Invoice" stores
                ' and then reloads as "INVOICE".
                cmd.Parameters.AddWithValue("@Value", T_Col1.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            ' Any error from the dialog, open or update is swallowed here. Only the connection is
            ' closed and no message is shown, so the reload below silently shows the unchanged
            ' stored value.
            con.Close()
        End Try
        ' The reload sits outside the Try block, so an exception inside load_grid escapes this
        ' click handler.
        load_grid()
    End Sub
    ''' <summary>
    ''' Saves T_Col2 into COL2 of row 1.
    ''' </summary>
    Private Sub B_Col2_Click(sender As Object, e As EventArgs) Handles B_Col2.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 2 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL2=@Value where row=1"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col2.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' Saves T_Col3 into COL3 of row 1.
    ''' </summary>
    Private Sub B_Col3_Click(sender As Object, e As EventArgs) Handles B_Col3.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 3 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL3=@Value where row=1"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col3.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' Saves T_Col4 into COL4 of row 1.
    ''' </summary>
    Private Sub B_Col4_Click(sender As Object, e As EventArgs) Handles B_Col4.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 4 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL4=@Value where row=1"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col4.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' Saves T_Col5 into COL5 of row 1.
    ''' </summary>
    Private Sub B_Col5_Click(sender As Object, e As EventArgs) Handles B_Col5.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 5 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL5=@Value where row=1"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col5.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' Character code 39 is the apostrophe. Setting Handled to True stops the typed apostrophe from
    ''' reaching the box, and every other key passes through. The thirteen other KeyPress handlers
    ''' repeat this for their own boxes.
    ''' </summary>
    Private Sub T_Col1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col1.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col2.
    ''' </summary>
    Private Sub T_Col2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col2.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col3.
    ''' </summary>
    Private Sub T_Col3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col3.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col4.
    ''' </summary>
    Private Sub T_Col4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col4.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col5.
    ''' </summary>
    Private Sub T_Col5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col5.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col6, which holds col1 of row 2.
    ''' </summary>
    Private Sub T_Col6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col6.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col7.
    ''' </summary>
    Private Sub T_Col7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col7.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col8.
    ''' </summary>
    Private Sub T_Col8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col8.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col9.
    ''' </summary>
    Private Sub T_Col9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col9.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col10.
    ''' </summary>
    Private Sub T_Col10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col10.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' The prompt says "Column 6", but the handler writes T_Col6 into COL1 of row 2, matching the
    ''' cell load_grid fills it from.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 6 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL1=@Value where row=2"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col6.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' The prompt says "Column 7". The handler writes T_Col7 into COL2 of row 2.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 7 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL2=@Value where row=2"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col7.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' The prompt says "Column 8". The handler writes T_Col8 into COL3 of row 2.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 8 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL3=@Value where row=2"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col8.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' The prompt says "Column 9". The handler writes T_Col9 into COL4 of row 2.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 9 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL4=@Value where row=2"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col9.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' The prompt says "Column 10". The handler writes T_Col10 into COL5 of row 2.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 10 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL5=@Value where row=2"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col10.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col11, which holds col6 of row 1.
    ''' </summary>
    Private Sub T_Col11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col11.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col12.
    ''' </summary>
    Private Sub T_Col12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col12.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col13, which holds col6 of row 2.
    ''' </summary>
    Private Sub T_Col13_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col13.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same apostrophe block for T_Col14.
    ''' </summary>
    Private Sub T_Col14_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Col14.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' The prompt says "Column 11". The handler writes T_Col11 into COL6 of row 1, the cell at grid
    ''' position (5, 0).
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 11 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL6=@Value where row=1"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col11.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' The prompt says "Column 12". The handler writes T_Col12 into COL7 of row 1, grid position
    ''' (6, 0).
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 12 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL7=@Value where row=1"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col12.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' The prompt says "Column 13". The handler writes T_Col13 into COL6 of row 2, grid position
    ''' (5, 1).
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 13 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL6=@Value where row=2"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col13.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
    ''' <summary>
    ''' The prompt says "Column 14". The handler writes T_Col14 into COL7 of row 2, grid position
    ''' (6, 1). As in the other handlers, a No answer or an error still reloads every box.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            Dim Msg, Style, Title, Response
            Msg = "Are you sure you want to Update Column 14 Entry ?"
            Style = 276
            Title = "Confirm Update !"
            Response = Cls_Other_Functions.LocalizedMsgBox(Msg, Style, Title)
            If Response = vbYes Then
                sql = "Update RT_HEADER set COL7=@Value where row=2"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Value", T_Col14.Text.ToString().ToUpper())
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Else
            End If
        Catch
            con.Close()
        End Try
        load_grid()
    End Sub
End Class

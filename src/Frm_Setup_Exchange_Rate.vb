' Loads the single set of exchange rates from the Exchange_Rate table into text boxes, lets the
' user edit them, and writes them back. Load localizes the form, builds the shared connection,
' shows or hides the gold controls from configuration, and then calls load_exchange, which fills a
' grid and copies its first row into the boxes. The save button validates the boxes, asks for
' confirmation, runs the UPDATE, and then tells the main form to reload currencies. Each KeyPress
' handler limits its box to digits, backspace and one decimal point.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Configuration
Imports CrystalDecisions.CrystalReports.Engine

Public Class Frm_Setup_Exchange_Rate
    ''' <summary>
    ''' These fields are shared by every method. con is created only in Load, so load_exchange and
    ''' Button1_Click depend on Load having run first.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Frm_Setup_Exchange_Rate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so the order of keys
        ' in the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        ' This is an exact string match, so a missing key or any value other than "True" hides the
        ' gold controls.
        If ConfigurationManager.AppSettings.Get("Gold Item") = "True" Then
            L_Gold.Visible = True
            T_Gold_Ounce.Visible = True
        Else
            L_Gold.Visible = False
            T_Gold_Ounce.Visible = False
        End If
        ' For example, if the secondary label is "A" and the main label is "B", this gives "A => B
        ' BUYING".
        L_Secondary_Buying.Text = Frm_Main.Secondary_Currency_Label + " => " + Frm_Main.Main_Currency_Label + " " + "Buying".ToUpper
        L_Secondary_Selling.Text = Frm_Main.Secondary_Currency_Label + " => " + Frm_Main.Main_Currency_Label + " " + "Selling".ToUpper
        load_exchange()

    End Sub
    Sub load_exchange()
        Try
            ' Gold_Ounce is read even when the gold controls are hidden, so the hidden box still
            ' carries the stored value into the later UPDATE.
            sql = " select LBP_RATE_SELL,LBP_RATE_BUY, EUR_RATE_SELL,EUR_RATE_BUY,Gold_Ounce from Exchange_Rate"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim T_G As DataTable = New DataTable
            con.Open()
            ' The SELECT runs here and again inside Fill, and only Fill's result reaches the
            ' table.
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(T_G)
            con.Close()
            DG1.DataSource = T_G
            ' Columns are read by position from the first row, so they must follow the SELECT
            ' order: 0 sell, 1 buy, 2 EUR sell, 3 EUR buy, 4 gold. If the table has no rows this
            ' throws, the error is shown, and the boxes stay empty.
            T_LBP_Selling.Text = DG1.Item(0, 0).Value.ToString
            T_LBP_Buying.Text = DG1.Item(1, 0).Value.ToString
            T_EUR_Selling.Text = DG1.Item(2, 0).Value.ToString
            T_EUR_Buying.Text = DG1.Item(3, 0).Value.ToString
            T_Gold_Ounce.Text = DG1.Item(4, 0).Value.ToString
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Finally closes the connection after an error too. Closing an already closed
            ' SqlConnection does not throw.
            con.Close()
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' The EUR boxes are checked even when hidden, so saving only passes if the
            ' load filled them. The gold box is checked only when it is shown.
            If T_EUR_Buying.Text = "" Or T_EUR_Selling.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Euro Rate is Mandatory")
            ElseIf T_LBP_Buying.Text = "" Or T_LBP_Selling.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("LBP Rate is Mandatory")
            ElseIf T_Gold_Ounce.Visible And T_Gold_Ounce.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Gold Ounce is Mandatory")
            Else
                Dim msg_USD = "Are you sure you want to Update the Exchange Rate ?"
                ' Shows the critical icon with Yes/No buttons and makes No the default, so
                ' pressing Enter cancels.
                Dim Style_USD = vbCritical + vbYesNo + vbDefaultButton2
                Dim Title_USD = "Confirm Update !"
                Dim Response_USD = Cls_Other_Functions.LocalizedMsgBox(msg_USD, Style_USD, Title_USD)
                If Response_USD = vbYes Then
                    ' There is no WHERE clause, so every row of Exchange_Rate receives the same
                    ' five values.
                    sql = "Update Exchange_Rate set Gold_Ounce=@Gold_Ounce , LBP_RATE_SELL=@LBP_RATE_SELL , LBP_RATE_BUY=@LBP_RATE_BUY,EUR_RATE_SELL=@EUR_RATE_SELL , EUR_RATE_BUY=@EUR_RATE_BUY"
                    cmd = New SqlCommand(sql, con)
                    ' All values are sent as text, and the server converts them to the column
                    ' types. Text that will not convert, such as a lone ".", raises an error that
                    ' the Catch shows.
                    cmd.Parameters.AddWithValue("@Gold_Ounce", T_Gold_Ounce.Text)
                    cmd.Parameters.AddWithValue("@LBP_RATE_SELL", T_LBP_Selling.Text)
                    cmd.Parameters.AddWithValue("@LBP_RATE_BUY", T_LBP_Buying.Text)
                    cmd.Parameters.AddWithValue("@EUR_RATE_SELL", T_EUR_Selling.Text)
                    cmd.Parameters.AddWithValue("@EUR_RATE_BUY", T_EUR_Buying.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    Cls_Other_Functions.LocalizedMsgBox("Updated Sucessfully")
                    ' Closing the form inside Try does not skip the Finally block or the reload
                    ' call that follows.
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
        ' Runs after every save attempt, including a declined confirmation or a failed update.
        Frm_Main.Load_Currency_Changes()
    End Sub

    Private Sub T_USD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_LBP_Selling.KeyPress
        ' Accepts Char.IsNumber characters, backspace (8) and "." (46), and blocks everything
        ' else. A second "." is blocked: with "1.5" in the box, IndexOf(".") returns 1, so Handled
        ' is set. Pasted text is not filtered.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_LBP_Selling.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Uses the same rule as the selling box, but checks T_LBP_Buying's own text for an existing
    ''' point.
    ''' </summary>
    Private Sub T_EURO_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_LBP_Buying.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_LBP_Buying.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same digit and single-point rule, applied to the EUR selling box.
    ''' </summary>
    Private Sub T_EUR_Selling_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_EUR_Selling.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_EUR_Selling.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same rule, applied to the EUR buying box.
    ''' </summary>
    Private Sub T_EUR_Buying_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_EUR_Buying.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_EUR_Buying.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The handler has no body, so text changes in the gold box trigger nothing.
    ''' </summary>
    Private Sub T_Gold_Ounce_TextChanged(sender As Object, e As EventArgs) Handles T_Gold_Ounce.TextChanged
    End Sub

    ''' <summary>
    ''' Uses the same rule for the gold box, which is filtered whether or not it is visible.
    ''' </summary>
    Private Sub T_Gold_Ounce_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Gold_Ounce.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Gold_Ounce.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub
End Class

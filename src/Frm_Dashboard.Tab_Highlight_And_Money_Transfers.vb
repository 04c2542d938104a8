' Builds two parts of the dashboard: a row of six highlightable tab buttons, and a money-transfer
' commission total for a date range. The shared field B carries the chosen button number from a
' click handler into Check_B, and the handler resets B to "0" afterward. B_Sales_Click refreshes
' the dashboard's totals by calling a fixed sequence of loaders. Load_Money_Transfers picks its
' currency conversion from the "Currency Control" app setting and sums the query results into a
' text box.
Imports DevExpress
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler
Imports Seagull.BarTender.Print
Imports DevExpress.XtraReports
Imports System.Drawing.Text
Imports DevExpress.XtraReports.Templates
Imports DevExpress.XtraScheduler.Reporting
Imports System.Web
Imports Newtonsoft.Json
Imports System.Data.SqlClient

Partial Public Class Frm_Dashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets B before Check_B so that B1 is drawn as the selected button, then shows tab TD1 and
    ''' resets B to "0".
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles B1.Click
        B = "1"
        Check_B()
        TC_Main.SelectedTab = TD1
        B = "0"
    End Sub
    ''' <summary>
    ''' Returns pure green; the three-argument FromArgb gives full alpha (255).
    ''' </summary>
    Private Function FromRgbExample() As Color
        Dim FromARGB As New Color()
        FromARGB = Color.FromArgb(0, 255, 0)
        Return FromARGB
    End Function
    ''' <summary>
    ''' Every branch first restores the default colors for all six buttons, so only the button
    ''' matching B is inverted. A value outside "1" to "6" changes nothing.
    ''' </summary>
    Sub Check_B()
        If B = "1" Then
            Default_Colors()
            B1.BackColor = Color.WhiteSmoke
            ' The four-argument FromArgb puts alpha first, so this color has alpha 0 and RGB 191,
            ' 41, 34.
            B1.ForeColor = Color.FromArgb(0, 191, 41, 34)
        End If

        If B = "2" Then
            Default_Colors()
            B2.BackColor = Color.WhiteSmoke
            B2.ForeColor = Color.FromArgb(0, 191, 41, 34)
        End If


        If B = "3" Then
            Default_Colors()
            B3.BackColor = Color.WhiteSmoke
            B3.ForeColor = Color.FromArgb(0, 191, 41, 34)
        End If

        If B = "4" Then
            Default_Colors()
            B4.BackColor = Color.WhiteSmoke
            B4.ForeColor = Color.FromArgb(0, 191, 41, 34)
        End If
        If B = "5" Then
            Default_Colors()
            B5.BackColor = Color.WhiteSmoke
            B5.ForeColor = Color.FromArgb(0, 191, 41, 34)
        End If

        If B = "6" Then
            Default_Colors()
            B6.BackColor = Color.WhiteSmoke
            B6.ForeColor = Color.FromArgb(0, 191, 41, 34)
        End If
    End Sub
    ''' <summary>
    ''' Gives all six buttons the same look: background alpha 0 with RGB 191, 41, 34, and white
    ''' text.
    ''' </summary>
    Sub Default_Colors()
        B1.BackColor = Color.FromArgb(0, 191, 41, 34)
        B1.ForeColor = Color.White

        B2.BackColor = Color.FromArgb(0, 191, 41, 34)
        B2.ForeColor = Color.White

        B3.BackColor = Color.FromArgb(0, 191, 41, 34)
        B3.ForeColor = Color.White

        B4.BackColor = Color.FromArgb(0, 191, 41, 34)
        B4.ForeColor = Color.White
        B5.BackColor = Color.FromArgb(0, 191, 41, 34)
        B5.ForeColor = Color.White
        B6.BackColor = Color.FromArgb(0, 191, 41, 34)
        B6.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Closes the dashboard form.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
    Private Sub B_Sales_Click(sender As Object, e As EventArgs) Handles B_Sales.Click
        ' When repairs are turned off in the config, the three repair boxes are set to "0" instead
        ' of keeping a stale value.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Repairs") = "True" Then
            Load_Repairs()
        Else
            T_Repairs_Total_Cost.Text = "0"
            T_Repairs_Total_Selling_Price.Text = "0"
            T_Repairs_Total_Revenue.Text = "0"
        End If

        Load_Expesnes()
        Load_Sales()
        Load_Cost()
        Load_Payment_Vouchers()
        Load_Receipt_Vouchers()
        Load_Adjustments()
        ' Load_Net runs last, after every other total has been loaded.
        Load_Net()
    End Sub

    Sub Load_Money_Transfers()
        ' "Multiply" turns non-USD rows' commission into USD, for example commission 10 × rate 2 ×
        ' 0.01 = 0.2, then × @Rate 1500 = 300. Non-USD rows stay as they are.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            sql = "SELECT 
        case T.Currency when 'USD' then (t.comission*t.rate*0.01)*@Rate  Else (t.comission*t.rate*0.01) End  a
        FROM  Clients C, Money_Transfers T, Setup_Accounts_Services A,Setup_Money_Transfer_Type S
        where t.delete_Flag='0' and t.A_ID =A.ID and t.T_ID=S.ID and C.Id=T.C_ID
        and T.Entry_Date between  @From and @To "
            ' The warehouse filter is added only when a warehouse is chosen. Otherwise all
            ' warehouses are counted.
            If CB_Warehouse.Text <> "" Then sql &= " and T.Warehouse=@Warehouse "

        ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            ' "Divide" is the reverse: USD rows stay as they are, and other rows are divided by
            ' @Rate.
            sql = "SELECT   case T.Currency when 'USD' then (t.comission*t.rate*0.01)   Else (t.comission*t.rate*0.01)/@Rate  End  as [Revenue]
     
        FROM  Clients C, Money_Transfers T, Setup_Accounts_Services A,Setup_Money_Transfer_Type S
        where t.delete_Flag='0' and t.A_ID =A.ID and t.T_ID=S.ID and C.Id=T.C_ID
        and T.Entry_Date between  @From and @To "
            If CB_Warehouse.Text <> "" Then sql &= " and T.Warehouse=@Warehouse "
        End If

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Rate", Frm_Main.LBP_RATE_SELL)
        ' The two time suffixes make the range cover the whole of both the start and end days.
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        T_Money_Transfers.Text = "0"
        ' Do…Loop Until reads row 0 before its first test, so the row-count check prevents an
        ' index error when there are no rows.
        If dt.Rows.Count <> 0 Then
            Dim x As Int16 = 0
            Do
                ' The running total is kept in the text box itself and converted back with CDbl on
                ' each pass.
                T_Money_Transfers.Text = CDbl(T_Money_Transfers.Text) + CDbl(dt.Rows(x).ItemArray(0).ToString)
                x = x + 1
            Loop Until x = dt.Rows.Count
        End If
    End Sub

End Class

' Windows form that lists money transfer records whose entry date falls in a chosen range, shows
' them in a grid and sums their cash columns into text boxes. Load builds the shared connection
' and shows one of two search buttons according to the "Money Transfer Type" setting, so it must
' run before either search handler, which reuse the form-level sql, con, cmd and adp fields. The
' simple search reads OMT_Details. The complex one joins transfers with clients, accounts and
' transfer types, and also totals revenue. Each running total is kept as text and re-parsed on
' every row.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Reports_OMT_Transactions
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search_Simple.Click
        sql = "Select Type,Entry_Date,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount,Modified_By From  OMT_Details where entry_date between  @From and @To  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        ' Adding 23:59:59 makes BETWEEN cover the whole last day; a To date of 5 March becomes 5
        ' March 23:59:59.
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        adp = New SqlDataAdapter(cmd)
        Dim table As New DataTable()
        con.Open()
        ' Fill runs the same select again on the connection already opened above, and leaves it
        ' open for the Close that follows.
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(table)
        con.Close()
        DG_Details.DataSource = table

        T_Total_LBP_Cash.Text = "0"
        T_Total_USD_Cash.Text = "0"
        ' One is subtracted because the grid's last row is treated as its blank entry row, so a
        ' RowCount of 1 means no data and the loop below stops before that row.
        T_Total_Transactions.Text = DG_Details.RowCount - 1

        ' Column 0 is Type, taken from the select order.
        DG_Details.Columns(0).Visible = False

        If DG_Details.RowCount = 1 Then
        Else
            Dim Rd As Int16 = 0
            Do
                ' Indexes 2 and 3 are Amount_USD and Amount_LBP in the select list, so changing
                ' the column list means updating them.
                T_Total_USD_Cash.Text = CDbl(T_Total_USD_Cash.Text) + CDbl(DG_Details.Item(2, Rd).Value.ToString)
                T_Total_LBP_Cash.Text = CDbl(T_Total_LBP_Cash.Text) + CDbl(DG_Details.Item(3, Rd).Value.ToString)
                Rd = Rd + 1
            Loop Until Rd = DG_Details.RowCount - 1

        End If

    End Sub


    Private Sub Frm_Reports_OMT_Transactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is read by position, as the first appSettings entry, so reordering
        ' the config changes it.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        ' Any value other than "Complex", including a missing key, falls to simple mode.
        If ConfigurationManager.AppSettings.Get("Money Transfer Type") = "Complex" Then
            B_Search_Complex.Visible = True
            B_Search_Simple.Visible = False

            T_Total_Revenue.Visible = True
            L_Total_Revenue.Visible = True

        Else
            B_Search_Complex.Visible = False
            B_Search_Simple.Visible = True

            T_Total_Revenue.Visible = False
            L_Total_Revenue.Visible = False

        End If

        ' Access rights 0 and 4 lock both pickers, so those users search only with the pickers'
        ' initial dates.
        If Frm_Login.T_Access_Right.Text = "0" Or Frm_Login.T_Access_Right.Text = "4" Then
            DTP_From.Enabled = False
            DTP_TO.Enabled = False

        End If

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub B_Search_Complex_Click(sender As Object, e As EventArgs) Handles B_Search_Complex.Click
        ' The setting picks the revenue currency, and 1500 converts between the two currencies.
        ' With Multiply, a USD transfer with commission 2 and rate 100 gives 2*100*0.01*1500 =
        ' 3000 LBP. With Divide, an LBP transfer gives the same product divided by 1500.
        If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            sql = "SELECT  T.Entry_Date, T.Tranfer_Type, A.Account, S.Type, C.Name, T.Multiplier, T.Currency, t.USD, t.LBP, 
                t.Rate, t.AMT_Sent as [Net Amount], t.Comission as [Comission%],
        case T.Currency when 'USD' then (t.comission*t.rate*0.01)*1500  Else (t.comission*t.rate*0.01) End  as [Revenue_LBP],
        t.Name_From, t.Name_To, t.Remarks, t.Payment_Type, 
                      t.Modified_By 
        FROM  Clients C, Money_Transfers T, Setup_Accounts_Services A,Setup_Money_Transfer_Type S
        where t.delete_Flag='0' and t.A_ID =A.ID and t.T_ID=S.ID and C.Id=T.C_ID
        and T.Entry_Date between  @From and @To "

        ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            sql = "SELECT  T.Entry_Date, T.Tranfer_Type, A.Account, S.Type, C.Name, T.Multiplier, T.Currency, t.USD, t.LBP, 
                t.Rate, t.AMT_Sent as [Net Amount], t.Comission as [Comission%],
        case T.Currency when 'USD' then (t.comission*t.rate*0.01)   Else (t.comission*t.rate*0.01)/1500  End  as [Revenue_USD],
        t.Name_From, t.Name_To, t.Remarks, t.Payment_Type, 
                      t.Modified_By 
        FROM  Clients C, Money_Transfers T, Setup_Accounts_Services A,Setup_Money_Transfer_Type S
        where t.delete_Flag='0' and t.A_ID =A.ID and t.T_ID=S.ID and C.Id=T.C_ID
        and T.Entry_Date between  @From and @To "


        End If

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        adp = New SqlDataAdapter(cmd)
        Dim table As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(table)
        con.Close()
        DG_Details.DataSource = table

        T_Total_LBP_Cash.Text = "0"
        T_Total_USD_Cash.Text = "0"
        T_Total_Revenue.Text = "0"


        T_Total_Transactions.Text = DG_Details.RowCount - 1
        ' When the result is empty, Rows(0) is the blank entry row.
        DG_Details.Rows(0).Selected = False

        If DG_Details.RowCount = 1 Then
        Else
            Dim Rd As Int16 = 0
            Do

                ' Column 1 is Tranfer_Type. "Send Money" rows subtract the USD (7) and LBP (8)
                ' amounts, and all other rows add them.
                If DG_Details.Item(1, Rd).Value.ToString = "Send Money" Then
                    T_Total_USD_Cash.Text = CDbl(T_Total_USD_Cash.Text) - CDbl(DG_Details.Item(7, Rd).Value.ToString)
                    T_Total_LBP_Cash.Text = CDbl(T_Total_LBP_Cash.Text) - CDbl(DG_Details.Item(8, Rd).Value.ToString)
                Else
                    T_Total_USD_Cash.Text = CDbl(T_Total_USD_Cash.Text) + CDbl(DG_Details.Item(7, Rd).Value.ToString)
                    T_Total_LBP_Cash.Text = CDbl(T_Total_LBP_Cash.Text) + CDbl(DG_Details.Item(8, Rd).Value.ToString)
                End If
                ' Column 12 is Revenue_LBP or Revenue_USD depending on Currency Control, yet both
                ' are summed into the same box.
                T_Total_Revenue.Text = CDbl(T_Total_Revenue.Text) + CDbl(DG_Details.Item(12, Rd).Value.ToString)
                Rd = Rd + 1
            Loop Until Rd = DG_Details.RowCount - 1

        End If

    End Sub
End Class

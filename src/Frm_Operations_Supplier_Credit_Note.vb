' Screen for entering a supplier credit note. On load it shows a provisional next adjustment id.
' Ref_ID and Balance_Before are public and this form never assigns them, so they must be set from
' outside before saving. Saving checks the amount, supplier and reason, then computes the new
' balance rounded to two decimals. After a commit it shows a message and closes without the close
' prompt.
Imports System.Data.SqlClient
Imports System.Configuration
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraPrinting.BarCode
''' <summary>
''' Records a supplier credit note. Saving updates the supplier balance, then adds a statement row,
''' then an adjustment row. The writes run in that order in one transaction on one open connection,
''' so they commit together.
''' </summary>
Public Class Frm_Operations_Supplier_Credit_Note
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    ''' <summary>
    ''' 1 suppresses the close prompt; it is set only after a successful save.
    ''' </summary>
    Dim Skip_Close_Confirmation As Integer
    ''' <summary>
    ''' DR and CR feed the Adjustments row; a credit note always posts the amount as credit and "0"
    ''' as debit.
    ''' </summary>
    Dim DR As String
    Dim CR As String
    Public Ref As String
    Public Ref_ID As String
    Public A_ID As String
    ''' <summary>
    ''' Balance_Before holds the supplier balance as text and is subtracted from at save time.
    ''' </summary>
    Public Balance_Before As String
    Public Balance_After As String
    Private Sub Frm_Operations_Supplier_Credit_Note_FormClosing(ByVal sender As System.Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing

        If Skip_Close_Confirmation <> 1 Then
            If MessageBox.Show("Are you Sure you want to Close?", "Close Confirmaiton", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Else
                ' Cancelling the event keeps the form open when the user answers No.
                e.Cancel = True
                Exit Sub
            End If

        End If
    End Sub
    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub Frm_Operations_Supplier_Credit_Note_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is taken from the first appSettings entry by position, not by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Skip_Close_Confirmation = 0
        ' The id computed here is only a preview; the save recomputes it inside the transaction.
        sql = " select max(A_ID) FROM Adjustments "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT)
        con.Close()
        DG_DROP.DataSource = DT
        ' MAX over an empty table returns one NULL row, which reads as "" and yields id 1; a max
        ' of 41 yields 42.
        A_ID = DG_DROP.Item(0, 0).Value.ToString
        If A_ID = "" Then
            A_ID = "1"
        Else
            A_ID = CStr(CInt(A_ID) + 1)
        End If
    End Sub

    Private Sub T_Reason_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles T_Reason.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub T_Amount_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles T_Amount.KeyPress
        ' Only digits, backspace (Keys.Back) and '.' (Asc 46) get through; every other key is
        ' swallowed.
        If (Char.IsNumber(e.KeyChar) = True Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = 46) Then
            If e.KeyChar = "." Then
                ' A second decimal point is rejected, so "12.5" can be typed but "12.5." cannot.
                If T_Amount.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub B_Save_Close_Click(sender As Object, e As EventArgs) Handles B_Save_Close.Click
        ' A lone "." passes the key filter but is not a number, so it is rejected here.
        If T_Amount.Text = "" Or T_Amount.Text = "." Then
            Cls_Other_Functions.LocalizedMsgBox("Amount is mandatory")

        ElseIf Ref_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Supplier is mandatory")

        ElseIf T_Reason.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox(" Adjustment Reason is mandatory")

        Else
            Ref = "Supplier"
            ' Example: balance 500 and amount 120.456 give 379.544, which is stored as 379.54.
            Balance_After = Balance_Before - T_Amount.Text
            Balance_After = Math.Round(CDbl(Balance_After), 2)
            con.Open()
            Dim tr As SqlTransaction = con.BeginTransaction()
            Try
            sql = "Update Suppliers set account_balance= @Balance_After where id= @Ref_ID"
            cmd = New SqlCommand(sql, con, tr)
            cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
            cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
            cmd.ExecuteNonQuery()
            ' The adjustment id is read again under lock here, so two saves cannot take the same one.
            cmd = New SqlCommand(" select max(A_ID) FROM Adjustments WITH (UPDLOCK, HOLDLOCK) ", con, tr)
            Dim Last_ID As Object = cmd.ExecuteScalar()
            ' A NULL maximum (no adjustments yet) starts at "1"; otherwise the locked maximum plus
            ' one is used.
            A_ID = If(IsDBNull(Last_ID), "1", CStr(CInt(Last_ID.ToString) + 1))

            ' The statement row records the amount as Debit with Credit '0' and priority '5', and
            ' R_ID carries the adjustment id that links it to the Adjustments row.
            sql = " Insert Into Supplier_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,Priority) values (@Entry_date,@Debit,'0',@Balance_Before,@Balance_After,'CREDIT NOTE',@S_ID,@R_ID,'5')"
            cmd = New SqlCommand(sql, con, tr)
            cmd.Parameters.AddWithValue("@Entry_date", CStr(Now))
            cmd.Parameters.AddWithValue("@Debit", T_Amount.Text)
            cmd.Parameters.AddWithValue("@Balance_Before", If(Balance_Before, ""))
            cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
            cmd.Parameters.AddWithValue("@S_ID", Ref_ID)
            cmd.Parameters.AddWithValue("@R_ID", If(A_ID, ""))
            cmd.ExecuteNonQuery()
            CR = T_Amount.Text
            DR = "0"


            sql = " Insert Into Adjustments (  A_ID, Entry_Date, Adjustment_Type, Debit, Credit, Reason, Ref, Ref_Id,Last_Modified,Employee) values (@A_ID,@Entry_Date,N'Supplier',@Debit,@Credit,@Reason,@Ref,@Ref_Id,@Last_Modified,@Employee)"
            cmd = New SqlCommand(sql, con, tr)
            cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
            cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Debit", DR)
            cmd.Parameters.AddWithValue("@Credit", CR)
            cmd.Parameters.AddWithValue("@Reason", T_Reason.Text)
            cmd.Parameters.AddWithValue("@Ref", Ref)
            cmd.Parameters.AddWithValue("@Ref_Id", Ref_ID)
            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
            cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text.ToUpper)
            cmd.ExecuteNonQuery()
            tr.Commit()
            Catch
                ' Rollback undoes the balance update and any inserted rows; rethrowing skips the
                ' success message, so the form stays open.
                tr.Rollback()
                Throw
            Finally
                con.Close()
            End Try


            ' This is reached only after Commit, so the message never appears for a partial save.
            Cls_Other_Functions.LocalizedMsgBox("Credit Note Saved Successfully")
            Skip_Close_Confirmation = 1
            Me.Close()

        End If
    End Sub

    Private Sub B_CLOSE_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    Private Sub B_Load_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BP_Load.Click
        ' Sets the lookup form's receiver text to this screen's name, then shows that form
        ' modelessly, so this form stays usable.
        Frm_LookUp.T_Receiver.Text = "Supplier Credit Note"
        Frm_LookUp.Show()
    End Sub

End Class

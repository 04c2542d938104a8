' Event handlers for the stock update form. One blocks the apostrophe in the unit field. One
' derives USD cost and selling prices from the choice text when an app setting is on. Two turn a
' category name into its id. The category lookups share the form-level sql, cmd, adp and con
' fields and store their results in CT_ID and CT_ID_S.
Imports System.Configuration
Imports System.Data.SqlClient

Partial Class Frm_Operations_Stock_Update
    Inherits System.Windows.Forms.Form

    Private Sub CB_UOM_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles CB_UOM.KeyPress
        ' Asc 39 is the apostrophe; marking it Handled drops the keystroke so it never reaches the
        ' text.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub CB_Choice_TextChanged(sender As Object, e As EventArgs) Handles CB_Choice.TextChanged, CB_Choice.SelectedIndexChanged
        ' The prices are recalculated only when this setting converts to True; otherwise both
        ' price fields are left as they are.
        If CBool(ConfigurationManager.AppSettings.Get("Choice Coding Cost")) Then
            Try
                ' Worked example: choice "4" gives 4 / 2 * 100 = 200 as cost, then 200 * 3 = 600
                ' as selling price.
                T_Cost_Price_Usd.Text = CStr(CDbl(CB_Choice.Text) / 2 * 100)
                T_Selling_Price_USD.Text = CStr(CDbl(T_Cost_Price_Usd.Text) * 3)
            Catch ex As Exception
                ' Empty or non-numeric choice text makes CDbl throw, so both prices fall back to
                ' "0".
                T_Cost_Price_Usd.Text = "0"
                T_Selling_Price_USD.Text = "0"
            End Try
        End If
    End Sub

    Private Sub CB_Category_TextChanged(sender As Object, e As EventArgs) Handles CB_Category.TextChanged, CB_Category.SelectedIndexChanged
        Try
            ' This runs on every keystroke as well as every selection, so a partly typed name
            ' finds no row, Rows(0) throws, and CT_ID becomes "".
            sql = "Select id from Setup_Category
            Where Item_Category =@Item_Category and delete_Flag='0'
                "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Item_Category", CB_Category.Text)
            adp = New SqlDataAdapter(cmd)
            Dim DT As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT)
            con.Close()
            ' If several undeleted rows share the name, only the first returned id is kept.
            CT_ID = DT.Rows(0).ItemArray(0).ToString
        Catch ex As Exception
            CT_ID = ""
        Finally
            ' This runs after the explicit Close above too; closing an already closed
            ' SqlConnection does nothing.
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup as the handler above, but it reads CB_Category_S and writes CT_ID_S, so the two
    ''' ids stay independent.
    ''' </summary>
    Private Sub CB_Category_S_TextChanged(sender As Object, e As EventArgs) Handles CB_Category_S.TextChanged, CB_Category_S.SelectedIndexChanged
        Try
            sql = "Select id from Setup_Category
            Where Item_Category =@Item_Category and delete_Flag='0'
                "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Item_Category", CB_Category_S.Text)
            adp = New SqlDataAdapter(cmd)
            Dim DT As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT)
            con.Close()
            CT_ID_S = DT.Rows(0).ItemArray(0).ToString
        Catch ex As Exception
            CT_ID_S = ""
        Finally
            con.Close()
        End Try
    End Sub
End Class

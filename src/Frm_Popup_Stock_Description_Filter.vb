Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Picks a stock item by description for the new stock order (Frm_Operations_PO_New): the caller
''' sets Description, Fetch_Description_Details lists the live Stock rows whose description contains
''' it, and choosing a row puts its barcode into the stock order and runs its barcode check, which
''' fills the item's details.
''' </summary>
Public Class Frm_Popup_Stock_Description_Filter
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public Description As String

    Private Sub Frm_Popup_Stock_Description_Filter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        Me.TopMost = True
        Fetch_Description_Details()
    End Sub

    Public Sub Fetch_Description_Details()
        If con Is Nothing Then
            con = New SqlConnection
            con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        End If
        T_Description.Text = If(Description, "")
        sql = "select Barcode,Description,Category,Brand,QTY,Warehouse,Cost_Price_USD,Selling_Price_USd from Stock where delete_Flag='0' and Description like '%' + @Description + '%' order by Description asc, id desc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Description", If(Description, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        adp.Fill(dt)
        DG.DataSource = dt
    End Sub

    Private Sub T_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        ElseIf Asc(e.KeyChar) = 13 Then
            e.Handled = True
            Description = T_Description.Text
            Fetch_Description_Details()
        End If
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        If e.RowIndex >= 0 Then B_Select_Click(Nothing, Nothing)
    End Sub

    Private Sub B_Select_Click(sender As Object, e As EventArgs) Handles B_Select.Click
        If DG.SelectedRows.Count = 0 Then
            LocalizedMsgBox("Please select an item")
            Exit Sub
        End If
        Dim Barcode As String = DG.SelectedRows(0).Cells(0).Value.ToString
        Frm_Operations_PO_New.T_Barcode.Text = Barcode
        Frm_Operations_PO_New.B_Check_Barcode_Click(Nothing, Nothing)
        Me.Close()
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class

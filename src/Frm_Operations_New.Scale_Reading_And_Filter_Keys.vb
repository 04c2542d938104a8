' Code-behind for one part of the operations form. It parses stable gross weights from a serial
' scale into T_Item_Qty. It also reloads the main grid from the clicked header cell and looks up a
' license flag and a category id as combo text changes. Two combos block apostrophes and run the
' search on Enter. The lookup handlers share the form's sql, cmd, adp and con fields, and each
' opens and closes con within its own call.
Imports System.ComponentModel
Imports System.Data.Common
Imports System.Data.SqlTypes
Imports System.Security.Cryptography.X509Certificates
Imports AForge.Video
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports Microsoft.Win32
Imports System.Drawing.Imaging
Imports AForge.Video.DirectShow
Imports System.Net.Mail
Imports System.Data.OleDb


Partial Public Class Frm_Operations_New
    Inherits System.Windows.Forms.Form

    '___________________________________________________________________


    Sub Load_Balance_Connection()


        buffer = ""

        ' ReadExisting returns only what has arrived so far, which may be a partial frame; a
        ' partial frame fails the checks below and leaves T_Item_Qty unchanged.
        buffer += comPort1.ReadExisting


        Try
            'ST stands for scale is stable. Only intersted in weight reading if scale is stable
            ' GS stands for Gross Sales. There are also NS (for  net sales) weights. Only interested in gross sales weights.
            'g stands for gram
            'entire string length is 17


            If (buffer.Contains("g")) Then


                ' Traced with the frame "ST,GS    123.4, g" (17 characters): removing the "ST,GS
                ' " prefix, "g", commas and spaces leaves "123.4".
                If buffer.StartsWith("ST,GS") And (buffer.Contains(", g")) Then
                    ' A buffer shorter than 17 characters makes Substring throw, and the empty
                    ' Catch then leaves the previous quantity in place.
                    T_Item_Qty.Text = buffer.Substring(0, 17)
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace("ST,GS    ", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace("g", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace(",", "")


                    T_Item_Qty.Text = T_Item_Qty.Text.Replace("ST", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace("GS", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace("S", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace("G", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace("S", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace("T", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace(",", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace(",", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace(",", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace(" ", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace("  ", "")
                    T_Item_Qty.Text = T_Item_Qty.Text.Replace("   ", "")

                End If

            End If

        Catch

        End Try
        ' Timer_Scale is turned back on whether or not a weight was parsed, and the buffer is
        ' cleared so the next read starts empty.
        Timer_Scale.Enabled = True
        buffer = ""

    End Sub

    Private Sub DG_FAST_HEADER_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_FAST_HEADER.CellClick
        ' Both values are stored one-based, so clicking column 0, row 2 gives Header = 1 and
        ' Header_Row = 3.
        Header = DG_FAST_HEADER.CurrentCell.ColumnIndex + 1
        Header_Row = DG_FAST_HEADER.CurrentCell.RowIndex + 1
        ' Highlights the clicked cell.
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionBackColor = Color.FromArgb(49, 109, 144)
        DG_FAST_HEADER.Item(DG_FAST_HEADER.CurrentCell.ColumnIndex, DG_FAST_HEADER.CurrentCell.RowIndex).Style.SelectionForeColor = Color.White

        ' Runs after Header and Header_Row are set, so the grid reload sees the new selection.
        Load_Grid_Main()
    End Sub

    Private Sub CB_Customized_Description_TextChanged(sender As Object, e As EventArgs) Handles CB_Customized_Description.TextChanged
        Try
            ' License_Flag ends as 1 only when a matching row's License trims to "1". Empty text,
            ' no matching row, any other value, or an exception all give 0.
            If CB_Customized_Description.Text <> "" Then
                sql = "Select License from Setup_Customized_Description where 
                Customized_Description=@Customized_Description
                "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Customized_Description", CB_Customized_Description.Text)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()

                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)

                con.Close()
                If dt.Rows.Count > 0 Then


                    If dt.Rows(0)("License").ToString.Trim = "1" Then


                        License_Flag = 1

                    Else

                        License_Flag = 0

                    End If


                Else
                    License_Flag = 0
                End If
            Else
                License_Flag = 0
            End If
        Catch
            License_Flag = 0
        End Try
    End Sub

    Private Sub CB_Category_TextChanged(sender As Object, e As EventArgs) Handles CB_Category.TextChanged

        Try


            ' Only categories whose delete_Flag is '0' are matched.
            sql = "Select id from Setup_Category
            Where Item_Category =@Item_Category and delete_Flag='0'
                "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Item_Category", CB_Category.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()

            ' Takes the id of the first matching row; when there is no row, indexing Rows(0)
            ' throws and the Catch sets CT_ID to "".
            CT_ID = dt.Rows(0).ItemArray(0).ToString

        Catch
            CT_ID = ""
        End Try

    End Sub

    Private Sub CB_Category_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Category.KeyPress
        ' Character code 39 is the apostrophe; marking it Handled keeps it out of the combo text.
        ' Every other key passes through.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

        ' Code 13 is Enter, which runs the same search as the search button.
        If Asc(e.KeyChar) = 13 Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub CB_Warehouse_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Warehouse.KeyPress

        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

        If Asc(e.KeyChar) = 13 Then
            B_Search_Click(Nothing, Nothing)
        End If

    End Sub

    Private Sub T_Item_Qty_GotFocus(sender As Object, e As EventArgs) Handles T_Item_Qty.GotFocus
        With T_Item_Qty
            ' Selecting the whole text on focus means a typed or scale-entered value replaces the
            ' old quantity rather than appending to it.
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub T_Customized_Cost_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Customized_Cost_Price.KeyPress
    End Sub

    Public Delegate Sub FunctionCall()

End Class

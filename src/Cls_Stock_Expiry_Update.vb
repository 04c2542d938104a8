Imports System.Data.SqlClient

''' <summary>
''' Keeps the stock held per expiry batch (barcode, warehouse, expiry date) for items whose
''' Expiry_Flag is "1". Stock_Expiry_Balances holds one row per batch with its current Balance;
''' Stock_Expiry_Trace gets one row per movement (Functionality "Add"/"Deduct", Qty, Balance_Before,
''' Balance_After, Source such as "Sales Order" or "Purchase Order"). Frm_Reports_Stock_Expiry_Log
''' lists both tables and Frm_Main counts the batches with Balance_After > 0 that expire soon.
''' </summary>
Public Class Cls_Stock_Expiry_Update

    ''' <summary>
    ''' Adds ("Add") or takes off ("Deduct") qty on the batch, creating the batch row when it is new,
    ''' and writes the trace row. Runs on its own connection.
    ''' </summary>
    Public Shared Sub FnStockExpiryRefresh(ByVal barcode As String, ByVal qty As String, ByVal expiryDate As String, ByVal warehouse As String, ByVal action As String, ByVal source As String)
        Refresh_Batch(barcode, qty, expiryDate, warehouse, action, source)
    End Sub

    ''' <summary>
    ''' Deleting a purchase-order line takes its quantity back off the batch it brought in: the same
    ''' balance and trace write, with the action and source the caller gives ("Deduct",
    ''' "Purchase Order Delete").
    ''' </summary>
    Public Shared Sub FnStockExpiryRefresh_Delete_PO(ByVal barcode As String, ByVal qty As String, ByVal expiryDate As String, ByVal warehouse As String, ByVal action As String, ByVal source As String)
        Refresh_Batch(barcode, qty, expiryDate, warehouse, action, source)
    End Sub

    Private Shared Sub Refresh_Batch(ByVal barcode As String, ByVal qty As String, ByVal expiryDate As String, ByVal warehouse As String, ByVal action As String, ByVal source As String)
        Dim quantity As Decimal = CDec(qty)
        Dim expiry As Object = If(IsDate(expiryDate), CObj(CDate(expiryDate)), DBNull.Value)
        Dim user As String = Frm_Login.T_USER.Text.ToUpper
        Dim now_ As Date = Now

        Using con As New SqlConnection(Configuration.ConfigurationManager.AppSettings.Get(0))
            con.Open()

            Dim sql As String = "select Balance from Stock_Expiry_Balances where Barcode=@Barcode and Warehouse=@Warehouse " &
                "and (Expiry_Date=@Expiry_Date or (Expiry_Date is null and @Expiry_Date is null))"
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", barcode)
            cmd.Parameters.AddWithValue("@Warehouse", warehouse)
            cmd.Parameters.AddWithValue("@Expiry_Date", expiry)
            Dim current As Object = cmd.ExecuteScalar()
            Dim batchExists As Boolean = current IsNot Nothing
            Dim balanceBefore As Decimal = If(batchExists AndAlso Not IsDBNull(current), CDec(current), 0D)
            Dim balanceAfter As Decimal = If(action = "Deduct", balanceBefore - quantity, balanceBefore + quantity)

            If batchExists Then
                sql = "update Stock_Expiry_Balances set Balance=@Balance, Last_Modified=@Last_Modified, Modified_By=@Modified_By " &
                    "where Barcode=@Barcode and Warehouse=@Warehouse " &
                    "and (Expiry_Date=@Expiry_Date or (Expiry_Date is null and @Expiry_Date is null))"
            Else
                sql = "insert into Stock_Expiry_Balances (Barcode,Warehouse,Expiry_Date,Balance,Last_Modified,Modified_By) " &
                    "values (@Barcode,@Warehouse,@Expiry_Date,@Balance,@Last_Modified,@Modified_By)"
            End If
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", barcode)
            cmd.Parameters.AddWithValue("@Warehouse", warehouse)
            cmd.Parameters.AddWithValue("@Expiry_Date", expiry)
            cmd.Parameters.AddWithValue("@Balance", balanceAfter)
            cmd.Parameters.AddWithValue("@Last_Modified", now_)
            cmd.Parameters.AddWithValue("@Modified_By", user)
            cmd.ExecuteNonQuery()

            sql = "insert into Stock_Expiry_Trace (Barcode,Warehouse,Expiry_Date,Entry_Date,Functionality,Qty,Balance_Before,Balance_After,Modified_By,Source) " &
                "values (@Barcode,@Warehouse,@Expiry_Date,@Entry_Date,@Functionality,@Qty,@Balance_Before,@Balance_After,@Modified_By,@Source)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", barcode)
            cmd.Parameters.AddWithValue("@Warehouse", warehouse)
            cmd.Parameters.AddWithValue("@Expiry_Date", expiry)
            cmd.Parameters.AddWithValue("@Entry_Date", now_)
            cmd.Parameters.AddWithValue("@Functionality", action)
            cmd.Parameters.AddWithValue("@Qty", quantity)
            cmd.Parameters.AddWithValue("@Balance_Before", balanceBefore)
            cmd.Parameters.AddWithValue("@Balance_After", balanceAfter)
            cmd.Parameters.AddWithValue("@Modified_By", user)
            cmd.Parameters.AddWithValue("@Source", source)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class

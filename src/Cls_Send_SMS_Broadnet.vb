Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' Sends SMS through the SMS gateway's HTTP service, whose base address is the setting
''' "SMS Gateway URL" (e.g. http://127.0.0.1:8025/). Every number of a send gets a Bulk_SMS_Details
''' row under the caller's Bulk_ID (the callers take max(Bulk_ID) + 1 and then read the batch back
''' for the SMS print-out); a number the gateway did not take also gets a Bulk_SMS_Failure row with
''' Status 'R0', which Frm_Main counts as pending and Frm_Bulk_SMS_Reprocess_Pending sends again.
''' Gateway requests: POST {url}send with the form fields bulk_id, numbers (comma-separated), text,
''' sender and international (0/1), answered 200 "OK:&lt;count&gt;"; GET {url}balance?account=..
''' answered 200 "BALANCE:&lt;credits&gt;".
''' </summary>
Public Class Cls_Send_SMS_Broadnet

    ''' <summary>Local (961) numbers. Returns the gateway's answer, or "ERROR:..." when it failed.</summary>
    Public Shared Function FnSendSMSType3(ByVal bulkId As String, ByVal numbers As String, ByVal text As String, ByVal senderId As String) As String
        Return Send_SMS(bulkId, numbers, text, senderId, False)
    End Function

    ''' <summary>International numbers; otherwise as FnSendSMSType3.</summary>
    Public Shared Function FnSendSMSType3_Int(ByVal bulkId As String, ByVal numbers As String, ByVal text As String, ByVal senderId As String) As String
        Return Send_SMS(bulkId, numbers, text, senderId, True)
    End Function

    ''' <summary>Asks the gateway for the account's remaining credit, shows it and returns the answer.</summary>
    Public Shared Function FnBalanceReport(ByVal account As String) As String
        Dim answer As String = ""
        Dim ok As Boolean = Call_Gateway("balance?account=" & Uri.EscapeDataString(If(account, "")), Nothing, answer)
        Cls_Other_Functions.LocalizedMsgBox(If(ok, "SMS Balance: " & answer.Replace("BALANCE:", ""), "SMS Balance not available: " & answer))
        Return answer
    End Function

    Private Shared Function Send_SMS(ByVal bulkId As String, ByVal numbers As String, ByVal text As String, ByVal senderId As String, ByVal international As Boolean) As String
        Dim form As String = "bulk_id=" & Uri.EscapeDataString(If(bulkId, "")) &
            "&numbers=" & Uri.EscapeDataString(If(numbers, "")) &
            "&text=" & Uri.EscapeDataString(If(text, "")) &
            "&sender=" & Uri.EscapeDataString(If(senderId, "")) &
            "&international=" & If(international, "1", "0")
        Dim answer As String = ""
        Dim ok As Boolean = Call_Gateway("send", form, answer)
        Dim entryDate As Date = Now

        Using con As New SqlConnection(ConfigurationManager.AppSettings.Get(0))
            con.Open()
            For Each number As String In If(numbers, "").Split(","c)
                number = number.Trim
                If number = "" Then Continue For

                Dim cmd As New SqlCommand("insert into Bulk_SMS_Details (Bulk_ID,Trasaction_Date,Sender_ID,Mobile_Number,SMS_Body,Response_Code,Status) " &
                    "values (@Bulk_ID,@Trasaction_Date,@Sender_ID,@Mobile_Number,@SMS_Body,@Response_Code,@Status)", con)
                cmd.Parameters.AddWithValue("@Bulk_ID", CDec(bulkId))
                cmd.Parameters.AddWithValue("@Trasaction_Date", entryDate)
                cmd.Parameters.AddWithValue("@Sender_ID", If(senderId, ""))
                cmd.Parameters.AddWithValue("@Mobile_Number", number)
                cmd.Parameters.AddWithValue("@SMS_Body", If(text, ""))
                cmd.Parameters.AddWithValue("@Response_Code", answer)
                cmd.Parameters.AddWithValue("@Status", If(ok, "Sent", "Failed"))
                cmd.ExecuteNonQuery()

                If Not ok Then
                    cmd = New SqlCommand("insert into Bulk_SMS_Failure (Entry_Date,Bulk_ID,Mobile,Body,Sender_ID,Status) " &
                        "values (@Entry_Date,@Bulk_ID,@Mobile,@Body,@Sender_ID,'R0')", con)
                    cmd.Parameters.AddWithValue("@Entry_Date", entryDate)
                    cmd.Parameters.AddWithValue("@Bulk_ID", CDec(bulkId))
                    cmd.Parameters.AddWithValue("@Mobile", number)
                    cmd.Parameters.AddWithValue("@Body", If(text, ""))
                    cmd.Parameters.AddWithValue("@Sender_ID", If(senderId, ""))
                    cmd.ExecuteNonQuery()
                End If
            Next
        End Using
        Return answer
    End Function

    ''' <summary>
    ''' GET (form Nothing) or POST (form as application/x-www-form-urlencoded) to the gateway.
    ''' True with the body on HTTP 200; False with the error body or message otherwise.
    ''' </summary>
    Private Shared Function Call_Gateway(ByVal path As String, ByVal form As String, ByRef answer As String) As Boolean
        Try
            Dim baseUrl As String = ConfigurationManager.AppSettings.Get("SMS Gateway URL")
            If String.IsNullOrEmpty(baseUrl) Then
                answer = "ERROR:SMS Gateway URL is not set"
                Return False
            End If
            If Not baseUrl.EndsWith("/") Then baseUrl &= "/"
            Dim request As HttpWebRequest = CType(WebRequest.Create(baseUrl & path), HttpWebRequest)
            If form IsNot Nothing Then
                request.Method = "POST"
                request.ContentType = "application/x-www-form-urlencoded; charset=utf-8"
                Dim data As Byte() = Encoding.UTF8.GetBytes(form)
                request.ContentLength = data.Length
                Using body As Stream = request.GetRequestStream()
                    body.Write(data, 0, data.Length)
                End Using
            End If
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                Using reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                    answer = reader.ReadToEnd().Trim
                End Using
                Return response.StatusCode = HttpStatusCode.OK
            End Using
        Catch ex As WebException
            answer = "ERROR:" & ex.Message
            If ex.Response IsNot Nothing Then
                Using reader As New StreamReader(ex.Response.GetResponseStream(), Encoding.UTF8)
                    Dim text As String = reader.ReadToEnd().Trim
                    If text <> "" Then answer = text
                End Using
            End If
            Return False
        End Try
    End Function
End Class

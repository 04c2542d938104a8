' Writes one booked appointment into the appointment_loader table, whose rows are matched by
' App_Time_Range and Entry_date and carry twenty parallel column groups (A_IDn, Docn, IDn,
' Colorn). Fill_Appointment_Loader picks the column group from Col_ID and fills Units consecutive
' time-slot rows, starting at Appointment_Time_Range. The first rows get client, detail and room
' text in the Doc column, and any later rows get only the ids and the color. Every UPDATE is built
' in the form-level sql and cmd, runs on the shared con inside one transaction, and gets its
' values from Add_Loader_Parameters. Appointment_Time_Range is stepped forward while writing and
' stepped back afterward, and Transaction_Failed tells the caller whether the whole write
' committed.
Imports POS.Cls_Other_Functions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports System.Data.SqlClient

Partial Public Class Frm_Appointment_Set

    ''' <summary>
    ''' Stamps the selected appointment onto Units slot rows of one column group, all inside a
    ''' single transaction, so either every slot row is written or none is. It reads the form state
    ''' Units, Col_ID, A_ID, C_ID, Color, Appointment_Time_Range and Appointment_Date, plus the
    ''' client, detail and room controls through Add_Loader_Parameters. It leaves con closed and
    ''' Transaction_Failed set to "0" on success or "1" on failure. On success
    ''' Appointment_Time_Range holds its starting value again.
    ''' </summary>
    Public Sub Fill_Appointment_Loader()
        Try
            ' The field is cleared before anything can throw. If con.Open or BeginTransaction
            ' fails, the Catch block then finds Nothing and skips Rollback, instead of rolling
            ' back a transaction left over from an earlier call.
            transaction = Nothing
            ' SqlConnection.Open throws if the connection is already open, so a connection left
            ' open by other code on this form is closed first. This way every call starts from a
            ' fresh open.
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            ' Every UPDATE below is attached to this one transaction. A failure in the second or
            ' third slot row therefore also undoes the rows already written for this appointment.
            transaction = con.BeginTransaction
            ' Transaction_Failed is form-level state that callers check after this Sub returns. It
            ' is set to "0" only once the transaction has begun, so a failure while opening still
            ' ends with "1" from the Catch block.
            Transaction_Failed = "0"
            ' Units is the number of consecutive time slots the appointment covers. "1" puts all
            ' the text into one row, "2" splits it over two rows, and the Else branch handles
            ' everything else with at least three rows.
            If Units = "1" Then
                ' Col_ID picks which numbered column group is written, for example "7" writes
                ' A_ID7, Doc7, ID7 and Color7. Only the values "1" through "20" have a matching
                ' statement in each chain.
                If Col_ID = "1" Then
                    ' In the single-slot case everything goes into one Doc cell, built in SQL from
                    ' the '>>> ' marker, the client name, detail and room joined by hyphens. For
                    ' client C, detail D and room R the cell reads ">>> C-D-R".
                    sql = "Update appointment_loader set A_ID1=@A_ID, Doc1 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                         "ID1=@C_ID,Color1 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "2" Then
                    ' The branches differ only in the numeric suffix of the four column names.
                    ' Adding a column group means extending every one of the six Col_ID chains in
                    ' this Sub the same way.
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                          "ID2=@C_ID,Color2 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID3=@C_ID,Color3 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                          "ID4=@C_ID,Color4 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                          "ID5=@C_ID,Color5 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID6=@C_ID,Color6 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID7=@C_ID,Color7 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID8=@C_ID,Color8 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID9=@C_ID,Color9 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "10" Then
                    ' Column names cannot be passed as SQL parameters, which is why the column
                    ' suffix is chosen by branching while all values still go in through @
                    ' parameters.
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                            "ID10=@C_ID,Color10 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID11=@C_ID,Color11 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID12=@C_ID,Color12 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                            "ID13=@C_ID,Color13 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID14=@C_ID,Color14 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID15=@C_ID,Color15 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID16=@C_ID,Color16 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID17=@C_ID,Color17 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                            "ID18=@C_ID,Color18 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                           "ID19=@C_ID,Color19 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 ='>>> ' + @Client_Name + '-' + @Detail + '-' + @Room, " & _
                            "ID20=@C_ID,Color20 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                End If
                ' A new SqlCommand is created for every statement, so its parameter collection
                ' starts empty. This is needed because Add_Loader_Parameters adds all eight
                ' parameters again on each call.
                cmd = New SqlClient.SqlCommand(sql, con)
                ' This call must come after the sql text is chosen and the command is built. Here
                ' @Time_Range is still the starting slot.
                Add_Loader_Parameters()
                ' A SqlCommand on a connection with a pending local transaction must have its
                ' Transaction set. Otherwise ExecuteNonQuery raises an InvalidOperationException,
                ' which would end up in the Catch block.
                cmd.Transaction = transaction
                ' 360 seconds per statement. A locked appointment_loader row can hold the whole
                ' transaction open for up to that long before the timeout sends control to the
                ' Catch block.
                cmd.CommandTimeout = 360
                ' If no row matches the time range and date, ExecuteNonQuery just affects zero
                ' rows and raises no error. The slot row must therefore already exist for the
                ' appointment to appear.
                cmd.ExecuteNonQuery()
            ElseIf Units = "2" Then
                ' The two-slot case writes the starting slot and the one after it, then moves
                ' Appointment_Time_Range back so it ends where it started.
                If Col_ID = "1" Then
                    ' The first slot gets only the '>>> ' marker and the client name. Detail and
                    ' room go into the next slot's Doc cell below.
                    sql = "Update appointment_loader set A_ID1=@A_ID, Doc1 ='>>> ' + @Client_Name, " & _
                         "ID1=@C_ID,Color1 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "2" Then
                    ' This matches the first-slot text of the Else branch, so the starting row of
                    ' any appointment longer than one slot begins with the marker and the client
                    ' name.
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 ='>>> ' + @Client_Name, " & _
                          "ID2=@C_ID,Color2 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 ='>>> ' + @Client_Name, " & _
                           "ID3=@C_ID,Color3 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 ='>>> ' + @Client_Name, " & _
                          "ID4=@C_ID,Color4 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 ='>>> ' + @Client_Name, " & _
                          "ID5=@C_ID,Color5 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 ='>>> ' + @Client_Name, " & _
                           "ID6=@C_ID,Color6 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 ='>>> ' + @Client_Name, " & _
                           "ID7=@C_ID,Color7 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 ='>>> ' + @Client_Name, " & _
                           "ID8=@C_ID,Color8 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 ='>>> ' + @Client_Name, " & _
                           "ID9=@C_ID,Color9 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "10" Then
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 ='>>> ' + @Client_Name, " & _
                            "ID10=@C_ID,Color10 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 ='>>> ' + @Client_Name, " & _
                           "ID11=@C_ID,Color11 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 ='>>> ' + @Client_Name, " & _
                           "ID12=@C_ID,Color12 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 ='>>> ' + @Client_Name, " & _
                            "ID13=@C_ID,Color13 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 ='>>> ' + @Client_Name, " & _
                           "ID14=@C_ID,Color14 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 ='>>> ' + @Client_Name, " & _
                           "ID15=@C_ID,Color15 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 ='>>> ' + @Client_Name, " & _
                           "ID16=@C_ID,Color16 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 ='>>> ' + @Client_Name, " & _
                           "ID17=@C_ID,Color17 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 ='>>> ' + @Client_Name, " & _
                            "ID18=@C_ID,Color18 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 ='>>> ' + @Client_Name, " & _
                           "ID19=@C_ID,Color19 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 ='>>> ' + @Client_Name, " & _
                            "ID20=@C_ID,Color20 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                End If
                ' A new command again, since the previous one already holds its own copy of the
                ' eight parameters.
                cmd = New SqlClient.SqlCommand(sql, con)
                ' Still the starting slot here. Appointment_Time_Range is only advanced after this
                ' statement runs.
                Add_Loader_Parameters()
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                ' This writes the starting slot of a two-slot booking, with the same ids and color
                ' that the following slot receives.
                cmd.ExecuteNonQuery()
                ' Moves to the next slot by number, so a start of 14 makes the next statement
                ' match the row with App_Time_Range 15. The slot numbering is assumed to be
                ' consecutive integers.
                Appointment_Time_Range = CInt(Appointment_Time_Range) + 1
                If Col_ID = "1" Then
                    ' The second slot carries detail and room joined by a hyphen, without the '>>>
                    ' ' marker. For detail D and room R the cell reads "D-R".
                    sql = "Update appointment_loader set A_ID1=@A_ID,Doc1 =@Detail + '-' + @Room, " & _
                         "ID1=@C_ID,Color1 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "2" Then
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 =@Detail + '-' + @Room, " & _
                          "ID2=@C_ID,Color2 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 =@Detail + '-' + @Room, " & _
                           "ID3=@C_ID,Color3 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 =@Detail + '-' + @Room, " & _
                          "ID4=@C_ID,Color4 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 =@Detail + '-' + @Room, " & _
                          "ID5=@C_ID,Color5 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 =@Detail + '-' + @Room, " & _
                           "ID6=@C_ID,Color6 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 =@Detail + '-' + @Room, " & _
                           "ID7=@C_ID,Color7 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 =@Detail + '-' + @Room, " & _
                           "ID8=@C_ID,Color8 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 =@Detail + '-' + @Room, " & _
                           "ID9=@C_ID,Color9 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "10" Then
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 =@Detail + '-' + @Room, " & _
                            "ID10=@C_ID,Color10 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 =@Detail + '-' + @Room, " & _
                           "ID11=@C_ID,Color11 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 =@Detail + '-' + @Room, " & _
                           "ID12=@C_ID,Color12 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 =@Detail + '-' + @Room, " & _
                            "ID13=@C_ID,Color13 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 =@Detail + '-' + @Room, " & _
                           "ID14=@C_ID,Color14 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 =@Detail + '-' + @Room, " & _
                           "ID15=@C_ID,Color15 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 =@Detail + '-' + @Room, " & _
                           "ID16=@C_ID,Color16 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 =@Detail + '-' + @Room, " & _
                           "ID17=@C_ID,Color17 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 =@Detail + '-' + @Room, " & _
                            "ID18=@C_ID,Color18 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 =@Detail + '-' + @Room, " & _
                           "ID19=@C_ID,Color19 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 =@Detail + '-' + @Room, " & _
                           "ID20=@C_ID,Color20 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                End If
                ' A fresh command is built so @Time_Range picks up the advanced slot number from
                ' Appointment_Time_Range.
                cmd = New SqlClient.SqlCommand(sql, con)
                ' Add_Loader_Parameters reads Appointment_Time_Range at call time, so this
                ' statement targets start + 1.
                Add_Loader_Parameters()
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                ' The second slot receives the same A_ID, C_ID and Color as the first, which ties
                ' both rows to the same appointment in this column group.
                cmd.ExecuteNonQuery()
                ' Restores the starting slot, for example 15 back to 14, because
                ' Appointment_Time_Range is form state that stays in use after this Sub. This step
                ' runs only when both statements succeed.
                Appointment_Time_Range = CInt(Appointment_Time_Range) - 1
            Else
                ' Every Units value other than "1" and "2" comes here and writes at least three
                ' rows: client, then detail, then room. Only values above 3 add further rows after
                ' those.
                If Col_ID = "1" Then
                    ' The first slot holds only the marker and the client name, the same as the
                    ' first slot of the two-slot case.
                    sql = "Update appointment_loader set A_ID1=@A_ID,Doc1 ='>>> ' + @Client_Name, " & _
                         "ID1=@C_ID,Color1 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "2" Then
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 ='>>> ' + @Client_Name, " & _
                          "ID2=@C_ID,Color2 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 ='>>> ' + @Client_Name, " & _
                           "ID3=@C_ID,Color3 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 ='>>> ' + @Client_Name, " & _
                          "ID4=@C_ID,Color4 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 ='>>> ' + @Client_Name, " & _
                          "ID5=@C_ID,Color5 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 ='>>> ' + @Client_Name, " & _
                           "ID6=@C_ID,Color6 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 ='>>> ' + @Client_Name, " & _
                           "ID7=@C_ID,Color7 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 ='>>> ' + @Client_Name, " & _
                           "ID8=@C_ID,Color8 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 ='>>> ' + @Client_Name, " & _
                           "ID9=@C_ID,Color9 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "10" Then
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 ='>>> ' + @Client_Name, " & _
                            "ID10=@C_ID,Color10 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 ='>>> ' + @Client_Name, " & _
                           "ID11=@C_ID,Color11 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 ='>>> ' + @Client_Name, " & _
                           "ID12=@C_ID,Color12 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 ='>>> ' + @Client_Name, " & _
                            "ID13=@C_ID,Color13 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 ='>>> ' + @Client_Name, " & _
                           "ID14=@C_ID,Color14 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 ='>>> ' + @Client_Name, " & _
                           "ID15=@C_ID,Color15 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 ='>>> ' + @Client_Name, " & _
                           "ID16=@C_ID,Color16 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 ='>>> ' + @Client_Name, " & _
                           "ID17=@C_ID,Color17 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 ='>>> ' + @Client_Name, " & _
                            "ID18=@C_ID,Color18 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 ='>>> ' + @Client_Name, " & _
                           "ID19=@C_ID,Color19 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 ='>>> ' + @Client_Name, " & _
                            "ID20=@C_ID,Color20 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                End If
                ' Each statement in this branch repeats the same build, bind, attach and execute
                ' steps. Only the sql text and the current Appointment_Time_Range differ between
                ' them.
                cmd = New SqlClient.SqlCommand(sql, con)
                Add_Loader_Parameters()
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                cmd.ExecuteNonQuery()
                ' Moves to the second slot. With a start of 14 the detail row is written at 15.
                Appointment_Time_Range = CInt(Appointment_Time_Range) + 1
                If Col_ID = "1" Then
                    ' In this branch the detail goes alone into the second slot's Doc, and the
                    ' room gets a slot of its own after it.
                    sql = "Update appointment_loader set A_ID1=@A_ID,Doc1 =@Detail, " & _
                         "ID1=@C_ID,Color1 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "2" Then
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 =@Detail, " & _
                          "ID2=@C_ID,Color2 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 =@Detail, " & _
                           "ID3=@C_ID,Color3 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 =@Detail, " & _
                          "ID4=@C_ID,Color4 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 =@Detail, " & _
                          "ID5=@C_ID,Color5 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 =@Detail, " & _
                           "ID6=@C_ID,Color6 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 =@Detail, " & _
                           "ID7=@C_ID,Color7 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 =@Detail, " & _
                           "ID8=@C_ID,Color8 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 =@Detail, " & _
                           "ID9=@C_ID,Color9 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "10" Then
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 =@Detail, " & _
                            "ID10=@C_ID,Color10 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 =@Detail, " & _
                           "ID11=@C_ID,Color11 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 =@Detail, " & _
                           "ID12=@C_ID,Color12 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 =@Detail, " & _
                            "ID13=@C_ID,Color13 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 =@Detail, " & _
                           "ID14=@C_ID,Color14 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 =@Detail, " & _
                           "ID15=@C_ID,Color15 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 =@Detail, " & _
                           "ID16=@C_ID,Color16 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 =@Detail, " & _
                           "ID17=@C_ID,Color17 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 =@Detail, " & _
                            "ID18=@C_ID,Color18 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 =@Detail, " & _
                           "ID19=@C_ID,Color19 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 =@Detail, " & _
                           "ID20=@C_ID,Color20 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                End If
                ' The command is rebuilt so the detail statement binds the advanced slot number.
                cmd = New SqlClient.SqlCommand(sql, con)
                Add_Loader_Parameters()
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                cmd.ExecuteNonQuery()
                ' Moves to the third slot, so with a start of 14 the room row is written at 16.
                Appointment_Time_Range = CInt(Appointment_Time_Range) + 1
                If Col_ID = "1" Then
                    ' The third slot's Doc holds only the room text.
                    sql = "Update appointment_loader set A_ID1=@A_ID,Doc1 =@Room, " & _
                         "ID1=@C_ID,Color1 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "2" Then
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 =@Room, " & _
                          "ID2=@C_ID,Color2 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 =@Room, " & _
                           "ID3=@C_ID,Color3 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 =@Room, " & _
                          "ID4=@C_ID,Color4 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 =@Room, " & _
                          "ID5=@C_ID,Color5 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 =@Room, " & _
                           "ID6=@C_ID,Color6 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 =@Room, " & _
                           "ID7=@C_ID,Color7 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 =@Room, " & _
                           "ID8=@C_ID,Color8 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 =@Room, " & _
                           "ID9=@C_ID,Color9 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "10" Then
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 =@Room, " & _
                            "ID10=@C_ID,Color10 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 =@Room, " & _
                           "ID11=@C_ID,Color11 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 =@Room, " & _
                           "ID12=@C_ID,Color12 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 =@Room, " & _
                            "ID13=@C_ID,Color13 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 =@Room, " & _
                           "ID14=@C_ID,Color14 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 =@Room, " & _
                           "ID15=@C_ID,Color15 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 =@Room, " & _
                           "ID16=@C_ID,Color16 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 =@Room, " & _
                           "ID17=@C_ID,Color17 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 =@Room, " & _
                            "ID18=@C_ID,Color18 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 =@Room, " & _
                           "ID19=@C_ID,Color19 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 =@Room, " & _
                            "ID20=@C_ID,Color20 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                End If
                ' At this point Appointment_Time_Range is start + 2, so this command targets the
                ' third slot.
                cmd = New SqlClient.SqlCommand(sql, con)
                Add_Loader_Parameters()
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                ' After this statement a three-slot booking is complete. Longer bookings continue
                ' in the loop.
                cmd.ExecuteNonQuery()
                ' Units is compared as a number here, so only four or more slots need the extra
                ' rows. Three slots already used up the client, detail and room rows.
                If Units > 3 Then
                    ' i counts the slot rows written so far, which is three at this point.
                    Dim i As Integer = 3
                    ' This is a post-test loop, but the Units > 3 check guarantees at least one
                    ' more slot is needed before the body first runs.
                    Do
                        ' Moves to the next slot before each extra row. The first pass targets
                        ' start + 3.
                        Appointment_Time_Range = CInt(Appointment_Time_Range) + 1
                        If Col_ID = "1" Then
                            ' Extra slots get A_ID, ID and Color but no Doc assignment, so
                            ' whatever Doc text the row already held is left as it is.
                            sql = "Update appointment_loader set A_ID1=@A_ID, " & _
                                 "ID1=@C_ID,Color1 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "2" Then
                            sql = "Update appointment_loader set A_ID2=@A_ID, " & _
                                  "ID2=@C_ID,Color2 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "3" Then
                            sql = "Update appointment_loader set A_ID3=@A_ID, " & _
                                   "ID3=@C_ID,Color3 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "4" Then
                            sql = "Update appointment_loader set A_ID4=@A_ID, " & _
                                  "ID4=@C_ID,Color4 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "5" Then
                            sql = "Update appointment_loader set A_ID5=@A_ID, " & _
                                  "ID5=@C_ID,Color5 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "6" Then
                            sql = "Update appointment_loader set A_ID6=@A_ID, " & _
                                   "ID6=@C_ID,Color6 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "7" Then
                            sql = "Update appointment_loader set A_ID7=@A_ID, " & _
                                   "ID7=@C_ID,Color7 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "8" Then
                            sql = "Update appointment_loader set A_ID8=@A_ID, " & _
                                   "ID8=@C_ID,Color8 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "9" Then
                            sql = "Update appointment_loader set A_ID9=@A_ID, " & _
                                   "ID9=@C_ID,Color9 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "10" Then
                            sql = "Update appointment_loader set A_ID10=@A_ID, " & _
                                    "ID10=@C_ID,Color10 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "11" Then
                            sql = "Update appointment_loader set A_ID11=@A_ID, " & _
                                   "ID11=@C_ID,Color11 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "12" Then
                            sql = "Update appointment_loader set A_ID12=@A_ID, " & _
                                   "ID12=@C_ID,Color12 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "13" Then
                            sql = "Update appointment_loader set A_ID13=@A_ID, " & _
                                    "ID13=@C_ID,Color13 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "14" Then
                            sql = "Update appointment_loader set A_ID14=@A_ID, " & _
                                   "ID14=@C_ID,Color14 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "15" Then
                            sql = "Update appointment_loader set A_ID15=@A_ID, " & _
                                   "ID15=@C_ID,Color15 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "16" Then
                            sql = "Update appointment_loader set A_ID16=@A_ID, " & _
                                   "ID16=@C_ID,Color16 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "17" Then
                            sql = "Update appointment_loader set A_ID17=@A_ID, " & _
                                   "ID17=@C_ID,Color17 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "18" Then
                            sql = "Update appointment_loader set A_ID18=@A_ID, " & _
                                    "ID18=@C_ID,Color18 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "19" Then
                            sql = "Update appointment_loader set A_ID19=@A_ID, " & _
                                   "ID19=@C_ID,Color19 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        ElseIf Col_ID = "20" Then
                            sql = "Update appointment_loader set A_ID20=@A_ID, " & _
                                    "ID20=@C_ID,Color20 =@Color where App_Time_Range=@Time_Range and Entry_date =@Appointment_Date "
                        End If
                        ' A new command is built on every pass, so the parameters are not added
                        ' twice to one command.
                        cmd = New SqlClient.SqlCommand(sql, con)
                        ' @Time_Range picks up the slot number just incremented for this pass.
                        Add_Loader_Parameters()
                        cmd.Transaction = transaction
                        cmd.CommandTimeout = 360
                        ' Each extra slot row is part of the same transaction, so a failure on any
                        ' pass undoes the rows written on earlier passes as well.
                        cmd.ExecuteNonQuery()
                        ' i now equals the number of slot rows written. The loop stops once it
                        ' reaches Units.
                        i = i + 1
                    Loop Until i = Units


                End If
                ' Moves back over all the slots written, Units − 1 of them. For a start of 14 and
                ' Units 5 the loop ends at 18, and 18 − 4 = 14. For Units 3 the room row leaves it
                ' at 16, and 16 − 2 = 14.
                Appointment_Time_Range = CInt(Appointment_Time_Range) - (CInt(Units) - 1)
            End If
            ' Commit is the last step of the Try block, so the slot rows become visible together,
            ' and only when every UPDATE for this appointment ran without an exception.
            transaction.Commit()

        Catch ex As Exception
            ' The transaction is Nothing when the failure happened before BeginTransaction, since
            ' it was cleared at the start of the call.
            If Not transaction Is Nothing Then
                ' Rollback undoes every slot row already written for this appointment. The table
                ' is then back to its state before the call.
                transaction.Rollback()
            End If
            ' The connection is closed here and again in Finally. The second check finds it
            ' already closed and does nothing.
            If con.State = ConnectionState.Open Then con.Close()
            ' The caller reads this flag to learn that nothing was saved, because the Sub itself
            ' returns no value.
            Transaction_Failed = "1"
            ' The exception's own details are not shown. The user only sees the localized failure
            ' message.
            LocalizedMsgBox("Operation Failed.")
        Finally
            ' This runs on both success and failure, so con is always left closed when the Sub
            ' returns and the next call opens it fresh.
            If con.State = ConnectionState.Open Then con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Binds the eight values that any of the UPDATE statements above may reference onto the
    ''' current cmd. Every statement gets all eight, even when its text uses fewer. It must be
    ''' called once per newly created command, after cmd is assigned and before ExecuteNonQuery.
    ''' </summary>
    Private Sub Add_Loader_Parameters()
        ' If(x, "") substitutes an empty string when the field is Nothing, so the parameter is
        ' always a string instead of being left without a value.
        cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
        cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
        cmd.Parameters.AddWithValue("@Color", If(Color, ""))
        ' Read at call time, so the slot number reflects any stepping already done by
        ' Fill_Appointment_Loader before this call.
        cmd.Parameters.AddWithValue("@Time_Range", If(Appointment_Time_Range, ""))
        ' Together with @Time_Range this picks the single slot row that the UPDATE changes,
        ' through its Entry_date match.
        cmd.Parameters.AddWithValue("@Appointment_Date", If(Appointment_Date, ""))
        ' The client name comes straight from the form's text box. It only appears in the first
        ' slot's Doc text.
        cmd.Parameters.AddWithValue("@Client_Name", T_Client_Name.Text)
        ' Takes the cell at indexer position (2, 0) of DG_Details as the detail text. If that cell
        ' cannot be read, the exception reaches the Catch block of Fill_Appointment_Loader and the
        ' whole write rolls back.
        cmd.Parameters.AddWithValue("@Detail", DG_Details(2, 0).Value.ToString)
        ' The room is taken from the combo box's displayed text, not from a selected value.
        cmd.Parameters.AddWithValue("@Room", CB_Room.Text)
    End Sub

End Class

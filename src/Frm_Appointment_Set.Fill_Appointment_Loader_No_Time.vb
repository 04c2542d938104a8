' Writes one appointment into the appointment_loader table. In that table each row is a time slot
' matched by App_Time_Range and Entry_date, and each numbered column group (A_IDn, Docn, IDn,
' Colorn for n from 1 to 20) is one lane chosen by Col_ID. Fill_Appointment_Loader_No_Time opens
' the shared connection, starts one transaction and issues one UPDATE for every slot the
' appointment covers. It starts at the slot in Appointment_Time_Range and steps that field
' forward, then steps it back to the starting value before committing. Add_Loader_Parameters binds
' the same form-level values to each newly built command, and only the Doc text changes from slot
' to slot. A failure on any slot rolls back every row written in the call and leaves
' Transaction_Failed at "1"; success leaves it at "0".
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Media
Imports System.Security.Permissions
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Native
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports POS.SharedClass
Imports DevExpress.XtraScheduler
Imports DevExpress.Office.Utils
Imports System.CodeDom.Compiler
Partial Public Class Frm_Appointment_Set
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Units consecutive slots in the lane given by Col_ID, and the Doc text depends on the
    ''' slot's position. One slot gets "&gt;&gt;&gt; client-room". Two slots get "&gt;&gt;&gt;
    ''' client" and then the room. Three or more get "&gt;&gt;&gt; client", the grid text and the
    ''' room, and any further slots set only A_ID, ID and Color. The procedure relies on A_ID, C_ID,
    ''' Color, Appointment_Date and the starting Appointment_Time_Range being set before the call,
    ''' because Add_Loader_Parameters reads them directly.
    ''' </summary>
    Sub Fill_Appointment_Loader_No_Time()
        Try
            ' The shared connection is closed first if an earlier call left it open, because
            ' SqlConnection.Open throws on a connection that is already open.
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            ' Every UPDATE in this call runs inside this one transaction, so a failure on a later
            ' slot also undoes the slots already written before it.
            transaction = con.BeginTransaction
            ' Reset at the start so a "1" left by an earlier failed call does not carry over; only
            ' the Catch block sets it back to "1".
            Transaction_Failed = "0"

            ' "1" means the appointment occupies a single time slot, so exactly one row is updated
            ' and the range never moves.
            If Units = "1" Then
                ' Col_ID selects which of the twenty numbered column groups receives the
                ' appointment. Every branch writes the same four columns with only the numeric
                ' suffix changing. An UPDATE whose range and date match no row changes nothing and
                ' raises no error.
                If Col_ID = "1" Then
                    sql = "Update appointment_loader set A_ID1=@A_ID, Doc1 =@Doc, ID1=@C_ID,Color1 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "2" Then
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 =@Doc, ID2=@C_ID,Color2 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 =@Doc, ID3=@C_ID,Color3 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 =@Doc, ID4=@C_ID,Color4 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 =@Doc, ID5=@C_ID,Color5 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 =@Doc, ID6=@C_ID,Color6 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 =@Doc, ID7=@C_ID,Color7 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 =@Doc, ID8=@C_ID,Color8 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 =@Doc, ID9=@C_ID,Color9 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "10" Then
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 =@Doc, ID10=@C_ID,Color10 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 =@Doc, ID11=@C_ID,Color11 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 =@Doc, ID12=@C_ID,Color12 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 =@Doc, ID13=@C_ID,Color13 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 =@Doc, ID14=@C_ID,Color14 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 =@Doc, ID15=@C_ID,Color15 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 =@Doc, ID16=@C_ID,Color16 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 =@Doc, ID17=@C_ID,Color17 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 =@Doc, ID18=@C_ID,Color18 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 =@Doc, ID19=@C_ID,Color19 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 =@Doc, ID20=@C_ID,Color20 =@Color where App_Time_Range=@Range and Entry_date =@Date "

                End If
                ' A new SqlCommand is created for each statement so its Parameters collection
                ' starts empty before Add_Loader_Parameters fills it.
                cmd = New SqlClient.SqlCommand(sql, con)
                ' A single slot carries both names in one label. For example, client text A and
                ' room text B produce ">>> A-B".
                Add_Loader_Parameters(">>> " & T_Client_Name.Text & "-" & CB_Room.Text)
                ' The command must carry the open transaction, because SqlClient refuses to
                ' execute a command on a connection with a pending local transaction unless the
                ' command's Transaction is set.
                cmd.Transaction = transaction
                ' CommandTimeout is in seconds, so each UPDATE may run for up to six minutes
                ' before it fails into the Catch block.
                cmd.CommandTimeout = 360
                ' The returned count of affected rows is not checked, so a slot row that does not
                ' exist goes unnoticed.
                cmd.ExecuteNonQuery()
            ElseIf Units = "2" Then
                ' Same lane selection as the single-slot case, applied first to the starting time
                ' range.
                If Col_ID = "1" Then
                    sql = "Update appointment_loader set A_ID1=@A_ID, Doc1 =@Doc, ID1=@C_ID,Color1 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "2" Then
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 =@Doc, ID2=@C_ID,Color2 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 =@Doc, ID3=@C_ID,Color3 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 =@Doc, ID4=@C_ID,Color4 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 =@Doc, ID5=@C_ID,Color5 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 =@Doc, ID6=@C_ID,Color6 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 =@Doc, ID7=@C_ID,Color7 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 =@Doc, ID8=@C_ID,Color8 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 =@Doc, ID9=@C_ID,Color9 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "10" Then
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 =@Doc, ID10=@C_ID,Color10 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 =@Doc, ID11=@C_ID,Color11 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 =@Doc, ID12=@C_ID,Color12 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 =@Doc, ID13=@C_ID,Color13 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 =@Doc, ID14=@C_ID,Color14 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 =@Doc, ID15=@C_ID,Color15 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 =@Doc, ID16=@C_ID,Color16 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 =@Doc, ID17=@C_ID,Color17 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 =@Doc, ID18=@C_ID,Color18 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 =@Doc, ID19=@C_ID,Color19 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 =@Doc, ID20=@C_ID,Color20 =@Color where App_Time_Range=@Range and Entry_date =@Date "

                End If
                ' Fresh command for the first of the two slots; its parameters are bound to the
                ' current, unadvanced Appointment_Time_Range.
                cmd = New SqlClient.SqlCommand(sql, con)
                ' The first slot shows only the client marker, without the room suffix used in the
                ' single-slot case.
                Add_Loader_Parameters(">>> " & T_Client_Name.Text)
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                cmd.ExecuteNonQuery()
                ' Advances to the next slot, so a starting range of 14 becomes 15 for the second
                ' UPDATE.
                Appointment_Time_Range = CInt(Appointment_Time_Range) + 1

                ' Same lane as the first UPDATE; only @Range differs because the parameters are
                ' rebuilt after the increment.
                If Col_ID = "1" Then
                    sql = "Update appointment_loader set A_ID1=@A_ID,Doc1 =@Doc, ID1=@C_ID,Color1 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "2" Then
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 =@Doc, ID2=@C_ID,Color2 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 =@Doc, ID3=@C_ID,Color3 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 =@Doc, ID4=@C_ID,Color4 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 =@Doc, ID5=@C_ID,Color5 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 =@Doc, ID6=@C_ID,Color6 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 =@Doc, ID7=@C_ID,Color7 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 =@Doc, ID8=@C_ID,Color8 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 =@Doc, ID9=@C_ID,Color9 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "10" Then
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 =@Doc, ID10=@C_ID,Color10 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 =@Doc, ID11=@C_ID,Color11 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 =@Doc, ID12=@C_ID,Color12 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 =@Doc, ID13=@C_ID,Color13 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 =@Doc, ID14=@C_ID,Color14 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 =@Doc, ID15=@C_ID,Color15 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 =@Doc, ID16=@C_ID,Color16 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 =@Doc, ID17=@C_ID,Color17 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 =@Doc, ID18=@C_ID,Color18 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 =@Doc, ID19=@C_ID,Color19 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 =@Doc, ID20=@C_ID,Color20 =@Color where App_Time_Range=@Range and Entry_date =@Date "

                End If
                ' The parameters must be added after the increment above so that @Range carries
                ' the advanced value rather than the first slot's.
                cmd = New SqlClient.SqlCommand(sql, con)
                ' The second slot shows the room text alone.
                Add_Loader_Parameters(CB_Room.Text)
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                cmd.ExecuteNonQuery()
                ' Restores Appointment_Time_Range to the starting slot, for example 15 back to 14,
                ' so the field reads as it did before the call.
                Appointment_Time_Range = CInt(Appointment_Time_Range) - 1

            Else
                ' Every Units value other than "1" and "2" reaches this branch, which writes at
                ' least three consecutive slots: client marker, grid text, room, and then filler
                ' slots when Units is above 3.
                If Col_ID = "1" Then
                    sql = "Update appointment_loader set A_ID1=@A_ID,Doc1 =@Doc, ID1=@C_ID,Color1 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "2" Then
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 =@Doc, ID2=@C_ID,Color2 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 =@Doc, ID3=@C_ID,Color3 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 =@Doc, ID4=@C_ID,Color4 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 =@Doc, ID5=@C_ID,Color5 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 =@Doc, ID6=@C_ID,Color6 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 =@Doc, ID7=@C_ID,Color7 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 =@Doc, ID8=@C_ID,Color8 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 =@Doc, ID9=@C_ID,Color9 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "10" Then
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 =@Doc, ID10=@C_ID,Color10 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 =@Doc, ID11=@C_ID,Color11 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 =@Doc, ID12=@C_ID,Color12 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 =@Doc, ID13=@C_ID,Color13 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 =@Doc, ID14=@C_ID,Color14 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 =@Doc, ID15=@C_ID,Color15 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 =@Doc, ID16=@C_ID,Color16 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 =@Doc, ID17=@C_ID,Color17 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 =@Doc, ID18=@C_ID,Color18 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 =@Doc, ID19=@C_ID,Color19 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 =@Doc, ID20=@C_ID,Color20 =@Color where App_Time_Range=@Range and Entry_date =@Date "

                End If
                ' The first slot of a multi-slot block is built exactly as in the two-slot case.
                cmd = New SqlClient.SqlCommand(sql, con)
                ' The client marker always goes in the first slot of the block.
                Add_Loader_Parameters(">>> " & T_Client_Name.Text)
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                cmd.ExecuteNonQuery()
                ' Moves to the second slot, for example 14 to 15.
                Appointment_Time_Range = CInt(Appointment_Time_Range) + 1

                ' Doc_Text stays empty for lane 1, because that lane's SQL below writes a literal
                ' single space into Doc1 instead of reading @Doc.
                Dim Doc_Text As String = ""
                ' Reads column index 2 of the first row of DG_Details for the second slot's text.
                ' If that cell cannot be read, the exception goes to the Catch block and the first
                ' slot's UPDATE is rolled back with it.
                If Col_ID <> "1" Then Doc_Text = DG_Details.Item(2, 0).Value.ToString
                If Col_ID = "1" Then
                    ' Lane 1 is the only lane whose second slot gets a fixed single space instead
                    ' of the grid text. The @Doc parameter is still supplied, but this statement
                    ' does not reference it.
                    sql = "Update appointment_loader set A_ID1=@A_ID,Doc1 =' ', ID1=@C_ID,Color1 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "2" Then
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 =@Doc, ID2=@C_ID,Color2 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 =@Doc, ID3=@C_ID,Color3 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 =@Doc, ID4=@C_ID,Color4 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 =@Doc, ID5=@C_ID,Color5 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 =@Doc, ID6=@C_ID,Color6 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 =@Doc, ID7=@C_ID,Color7 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 =@Doc, ID8=@C_ID,Color8 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 =@Doc, ID9=@C_ID,Color9 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "10" Then
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 =@Doc, ID10=@C_ID,Color10 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 =@Doc, ID11=@C_ID,Color11 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 =@Doc, ID12=@C_ID,Color12 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 =@Doc, ID13=@C_ID,Color13 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 =@Doc, ID14=@C_ID,Color14 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 =@Doc, ID15=@C_ID,Color15 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 =@Doc, ID16=@C_ID,Color16 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 =@Doc, ID17=@C_ID,Color17 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 =@Doc, ID18=@C_ID,Color18 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 =@Doc, ID19=@C_ID,Color19 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 =@Doc, ID20=@C_ID,Color20 =@Color where App_Time_Range=@Range and Entry_date =@Date "

                End If
                ' New command for the second slot, bound after the increment so @Range points at
                ' it.
                cmd = New SqlClient.SqlCommand(sql, con)
                ' Passes the grid text read above, or an empty string for lane 1, where it is
                ' unused.
                Add_Loader_Parameters(Doc_Text)
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                cmd.ExecuteNonQuery()
                ' Moves to the third slot, for example 15 to 16.
                Appointment_Time_Range = CInt(Appointment_Time_Range) + 1

                ' The third slot uses the normal parameterised Doc column for every lane,
                ' including lane 1.
                If Col_ID = "1" Then
                    sql = "Update appointment_loader set A_ID1=@A_ID,Doc1 =@Doc, ID1=@C_ID,Color1 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "2" Then
                    sql = "Update appointment_loader set A_ID2=@A_ID,Doc2 =@Doc, ID2=@C_ID,Color2 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "3" Then
                    sql = "Update appointment_loader set A_ID3=@A_ID,Doc3 =@Doc, ID3=@C_ID,Color3 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "4" Then
                    sql = "Update appointment_loader set A_ID4=@A_ID,Doc4 =@Doc, ID4=@C_ID,Color4 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "5" Then
                    sql = "Update appointment_loader set A_ID5=@A_ID,Doc5 =@Doc, ID5=@C_ID,Color5 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "6" Then
                    sql = "Update appointment_loader set A_ID6=@A_ID,Doc6 =@Doc, ID6=@C_ID,Color6 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "7" Then
                    sql = "Update appointment_loader set A_ID7=@A_ID,Doc7 =@Doc, ID7=@C_ID,Color7 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "8" Then
                    sql = "Update appointment_loader set A_ID8=@A_ID,Doc8 =@Doc, ID8=@C_ID,Color8 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "9" Then
                    sql = "Update appointment_loader set A_ID9=@A_ID,Doc9 =@Doc, ID9=@C_ID,Color9 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "10" Then
                    sql = "Update appointment_loader set A_ID10=@A_ID,Doc10 =@Doc, ID10=@C_ID,Color10 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "11" Then
                    sql = "Update appointment_loader set A_ID11=@A_ID,Doc11 =@Doc, ID11=@C_ID,Color11 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "12" Then
                    sql = "Update appointment_loader set A_ID12=@A_ID,Doc12 =@Doc, ID12=@C_ID,Color12 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "13" Then
                    sql = "Update appointment_loader set A_ID13=@A_ID,Doc13 =@Doc, ID13=@C_ID,Color13 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "14" Then
                    sql = "Update appointment_loader set A_ID14=@A_ID,Doc14 =@Doc, ID14=@C_ID,Color14 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "15" Then
                    sql = "Update appointment_loader set A_ID15=@A_ID,Doc15 =@Doc, ID15=@C_ID,Color15 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "16" Then
                    sql = "Update appointment_loader set A_ID16=@A_ID,Doc16 =@Doc, ID16=@C_ID,Color16 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "17" Then
                    sql = "Update appointment_loader set A_ID17=@A_ID,Doc17 =@Doc, ID17=@C_ID,Color17 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "18" Then
                    sql = "Update appointment_loader set A_ID18=@A_ID,Doc18 =@Doc, ID18=@C_ID,Color18 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "19" Then
                    sql = "Update appointment_loader set A_ID19=@A_ID,Doc19 =@Doc, ID19=@C_ID,Color19 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                ElseIf Col_ID = "20" Then
                    sql = "Update appointment_loader set A_ID20=@A_ID,Doc20 =@Doc, ID20=@C_ID,Color20 =@Color where App_Time_Range=@Range and Entry_date =@Date "

                End If
                ' New command for the third slot; the room text ends the labelled part of the
                ' block.
                cmd = New SqlClient.SqlCommand(sql, con)
                ' The room text goes in the third slot, so the label reads client, grid text, room
                ' across three rows.
                Add_Loader_Parameters(CB_Room.Text)
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                cmd.ExecuteNonQuery()
                ' Slots beyond the third are filled by the loop below, and Units is compared
                ' numerically here. For Units 3 no further rows are written and the range is left
                ' at the third slot.
                If Units > 3 Then
                    ' il counts the slots already written. It starts at 3 because the three
                    ' updates above covered the first three slots.
                    Dim il As Integer = 3
                    ' Do ... Loop Until tests at the bottom, so the body always runs at least
                    ' once. The Units > 3 guard above is what stops a fourth slot being written
                    ' for Units 3.
                    Do
                        ' Each pass first moves to the next slot, so the first pass writes the
                        ' fourth slot, for example 17 when the start was 14.
                        Appointment_Time_Range = CInt(Appointment_Time_Range) + 1

                        If Col_ID = "1" Then
                            ' These statements leave out the Doc column, so filler slots keep
                            ' whatever Doc text the row already had; only the lane's A_ID, ID and
                            ' Color are set.
                            sql = "Update appointment_loader set A_ID1=@A_ID, ID1=@C_ID,Color1 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "2" Then
                            sql = "Update appointment_loader set A_ID2=@A_ID, ID2=@C_ID,Color2 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "3" Then
                            sql = "Update appointment_loader set A_ID3=@A_ID, ID3=@C_ID,Color3 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "4" Then
                            sql = "Update appointment_loader set A_ID4=@A_ID, ID4=@C_ID,Color4 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "5" Then
                            sql = "Update appointment_loader set A_ID5=@A_ID, ID5=@C_ID,Color5 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "6" Then
                            sql = "Update appointment_loader set A_ID6=@A_ID, ID6=@C_ID,Color6 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "7" Then
                            sql = "Update appointment_loader set A_ID7=@A_ID, ID7=@C_ID,Color7 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "8" Then
                            sql = "Update appointment_loader set A_ID8=@A_ID, ID8=@C_ID,Color8 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "9" Then
                            sql = "Update appointment_loader set A_ID9=@A_ID, ID9=@C_ID,Color9 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "10" Then
                            sql = "Update appointment_loader set A_ID10=@A_ID, ID10=@C_ID,Color10 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "11" Then
                            sql = "Update appointment_loader set A_ID11=@A_ID, ID11=@C_ID,Color11 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "12" Then
                            sql = "Update appointment_loader set A_ID12=@A_ID, ID12=@C_ID,Color12 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "13" Then
                            sql = "Update appointment_loader set A_ID13=@A_ID, ID13=@C_ID,Color13 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "14" Then
                            sql = "Update appointment_loader set A_ID14=@A_ID, ID14=@C_ID,Color14 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "15" Then
                            sql = "Update appointment_loader set A_ID15=@A_ID, ID15=@C_ID,Color15 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "16" Then
                            sql = "Update appointment_loader set A_ID16=@A_ID, ID16=@C_ID,Color16 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "17" Then
                            sql = "Update appointment_loader set A_ID17=@A_ID, ID17=@C_ID,Color17 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "18" Then
                            sql = "Update appointment_loader set A_ID18=@A_ID, ID18=@C_ID,Color18 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "19" Then
                            sql = "Update appointment_loader set A_ID19=@A_ID, ID19=@C_ID,Color19 =@Color where App_Time_Range=@Range and Entry_date =@Date "
                        ElseIf Col_ID = "20" Then
                            sql = "Update appointment_loader set A_ID20=@A_ID, ID20=@C_ID,Color20 =@Color where App_Time_Range=@Range and Entry_date =@Date "

                        End If
                        ' A new command is needed on each pass; reusing the previous one would add
                        ' a second set of parameters with the same names.
                        cmd = New SqlClient.SqlCommand(sql, con)
                        ' An empty Doc value only completes the parameter list, since no statement
                        ' in this loop reads @Doc.
                        Add_Loader_Parameters("")
                        cmd.Transaction = transaction
                        cmd.CommandTimeout = 360
                        cmd.ExecuteNonQuery()
                        ' For example, Units 5 runs the body with il at 3 and then 4, writing
                        ' slots start+3 and start+4, and stops when il reaches 5.
                        il = il + 1
                    Loop Until il = Units
                End If
                ' Moves the range back by Units minus 1, the number of forward steps taken.
                ' Starting at 14 with Units 5, the last slot is 18 and 18 - 4 returns 14; with
                ' Units 3 it is 16 - 2.
                Appointment_Time_Range = CInt(Appointment_Time_Range) - (CInt(Units) - 1)


            End If
            ' Reached only after every UPDATE for the block has succeeded, so all slots of the
            ' appointment are saved together.
            transaction.Commit()
        Catch ex As Exception
            ' A SqlTransaction's Connection becomes Nothing once it has been committed or rolled
            ' back. This check therefore skips Rollback when no transaction exists or the one in
            ' the shared field is already finished, such as one left by an earlier call when Open
            ' or BeginTransaction failed here.
            If Not IsNothing(transaction) AndAlso Not IsNothing(transaction.Connection) Then transaction.Rollback()

            ' Closed here so the connection is released before the message box below blocks the
            ' thread.
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            ' Marks the failure so it can be checked after the call; the success path never
            ' touches this flag after the reset above.
            Transaction_Failed = "1"
            ' Only a generic localized message is shown, and the exception details are not
            ' displayed.
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            ' Runs after success and failure alike. When the Catch block has already closed the
            ' connection, the state check makes this step do nothing.
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Adds the six named parameters used by every appointment_loader UPDATE to the shared cmd,
    ''' which must already be the new command for the statement about to run. Only the Doc text
    ''' comes from the argument; the other five values are read from the form's fields at call time.
    ''' Appointment_Time_Range must therefore already point at the target slot when this is called.
    ''' </summary>
    Private Sub Add_Loader_Parameters(Doc_Value As String)
        ' If(x, "") substitutes an empty string when the field is Nothing, because SqlClient
        ' treats a parameter whose Value is Nothing as not supplied and the command would fail.
        cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
        ' Callers pass an empty string or a label here even when the statement does not reference
        ' @Doc.
        cmd.Parameters.AddWithValue("@Doc", If(Doc_Value, ""))
        ' C_ID is written into the lane's IDn column, separate from A_ID, which goes into A_IDn.
        cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
        ' The same Color value is written to every slot of the block, so all rows of one
        ' appointment share a lane colour.
        cmd.Parameters.AddWithValue("@Color", If(Color, ""))
        ' AddWithValue infers the SQL type from the runtime type of the value, so @Range follows
        ' whatever type Appointment_Time_Range holds after the CInt arithmetic in the caller.
        cmd.Parameters.AddWithValue("@Range", If(Appointment_Time_Range, ""))
        ' @Date combines with @Range in every WHERE clause, so only slots on this date are
        ' touched, even if other dates use the same time range numbers.
        cmd.Parameters.AddWithValue("@Date", If(Appointment_Date, ""))
    End Sub
End Class

' Runs at form load to prepare the environment, validate the license and bring the database up to
' date. It sets the shared connection and the server and instance names from appSettings, rewrites
' the current user's date formats and tries to start the SQL Server service. It then matches the
' encrypted machine serial against the License table and reads the expiry date from the matching
' row's second key. That date routes control to the renewal form, to a launch of the configured
' application, or to both a warning and the renewal form. Unless the license is not valid, it can
' then apply every pending numbered hot fix in order, writing one DB_Version row per step.
Imports System.Data.SqlClient
Imports System.Configuration
Imports Microsoft.Win32
Imports System.ServiceProcess
Imports System.Threading.Thread
Partial Public Class Frm_LOGO
    Inherits System.Windows.Forms.Form

    'Skip_Flag = "0" --> On this Form, if the Skip Flag is "1" meaning that Subscription has expired, therefore, only Access to Renewal Form (other Accesses are handled from other Form than skips all other Accesses
    ' and transfers Access directly to Renewal Form
    Private Sub LOGO_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Con is the connection shared by every query here, and each query opens and closes it
        ' around its own use. Get(0) reads the first appSettings entry by position, so the
        ' connection string must stay first in the config file.
        Con = New SqlConnection
        Con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        ' Resetting to "0" on each load means only the near-expiry branch below can leave the flag
        ' at "1".
        Skip_Flag = "0"
        ' Server_NAME and Instance_Name are combined below into the SQL Server service name and
        ' the machine it is looked up on.
        Server_NAME = (ConfigurationManager.AppSettings.Get("Server"))
        Instance_Name = (ConfigurationManager.AppSettings.Get("Instance"))

        ' Timer2 is enabled before any check runs, so it keeps ticking on the invalid and expired
        ' paths too.
        Timer2.Enabled = True
        Try
            'These lines of code used to change the Regiter of Windows to indicate that the System Date 
            Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd MMM yyyy")
            Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "slongdate", "dd,MMMM yyyy")
        Catch
        End Try
        Try
            ' A named instance runs as service "MSSQL$" plus the instance name, so an Instance
            ' setting of "SQLEXPRESS" looks up "MSSQL$SQLEXPRESS" on Server_NAME.
            service = New ServiceController("MSSQL$" & Instance_Name, Server_NAME)
            ' Starts the service only when it is not already running. Any failure, such as an
            ' unknown service or missing rights, is swallowed, and the database step below then
            ' finds out whether the server can be reached.
            If service.Status <> ServiceControllerStatus.Running Then
                service.Start()
                ' Sleep blocks the loading thread for 6000 ms so the service has time to start
                ' before the first query. Refresh updates the cached Status, which otherwise keeps
                ' the value read before Start.
                Sleep(6000)
                service.Refresh()
            End If
        Catch
        End Try
        'THe Mecanism used to validate License  is as follows, we search for "SystemSerialNumber"(Hardware ID or On Windows Registry)
        ' in the Database, comparing the saved Key in the DB with the encrypted Number
        Dim Temp_Toggle = (ConfigurationManager.AppSettings.Get("Counter"))
        Dim FG As String = getMacAddress()
        'find hardware ID which is Windows Registry "SystemSerialNumber",we generate then search for this number
        'so rather then searching by HD or CPU#
        Dim Registry_Key = SystemSerialNumber()
        ' Only License rows whose counter equals the "Counter" appSetting are candidates. When
        ' that setting is missing, If(Temp_Toggle, "") binds an empty string rather than Nothing,
        ' so the parameter still has a value.
        Sql = "select License_Key,License_Key2 from License where counter=@Counter"

        Cmd = New SqlClient.SqlCommand(Sql, Con)
        Cmd.Parameters.AddWithValue("@Counter", If(Temp_Toggle, ""))
        Adp = New SqlClient.SqlDataAdapter(Cmd)
        Dim Dt As New DataTable
        ' The connection is opened explicitly for the execute call. Fill uses the already-open
        ' connection and leaves it open, so the Close that follows is needed.
        Con.Open()
        Adp.SelectCommand.ExecuteNonQuery()
        Adp.Fill(Dt)
        Con.Close()
        Dim I = 0
        ' Clearing the grid's source keeps an earlier binding from being read here, since the grid
        ' is bound to the second query's result further down.
        DG_TEMP.DataSource = Nothing

        Try
            ' Walks Dt from row 0, comparing each License_Key with encryptString(Registry_Key). A
            ' match stores the key and jumps to Next_Step, past the not-valid handling.
            Do

                If Dt.Rows(I)("License_Key").ToString = encryptString(Registry_Key) Then
                    License_Before_Decryption = Dt.Rows(I)("License_Key").ToString
                    GoTo Next_Step
                End If
                ' Any exception inside the loop, including reading a row index beyond Dt's last
                ' row, is swallowed by the empty Catch. Control then falls through to the
                ' not-valid message, just as when the loop ends without a match.
                I = I + 1
            Loop Until I = DG_TEMP.RowCount - 1
        Catch
        End Try

        ' This point is reached only when no row matched, because a match leaves through GoTo
        ' Next_Step.
        MsgBox("License is not valid. For More Info Contact us at 555-0100")

        ' Stopping Timer1 here keeps whatever its tick does from running while the user is held at
        ' the renewal form.
        Timer1.Stop()
        Timer1.Enabled = False


        ' Receiver "Not Valid" tells the renewal form why it was opened, and hiding B_Proceed
        ' leaves renewal as the only way forward.
        Frm_License_Renewal.Receiver = "Not Valid"
        Frm_License_Renewal.B_Proceed.Visible = False
        Frm_License_Renewal.Show()

        ' Leaving here means an invalid license also skips the hot-fix section at the end of the
        ' method.
        Exit Sub
Next_Step:

        ' Reloads the matched row by its key so that both key columns can be bound to DG_TEMP.
        Sql = "Select License_Key, License_Key2 from License where License_key=@License_Key"

        Cmd = New SqlClient.SqlCommand(Sql, Con)
        Cmd.Parameters.AddWithValue("@License_Key", License_Before_Decryption)
        Adp = New SqlClient.SqlDataAdapter(Cmd)
        Dim Temp_Dt As New DataTable
        Con.Open()
        Adp.SelectCommand.ExecuteNonQuery()
        Adp.Fill(Temp_Dt)
        Con.Close()

        ' The second key is read back through the grid cell rather than from Temp_Dt, so the grid
        ' must be bound before the read below.
        DG_TEMP.DataSource = Temp_Dt

        ' Column 1 is License_Key2, taken from the first row that carries the matched key, and it
        ' holds the encrypted expiry data.
        Dim KDS = DG_TEMP.Item(1, 0).Value.ToString

        Dim ABS = decryptString(KDS.Trim)
        ' Substring(6) drops the first six characters of the decrypted text and CDate parses the
        ' rest. For example, decrypted text "ABCDEF01 Jan 2030" would give the date 1 Jan 2030.
        ' Text of six characters or fewer, or text that does not parse, throws here.
        ABS = CDate(decryptString(KDS.Trim).Substring(6))

        ' Today carries no time part, so a license whose date is today still counts as valid. Only
        ' a date strictly before today takes the expired path.
        If CDate(decryptString(KDS.Trim).Substring(6)) < Today Then

            ' Unlike the not-valid path, this branch does not exit the method, so the hot-fix
            ' section at the end can still run after the renewal form opens.
            MsgBox("License has expired. For More Info Contact us at 555-0100")
            Timer1.Stop()
            Timer1.Enabled = False
            Frm_License_Renewal.Receiver = "Not Valid"
            Frm_License_Renewal.B_Proceed.Visible = False
            Frm_License_Renewal.Show()
        Else
            Dim EDE = decryptString(KDS.Trim).Substring(6)

            ' Frm_Main receives the expiry date as the text that follows the six-character prefix,
            ' not as a parsed Date.
            Frm_Main.License = decryptString(KDS.Trim).Substring(6)

            'The Below is done to ensure that Cashier field in DA_FAST_SALES is = 0

            Try
                ' Each of C1 through C6 is normalised by its own statement in its own Try, so a
                ' failure on one column does not prevent the updates to the others. Empty or Null
                ' values become 0.
                Sql = "Update DA_FAST_SALES SET C1 = 0 where C1 is Null or C1=''"

                Cmd = New SqlClient.SqlCommand(Sql, Con)

                Con.Open()
                Cmd.ExecuteNonQuery()
                Con.Close()
            Catch
            End Try
            Try
                Sql = "Update DA_FAST_SALES SET C2 = 0 where C2 is Null or C2=''"

                Cmd = New SqlClient.SqlCommand(Sql, Con)

                Con.Open()
                Cmd.ExecuteNonQuery()
                Con.Close()
            Catch
            End Try

            Try
                Sql = "Update DA_FAST_SALES SET C3 = 0 where C3 is Null or C3=''"

                Cmd = New SqlClient.SqlCommand(Sql, Con)

                Con.Open()
                Cmd.ExecuteNonQuery()
                Con.Close()
            Catch
            End Try
            'The below is to fix order deleted by SYSADMIN due to poor internet which caused an entire Order to be deleted 
            ' and so lots of data has to be removed for this order
            Try
                ' Restores Order_Main rows that were flagged deleted by SYSADMIN, but only those
                ' that have a C_ID and a nonzero Total. Rows missing either condition stay
                ' deleted.
                Sql = "Update Order_Main set delete_flag='0' where delete_flag='1'
                and delete_by='SYSADMIN' and C_ID is not null and Total <>0
                        "

                Cmd = New SqlClient.SqlCommand(Sql, Con)

                Con.Open()
                Cmd.ExecuteNonQuery()
                Con.Close()
            Catch
            End Try
            Try
                Sql = "Update DA_FAST_SALES SET C4 = 0 where C4 is Null or C4=''"

                Cmd = New SqlClient.SqlCommand(Sql, Con)

                Con.Open()
                Cmd.ExecuteNonQuery()
                Con.Close()
            Catch
            End Try

            Try
                Sql = "Update DA_FAST_SALES SET C5 = 0 where C5 is Null or C5=''"

                Cmd = New SqlClient.SqlCommand(Sql, Con)

                Con.Open()
                Cmd.ExecuteNonQuery()
                Con.Close()
            Catch
            End Try

            Try
                Sql = "Update DA_FAST_SALES SET C6 = 0 where C6 is Null or C6=''"

                Cmd = New SqlClient.SqlCommand(Sql, Con)

                Con.Open()
                Cmd.ExecuteNonQuery()
                Con.Close()
            Catch
            End Try

            ' Warns when the expiry date falls within the next calendar month. For example, with
            ' today at 10 Jan, an expiry of 25 Jan is earlier than 10 Feb and triggers the
            ' warning, while 15 Feb does not.
            Dim rwart = CDate(decryptString(KDS.Trim).Substring(6))
            If rwart < Today.AddMonths(1) Then
                MsgBox("Your license will expire on" & decryptString(KDS.Trim).Substring(6) & ". " & vbCrLf &
                "For More Info Contact us at 555-0100")

                ' On the warning path Timer1 stays stopped and the configured application is not
                ' started. Only the Else branch below starts either one.
                Timer1.Stop()
                Timer1.Enabled = False
                ' Receiver "Expire" marks an advance renewal, and B_Proceed is left as it is
                ' rather than hidden as on the invalid and expired paths.
                Frm_License_Renewal.Receiver = "Expire"
                Frm_License_Renewal.Show()
                Me.Visible = False
                ' Skip_Flag "1" is the shared signal that sends other access straight to the
                ' renewal form.
                Skip_Flag = "1"
            Else
                ' In this branch the license has more than a month left, so Timer1 starts and the
                ' executable path in the "App" setting is launched. A missing or bad path is
                ' ignored by the empty Catch.
                Timer1.Start()
                Try
                    System.Diagnostics.Process.Start(ConfigurationManager.AppSettings.Get("App"))
                Catch
                End Try
            End If
        End If

        Try
            ' Closes the shared connection in case a swallowed failure above left it open, because
            ' the hot-fix query below calls Open again.
            Con.Close()
        Catch
        End Try

        ' The comparison is an exact, case-sensitive string match, so any value other than "True",
        ' including a missing key, skips all hot fixes.
        If ConfigurationManager.AppSettings.Get("Automated HF") = "True" Then
            ' Sorting HF_ID in descending order puts the most recent hot fix in the first row, and
            ' that row decides where the sequence resumes.
            Sql = "Select HF_ID, DB_Version from DB_Version order by HF_ID Desc "

            Cmd = New SqlClient.SqlCommand(Sql, Con)
            Adp = New SqlClient.SqlDataAdapter(Cmd)
            Dim dt0 As New DataTable
            Con.Open()
            Adp.SelectCommand.ExecuteNonQuery()
            Adp.Fill(dt0)
            Con.Close()
            ' At least one DB_Version row must exist, because Rows(0) is read without a check and
            ' this section has no Try.
            Dim STR As String = dt0.Rows(0).ItemArray(0)

            'Every pending Hot Fix is applied in order, starting after the current DB version
            Select Case STR
                ' Case "1" jumps nowhere, so execution leaves the Select and starts at
                ' Execute_HF_2, the first step after version 1.
                Case "1"
                Case "2"
                    GoTo HF_3
                Case "3"
                    GoTo HF_4
                Case "4"
                    GoTo HF_5
                Case "5"
                    GoTo HF_6
                Case "6"
                    GoTo HF_7
                Case "7"
                    GoTo HF_8
                Case "8"
                    GoTo HF_9
                Case "9"
                    GoTo HF_10
                Case "10"
                    GoTo HF_11
                Case "11"
                    GoTo HF_12
                Case "12"
                    GoTo HF_13
                Case "13"
                    GoTo HF_14
                Case "14"
                    GoTo HF_15
                Case "15"
                    GoTo HF_16
                Case "16"
                    GoTo HF_17
                Case "17"
                    GoTo HF_18
                Case "18"
                    GoTo HF_19
                Case "19"
                    GoTo HF_20
                Case "20"
                    GoTo HF_21
                Case "21"
                    GoTo HF_22
                Case "22"
                    GoTo HF_23
                Case "23"
                    GoTo HF_24
                Case "24"
                    GoTo HF_25
                Case "25"
                    GoTo HF_26
                Case "26"
                    GoTo HF_27
                Case "27"
                    GoTo HF_28
                Case "28"
                    GoTo HF_29
                Case "29"
                    GoTo HF_30
                Case "30"
                    GoTo HF_31
                Case "31"
                    GoTo HF_32
                Case "32"
                    GoTo HF_33
                Case "33"
                    GoTo HF_34
                Case "34"
                    GoTo HF_35
                Case "35"
                    GoTo HF_36
                Case "36"
                    GoTo HF_37
                Case "37"
                    GoTo HF_38
                Case "38"
                    GoTo HF_39
                Case "39"
                    GoTo HF_40
                Case "40"
                    GoTo HF_41
                Case "41"
                    GoTo HF_42
                Case "42"
                    GoTo HF_43
                Case "43"
                    GoTo HF_44
                Case "44"
                    GoTo HF_45
                Case "45"
                    GoTo HF_46
                Case "46"
                    GoTo HF_47
                Case "47"
                    GoTo HF_48
                Case "48"
                    GoTo HF_49
                Case "49"
                    GoTo HF_50
                Case "50"
                    GoTo HF_51
                Case "51"
                    GoTo HF_52
                Case "52"
                    GoTo HF_53
                Case "53"
                    GoTo HF_54
                Case "54"
                    GoTo HF_55
                Case "55"
                    GoTo HF_56
                Case "56"
                    GoTo HF_57
                Case "57"
                    GoTo HF_58
                Case "58"
                    GoTo HF_59
                Case "59"
                    GoTo HF_60
                Case "60"
                    GoTo HF_61
                Case "61"
                    GoTo HF_62
                Case "62"
                    GoTo HF_63
                Case "63"
                    GoTo HF_64
                Case "64"
                    GoTo HF_65
                Case "65"
                    GoTo HF_66
                Case "66"
                    GoTo HF_67
                Case "67"
                    GoTo HF_68
                Case "68"
                    GoTo HF_69
                Case "69"
                    GoTo HF_70
                ' Any other value, including "70" (the last step) or an unknown ID, jumps to
                ' HF_End, so nothing is applied.
                Case Else
                    GoTo HF_End
            End Select

            ' Each step runs its hot fix and then records it: sql_Statement must be set before
            ' Create_DB_Version is called, because that shared field carries the insert it runs.
            Execute_HF_2()
            ' Entry_Date is the @Entry_Date parameter that Create_DB_Version adds.
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'1.15.1','2')"
            Create_DB_Version()
' The labels do not return, so control falls through every later block. For example, a current
' HF_ID of "45" jumps to HF_46 and runs steps 46 through 70, which is 25 hot fixes and 25 new
' DB_Version rows.
HF_3:
            Execute_HF_3()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'1.16.0','3')"
            Create_DB_Version()
HF_4:
            Execute_HF_4()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'1.16.2','4')"
            Create_DB_Version()
HF_5:
            Execute_HF_5()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'1.17.0','5')"
            Create_DB_Version()
HF_6:
            Execute_HF_6()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'2.0.0','6')"
            Create_DB_Version()
HF_7:
            Execute_HF_7()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'2.1.0','7')"
            Create_DB_Version()
HF_8:
            Execute_HF_8()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'2.2.0','86')"
            Create_DB_Version()
HF_9:
            Execute_HF_9()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'3.0.0','9')"
            Create_DB_Version()
HF_10:
            Execute_HF_10()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'3.2.0','10')"
            Create_DB_Version()
HF_11:
            Execute_HF_11()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'3.3.0','11')"
            Create_DB_Version()
HF_12:
            ' Step 12 only records its version row, with no Execute call before it.
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'3.4.0','12')"
            Create_DB_Version()
HF_13:
            Execute_HF_13()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'4.0.0','13')"
            Create_DB_Version()
HF_14:
            Execute_HF_14()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'4.1.0','14')"
            Create_DB_Version()
HF_15:
            Execute_HF_15()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'4.2.0','15')"
            Create_DB_Version()
HF_16:
            Execute_HF_16()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'4.3.0','16')"
            Create_DB_Version()
HF_17:
            Execute_HF_17()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'4.4.0','17')"
            Create_DB_Version()
HF_18:
            Execute_HF_18()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'4.5.0','18')"
            Create_DB_Version()
HF_19:
            Execute_HF_19()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'4.6.0','19')"
            Create_DB_Version()
HF_20:
            Execute_HF_20()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'4.9.0','20')"
            Create_DB_Version()
HF_21:
            Execute_HF_21()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.0.0','21')"
            Create_DB_Version()
HF_22:
            Execute_HF_22()
            ' DB_Version strings repeat, as at steps 21 and 22, and do not always rise with the
            ' step number. The resume point is therefore chosen only by the HF_ID read back above.
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.0.0','22')"
            Create_DB_Version()
HF_23:
            Execute_HF_23()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.1.0','23')"
            Create_DB_Version()
HF_24:
            Execute_HF_24()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.2.0','24')"
            Create_DB_Version()
HF_25:
            Execute_HF_25()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.3.0','25')"
            Create_DB_Version()
HF_26:
            Execute_HF_26()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.3.1','26')"
            Create_DB_Version()
HF_27:
            Execute_HF_27()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.4.0','27')"
            Create_DB_Version()
HF_28:
            Execute_HF_28()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.6.0','28')"
            Create_DB_Version()
HF_29:
            Execute_HF_29()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.7.1','29')"
            Create_DB_Version()
HF_30:
            Execute_HF_30()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.7.2','30')"
            Create_DB_Version()
HF_31:
            Execute_HF_31()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.7.3','31')"
            Create_DB_Version()
HF_32:
            Execute_HF_32()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.7.4','32')"
            Create_DB_Version()
HF_33:
            Execute_HF_33()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.7.6','33')"
            Create_DB_Version()
HF_34:
            Execute_HF_34()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.7.7','34')"
            Create_DB_Version()
HF_35:
            Execute_HF_35()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.8.0','35')"
            Create_DB_Version()
HF_36:
            Execute_HF_36()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.9.0','36')"
            Create_DB_Version()
HF_37:
            Execute_HF_37()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.9.1','37')"
            Create_DB_Version()
HF_38:
            Execute_HF_38()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.9.2','38')"
            Create_DB_Version()
HF_39:
            Execute_HF_39()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'5.9.3','39')"
            Create_DB_Version()
HF_40:
            Execute_HF_40()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.0.0','40')"
            Create_DB_Version()
HF_41:
            Execute_HF_41()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.0.1','41')"
            Create_DB_Version()
HF_42:
            Execute_HF_42()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.0.2','42')"
            Create_DB_Version()
HF_43:
            Execute_HF_43()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.0.3','43')"
            Create_DB_Version()
HF_44:
            Execute_HF_44()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.1.0','44')"
            Create_DB_Version()
HF_45:
            Execute_HF_45()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.1.2','45')"
            Create_DB_Version()
HF_46:
            Execute_HF_46()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.2.0','46')"
            Create_DB_Version()
HF_47:
            Execute_HF_47()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.2.1','47')"
            Create_DB_Version()
HF_48:
            Execute_HF_48()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.2.3','48')"
            Create_DB_Version()
HF_49:
            Execute_HF_49()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.4.0','49')"
            Create_DB_Version()
HF_50:
            Execute_HF_50()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.5.0','50')"
            Create_DB_Version()
HF_51:
            Execute_HF_51()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.5.0','51')"
            Create_DB_Version()
HF_52:
            Execute_HF_52()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.5.0','52')"
            Create_DB_Version()
HF_53:
            Execute_HF_53()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.6.4','53')"
            Create_DB_Version()
HF_54:
            Execute_HF_54()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.6.5','54')"
            Create_DB_Version()
HF_55:
            Execute_HF_55()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.6.5','55')"
            Create_DB_Version()
HF_56:
            Execute_HF_56()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.6.5','56')"
            Create_DB_Version()
HF_57:
            Execute_HF_57()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.6.6','57')"
            Create_DB_Version()
HF_58:
            Execute_HF_58()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.6.7','58')"
            Create_DB_Version()
HF_59:
            Execute_HF_59()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.6.7','59')"
            Create_DB_Version()
HF_60:
            Execute_HF_60()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.6.7','60')"
            Create_DB_Version()
HF_61:
            Execute_HF_61()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.6.8','61')"
            Create_DB_Version()
HF_62:
            Execute_HF_62()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.6.9','62')"
            Create_DB_Version()
HF_63:
            Execute_HF_63()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'7.0.0','63')"
            Create_DB_Version()
HF_64:
            Execute_HF_64()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'7.0.0','64')"
            Create_DB_Version()
HF_65:
            Execute_HF_65()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'7.0.1','65')"
            Create_DB_Version()
HF_66:
            Execute_HF_66()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.1.1','66')"
            Create_DB_Version()
HF_67:
            Execute_HF_67()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'6.1.1','67')"
            Create_DB_Version()
HF_68:
            Execute_HF_68()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'7.0.3','68')"
            Create_DB_Version()
HF_69:
            Execute_HF_69()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'7.1.0','69')"
            Create_DB_Version()
' HF_70 is the last step. Adding step 71 needs a Case "70" that jumps to a new HF_71 block placed
' before HF_End, because "70" currently falls into Case Else.
HF_70:
            Execute_HF_70()
            sql_Statement = " Insert into DB_Version (Entry_Date,DB_Version,HF_ID) values (@Entry_Date,'7.1.4','70')"
            Create_DB_Version()
' Every path through the hot-fix section, including Case Else, ends here.
HF_End:
        End If


    End Sub

End Class

' Applies a series of schema changes to the SQL Server database reached through the form's con
' connection, and records the outcome of each change in HF_LOG. It also reads motherboard serial
' numbers from WMI. Every change follows the same order: open con, run one statement, close con,
' put the matching HF_LOG insert into the shared sql_Statement field, then call Create_DB_Version
' to run that insert. Each change sits in its own Try, so a failing statement is logged as FAILURE
' and the next change still runs.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports DPFP
Imports DPFP.Capture
Imports System.Net.Mail
Imports System.Security.Cryptography.X509Certificates
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json
Imports System.Management
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Drawing.Imaging
Imports System.Web.HttpUtility
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.ServiceProcess
Partial Public Class Frm_LOGO
    Inherits Form

    ''' <summary>
    ''' Builds a comma-separated list of every Win32_BaseBoard instance's SerialNumber through
    ''' late-bound WMI calls. When WMI reports no boards, it returns an empty string.
    ''' </summary>
    Private Function SystemSerialNumber() As String
        Dim DeviceInfo As Object
        Dim DeviceList As Object
        Dim Device As Object
        Dim SerialNumbers As String = ""

        ' GetObject with the "WinMgmts:" moniker binds to the local WMI service. Every call after
        ' this one is late-bound, so a wrong member name only fails at run time.
        DeviceInfo = GetObject("WinMgmts:")
        DeviceList = DeviceInfo.InstancesOf("Win32_BaseBoard")

        ' A ", " goes in front of every serial, including the first one, and is trimmed off after
        ' the loop.
        For Each Device In DeviceList
            SerialNumbers &= ", " & Device.SerialNumber
        Next

        ' Drops the leading ", ". For example, boards "A" and "B" give ", A, B", which becomes "A,
        ' B". The length check skips Substring when nothing was appended.
        If SerialNumbers.Length > 0 Then SerialNumbers = SerialNumbers.Substring(2)

        Return SerialNumbers
    End Function
    Sub Create_DB_Version()
        ' A failed step can leave con open, because its Close is skipped when ExecuteNonQuery
        ' throws. Closing first lets the following Open succeed instead of throwing on an already
        ' open connection.
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        Dim Create_DB_Version As New SqlCommand(sql_Statement, con)
        ' The log inserts take their Entry_Date as this DateTime, whatever the machine's date format.
        Create_DB_Version.Parameters.AddWithValue("@Entry_Date", Now)
        ' If this insert throws, con is left open and the exception goes to the caller.
        Create_DB_Version.ExecuteNonQuery()
        con.Close()
    End Sub

    ''' <summary>
    ''' Hot fix 1, logged as DB_Version '1.15.0' with HF_ID '1' and HF_SUB_ID '1' to '24' in
    ''' statement order. It adds a UOM column to several tables and fills it with 'pc'. It then
    ''' changes several QTY columns to numeric(18, 2) and adds choice2 to Stock_Trace.
    ''' </summary>
    Sub Execute_HF_1()


        'Purchase_Order_Details table after adding UOM column
        Try
            ' con must be closed on entry. An already open connection makes Open throw, and this
            ' step is then logged as FAILURE.
            con.Open()
            Dim HF As New SqlCommand("Alter table purchase_Order_Details Add UOM nvarchar(50)", con)
            HF.ExecuteNonQuery()
            con.Close()
            ' DB_Version, HF_ID and HF_SUB_ID are literals inside the SQL text, so a new step
            ' needs its own sub-ID written into both the Ok and the FAILURE statements.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','1','Ok')"
            ' Because this call is inside the Try, an exception from the Ok insert also lands in
            ' the Catch, which then tries to write a FAILURE row for the same sub-ID.
            Create_DB_Version()
        Catch ex As Exception
            ' If this FAILURE insert throws too, the exception leaves Execute_HF_1 and none of the
            ' later steps run.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','1','FAILURE')"
            Create_DB_Version()
        End Try

        ' This step runs whether or not the ALTER above succeeded. When the sub was re-run and UOM
        ' already exists, the ALTER fails and is logged FAILURE, but this UPDATE still succeeds
        ' and is logged Ok.
        Try
            con.Open()
            ' With no WHERE clause, every row gets 'pc', including rows that already held another
            ' unit. Running this again overwrites any UOM values entered since.
            Dim HF As New SqlCommand("Update Purchase_Order_Details set UOM='pc'", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','2','FAILURE')"
            Create_DB_Version()
        End Try

        'stock table

        Try
            ' Same add-then-fill pair as above, applied to Stock as sub-IDs 3 and 4.
            con.Open()
            Dim HF As New SqlCommand("  Alter table Stock Add UOM nvarchar(50)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','3','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Writes 'pc' into UOM on every Stock row.
            Dim HF As New SqlCommand(" Update Stock set UOM='pc'", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','4','FAILURE')"
            Create_DB_Version()
        End Try


        'stock_trace table

        Try
            ' Stock_Trace gets UOM here as sub-IDs 5 and 6. It later receives choice2 as sub-ID
            ' 24.
            con.Open()
            Dim HF As New SqlCommand(" Alter table Stock_trace Add UOM nvarchar(50)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','5','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','5','FAILURE')"
            Create_DB_Version()
        End Try


        Try
            con.Open()
            Dim HF As New SqlCommand(" Update Stock_Trace set UOM='pc' ", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','6','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','6','FAILURE')"
            Create_DB_Version()
        End Try


        'Stock_Update_log table


        Try
            ' Stock_Update_log pair, sub-IDs 7 and 8.
            con.Open()
            Dim HF As New SqlCommand("   Alter table Stock_Update_log Add UOM nvarchar(50)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','7','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','7','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim HF As New SqlCommand(" Update Stock_Update_log set UOM='pc'", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','8','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','8','FAILURE')"
            Create_DB_Version()
        End Try

        'Order_Buffer table


        Try
            ' Order_buffer pair, sub-IDs 9 and 10.
            con.Open()
            Dim HF As New SqlCommand("  Alter table Order_buffer Add UOM nvarchar(50)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','9','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','9','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim HF As New SqlCommand("   Update Order_buffer set UOM='pc'", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','10','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','10','FAILURE')"
            Create_DB_Version()
        End Try


        'Order_Details table
        Try
            con.Open()
            ' Order_Details pair, sub-IDs 11 and 12.
            Dim HF As New SqlCommand("  Alter table Order_Details Add UOM nvarchar(50)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','11','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','11','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim HF As New SqlCommand("  Update Order_Details set UOM='pc'", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','12','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','12','FAILURE')"
            Create_DB_Version()
        End Try

        'order_return_details


        Try
            con.Open()
            ' Order_return_Details pair, sub-IDs 13 and 14.
            Dim HF As New SqlCommand("     Alter table Order_return_Details Add UOM nvarchar(50)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','13','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','13','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim HF As New SqlCommand("   Update Order_return_Details set UOM='pc'", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','14','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','14','FAILURE')"
            Create_DB_Version()
        End Try

        'Quotation_details 

        Try
            con.Open()
            ' Quotation_Details pair, sub-IDs 15 and 16. It is the last table that gets a UOM
            ' column.
            Dim HF As New SqlCommand("    Alter table Quotation_Details Add UOM nvarchar(50)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','15','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','15','FAILURE')"
            Create_DB_Version()
        End Try


        Try
            con.Open()
            Dim HF As New SqlCommand(" Update Quotation_Details set UOM='pc'", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','16','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','16','FAILURE')"
            Create_DB_Version()
        End Try

        'QTY columns changed to numeric(18,2)

        Try
            con.Open()
            ' numeric(18, 2) holds at most 16 digits before the decimal point and 2 after it. Any
            ' existing QTY that needs more integer digits makes the whole ALTER fail, and it is
            ' logged as FAILURE.
            Dim HF As New SqlCommand("   Alter table Purchase_Order_Details alter column QTY numeric(18, 2)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','17','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','17','FAILURE')"
            Create_DB_Version()
        End Try


        Try
            con.Open()
            Dim HF As New SqlCommand("   Alter table Order_Details alter column QTY numeric(18, 2)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','18','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','18','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' The QTY changes are independent of each other. A failure on one table leaves that
            ' table's old column type in place while the others are still converted.
            Dim HF As New SqlCommand("     Alter table Order_Return_Details alter column QTY numeric(18, 2)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','19','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','19','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim HF As New SqlCommand("   Alter table Stock_trace alter column QTY numeric(18, 2)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','20','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','20','FAILURE')"
            Create_DB_Version()
        End Try


        Try
            con.Open()
            Dim HF As New SqlCommand("  Alter table Stock_Update_log alter column QTY numeric(18, 2)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','21','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','21','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim HF As New SqlCommand("  Alter table Stock alter column QTY numeric(18, 2)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','22','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','22','FAILURE')"
            Create_DB_Version()
        End Try


        Try
            con.Open()
            ' Z_Receipt_Details only has its QTY type changed here. It gets no UOM column in this
            ' hot fix.
            Dim HF As New SqlCommand("   Alter table Z_Receipt_Details alter column QTY numeric(18, 2)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','23','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','23','FAILURE')"
            Create_DB_Version()
        End Try


        Try
            con.Open()
            ' choice2 is added without a fill step, so existing Stock_Trace rows keep NULL in it.
            Dim HF As New SqlCommand("    Alter table Stock_Trace add choice2 nvarchar(50)", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','24','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.0','1','24','FAILURE')"
            Create_DB_Version()
        End Try

    End Sub


    ''' <summary>
    ''' Hot fix 2, logged as DB_Version '1.15.1', HF_ID '2', HF_SUB_ID '1'. Its single step creates
    ''' the Vouchers table.
    ''' </summary>
    Sub Execute_HF_2()


        Try
            con.Open()
            ' ID is an IDENTITY(1,1) column, so SQL Server assigns 1 to the first row and
            ' increments by 1. Consumed and Delete_Flag are nchar(10), so a stored 'Y' reads back
            ' padded with nine trailing spaces. Running this again fails because the table already
            ' exists, and that run is logged as FAILURE.
            Dim HF As New SqlCommand("CREATE TABLE [dbo].[Vouchers](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Entry_Date] [datetime] NULL,
	[Purchase_Date] [datetime] NULL,
	[Expiry_Date] [datetime] NULL,
	[C_ID_From] [numeric](18, 0) NULL,
	[C_ID_To] [numeric](18, 0) NULL,
	[Reference] [nvarchar](50) NULL,
	[Amount] [numeric](18, 2) NULL,
	[Remarks] [nvarchar](500) NULL,
	[Consumed] [nchar](10) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]", con)
            HF.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.1','2','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            ' Shares con with the log insert. A CREATE TABLE that throws leaves con open until
            ' Create_DB_Version closes it.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.15.1','2','1','FAILURE')"
            Create_DB_Version()
        End Try

    End Sub
End Class

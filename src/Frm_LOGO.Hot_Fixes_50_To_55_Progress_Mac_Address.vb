' Applies database hot fixes 50 through 55 over the shared SqlConnection con. The form also
' advances a progress bar from a timer and reads one network card's hardware address. Each
' Execute_HF method runs a fixed series of steps. Every step opens con, runs one batch, closes
' con, then writes an 'Ok' or 'FAILURE' row into HF_LOG by setting sql_Statement and calling
' Create_DB_Version. A failing step is caught and logged, and the method carries on, so later
' steps run even when earlier ones failed. Each HF_LOG row carries the hot-fix number and the step
' number from the Start/End markers.
Imports System.Data.OleDb

Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System
Imports System.Web.Mail
Imports System.Web.UI.WebControls
Imports System.Web.Security.FormsAuthentication
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls.WebControl
Imports System.Math
Partial Public Class Frm_LOGO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds Multiple_Select_Inventory to License and fills it, creates TJS_CONFIG with one seeded
    ''' row, and adds Exchange_Rate to Purchase_Order. Every step needs con to be closed on entry.
    ''' Open on an already open SqlConnection throws, which lands in that step's Catch and is logged
    ''' as FAILURE.
    ''' </summary>
    Public Sub Execute_HF_50()
        'Start 1
        Try
            ' Each step opens and closes con itself, so the next step's Open finds the connection
            ' closed whichever branch ran before it.
            con.Open()
            Dim Sql_Command As New SqlCommand _
                            ("             
          
            Alter table License
          Add Multiple_Select_Inventory char(10)

            ", con)
            ' ALTER TABLE ADD fails when the column already exists. Running this method a second
            ' time therefore logs FAILURE for this step, while the steps below still run.
            Sql_Command.ExecuteNonQuery()
            con.Close()
            ' Entry_Date is the @Entry_Date parameter that Create_DB_Version adds. Each step sets
            ' sql_Statement and then calls Create_DB_Version; keep that order.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','50','1','Ok')"
            Create_DB_Version()
        Catch
            ' The Catch has no filter, so any exception from Open or ExecuteNonQuery ends up here.
            ' Its message is discarded and only the FAILURE row records it. Close on a
            ' SqlConnection that is already closed does not throw, so this line works whichever
            ' call failed.
            con.Close()

            ' HF_ID and HF_SUB_ID identify the step: this is step 1 of hot fix 50, so the row gets
            ' '50','1' with Status 'FAILURE'.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','50','1','FAILURE')"
            Create_DB_Version()
        End Try
        'End 1

        'Start 2
        Try
            ' A nullable column added without a default is NULL in every existing row, and this
            ' step turns those NULLs into '0'. It needs the column from step 1, whether added now
            ' or by an earlier run. Without that column the UPDATE fails and only this step is
            ' logged as FAILURE.
            con.Open()
            Dim Sql_Command As New SqlCommand _
                            ("             
          
          Update License
          Set Multiple_Select_Inventory ='0' where Multiple_Select_Inventory is null

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','50','2','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','50','2','FAILURE')"
            Create_DB_Version()
        End Try
        'End 2
        'Start 3
        Try
            con.Open()
            ' Creates TJS_CONFIG with an identity ID and two nchar(10) flags. Execute_HF_51 and
            ' Execute_HF_52 alter a table named TJS_Config, so they depend on this step having
            ' run. If the table already exists, CREATE TABLE fails and FAILURE is logged.
            Dim Sql_Command As New SqlCommand _
                            ("             
          
          CREATE TABLE [dbo].[TJS_CONFIG](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Allow_Discount_Per_Item] [nchar](10) NULL,
[Return_Order_Access] [nchar](10) NULL

) ON [PRIMARY]
            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','50','3','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','50','3','FAILURE')"
            Create_DB_Version()
        End Try
        'End 3

        'Start 4
        Try
            con.Open()
            ' IDENTITY_INSERT must be ON to give ID the explicit value 2. It is switched OFF again
            ' in the same batch because SQL Server allows it on for only one table per session at
            ' a time. The N'1' values are padded to ten characters to match the nchar(10) columns.
            Dim Sql_Command As New SqlCommand _
                            ("
        SET IDENTITY_INSERT [dbo].[TJS_CONFIG] ON 
INSERT [dbo].[TJS_CONFIG] ([ID], [Allow_Discount_Per_Item], [Return_Order_Access]) VALUES (CAST(2 AS Numeric(18, 0)), N'1         ', N'1         ')
SET IDENTITY_INSERT [dbo].[TJS_CONFIG] OFF
            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','50','4','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','50','4','FAILURE')"
            Create_DB_Version()
        End Try
        'End 4

        'Start 5
        Try
            con.Open()
            ' numeric(18,2) keeps two decimal places, so a rate of 1.2345 is stored as 1.23. No
            ' fill step follows, so existing Purchase_Order rows keep a NULL Exchange_Rate.
            Dim Sql_Command As New SqlCommand _
                            ("             
          
        Alter Table Purchase_Order
        Add Exchange_Rate numeric(18,2)

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','50','5','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','50','5','FAILURE')"
            Create_DB_Version()
        End Try
        'End 5
    End Sub

    ''' <summary>
    ''' Each tick adds 1 to the bar and repaints it before UpdatePBar runs. For example, with
    ''' Minimum 0 and Maximum 100 the bar is full after 100 ticks, and the timer is then turned off.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ProgressBar1.Increment(1)
        ProgressBar1.Refresh()
        UpdatePBar()
        ' An exact equality test is enough here because ProgressBar.Increment clamps the value at
        ' Maximum and never steps past it.
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub ProgressBar1_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click

    End Sub
    ''' <summary>
    ''' Returns the hardware address of the first entry GetAllNetworkInterfaces reports, as hex
    ''' digits with no separators. For example, bytes 00-1A-2B-3C-4D-5E give "001A2B3C4D5E". The
    ''' operating system sets that order, not this code. No return type is declared, so the String
    ''' comes back typed as Object. If no interfaces are reported, nics(0) throws
    ''' IndexOutOfRangeException, and nothing here catches it.
    ''' </summary>
    Function getMacAddress()

        Dim nics() As System.Net.NetworkInformation.NetworkInterface
        nics = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        Dim MacAdresse = nics(0).GetPhysicalAddress.ToString
        Return MacAdresse

    End Function
    ''' <summary>
    ''' Adds Prices_TTC_Flag to TJS_Config and fills its NULLs, logging both steps under hot fix 51.
    ''' Both steps depend on the table created in step 3 of Execute_HF_50.
    ''' </summary>
    Public Sub Execute_HF_51()
        'Start 1
        Try
            con.Open()
            Dim Sql_Command As New SqlCommand _
                            ("             
          
            Alter table TJS_Config
          Add Prices_TTC_Flag char(10)

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','51','1','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','51','1','FAILURE')"
            Create_DB_Version()
        End Try
        'End 1

        'Start 2
        Try
            con.Open()
            ' The integer literal 1 is converted to the char(10) value '1'. Unlike the other new
            ' flags, which start at '0', this one starts set in every row that was NULL when the
            ' update ran.
            Dim Sql_Command As New SqlCommand _
                            ("             
          
          Update TJS_Config
          Set Prices_TTC_Flag =1 where Prices_TTC_Flag is null

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','51','2','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','51','2','FAILURE')"
            Create_DB_Version()
        End Try
        'End 2
    End Sub

    ''' <summary>
    ''' Adds Move_CheckIN_Appt to TJS_Config, then sets it to '0' wherever it is NULL. The two steps
    ''' follow the same open, run, close, log pattern as the other hot fixes.
    ''' </summary>
    Public Sub Execute_HF_52()
        'Start 1
        Try
            con.Open()
            Dim Sql_Command As New SqlCommand _
                            ("             
          
            Alter table TJS_Config
          Add Move_CheckIN_Appt char(10)

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','52','1','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','52','1','FAILURE')"
            Create_DB_Version()
        End Try
        'End 1

        'Start 2
        Try
            con.Open()
            ' This step needs the column from step 1. If step 1 failed because the column already
            ' existed, this update still runs against that existing column.
            Dim Sql_Command As New SqlCommand _
                            ("             
          
         Update TJS_Config
          Set  Move_CheckIN_Appt ='0' where Move_CheckIN_Appt is null

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','52','2','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.5.0','52','2','FAILURE')"
            Create_DB_Version()
        End Try
        'End 2
    End Sub
    ''' <summary>
    ''' Adds a Price numeric(18,2) column to four Order_Buffer tables, one step per table, logged
    ''' under DB version '6.6.4'. Because each table has its own Try, a missing or already altered
    ''' table fails only its own step. No fill step follows, so existing rows in all four tables
    ''' keep a NULL Price.
    ''' </summary>
    Public Sub Execute_HF_53()
        Try
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("             
          
            Alter table Order_Buffer_P1_C1
          Add Price numeric(18,2)

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.4','53','1','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.4','53','1','FAILURE')"
            Create_DB_Version()
        End Try
        'END 1
        'START 2
        Try
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("             
          
            Alter table Order_Buffer_P1_C2
          Add Price numeric(18,2)

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.4','53','2','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.4','53','2','FAILURE')"
            Create_DB_Version()
        End Try
        'END 2
        'Start 3
        Try
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("             
          
            Alter table Order_Buffer_P2_C1
          Add Price numeric(18,2)

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.4','53','3','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.4','53','3','FAILURE')"
            Create_DB_Version()
        End Try
        'END 3
        'START 4
        Try
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("             
          
            Alter table Order_Buffer_P2_C2
          Add Price numeric(18,2)

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.4','53','4','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.4','53','4','FAILURE')"
            Create_DB_Version()
        End Try
        'END 4
    End Sub

    ''' <summary>
    ''' Adds Sale_Discount to Stock, Purchase_Order_Details and Stock_Trace. Only the first two
    ''' tables get a step that replaces NULLs with 0, so existing Stock_Trace rows keep NULL. Every
    ''' step is logged under version '6.6.5' and hot fix 54.
    ''' </summary>
    Public Sub Execute_HF_54()
        Try
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("             
          
            Alter Table Stock
            Add Sale_Discount numeric(18,2) 

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','54','1','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','54','1','FAILURE')"
            Create_DB_Version()
        End Try
        'END 1
        'START 2
        Try
            con.Open()
            ' The string '0' is implicitly converted by SQL Server to the numeric value 0 for the
            ' numeric(18,2) column.
            Dim Sql_Command As New SqlCommand _
                ("             
          
            Update Stock
            Set Sale_Discount ='0' where Sale_Discount is Null

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','54','2','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','54','2','FAILURE')"
            Create_DB_Version()
        End Try
        'END 2
        'Start 3
        Try
            ' Step 3 targets Purchase_Order_Details and step 4 fills it. The order matters because
            ' the UPDATE can only succeed once this column exists.
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("             
          
            Alter Table Purchase_Order_Details
            Add Sale_Discount numeric(18,2) 

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','54','3','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','54','3','FAILURE')"
            Create_DB_Version()
        End Try
        'END 3
        'START 4
        Try
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("             
          
            Update Purchase_Order_Details
            Set Sale_Discount ='0' where Sale_Discount is Null

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','54','4','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','54','4','FAILURE')"
            Create_DB_Version()
        End Try
        'END 4
        'Start 5
        Try
            ' Step 5 adds the column to Stock_Trace only. No step in this method follows it to
            ' fill NULLs.
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("             
          
            Alter Table Stock_Trace
            Add Sale_Discount numeric(18,2) 

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','54','5','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','54','5','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    ''' <summary>
    ''' Adds Min_Qty to Stock and sets it to 0 where NULL. It then adds three nvarchar(50) columns
    ''' to Stock_Trace: Weight, Secondary_Flag and Brand. Those three have no fill step, so they
    ''' stay NULL in existing rows.
    ''' </summary>
    Public Sub Execute_HF_55()
        Try
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("             
          
            Alter Table Stock
            Add Min_Qty numeric(18,2) 

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','55','1','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','55','1','FAILURE')"
            Create_DB_Version()
        End Try
        'END 1
        'START 2
        Try
            con.Open()
            ' The string '0' becomes numeric 0 in Min_Qty. This step depends on step 1, so a run
            ' where step 1 failed and the column was never created logs FAILURE here too.
            Dim Sql_Command As New SqlCommand _
                ("             
          
           Update Stock
            Set Min_Qty ='0' Where Min_Qty is Null

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','55','2','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','55','2','FAILURE')"
            Create_DB_Version()
        End Try
        'END 2
        'Start 3
        Try
            ' Steps 3 to 5 each add one column to Stock_Trace in a separate batch. An existing
            ' Weight column therefore does not stop Secondary_Flag or Brand from being added.
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("    
            Alter Table Stock_Trace
            Add Weight nvarchar(50)

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','55','3','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','55','3','FAILURE')"
            Create_DB_Version()
        End Try
        'ENd 3
        'START 4
        Try
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("    
            Alter Table Stock_Trace
            Add Secondary_Flag nvarchar(50)

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','55','4','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','55','4','FAILURE')"
            Create_DB_Version()
        End Try
        'END 4
        'START 5
        Try
            con.Open()
            Dim Sql_Command As New SqlCommand _
                ("    
            Alter Table Stock_Trace
            Add Brand nvarchar(50)

            ", con)
            Sql_Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','55','5','Ok')"
            Create_DB_Version()
        Catch
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.5','55','5','FAILURE')"
            Create_DB_Version()
        End Try
        'END 5
    End Sub
End Class

' Applies hot fix 56 to the database as six numbered steps. It adds a TJS_CONFIG column and sets
' its value, then adds three License columns and back-fills one of them. Each step opens the
' shared connection con, runs one statement and closes it. It then places an HF_LOG insert in the
' shared sql_Statement field and calls Create_DB_Version. A failing step is logged as FAILURE
' under its sub-ID, and the later steps still run.
Imports System.Data.SqlClient

Partial Public Class Frm_LOGO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keep the steps in this order, because steps 2 and 4 write to columns created by steps 1 and
    ''' 3. If a column already exists, its Alter fails and is logged, but the update that follows
    ''' still runs against it.
    ''' </summary>
    Public Sub Execute_HF_56()
        Try
            con.Open()
            Dim c As New SqlCommand("             
          
             Alter Table TJS_CONFIG
               Add Application_Update_Location nvarchar(500)

            ", con)
            c.ExecuteNonQuery()
            con.Close()
            ' The sub-IDs '1' through '6' in the log rows match each step's position. The
            ' @Entry_Date placeholder is not given a value here.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
                        "(@Entry_Date,'6.6.5','56','1','Ok')"
            Call Create_DB_Version()
        Catch ex As Exception
            ' Closing here returns con to a closed state, so the next step's Open can still
            ' succeed after a statement fails while the connection is open.
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
               "(@Entry_Date,'6.6.5','56','1','FAILURE')"
            Call Create_DB_Version()
        End Try
        Try
            con.Open()
            ' With no Where clause, this sets the same path on every TJS_CONFIG row, and a rerun
            ' overwrites any value stored since.
            Dim c As New SqlCommand("             
          
            Update TJS_CONFIG Set Application_Update_Location ='C:\Backoffice\Automated_Update\Automated_Update.exe'

            ", con)
            c.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
                        "(@Entry_Date,'6.6.5','56','2','Ok')"
            Call Create_DB_Version()
        Catch ex As Exception
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
               "(@Entry_Date,'6.6.5','56','2','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim c As New SqlCommand("             
          
              Alter Table License
                Add Install_Update Char(10)
            ", con)
            c.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
                        "(@Entry_Date,'6.6.5','56','3','Ok')"
            Call Create_DB_Version()
        Catch ex As Exception
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
               "(@Entry_Date,'6.6.5','56','3','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Only rows that are still Null are set to '1', so a rerun leaves values changed since
            ' untouched. Char(10) pads the stored '1' with spaces to ten characters.
            Dim c As New SqlCommand("             
          
         Update License set Install_Update ='1' where Install_Update  is Null

            ", con)
            c.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
                        "(@Entry_Date,'6.6.5','56','4','Ok')"
            Call Create_DB_Version()
        Catch ex As Exception
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
               "(@Entry_Date,'6.6.5','56','4','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Last_Modified and Modified_By are added with no value filled in, so existing License
            ' rows hold Null in both.
            Dim c As New SqlCommand("             
        Alter Table License
                Add Last_Modified Datetime
            ", con)
            c.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
                        "(@Entry_Date,'6.6.5','56','5','Ok')"
            Call Create_DB_Version()
        Catch ex As Exception
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
               "(@Entry_Date,'6.6.5','56','5','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim c As New SqlCommand("             
          Alter Table License
                Add Modified_By nvarchar(50)
            ", con)
            c.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
                        "(@Entry_Date,'6.6.5','56','6','Ok')"
            Call Create_DB_Version()
        Catch ex As Exception
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values " &
               "(@Entry_Date,'6.6.5','56','6','FAILURE')"
            Call Create_DB_Version()
        End Try
    End Sub

End Class

' Brings the database schema forward through 23 fixed SQL steps run in order against the shared
' connection con. Each step opens con, runs one statement with SqlCommand.ExecuteNonQuery and
' closes con. It then records the outcome by putting an HF_LOG insert in the shared field
' sql_Statement and calling Create_DB_Version. Each log row carries HF_ID 40, DB_Version 6.0.0,
' the step's HF_SUB_ID from 1 to 23 and Status Ok or FAILURE. A failing step is caught and logged,
' the next step still runs, and later steps use tables, columns and routines made by earlier ones.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Math
Imports CydeVik.Com.Query
Imports CydeVik.Com.Update

Partial Public Class Frm_LOGO
    Inherits Form

    ''' <summary>
    ''' Its only results are the schema changes and one HF_LOG row per step. Each Catch swallows its
    ''' step's error, but an error raised by Create_DB_Version inside a Catch leaves the method.
    ''' Running it again repeats all 23 steps, and CREATE or ADD steps for objects that already
    ''' exist then take the FAILURE branch.
    ''' </summary>
    Public Sub Execute_HF_40()
        Try
            ' Step 1 makes Appointment_Status_Map. StatusID is an identity seeded at 1 and
            ' stepping by 1, so inserts leave it out and the server numbers the rows 1, 2, 3 in
            ' insert order.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" CREATE TABLE [dbo].[Appointment_Status_Map](
	[StatusID] [int] IDENTITY(1,1) NOT NULL,
	[Status] [nvarchar](50) NOT NULL,
	[ForeColor] [nvarchar](50) NOT NULL,
	[BackColor] [nvarchar](50) NOT NULL,
	[Group_By] [int] NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL,
 CONSTRAINT [PK_Appointment_Status_Map] PRIMARY KEY CLUSTERED 
(
	[StatusID] ASC
)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
) ON [PRIMARY]
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            ' Entry_Date is the @Entry_Date parameter that Create_DB_Version adds. In every branch,
            ' the log row is put in sql_Statement just before Create_DB_Version runs; keep that pairing.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','1','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            ' Closing here returns con to the closed state wherever the Try stopped, so the next
            ' step's con.Open does not meet an open connection, which SqlConnection.Open rejects.
            ' Closing an already closed SqlConnection raises no error.
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 2 adds three nullable int columns, so existing appointments hold NULL in each.
            ' UpdateAppointmentByID writes them, and SQL Server checks the column names of an
            ' existing table when a procedure is created, so this step stays ahead of step 4.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
ALTER TABLE [dbo].[Appointment] 
ADD [StatusId] [int] NULL,
	[TypeId] [int] NULL,
	[PaymentTypeId] [int] NULL
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','2','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 3 makes UpdateAppointmentDetailByID, which finds detail rows by A_ID and
            ' Service_ID together and overwrites the other four columns. Service_ID is set to the
            ' value it was matched on, so it never changes. A call with only @AID=7 updates
            ' appointment 7's rows whose Service_ID is 0 and sets their App_Date to NULL.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
CREATE PROCEDURE [dbo].[UpdateAppointmentDetailByID](
	@App_Date DateTime=null,
	@AID int,
	@Service_ID decimal=0,
    @C_ID varchar(50)='',
    @Room_ID int=0,
    @Therapist_Id int=0
)
AS
BEGIN
	 Update Appointment_Details set App_Date=@App_Date,Service_ID=@Service_ID,C_ID=@C_ID,Room_ID=@Room_ID,Therapist_Id=@Therapist_Id
			where A_ID=@AID And Service_ID=@Service_ID
END

            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','3','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 4 makes UpdateAppointmentByID, which rewrites every listed column of the row
            ' matched by both A_ID and ID. NULL Delete_Flag counts as live through ISNULL, while
            ' rows flagged '1' are skipped. Because all columns are assigned, any parameter left
            ' out overwrites the stored value with its default: '' for text, 0 for ids, NULL for
            ' dates.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 

CREATE PROCEDURE [dbo].[UpdateAppointmentByID](      
@ID int,      
 @AID int,      
 @App_Date DateTime=null,      
 @Entry_Date DateTime=null,      
    @C_ID varchar(50)='',      
    @Name varchar(50)='',      
    @Room_ID int=0,      
    @Room varchar(50)='',      
    @Remarks varchar(Max)='',      
    @Therapist_Id int=0,      
    @StatusId int=0,      
    @TypeId int=0,      
    @PaymentTypeId int=0      
)      
AS      
BEGIN      
  Update Appointment set App_Date=@App_Date,Entry_Date=@Entry_Date,C_ID=@C_ID,[Name]=@Name,Room_ID=@Room_ID,Room=@Room,Remarks=@Remarks,Therapist_Id=@Therapist_Id,      
       StatusId=@StatusId,TypeId=@TypeId,PaymentTypeId=@PaymentTypeId      
   where A_ID=@AID and ID=@ID and ISNULL(Delete_Flag,'0')='0'     
END

                    ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','4','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','4','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 5 makes DeleteAppointmentDetailByID, which soft-deletes appointment @AID's
            ' details whose Service_ID is not in the comma list @Ids, setting Delete_Flag to
            ' 'True' and Delete_Date to the server time. It reads the list through SplitString
            ' from step 6, and step 17 replaces this body.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 

CREATE PROCEDURE [dbo].[DeleteAppointmentDetailByID]( 
	@AID int,
	@Ids varchar(max)
)
AS
BEGIN
	 Update Appointment_Details set Delete_Date=GETDATE(),Delete_Flag='True'
			where A_ID=@AID and Service_ID Not In (select cast([Item] as decimal) from SplitString(@Ids,','))
END

            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','5','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','5','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 6 makes SplitString. A separator is appended when @Input does not already end
            ' with one. Each pass then takes the text before the first separator and drops it
            ' together with the separator, so @StartIndex stays 1. Example: '3,5' becomes '3,5,'.
            ' The first pass yields '3' and leaves '5,', and the second yields '5' and leaves '',
            ' which ends the loop. An empty @Input becomes ',' and yields one empty item.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 

CREATE FUNCTION [dbo].[SplitString]  
(      
      @Input NVARCHAR(MAX),  
      @Character CHAR(1)  
)  
RETURNS @Output TABLE (  
      Item NVARCHAR(MAX)  
)  
AS  
BEGIN  
      DECLARE @StartIndex INT, @EndIndex INT  
   
      SET @StartIndex = 1  
      IF SUBSTRING(@Input, LEN(@Input), 1) <> @Character  
      BEGIN  
            SET @Input = @Input + @Character  
      END  
   
      WHILE CHARINDEX(@Character, @Input) > 0  
      BEGIN  
            SET @EndIndex = CHARINDEX(@Character, @Input)  
             
            INSERT INTO @Output(Item)  
            SELECT SUBSTRING(@Input, @StartIndex, @EndIndex - 1)  
             
            SET @Input = SUBSTRING(@Input, @EndIndex + 1, LEN(@Input))  
      END  
   
      RETURN  
END  

            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','6','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','6','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 7 adds Show_Flag as int. Step 20 adds the same column, so whichever of the two
            ' runs second errors and is logged FAILURE.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
            Alter Table    Setup_Therapists
            Add Show_Flag Int

            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','7','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','7','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 8 adds Order_Flag as int. When it succeeds, step 21's numeric(18,2) ADD fails
            ' and the column stays int.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
            Alter Table    Setup_Therapists
            Add Order_Flag Int

            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','8','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','8','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 9 sets both flags to 1 on every therapist row, deleted or not, with the server
            ' converting '1' to int. It needs the columns from steps 7 and 8; if either is
            ' missing, sub-step 9 is logged FAILURE.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
           Update   Setup_Therapists Set Order_Flag='1',Show_Flag='1'
           
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','9','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','9','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 10 repeats step 5's CREATE word for word. When step 5 already made the
            ' procedure, this step is logged FAILURE and step 5's body stays until step 17.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
          
CREATE PROCEDURE [dbo].[DeleteAppointmentDetailByID]( 
	@AID int,
	@Ids varchar(max)
)
AS
BEGIN
	 Update Appointment_Details set Delete_Date=GETDATE(),Delete_Flag='True'
			where A_ID=@AID and Service_ID Not In (select cast([Item] as decimal) from SplitString(@Ids,','))
END
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','10','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','10','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 11 makes the first GetAppByRoomID, matching a room's appointments by the date
            ' and the exact time of App_Date. Step 18 replaces it with ALTER, which works only on
            ' an existing procedure.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
           CREATE procedure [dbo].[GetAppByRoomID](
@Room_ID decimal,
@App_Date varchar(50),
@App_Time varchar(50)
)
As
Begin
 select * from Appointment where Room_ID=@Room_ID and cast(App_Date as date)= cast(@App_Date as date) and cast(App_Date as time)= cast(@App_Time as time)
End
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','11','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','11','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 12 makes GetDetailsByID. It has no Delete_Flag filter, so soft-deleted details
            ' are returned too.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
           Create Procedure [dbo].[GetDetailsByID](@AID int,@ServiceID varchar(50))
 As
 Begin
 select * from Appointment_Details where A_ID=@AID and Service_ID=@ServiceID
 End
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','12','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','12','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 13 makes GetTherapistByShowOrder. NULL counts as 0 for both flags, so a row
            ' never given a Show_Flag stays hidden. Steps 9 and 23 set Order_Flag to 1 on the rows
            ' they touch, and rows with equal Order_Flag come back in no guaranteed order.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
           CREATE Procedure [dbo].[GetTherapistByShowOrder]
 As
 Begin
 select * from Setup_Therapists where IsNull(Show_Flag,0)=1 and ISNULL(Delete_Flag,0)=0
 order by Order_Flag asc
 End
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','13','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','13','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Criteria are joined with OR in the order name, mobile, remarks, code, and the first
            ' non-empty one opens the WHERE. The values are never pasted into the text. Each LIKE
            ' joins the % signs to the parameter inside the dynamic statement, and sp_executesql
            ' binds all four parameters. Example: with only @name='ann' the query becomes "select
            ' * from Clients where (Name like '%'+@name+'%') and delete_Flag='0'". The CHARINDEX
            ' test works because every criterion adds the word like, so it shows whether a WHERE
            ' already exists. With no criteria, only the delete_Flag filter is added.
            Dim scmd As New SqlClient.SqlCommand(" 
           CREATE Procedure [dbo].[SearchClients](
@name nvarchar(50)='',
@mobile nvarchar(50)='',
@remarks nvarchar(50)='',
@code nvarchar(50)=''
)
As
Begin
 declare @query nvarchar(max)=N'select * from Clients'
 If	@name<>''
 begin
 set @query = @query + ' where Name like ''%''+@name+''%'''
 end

 If	@mobile<>''
 begin
 set @query = @query + case when @name<>'' then ' or Mobile like ''%''+@mobile+''%''' else ' where Mobile like ''%''+@mobile+''%''' end
 end

 If	@remarks<>''
 begin
 set @query = @query + case when @name<>'' or @mobile<>'' then ' or Remarks like ''%''+@remarks+''%''' else ' where Remarks like ''%''+@remarks+''%''' end
 end

 If	@code<>''
 begin
 set @query = @query + case when @name<>'' or @mobile<>'' or @remarks<>'' then ' or Code like ''%''+@code+''%''' else ' where Code like ''%''+@code+''%''' end
 end

If CHARINDEX('like',@query) > 0   
begin  
   set @query=replace(@query,' where ',' where (') +') and delete_Flag=''0'''
end  
else  
begin
    set @query=@query +' where delete_Flag=''0'''
end

 print @query
 EXECUTE sp_executesql @query, N'@name nvarchar(50),@mobile nvarchar(50),@remarks nvarchar(50),@code nvarchar(50)', @name, @mobile, @remarks, @code
End

            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','14','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','14','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 15 repeats step 4's CREATE of UpdateAppointmentByID. When step 4 succeeded,
            ' this step is logged FAILURE and step 4's procedure stays in use.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
       CREATE PROCEDURE [dbo].[UpdateAppointmentByID](      
@ID int,      
 @AID int,      
 @App_Date DateTime=null,      
 @Entry_Date DateTime=null,      
    @C_ID varchar(50)='',      
    @Name varchar(50)='',      
    @Room_ID int=0,      
    @Room varchar(50)='',      
    @Remarks varchar(Max)='',      
    @Therapist_Id int=0,      
    @StatusId int=0,      
    @TypeId int=0,      
    @PaymentTypeId int=0      
)      
AS      
BEGIN      
  Update Appointment set App_Date=@App_Date,Entry_Date=@Entry_Date,C_ID=@C_ID,[Name]=@Name,Room_ID=@Room_ID,Room=@Room,Remarks=@Remarks,Therapist_Id=@Therapist_Id,      
       StatusId=@StatusId,TypeId=@TypeId,PaymentTypeId=@PaymentTypeId      
   where A_ID=@AID and ID=@ID and ISNULL(Delete_Flag,'0')='0'     
END 
GO
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','15','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','15','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 16 repeats step 3's CREATE and likewise ends as FAILURE when the procedure
            ' already exists.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
           CREATE PROCEDURE [dbo].[UpdateAppointmentDetailByID](
	@App_Date DateTime=null,
	@AID int,
	@Service_ID decimal=0,
    @C_ID varchar(50)='',
    @Room_ID int=0,
    @Therapist_Id int=0
)
AS
BEGIN
	 Update Appointment_Details set App_Date=@App_Date,Service_ID=@Service_ID,C_ID=@C_ID,Room_ID=@Room_ID,Therapist_Id=@Therapist_Id
			where A_ID=@AID And Service_ID=@Service_ID
END
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','16','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','16','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 17 replaces DeleteAppointmentDetailByID. It now matches details by their own ID
            ' rather than Service_ID, sets Delete_Flag to '1' and leaves Delete_Date alone.
            ' Example: with @AID=7 and @Ids='3,5', every detail of appointment 7 except IDs 3 and
            ' 5 gets flagged. The ALTER needs the procedure from step 5 or 10 and SplitString from
            ' step 6.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
ALTER PROCEDURE [dbo].[DeleteAppointmentDetailByID](     
 @AID int ,
 @Ids varchar(max)
)    
AS    
BEGIN    
   update Appointment_Details set Delete_Flag='1' where A_ID=@AID and ID Not In(select [item] from SplitString(@ids,','))
END 
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','17','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','17','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            ' Step 18 turns GetAppByRoomID into a clash search. It returns live appointments in
            ' the same room on the same date, other than @AID, whose App_Date or Entry_Date time
            ' meets the @Start_Time to @End_Time range. Callers now pass @AID, @Start_Time and
            ' @End_Time instead of step 11's @App_Time. The equality tests compare a stored time's
            ' hh:mi:ss text with the parameter text as passed.
            con.Open()
            ' The CASE is traced here with start '10:00:00' and end '11:00:00'. Times 10:30 and
            ' 10:45 pass the first branch, being inside the range and on neither edge. Times
            ' exactly 10:00:00 and 11:00:00 pass the second branch. Times 09:00 and 12:00 pass the
            ' third, since one time is after the start and one is before the end. Times 11:00:00
            ' and 12:00 only touch the end, so they give 0 and are left out.
            Dim scmd As New SqlClient.SqlCommand(" 
ALTER procedure [dbo].[GetAppByRoomID](        
@Room_ID decimal,        
@AID int,
@App_Date varchar(50),        
@Start_Time varchar(50),        
@End_Time varchar(50)        
)        
As        
Begin        
 select * from Appointment     
 where Room_ID=@Room_ID and A_ID<>@AID    
 and IsNull(Delete_Flag,'0')='0'  
 and cast(App_Date as date)= cast(@App_Date as date)     
 and 1= case when (CAST(App_Date AS TIME) BETWEEN cast(@Start_Time as TIME) AND cast(@End_Time as TIME) and CONVERT(varchar, CAST(App_Date AS TIME),8)<>CONVERT(varchar, @Start_Time,8) and CONVERT(varchar, CAST(App_Date AS TIME),8)<>CONVERT(varchar, @End_Time,8) or  
     CAST(Entry_Date AS TIME) BETWEEN cast(@Start_Time as TIME) AND cast(@End_Time as TIME)) and CONVERT(varchar, CAST(Entry_Date AS TIME),8)<>CONVERT(varchar, @Start_Time,8) and CONVERT(varchar, CAST(Entry_Date AS TIME),8)<>CONVERT(varchar, @End_Time,8) 
then 1  
  when (CONVERT(varchar, CAST(App_Date AS TIME),8)=CONVERT(varchar, @Start_Time,8) or CONVERT(varchar, CAST(Entry_Date AS TIME),8)=CONVERT(varchar, @Start_Time,8)) and (CONVERT(varchar, CAST(App_Date AS TIME),8)=CONVERT(varchar, @End_Time,8) or CONVERT(varchar, CAST(Entry_Date AS TIME),8)=CONVERT(varchar, @End_Time,8)) then 1  
  when (CONVERT(varchar, CAST(App_Date AS TIME),8)>CONVERT(varchar, @Start_Time,8) or CONVERT(varchar, CAST(Entry_Date AS TIME),8)>CONVERT(varchar, @Start_Time,8)) and (CONVERT(varchar, CAST(App_Date AS TIME),8)<CONVERT(varchar, @End_Time,8) or CONVERT(varchar, CAST(Entry_Date AS TIME),8)<CONVERT(varchar, @End_Time,8)) then 1  
  else 0 end  
End 


            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','18','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','18','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 19 adds Image_Location, which step 23 fills.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
alter table Setup_Therapists
Add Image_Location nvarchar(MAX)
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','19','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','19','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 20 repeats step 7's Show_Flag column and can succeed only when step 7 did not
            ' add it.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
alter table Setup_Therapists
Add Show_Flag int
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','20','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','20','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 21 can succeed only when step 8 did not add Order_Flag, and then the column
            ' holds two decimal places.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
alter table Setup_Therapists
Add Order_Flag numeric(18,2)
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','21','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','21','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 22 makes DeleteAppointmentByID, which flags every row with the given A_ID and
            ' stamps Delete_Date. Those rows then fail the ISNULL(Delete_Flag,'0')='0' tests in
            ' UpdateAppointmentByID and step 18's GetAppByRoomID. Detail rows are untouched.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
CREATE Procedure [dbo].[DeleteAppointmentByID](@AID int)
As
Begin
   Update Appointment set Delete_Flag='1',Delete_Date=GETDATE() where A_ID=@AID
End
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','22','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','22','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            ' Step 23 fills the flags and Image_Location for therapists whose Delete_Flag is '0'.
            ' Unlike GetTherapistByShowOrder's ISNULL test, this plain comparison skips rows with
            ' a NULL Delete_Flag. Without step 19's column the whole statement fails.
            con.Open()
            Dim scmd As New SqlClient.SqlCommand(" 
Update Setup_Therapists set Order_Flag='1',Show_Flag='1',Image_Location='C:\Backoffice\Empty.jpg' where delete_Flag='0'
            ", con)
            scmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','23','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.0','40','23','FAILURE')"
            Create_DB_Version()
        End Try

    End Sub

End Class

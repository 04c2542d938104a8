Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Label print monitor. The calling forms queue their labels in Z_Barcode, set Receiver to the
''' label layout ("Tag1", "Tag2", "Scale Tag1") and Show this form. It lists the queued labels,
''' hands each label not yet printed to the label printer, and shows how the job went.
''' The label printer program is outside this product; Label_Printer stands in for it.
''' </summary>
Public Class PrintJobStatusMonitor
    Public Receiver As String

    ''' <summary>
    ''' The highest Z_Barcode ID already sent to the printer. The queue's IDs only grow, so rows
    ''' above it are the new job.
    ''' </summary>
    Dim Last_Printed_ID As Decimal = -1

    ''' <summary>
    ''' The callers Show the monitor after each job they queue, also while it is still open from an
    ''' earlier job, so every Show prints what is new in the queue.
    ''' </summary>
    Public Shadows Sub Show()
        MyBase.Show()
        BringToFront()
        Print_Queue()
    End Sub

    ''' <summary>
    ''' Reads the queue, prints the rows not printed yet as one job on the Receiver layout, and shows
    ''' the queue with each row's status.
    ''' </summary>
    Public Sub Print_Queue()
        L_Receiver.Text = "Label layout: " & Receiver
        Dim dt As New DataTable
        Try
            Using con As New SqlConnection(ConfigurationManager.AppSettings.Get(0))
                Dim cmd As New SqlCommand("select ID,Barcode,Description,Price,Weight,Selling_Labor,Other1,Other2,General1,General2,General3,General4,UOM,Qty_Pack,Expiry_Flag,Expiry_Date from Z_Barcode order by ID", con)
                Dim adp As New SqlDataAdapter(cmd)
                adp.Fill(dt)
            End Using
        Catch ex As Exception
            L_Status.Text = "The label queue could not be read: " & ex.Message
            Exit Sub
        End Try

        Dim Job As New List(Of DataRow)
        For Each row As DataRow In dt.Rows
            If CDec(row("ID")) > Last_Printed_ID Then
                Job.Add(row)
            End If
        Next
        dt.Columns.Add("Status")
        If Job.Count > 0 Then
            Try
                Dim Spool_File As String = Label_Printer.Print(Receiver, Job)
                For Each row As DataRow In Job
                    Last_Printed_ID = Math.Max(Last_Printed_ID, CDec(row("ID")))
                Next
                L_Status.Text = Job.Count & " label(s) sent to the printer (" & Spool_File & ")"
            Catch ex As Exception
                L_Status.Text = "Printing failed: " & ex.Message
            End Try
        End If
        For Each row As DataRow In dt.Rows
            If CDec(row("ID")) <= Last_Printed_ID Then
                row("Status") = "Printed"
            Else
                row("Status") = "Waiting"
            End If
        Next
        DG_Jobs.DataSource = dt
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stands in for the label printer program: a job is written as a text file, one line per
    ''' label, in the POS_Labels folder under the temporary folder. Returns the file's path.
    ''' </summary>
    Private Class Label_Printer
        Public Shared Function Print(Layout As String, Labels As List(Of DataRow)) As String
            Dim Folder As String = Path.Combine(Path.GetTempPath(), "POS_Labels")
            Directory.CreateDirectory(Folder)
            Dim File_Name As String = Path.Combine(Folder, Now.ToString("yyyyMMdd_HHmmss_fff") & "_" & If(Layout, "") & ".txt")
            Using w As New StreamWriter(File_Name)
                For Each row As DataRow In Labels
                    w.WriteLine(String.Join(vbTab, row("Barcode").ToString, row("Description").ToString, row("Price").ToString,
                        row("Weight").ToString, row("Selling_Labor").ToString, row("Other1").ToString, row("Other2").ToString,
                        row("General1").ToString, row("General2").ToString, row("General3").ToString, row("General4").ToString,
                        row("UOM").ToString, row("Qty_Pack").ToString, row("Expiry_Date").ToString))
                Next
            End Using
            Return File_Name
        End Function
    End Class
End Class

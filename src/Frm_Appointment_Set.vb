' Windows Forms form class holding SQL Server connection, command, adapter and transaction fields,
' Int16 flags and many string fields, with a constructor that builds the controls and a Dispose
' override.
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports DevExpress.Utils.Extensions

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Frm_Appointment_Set
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these buttons' events, and Friend opens them to the
    ''' whole assembly.
    ''' </summary>
    Friend WithEvents B_Search As Button
    Friend WithEvents B_Search_Loyalty As Button

    Dim sql As String
    Dim con As SqlConnection
    ''' <summary>
    ''' A second connection, command and adapter allow two SQL Server queries to be held at once.
    ''' </summary>
    Dim con2 As SqlConnection
    Dim cmd As SqlCommand
    Dim cmd2 As SqlCommand
    Dim adp As SqlDataAdapter
    Dim adp2 As SqlDataAdapter
    Dim save As Int16
    Dim new_flag As Int16
    Dim Caller_ID_Flag As Int16
    Dim Update_APT As Int16
    Dim Total_Sessions As Int16
    Dim Header, Header_Row, Skip_Value, Loyalty_Trigger, Last_Session_Date, No_Internet As String
    Public Client_Code, Magnetic_Card_Swipe As String
    Public Service_ID As String
    Public Mobile, Client_Discount, ThisRow, ThisCol, New_Col_ID As String
    Public Source_Receiver, Source_Col_ID, Source_A_ID, Col_ID, Appointment_Date, Entry_Date_Time, C_ID, Appointment_Time_Range, Time_Range, A_ID, Therapist_ID As String
    Dim Original_Units, Check_In_Date, Already_Checked_In, NEW_A_ID, Cash, Visa, Discount, source, Color, Room_ID, Room_Allowed_Reservations, Service_Duration, Attendance_Flag, Units, Requested_Therapist, Confirmed, Checked_In, Checked_Out, Complimentary, Packages, General2, General3 As String
    ''' <summary>
    ''' Starts as Nothing, so any use must come after it is assigned.
    ''' </summary>
    Dim transaction As SqlTransaction = Nothing
    Dim Transaction_Failed As String = "0"

    ''' <summary>
    ''' InitializeComponent must run first so the controls exist before other code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if components.Dispose throws.
        Try
            ' Owned components are released only when disposing is True.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

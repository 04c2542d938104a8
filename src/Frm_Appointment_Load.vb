' Holds the fields of a Windows Forms form: its controls, ADO.NET objects for SQL Server access,
' and string state for a grid cell's position and size. The constructor builds the controls
' through InitializeComponent, and Dispose releases the designer's component container before the
' base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Appointment_Load
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets methods of this class handle their events with
    ''' Handles clauses, so renaming a control means updating those clauses too.
    ''' </summary>
    Friend WithEvents T_P_ID As TextBox
    Friend WithEvents T_DOC_TEMP As TextBox
    Friend WithEvents T_DOC10 As TextBox
    Friend WithEvents T_DOC9 As TextBox
    Friend WithEvents T_DOC8 As TextBox
    Friend WithEvents T_DOC7 As TextBox
    Friend WithEvents T_DOC6 As TextBox
    Friend WithEvents T_DOC5 As TextBox
    Friend WithEvents T_DOC4 As TextBox
    Friend WithEvents T_DOC3 As TextBox
    Friend WithEvents T_DOC2 As TextBox
    Friend WithEvents T_DOC1 As TextBox
    Friend WithEvents T_Column As TextBox
    Friend WithEvents T_ROW As TextBox
    Friend WithEvents DG_TEMP As DataGridView
    Friend WithEvents B_Load As Button
    Friend WithEvents DTP_1 As DateTimePicker
    Friend WithEvents DG_APPT As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents T_DOC11 As TextBox
    Friend WithEvents T_DOC12 As TextBox
    Friend WithEvents T_DOC14 As TextBox
    Friend WithEvents T_DOC13 As TextBox
    Friend WithEvents T_DOC15 As TextBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents P_Options As Panel
    Friend WithEvents MenuStrip2 As MenuStrip
    Friend WithEvents OptionsMenuItem As ToolStripMenuItem
    Friend WithEvents MoveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents T_DOC20 As TextBox
    Friend WithEvents T_DOC19 As TextBox
    Friend WithEvents T_DOC18 As TextBox
    Friend WithEvents T_DOC17 As TextBox
    Friend WithEvents T_DOC16 As TextBox
    Friend WithEvents B_Send_SMS_Reminder As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button

    ''' <summary>
    ''' Declared with Dim at class level, these SQL objects are private to the form and shared by
    ''' its methods; none is created or opened here.
    ''' </summary>
    Dim sql As String
    Dim con As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim adp As SqlClient.SqlDataAdapter

    ''' <summary>
    ''' Dates and cell dimensions are kept as strings, so any arithmetic on them needs a conversion
    ''' first.
    ''' </summary>
    Dim Entry_Date As String
    Dim Cell_Width As String
    Dim Cell_Height As String
    ''' <summary>
    ''' Public fields such as ThisRow and ThisCol can be set or read by other classes holding a
    ''' reference to this form.
    ''' </summary>
    Public ThisRow As String
    Public ThisCol As String

    Public new_load As String
    Public Source_A_ID As String
    Public Source_Receiver As String

    Dim Row_Head As String
    Dim Row_Tail As String

    Dim Default_Color As Color

    ''' <summary>
    ''' InitializeComponent must run first so every control field is assigned before any other code
    ''' uses it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container can be Nothing, so it is disposed only when present and
            ' only on an explicit dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form release its resources even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

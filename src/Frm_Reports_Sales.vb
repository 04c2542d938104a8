' Designer half of a Windows Forms form: it builds the controls in the constructor, releases them
' on dispose, and holds SQL client objects plus string fields for a recipient and IDs.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Web
Imports System.Web.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Frm_Reports_Sales
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed if disposing the component
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These start as Nothing; nothing in this part creates or opens them.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    ''' <summary>
    ''' Public, so any code holding the form can set these strings before using it.
    ''' </summary>
    Public Receiver As String
    Public Receiver_Email As String
    Public S_ID As String
    Dim CT_ID As String
End Class

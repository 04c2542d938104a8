' Declares the designer half of a Windows form: five buttons, two grids and a label held
' WithEvents, private SQL client fields, and many public String fields that code outside the class
' can set. The constructor calls InitializeComponent, and Dispose releases the component container
' before the base form.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Operations_Consignment_Order
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, so assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents B_5 As Button
    Friend WithEvents B_4 As Button
    Friend WithEvents B_3 As Button
    Friend WithEvents B_2 As Button
    Friend WithEvents B_1 As Button
    Friend WithEvents DG_Menu As DataGridView
    Friend WithEvents DG_FAST_HEADER As DataGridView
    Friend WithEvents Label2 As Label

    ''' <summary>
    ''' Dim at class level makes these fields Private to the form.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Temp As Integer
    Public Order_Buffer_Flag As Integer
    Dim OD_ID, Predefined_Package, Number_Of_Sessions, Before_Discount, Discount_Flag, allow_update, Sales_Charge_Details_ID, Due_Date, Counter, Item_Id, Qty, P1, P2 As String
    Public Source, Check_Trigger, Check_Stop_Discount As String
    Public Col_ID, App_Date, receiver, Receiver_Appt As String
    Public x, Operation_Day, Operation_Day_Order_ID, Shift_ID, Entry_date As String
    Public Header, Header_Row, A_ID, Row, Column As String
    Public O_ID, Service_ID, Description, Price, Total_Price, Category, Item_Discount, Final_Price As String
    Public Q_ID As String
    Public Order_Return_Flag As String
    Public Duration, Payment_Method, Client_Room, Room, Therapist, Therapist_Id, Room_ID As String
    Public C_ID, Balance_Before, Mobile, Email, Address, Client_Discount, [TYPE], Cost_Price, MOF As String
    Public Package_Flag As String
    Public Cash, Discount, D_ID As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The check skips the container when it is Nothing or when disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base Dispose still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

' Declares the controls and form-level state of a Windows Forms form: text boxes, combo boxes,
' panels, a grid, a date picker and a checkbox for entering item details, plus SQL client objects
' and string fields that the class's members share.
Imports System.Data.SqlClient
Imports System.IO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Operations_Purchase_Order
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses, and Friend
    ''' exposes them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents T_Cost_Price_EUR As TextBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents T_Cost_Price_Usd As TextBox
    Friend WithEvents T_PO_ID As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents L_General4 As Label
    Friend WithEvents CB_General4 As ComboBox
    Friend WithEvents L_General3 As Label
    Friend WithEvents CB_General3 As ComboBox
    Friend WithEvents L_Choice1 As Label
    Friend WithEvents CB_Choice As ComboBox
    Friend WithEvents CB_General2 As ComboBox
    Friend WithEvents L_General1 As Label
    Friend WithEvents CB_General1 As ComboBox
    Friend WithEvents L_General2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents CB_Brand As ComboBox
    Friend WithEvents T_Description As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents T_QTY As TextBox
    Friend WithEvents CB_Category As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents B_Add As Button
    Friend WithEvents DG_Temp As DataGridView
    Friend WithEvents T_Supplier_Name As TextBox
    Friend WithEvents T_Filter As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents P_Cost As Panel
    Friend WithEvents T_Qty_Pack As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents P_Expiry As Panel
    Friend WithEvents DTP_Expiry_Date As DateTimePicker
    Friend WithEvents CB_Expiry As CheckBox
    Friend WithEvents Label14 As Label
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse As ComboBox
    Friend WithEvents Label12 As Label

    ''' <summary>
    ''' Dim at class level makes these fields private; the connection, command and adapter start as
    ''' Nothing and must be assigned before use.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    ''' <summary>
    ''' These are public, so any code holding a reference to the form can read or set them; they are
    ''' Nothing until assigned.
    ''' </summary>
    Public S_ID As String
    Public POD_ID As String

    Dim Expiry_Flag As String
    Dim Entry_Date As String

    Dim Save_Flag As String

    Dim Supplier_Balance_Before As String
    Dim Supplier_Balance_After As String

    Dim Stock_ID As String

    Dim Next_Barcode As String

    Dim Barcode_Prefix_System As String

    ''' <summary>
    ''' Costs, quantities and prices are held as strings, so arithmetic on them needs a numeric
    ''' conversion first.
    ''' </summary>
    Dim Cost_USD As String
    Dim Cost_EUR As String
    Dim Cost_LBP As String

    Dim Qty As String
    Dim Price As String

    ''' <summary>
    ''' These flags are strings rather than Booleans, so their meaning depends on the text they are
    ''' compared against.
    ''' </summary>
    Dim Gold_Flag As String
    Dim Secondary_Flag As String

    Dim Original_Barcode As String
    Dim Entry_Date_Multiple_Qty As String

    ''' <summary>
    ''' Unlike the other non-control fields, this dialog is created by a field initializer, so it
    ''' exists as soon as the form object is constructed.
    ''' </summary>
    Dim OpenFileDialog1 As New OpenFileDialog

    Public Description As String
    Public Directory As String
    Public File_Name As String
    Public Inventory_ID As String
    Public Image_Directory As String
    Dim PRICE_LBP As String
    Dim Price_USD As String
    Public PO_Directory As String
    Public Receiver As String
End Class

' Holds the controls and form-wide state of a purchase-order entry form: connection, command,
' adapter and transaction fields that its methods share, plus string-typed values for supplier
' balances, item costs, prices, barcodes and flags.
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Frm_Operations_PO_New
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label22 As Label
    Friend WithEvents T_Total_VAT_Amount As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents T_SALES_DISCOUNT As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents T_Minimum_Qty As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents CB_No_Price As CheckBox

    ''' <summary>
    ''' In VB.NET one As clause types every name in the list, so both sql and CT_ID are String.
    ''' </summary>
    Dim sql, CT_ID As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Public, so any code holding a reference to this form can read or set these identifiers.
    ''' </summary>
    Public S_ID, POD_ID As String
    'PO Fields
    Dim Entry_Date As String
    'Parameters
    Dim Save_Flag As String
    ' -------SUB ITEMS-----
    Dim Supplier_Balance_Before As String
    Dim Supplier_Balance_After As String
    Dim Stock_ID As String
    Dim Next_Barcode As String
    Dim Item_Exist_Flag
    Dim VAT_Percentage As String
    Dim Invoice_Discount As String
    Dim Barcode_Prefix_System As String
    ''' <summary>
    ''' Amounts such as costs and Qty are kept as text, so arithmetic needs a conversion first.
    ''' </summary>
    Dim Cost_USD As String
    Dim Cost_EUR As String
    Dim Cost_LBP As String
    Dim Qty As String
    Dim Price As String
    Dim Gold_Flag As String
    Dim Secondary_Flag As String
    Dim Original_Barcode As String
    Dim Entry_Date_Multiple_Qty As String
    'vars
    Dim OpenFileDialog1 As New OpenFileDialog

    Public Description, Directory, File_Name As String

    'PO Fields
    Public Inventory_ID As String
    Public Image_Directory As String
    Public PO_Directory As String
    Public Expiry_Flag As String
    Dim PRICE_LBP, Equivalent_Price, Price_USD As String
    Dim Discount_Percentage, Price_After_Discount As String
    Dim VAT_Amount As String
    ''' <summary>
    ''' Created with the form, so one table instance lasts for the form's lifetime unless it is
    ''' replaced.
    ''' </summary>
    Dim dsMultiple_Barcodes As New DataTable
    ''' <summary>
    ''' Kept as a field so one transaction can span calls made from different methods.
    ''' </summary>
    Dim transaction As SqlTransaction
    Dim Transaction_Failed As String


End Class

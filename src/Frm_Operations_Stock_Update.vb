' Declares the Windows Forms controls and class-level state for a stock update form. Each control
' is declared WithEvents, so members of this class can attach handlers to it with a Handles
' clause. The database objects, price fields and transaction fields are held at class scope, so
' every member of the class reads and writes the same copies during the form's lifetime.
Imports System.Data.SqlClient
Imports System.Web

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Operations_Stock_Update
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets members of this class handle this control's events through a Handles clause;
    ''' replacing the reference reattaches those handlers to the new object.
    ''' </summary>
    Friend WithEvents CB_Brand_S As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents T_Qty_Print As System.Windows.Forms.TextBox
    Friend WithEvents B_Print_Barcode As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents T_Weight As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents CB_Secondary_Tag As CheckBox
    Friend WithEvents P_Image As Panel
    Friend WithEvents BP_Capture_Image As Button
    Friend WithEvents BP_Upload_Image As Button
    Friend WithEvents PB_Gallery1 As PictureBox
    ''' <summary>
    ''' Being a DataGridViewImageColumn, this column's cells expect image values rather than text.
    ''' </summary>
    Friend WithEvents Column2 As DataGridViewImageColumn
    Friend WithEvents T_Choice2 As TextBox
    Friend WithEvents L_Choice2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents CB_UOM As ComboBox
    Friend WithEvents Button2 As Button
    Friend WithEvents T_Cost_Price_Additional As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents P_Cost As Panel
    Friend WithEvents CB_Show_Image As CheckBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label17 As Label
    ''' <summary>
    ''' This grid holds a DataGridViewButtonColumn, so clicks in that column raise the grid's cell
    ''' events rather than a button Click event.
    ''' </summary>
    Friend WithEvents DG_Multiple_Barcodes As DataGridView
    Friend WithEvents DataGridViewButtonColumn2 As DataGridViewButtonColumn
    Friend WithEvents BP_Add_Multiple_Barcode As Button
    Friend WithEvents T_Multiple_Barcode As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents T_Qty_Pack As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents P_Expiry As Panel
    Friend WithEvents DTP_Expiry_Date As DateTimePicker
    Friend WithEvents Label28 As Label
    Friend WithEvents CB_Expiry As CheckBox
    Friend WithEvents L_Warehouse As Label
    Friend WithEvents CB_Warehouse As ComboBox
    Friend WithEvents L_Warehouse_S As Label
    Friend WithEvents CB_Warehouse_S As ComboBox
    Friend WithEvents L_Barcode As Label
    Friend WithEvents P_Optional_Fields As Panel
    Friend WithEvents L_Secondary_Selling As Label
    Friend WithEvents L_Selling_Main As Label
    Friend WithEvents L_Cost_Main As Label
    Friend WithEvents L_Cost_Secondary As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents RB_QTY_Less_1 As RadioButton
    Friend WithEvents T_NUM As TextBox
    Friend WithEvents RB_Qty_All As RadioButton
    Friend WithEvents RB_QTY_Greater_Zero As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label36 As Label
    Friend WithEvents CB_ALL_DATES As CheckBox
    Friend WithEvents DTP_From As DateTimePicker
    Friend WithEvents Label40 As Label
    Friend WithEvents DTP_TO As DateTimePicker
    Friend WithEvents T_SALES_DISCOUNT As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents T_Minimum_Qty As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents T_S_Choice2 As TextBox
    Friend WithEvents L_S_Choice2 As Label
    Friend WithEvents CB_No_Price As CheckBox

    ''' <summary>
    ''' A Dim at class level is Private, so this and the following fields are visible only inside
    ''' this class and keep their values between calls.
    ''' </summary>
    Dim sql As String
    Dim CT_ID As String
    Dim CT_ID_S As String
    ''' <summary>
    ''' These connection, command and adapter references are shared by every member of the class, so
    ''' one member's value stays in place until another reassigns it.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Flags such as this one are typed String rather than Boolean, so any test on them compares
    ''' text.
    ''' </summary>
    Dim Secondary_Flag As String
    Dim Entry_Date As String
    Dim Gold_Flag As String
    Dim Cost_Price_Additional As String
    Dim S_ID As String
    Dim P_ID As String
    Dim Qty_Ordered As String
    Dim Delivery_Date As String
    Dim Barcode As String
    Dim Description As String
    Dim Category As String
    Dim General1 As String
    Dim General2 As String
    Dim General3 As String
    Dim General4 As String
    Dim Choice As String
    ''' <summary>
    ''' Quantities and prices are held as String, so they must be converted before any arithmetic or
    ''' numeric comparison.
    ''' </summary>
    Dim QTY As String
    Dim Cost_Price_Usd As String
    Dim Cost_Price_LBP As String
    Dim Cost_Price_Eur As String
    Dim Selling_Price_USD As String
    Dim Selling_price_LBp As String
    Dim Selling_Price_Eur As String
    Dim Price As String
    Dim equivalent_Price As String
    ''' <summary>
    ''' Unlike the Dim fields, these Public fields can be read and set by code outside the form.
    ''' </summary>
    Public Directory As String
    Public File_Name As String
    Public Inventory_ID As String
    Public Image_Directory As String
    Public PO_Directory As String
    ''' <summary>
    ''' The dialog is created once when the form instance is built, and the same object is used on
    ''' every access.
    ''' </summary>
    Dim OpenFileDialog1 As New OpenFileDialog
    Dim Total_Cost As String
    Dim Qty_Deducted As String
    Dim Total_Amount As String
    Dim PRICE_LBP As String
    Dim Price_USD As String
    Dim Expiry_Flag As String
    Dim Stock_ID As String
    ''' <summary>
    ''' Shared at class scope, this transaction is tied to whatever connection it was started on.
    ''' </summary>
    Dim transaction As SqlTransaction
    ''' <summary>
    ''' This failure marker is also a String, so any check on it compares text.
    ''' </summary>
    Dim Transaction_Failed As String

End Class

' Declares the class-level state of a Windows form: its buttons, SQL Server connection, command,
' adapter and transaction objects, fingerprint capture and verification objects from the DPFP
' library, two serial ports with flags, and many string fields for order, client, payment and
' stock values. No methods are declared here. Every field lives as long as the form, so any code
' in the class can read and write them between calls. Fields marked Public can also be reached
' from outside code that holds the form.
Imports Newtonsoft.Json.Linq
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.Shared
Imports System.Text.RegularExpressions
Imports System.ComponentModel
Imports QRCoder
Imports DPFP
Imports DPFP.Capture
Imports DPFP.Template
Imports DPFP.Verification

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Operations_New
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes these Private to the class. All six are String, including the VAT
    ''' percentage and amount, so they must be converted before any arithmetic.
    ''' </summary>
    Dim sql, CT_ID, UOM, VAT_Percentage, VAT_AMOUNT, C_ID_2 As String
    ''' <summary>
    ''' Both connections are Public, so code outside the form can read or replace them.
    ''' </summary>
    Public con, con2 As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Integer fields start at 0 until code assigns them, so a flag that is never set reads as 0.
    ''' </summary>
    Dim Temp As Integer
    Dim License_Flag As Integer
    Public Order_Buffer_Flag As Integer
    Dim Sale_Discount As String
    ''' <summary>
    ''' This is the only field typed as Date. The other date values, such as Due_Date and App_Date,
    ''' are kept as strings.
    ''' </summary>
    Public License_Date As Date
    Dim SelectedRow_Number As Integer
    Dim Warehouse As String
    Dim Scaled_Item As String
    Dim OD_ID, O_ID_2 As String
    Dim Predefined_Package, Bundle, Number_Of_Sessions, Before_Discount As String
    Dim Discount_Flag As String
    Dim allow_update As String
    Dim Sales_Charge_Details_ID As String
    Dim Due_Date As String
    Dim Counter As String
    Dim Item_Id As String
    Dim Qty As String
    Dim P1, P2 As String
    Public Stock_Id As String
    Public Source As String
    Public Check_Trigger As String
    Public Check_Stop_Discount As String
    Public Col_ID As String
    Public App_Date As String
    Public receiver As String
    Public Receiver_Appt As String
    '---------------USE FOR DIFFERENT FUNCTIONS-------------
    Public x As String
    '-------------------------------------------------------
    Public Operation_Day As String
    Public Operation_Day_Order_ID As String
    Public Shift_ID As String
    Public Entry_date As String
    Public Header As String
    Public Header_Row As String
    Public A_ID As String
    Public Row As String
    Public Column As String
    Public O_ID As String
    Public Service_ID As String
    Public Bundle_Description As String
    Public Description As String
    Public Price As String
    ''' <summary>
    ''' Prices and discounts are Strings, so a comparison or sum on them needs a numeric conversion
    ''' first; otherwise "10" sorts before "9".
    ''' </summary>
    Public Total_Price As String
    Public Category As String
    Public Item_Discount As String
    Public Final_Price As String
    Public O_ID_1 As String
    Public Q_ID As String
    Public Order_Return_Flag As String
    Public Duration As String
    Public Payment_Method As String
    Public Payment_Currency As String
    Public Client_Room As String
    Public Room As String
    Public Therapist As String
    Public Therapist_Id As String
    Public Room_ID As String
    Public C_ID As String
    Public Balance_Before As String
    Public Mobile As String
    Public Email As String
    Public Address As String
    Public Client_Discount As String
    ''' <summary>
    ''' The brackets escape the reserved word Type so it can serve as a field name.
    ''' </summary>
    Public [TYPE] As String
    Public Cost_Price As String
    Dim Invoice_Display_Flag As String
    Dim Service_Cost_Price As String
    'For Link Account
    Dim Link_Account As String
    Dim Service_A_ID As String
    Dim Account_Action As String
    Dim Action_Amount As String
    Dim Link_Stock As String
    Dim Service_Barcode, Original_Unit_Price As String
    '-------------FINGER PRINT---------------------------
    Dim Verificator As DPFP.Verification.Verification
    Dim Capturer As DPFP.Capture.Capture
    Dim Enroller As DPFP.Processing.Enrollment
    Dim Template As DPFP.Template

    '----------------------FOR COM PORTS--------------------------------
    Public comPort1 As System.IO.Ports.SerialPort
    ''' <summary>
    ''' comPort1 and ComPort are two separate SerialPort fields, because the trailing 1 makes the
    ''' names differ.
    ''' </summary>
    Public ComPort As SerialPort
    ''' <summary>
    ''' Boolean fields start as False until code sets them.
    ''' </summary>
    Dim blOpen_C As Boolean
    Dim blOpen_C1 As Boolean
    Dim blRtsEnabled_C As Boolean
    Dim blRtsEnabled_C1 As Boolean
    '-------------------------------------------------------------------
    Dim transaction As SqlTransaction
    Dim Transaction_Failed As String
    Dim buffer As String
    Public MOF As String
    Public Package_Flag As String
    Public Cash, Discount, D_ID As String
    Dim Col1 As String
    Dim Col2 As String
    Dim Col3 As String
    Dim Col4 As String
    Dim Col5 As String
    Dim Col6 As String
End Class

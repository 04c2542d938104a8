' Declares the designer half of a Windows Forms form: its controls, a large set of String state
' fields, two SQL connections, two serial ports and fingerprint reader objects from the DPFP
' library. The constructor builds the controls before any other code can run, and Dispose releases
' the designer's component container before handing off to the base form. Most state is held as
' String, including values that look numeric, so arithmetic on them needs explicit conversion.
' Fields declared with Public can be set by other forms, so the form's behaviour can depend on
' values assigned before it is shown.
Imports DPFP.Verification
Imports DPFP.Capture
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports QRCoder

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Frm_Operations_Quotation_Order
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls with Handles clauses; assigning a different
    ''' control to one of these fields moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents CB_Warehouse As ComboBox
    Friend WithEvents B_Search As Button
    Friend WithEvents T_Barcode As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents T_Description As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents BP_Load_Supplier As Button
    Friend WithEvents DG_FAST_HEADER As DataGridView
    Friend WithEvents Timer_Scale As System.Windows.Forms.Timer
    Friend WithEvents CachedCR_Payables_Date_Range1 As CachedCR_Payables_Date_Range
    Friend WithEvents L_Order_Number As Label
    Friend WithEvents T_Client_Name As TextBox
    Friend WithEvents T_Item_Qty As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents B_CLR As Button
    ''' <summary>
    ''' Eleven buttons, digits 0 to 9 plus CLR, forming an on-screen keypad; each needs its own
    ''' handler or a shared Handles list.
    ''' </summary>
    Friend WithEvents B_0 As Button
    Friend WithEvents B_9 As Button
    Friend WithEvents B_8 As Button
    Friend WithEvents B_7 As Button
    Friend WithEvents B_6 As Button
    Friend WithEvents B_5 As Button
    Friend WithEvents B_4 As Button
    Friend WithEvents B_3 As Button
    Friend WithEvents B_2 As Button
    Friend WithEvents B_1 As Button
    Friend WithEvents DG_Menu As DataGridView

    ''' <summary>
    ''' Class-level Dim fields are Private in Visual Basic, so only this class can read or change
    ''' them.
    ''' </summary>
    Dim sql As String
    Dim CT_ID As String
    Dim UOM As String
    Dim VAT_Percentage As String
    Dim VAT_AMOUNT As String
    Dim C_ID_2 As String
    ''' <summary>
    ''' Public, so another form can hand over an open connection; nothing in this class opens or
    ''' closes either one.
    ''' </summary>
    Public con As SqlConnection
    Public con2 As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Temp As Integer
    Dim License_Flag As Integer
    Public Order_Buffer_Flag As Integer
    Public License_Date As Date
    Dim Warehouse As String
    Dim Scaled_Item As String
    Dim OD_ID As String
    Dim O_ID_1 As String
    Dim O_ID_2 As String
    Dim Predefined_Package As String
    Dim Bundle As String
    Dim Number_Of_Sessions As String
    Dim Before_Discount As String
    Dim Discount_Flag As String
    Dim allow_update As String
    Dim Sales_Charge_Details_ID As String
    Dim Due_Date As String
    Dim Counter As String
    Dim Item_Id As String
    Dim Qty As String
    Dim P1 As String
    Dim P2 As String

    ''' <summary>
    ''' These Public fields form the form's shared surface: callers may assign them before showing
    ''' the form, and this code treats them as plain strings with no validation.
    ''' </summary>
    Public Source As String
    Public Check_Trigger As String
    Public Check_Stop_Discount As String
    Public Col_ID As String
    Public App_Date As String
    Public receiver As String
    Public Receiver_Appt As String
    Public x As String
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
    Public Total_Price As String
    Public Category As String
    Public Item_Discount As String
    Public Final_Price As String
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
    Public [TYPE] As String
    Public Cost_Price As String

    Dim Invoice_Display_Flag As String
    Dim Service_Cost_Price As String
    Dim Link_Account As String
    Dim Service_A_ID As String
    Dim Account_Action As String
    Dim Action_Amount As String
    Dim Link_Stock As String
    Dim Service_Barcode As String
    Dim Original_Unit_Price As String
    ''' <summary>
    ''' These DPFP objects stay Nothing until assigned, so any use must follow their construction.
    ''' </summary>
    Private Verificator As DPFP.Verification.Verification
    Private Capturer As DPFP.Capture.Capture
    Private Enroller As DPFP.Processing.Enrollment
    Private Template As DPFP.Template
    ''' <summary>
    ''' Both ports are Public and start as Nothing; whoever creates them must also open and close
    ''' them.
    ''' </summary>
    Public comPort1 As SerialPort
    Public ComPort As SerialPort
    Private blOpen_C As Boolean 'This variable will be used later on
    Private blOpen_C1 As Boolean 'This variable will be used later on
    Private blRtsEnabled_C As Boolean 'This variable will be used later on
    Private blRtsEnabled_C1 As Boolean 'This variable will be used later on
    Dim buffer As String
    Public MOF As String
    Public Package_Flag As String
    Public Cash As String
    Public Discount As String
    Public D_ID As String
    Dim Col1 As String
    Dim Col2 As String
    Dim Col3 As String
    Dim Col4 As String
    Dim Col5 As String
    Dim Col6 As String

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field is Nothing until
    ''' it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if releasing the components
        ' throws.
        Try
            ' disposing is False when called from the finalizer, where managed objects such as
            ' components may already be collected, so they are only touched on an explicit
            ' Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Always runs, letting the base form release its window handle and child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

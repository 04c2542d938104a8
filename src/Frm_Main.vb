' Declares the main form's control references and the state its other code shares. WithEvents
' controls can be wired to handlers through Handles clauses. The many Public fields can be read
' and set by any code that holds the form instance. The class-level Dim fields are private to the
' class and keep their values between calls. The class has no methods, so no fields are set here
' and every field starts at its type's default.
Imports System.IO.Ports
Imports System.ServiceProcess

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls visible across the assembly. Because they are WithEvents,
    ''' assigning a new control to a field moves any Handles-based handlers to that control.
    ''' </summary>
    Friend WithEvents ManageTasksToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator32 As ToolStripSeparator
    Friend WithEvents RetrieveDeletedOrdersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator33 As ToolStripSeparator
    Friend WithEvents ClientPVToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents L_General_3 As Label
    Friend WithEvents LicenseRenewalsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WarehousesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StockExpiryLogToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WarehouseTransferToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OverrideLoyaltyProgramSessionForClientToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StockTransferToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents BP_Refresh As Button
    Friend WithEvents DownloadLatestVersionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ApplySaleDiscountByBulkToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WarehouseFundsStatementToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MI_Admin_Portal As ToolStripMenuItem
    Friend WithEvents InventoryValidationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StartNewValidationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InventoryValidationToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CheckRemainingItemsReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalesSourceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DG_Therapist_Summary As DataGridView
    Friend WithEvents TherapistScheduleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SalesArchiveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SwitchArabicToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FrenchToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SpanishToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ItalianToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DanishToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IndonesianToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ArabicToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PortugueseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CB_Template As ComboBox
    Friend WithEvents AdminLayoutCustomizationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents L_Refresh As Label
    Friend WithEvents L_My_Dashboard As Label

    ''' <summary>
    ''' A class-level Dim is Private in a class. These values live as long as the form instance and
    ''' are shared by every method that uses them, so one method can overwrite a value another
    ''' method set earlier.
    ''' </summary>
    Dim sql As String
    Dim Temp_ID As String
    Dim Client_Name As String
    Dim Client_ID As String
    Dim Mobile As String
    ''' <summary>
    ''' The connection, command and adapter start as Nothing. Each must be assigned before use, or
    ''' member access throws a NullReferenceException.
    ''' </summary>
    Dim con As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim adp As SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Integer and Double fields start at 0.
    ''' </summary>
    Public DAY_FLAG As Integer
    Public FLAG As Integer
    Public GIVE_ACCESS As Double
    ''' <summary>
    ''' The rate fields stay 0 until assigned. Double division by 0 throws no error: 100 / 0.0 gives
    ''' Infinity and 0 / 0.0 gives NaN.
    ''' </summary>
    Public LBP_RATE_SELL As Double
    Public LBP_RATE_Buy As Double
    Public EURO_RATE_SELL As Double
    Public EURO_RATE_BUY As Double
    ''' <summary>
    ''' String fields start as Nothing. Visual Basic's = operator treats Nothing as equal to "", so
    ''' Printer_Cashier = "" is True before any assignment. Calling a method on the field, such as
    ''' Trim, would throw instead.
    ''' </summary>
    Public Printer_Orders_1 As String
    Public Printer_Orders_2 As String
    Public Printer_Cashier As String
    Public Counter As String
    Public Gold_Ounce As String
    Public Extra_Therapist As String
    Public Disable_Appointment_Service_List As String
    Public Default_Sales_Source As String
    Public Main_Currency_Label As String
    Public Secondary_Currency_Label As String
    Public State_Tax As String
    Public Additional_Tax As String
    Public Excise_Tax As String

    Dim buffer As String
    Dim Com_Port As String
    ''' <summary>
    ''' com1 and ComPort are two separate SerialPort fields, both Nothing until assigned. Setting
    ''' one does not affect the other.
    ''' </summary>
    Dim com1 As SerialPort
    Public Default_Language As String
    Private ComPort As IO.Ports.SerialPort
    ''' <summary>
    ''' These flags start as False.
    ''' </summary>
    Dim blOpen_C As Boolean
    Dim blOpen_C1 As Boolean
    Dim blRtsEnabled_C As Boolean
    Dim blRtsEnabled_C1 As Boolean
    Public Tenant As String
    Public Crystal_Report As String
    Public License As String
    Public Choice1 As String
    Public Choice2 As String
    Public Sender_ID As String
    Public Orders_Open As String
    Public Orders_Unpaid As String
    Public Sales_Archive_Query As String
    Public General1 As String
    Public General2 As String
    Public General3 As String
    Public General4 As String
    ''' <summary>
    ''' Both counters start at 0, so any comparison between them holds equal until one is assigned.
    ''' </summary>
    Public Print_Jobs_Count As Integer
    Public Print_Jobs_Limit As Integer
    Dim Application_Location As String
    Dim Google_Drive_Directory As String
    Dim MDF As String
    Dim LDF As String
    Dim PC_Drive_Directory As String
    Dim USB_Drive_Directory As String
    Dim Source As String
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Dim service As ServiceController
    Dim ss As String
    ''' <summary>
    ''' Declared As Object, so member calls on it are late-bound and resolved at run time.
    ''' </summary>
    Dim Load_Form_Finished As Object
    Public Switch_User_Flag As Integer
    Dim Birthday_Reminder As String
    Dim Helper_Reminders As String
    Dim Stock_Expiry As String
    Dim Scheduled_Tasks As String
    Dim License_Renewal As String
    Dim Minimum_Qty As String
    Dim Input_Trigger As String
    Public Invoice_Print_Count As String
    Public Service_Print_Count As String
    Public Dynamic_Print_Layouts As String
    Public Application_Update_Location As String
    Public Move_CheckIN_Appt As String
    Public Prices_TTC_Flag As String
    Public Return_Order_Access As String
    Public Multiple_Select_Inventory As String
    Public Allow_Discount_Per_Item As String
    Public Connection_String_Cloud As String
    Public Consignment As String
    ''' <summary>
    ''' Unlike the other reference fields, this DataTable is created along with the form instance,
    ''' so it is never Nothing. Code that holds the form shares this one table.
    ''' </summary>
    Public ds_CrystalReports As New DataTable
    ''' <summary>
    ''' Four style groups follow, with prefixes Bts_CB_, L_RB_, T_ and M_. Each group has six String
    ''' fields: font, bold, italic, font size, fore color and back color. Because they are strings,
    ''' they have to be converted before they can set Font or Color properties.
    ''' </summary>
    Public Bts_CB_Font As String
    Public Bts_CB_Bold As String
    Public Bts_CB_Italic As String
    Public Bts_CB_Font_Size As String
    Public Bts_CB_ForeColor As String
    Public Bts_CB_BackColor As String

    Public L_RB_Font As String
    Public L_RB_Bold As String
    Public L_RB_Italic As String
    Public L_RB_Font_Size As String
    Public L_RB_ForeColor As String
    Public L_RB_BackColor As String

    Public T_Font As String
    Public T_Bold As String
    Public T_Italic As String
    Public T_Font_Size As String
    Public T_ForeColor As String
    Public T_BackColor As String

    Public M_Font As String
    Public M_Bold As String
    Public M_Italic As String
    Public M_Font_Size As String
    Public M_ForeColor As String
    Public M_BackColor As String
    ''' <summary>
    ''' Also a String, so it needs the same conversion before it can be applied as a color.
    ''' </summary>
    Public Frm_BackColor As String
    Public Layout_Template_ID As String
End Class

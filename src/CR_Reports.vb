' Code-behind of the project's Crystal report files (CR_X.rpt), as the report designer generates it: each
' class is a ReportClass whose ResourceName names its .rpt. The .rpt layouts themselves are not in src.
Imports CrystalDecisions.CrystalReports.Engine

Public Class CR_Bulk_SMS_Report
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Bulk_SMS_Report.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Client_Consultation
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Client_Consultation.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Client_Statement_Thermal_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Client_Statement_Thermal_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Clients_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Clients_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Consignment_A4
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Consignment_A4.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_DS_Adjustment
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_DS_Adjustment.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Dashboard
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Dashboard.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Dashboard_Cartel_Cyprus
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Dashboard_Cartel_Cyprus.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Expenses
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Expenses.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Invoice_A4_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Invoice_A4_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Invoice_A4_DS_Full
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Invoice_A4_DS_Full.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Invoice_A4_DS_LBP
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Invoice_A4_DS_LBP.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Invoice_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Invoice_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Invoice_Galledex
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Invoice_Galledex.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Invoice_Gift_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Invoice_Gift_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Invoice_Return_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Invoice_Return_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Invoice_Template4
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Invoice_Template4.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Invoice_TorroVia
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Invoice_TorroVia.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_MO
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_MO.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_P1_C1
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_P1_C1.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_P1_C2
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_P1_C2.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_P2_C1
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_P2_C1.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_PV_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_PV_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Payables_Date_Range
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Payables_Date_Range.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Payables_Date_Range_LBP_USD
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Payables_Date_Range_LBP_USD.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Payables_Date_Range_Template1
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Payables_Date_Range_Template1.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Payment_Voucher_A4_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Payment_Voucher_A4_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Payment_Voucher_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Payment_Voucher_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Payments
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Payments.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Quotation_A4
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Quotation_A4.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Quotation_Email
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Quotation_Email.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Quotation_Email_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Quotation_Email_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Quotation_TorroVia
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Quotation_TorroVia.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Quote
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Quote.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Quote_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Quote_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Receipt
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Receipt.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Receipt_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Receipt_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Receipt_Thermal_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Receipt_Thermal_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Receivables
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Receivables.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Receivables_Date_Range
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Receivables_Date_Range.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Receivables_Date_Range_LBP_USD
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Receivables_Date_Range_LBP_USD.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Receivables_Date_Range_USD_LBP
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Receivables_Date_Range_USD_LBP.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Sales_Details_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Sales_Details_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Sales_Details_Template1
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Sales_Details_Template1.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Sales_Details_Time
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Sales_Details_Time.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Sales_Group_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Sales_Group_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Service_P1
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Service_P1.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Stats
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Stats.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Stats_Appts
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Stats_Appts.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Stats_Sales
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Stats_Sales.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Stats_Summary
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Stats_Summary.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Stats_Top_Clients
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Stats_Top_Clients.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Stats_Top_Services
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Stats_Top_Services.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Stock_Qty
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Stock_Qty.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Stock_Report
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Stock_Report.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Supplier_Statement
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Supplier_Statement.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Supplier_Statement_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Supplier_Statement_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Supplier_Statement_Thermal_DS
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Supplier_Statement_Thermal_DS.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Suppliers
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Suppliers.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_TEST
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_TEST.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

' Reports of the print forms Frm_Print_Sales_Summary, Frm_Print_Sales_Summary_View, Frm_Print_Shift_Sales_Report
' and Frm_Print_Statement, named after those forms.

Public Class CR_Sales_Summary
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Sales_Summary.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Sales_Summary_View
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Sales_Summary_View.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Shift_Sales_Report
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Shift_Sales_Report.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

Public Class CR_Statement
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CR_Statement.rpt"
        End Get
        Set(value As String)
            'Do nothing
        End Set
    End Property
End Class

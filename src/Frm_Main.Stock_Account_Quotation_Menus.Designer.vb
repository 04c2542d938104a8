Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents ExpensesReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatisticsReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MI_NewExpenseEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_SuppliersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewSupplierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateAccountInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewPaymentVoucherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReprintPaymentVoucherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewPurchaseOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Stock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CategoryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Stock_General1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Stock_General2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Stock_Choice1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_AccountsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountStatementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OrderPaymentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B_SMS_REPORT As System.Windows.Forms.Button
    Friend WithEvents B_Send_SMS As System.Windows.Forms.Button
    Friend WithEvents StatisticsReportFullToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents P_Main_Image As System.Windows.Forms.PictureBox
    Friend WithEvents TM_Setup_Reservations As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CategoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents TM_Reports_Reservations_Log As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents L_General_1 As System.Windows.Forms.Label
    Friend WithEvents MI_Quotation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Quotation_New As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Quotation_Management As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Quotation_Reprint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Quotation_Move_To_Order As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientDetailsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MI_Charts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Stock_General3 As System.Windows.Forms.ToolStripMenuItem

End Class

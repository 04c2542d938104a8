Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property PRICECANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("PRICECANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICECANNOTBEEMPTY1() As String
            Get
                Return ResourceManager.GetString("PRICECANNOTBEEMPTY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICECANNOTBEEMPTY2() As String
            Get
                Return ResourceManager.GetString("PRICECANNOTBEEMPTY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("PRICEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("PRICEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("PRICEISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("PRICEISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("PRICEISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("PRICEISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("PRICEISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEISMANDATORY7() As String
            Get
                Return ResourceManager.GetString("PRICEISMANDATORY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEISMANDATORY8() As String
            Get
                Return ResourceManager.GetString("PRICEISMANDATORY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEISMANDATORY9() As String
            Get
                Return ResourceManager.GetString("PRICEISMANDATORY9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINT() As String
            Get
                Return ResourceManager.GetString("PRINT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINT1() As String
            Get
                Return ResourceManager.GetString("PRINT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINT2() As String
            Get
                Return ResourceManager.GetString("PRINT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTALLBARCODESINTHEGRID() As String
            Get
                Return ResourceManager.GetString("PRINTALLBARCODESINTHEGRID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTALLBARCODESINTHEGRID1() As String
            Get
                Return ResourceManager.GetString("PRINTALLBARCODESINTHEGRID1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTBARCODE() As String
            Get
                Return ResourceManager.GetString("PRINTBARCODE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTCODE() As String
            Get
                Return ResourceManager.GetString("PRINTCODE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTCONSIGNMENTORDER() As String
            Get
                Return ResourceManager.GetString("PRINTCONSIGNMENTORDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTDASHBOARD() As String
            Get
                Return ResourceManager.GetString("PRINTDASHBOARD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTDASHBOARD1() As String
            Get
                Return ResourceManager.GetString("PRINTDASHBOARD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTERSCONFIGURATION() As String
            Get
                Return ResourceManager.GetString("PRINTERSCONFIGURATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTERSSUCCESSFULLYCONFIGURED() As String
            Get
                Return ResourceManager.GetString("PRINTERSSUCCESSFULLYCONFIGURED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTFLAGCANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("PRINTFLAGCANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTFLAGCANNOTBEEMPTY1() As String
            Get
                Return ResourceManager.GetString("PRINTFLAGCANNOTBEEMPTY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTFLAGCANNOTBEEMPTY2() As String
            Get
                Return ResourceManager.GetString("PRINTFLAGCANNOTBEEMPTY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTINVOICE() As String
            Get
                Return ResourceManager.GetString("PRINTINVOICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTINVOICE1() As String
            Get
                Return ResourceManager.GetString("PRINTINVOICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTLASTSERVICE() As String
            Get
                Return ResourceManager.GetString("PRINTLASTSERVICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTORDER() As String
            Get
                Return ResourceManager.GetString("PRINTORDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTORDER1() As String
            Get
                Return ResourceManager.GetString("PRINTORDER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTRECEIPT() As String
            Get
                Return ResourceManager.GetString("PRINTRECEIPT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT1() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT10() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT11() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT12() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT13() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT2() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT3() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT4() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT5() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT6() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT7() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT8() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORT9() As String
            Get
                Return ResourceManager.GetString("PRINTREPORT9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTREPORTWITHQTY() As String
            Get
                Return ResourceManager.GetString("PRINTREPORTWITHQTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTSCHEDULE() As String
            Get
                Return ResourceManager.GetString("PRINTSCHEDULE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTSHIFTREPORT() As String
            Get
                Return ResourceManager.GetString("PRINTSHIFTREPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTVOUCHER() As String
            Get
                Return ResourceManager.GetString("PRINTVOUCHER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTVOUCHER1() As String
            Get
                Return ResourceManager.GetString("PRINTVOUCHER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRINTVOUCHER2() As String
            Get
                Return ResourceManager.GetString("PRINTVOUCHER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCEED() As String
            Get
                Return ResourceManager.GetString("PROCEED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCEEDWITHIMPORT() As String
            Get
                Return ResourceManager.GetString("PROCEEDWITHIMPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCESS() As String
            Get
                Return ResourceManager.GetString("PROCESS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCESSED() As String
            Get
                Return ResourceManager.GetString("PROCESSED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCESSEDSUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("PROCESSEDSUCCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROCESSEDSUCCESSFULLY1() As String
            Get
                Return ResourceManager.GetString("PROCESSEDSUCCESSFULLY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRODUCT() As String
            Get
                Return ResourceManager.GetString("PRODUCT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRODUCT1() As String
            Get
                Return ResourceManager.GetString("PRODUCT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRODUCTALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("PRODUCTALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRODUCTAVAILABLESMS() As String
            Get
                Return ResourceManager.GetString("PRODUCTAVAILABLESMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRODUCTDETAILSAREMANDATORY() As String
            Get
                Return ResourceManager.GetString("PRODUCTDETAILSAREMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRODUCTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("PRODUCTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRODUCTISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("PRODUCTISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRODUCTNAME() As String
            Get
                Return ResourceManager.GetString("PRODUCTNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRODUCTNAMEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("PRODUCTNAMEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRODUCTSTATUSISMANDATORY() As String
            Get
                Return ResourceManager.GetString("PRODUCTSTATUSISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PROMPT() As String
            Get
                Return ResourceManager.GetString("PROMPT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PURCHASEDATE() As String
            Get
                Return ResourceManager.GetString("PURCHASEDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PURCHASEDPRODUCTS() As String
            Get
                Return ResourceManager.GetString("PURCHASEDPRODUCTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PURCHASEORDERDIRECTORY() As String
            Get
                Return ResourceManager.GetString("PURCHASEORDERDIRECTORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PURCHASEORDERDIRECTORY1() As String
            Get
                Return ResourceManager.GetString("PURCHASEORDERDIRECTORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PURCHASEORDERSUCCESSFULLYSAVED() As String
            Get
                Return ResourceManager.GetString("PURCHASEORDERSUCCESSFULLYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PURCHASEORDERSUCCESSFULLYSAVED1() As String
            Get
                Return ResourceManager.GetString("PURCHASEORDERSUCCESSFULLYSAVED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY() As String
            Get
                Return ResourceManager.GetString("QTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY1() As String
            Get
                Return ResourceManager.GetString("QTY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY10() As String
            Get
                Return ResourceManager.GetString("QTY10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY11() As String
            Get
                Return ResourceManager.GetString("QTY11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY12() As String
            Get
                Return ResourceManager.GetString("QTY12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY13() As String
            Get
                Return ResourceManager.GetString("QTY13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY14() As String
            Get
                Return ResourceManager.GetString("QTY14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY15() As String
            Get
                Return ResourceManager.GetString("QTY15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY16() As String
            Get
                Return ResourceManager.GetString("QTY16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY17() As String
            Get
                Return ResourceManager.GetString("QTY17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY18() As String
            Get
                Return ResourceManager.GetString("QTY18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY2() As String
            Get
                Return ResourceManager.GetString("QTY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY3() As String
            Get
                Return ResourceManager.GetString("QTY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY4() As String
            Get
                Return ResourceManager.GetString("QTY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY5() As String
            Get
                Return ResourceManager.GetString("QTY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY6() As String
            Get
                Return ResourceManager.GetString("QTY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY7() As String
            Get
                Return ResourceManager.GetString("QTY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY8() As String
            Get
                Return ResourceManager.GetString("QTY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTY9() As String
            Get
                Return ResourceManager.GetString("QTY9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYDECISION() As String
            Get
                Return ResourceManager.GetString("QTYDECISION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYDECISION1() As String
            Get
                Return ResourceManager.GetString("QTYDECISION1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYINPACK() As String
            Get
                Return ResourceManager.GetString("QTYINPACK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYINPACK1() As String
            Get
                Return ResourceManager.GetString("QTYINPACK1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYINPACK2() As String
            Get
                Return ResourceManager.GetString("QTYINPACK2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYINPACKISMANDATORY() As String
            Get
                Return ResourceManager.GetString("QTYINPACKISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYINPACKISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("QTYINPACKISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYISMANDATORY() As String
            Get
                Return ResourceManager.GetString("QTYISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("QTYISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYISMANDATORY10() As String
            Get
                Return ResourceManager.GetString("QTYISMANDATORY10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("QTYISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("QTYISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("QTYISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("QTYISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("QTYISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYISMANDATORY7() As String
            Get
                Return ResourceManager.GetString("QTYISMANDATORY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYISMANDATORY8() As String
            Get
                Return ResourceManager.GetString("QTYISMANDATORY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYISMANDATORY9() As String
            Get
                Return ResourceManager.GetString("QTYISMANDATORY9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYORDERED() As String
            Get
                Return ResourceManager.GetString("QTYORDERED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYPACK() As String
            Get
                Return ResourceManager.GetString("QTYPACK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYSOURCE() As String
            Get
                Return ResourceManager.GetString("QTYSOURCE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYTARGET() As String
            Get
                Return ResourceManager.GetString("QTYTARGET", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYTOBEPRINTEDISMANDATORY() As String
            Get
                Return ResourceManager.GetString("QTYTOBEPRINTEDISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYTOPRINT() As String
            Get
                Return ResourceManager.GetString("QTYTOPRINT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QTYTOSELLIS_QTYWITHCONSIGNEEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("QTYTOSELLIS>QTYWITHCONSIGNEEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QUANTITY() As String
            Get
                Return ResourceManager.GetString("QUANTITY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QUANTITY1() As String
            Get
                Return ResourceManager.GetString("QUANTITY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QUANTITY2() As String
            Get
                Return ResourceManager.GetString("QUANTITY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QUANTITY3() As String
            Get
                Return ResourceManager.GetString("QUANTITY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QUERY() As String
            Get
                Return ResourceManager.GetString("QUERY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QUOTATION() As String
            Get
                Return ResourceManager.GetString("QUOTATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QUOTATION_() As String
            Get
                Return ResourceManager.GetString("QUOTATION#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QUOTATION1() As String
            Get
                Return ResourceManager.GetString("QUOTATION1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QUOTATION2() As String
            Get
                Return ResourceManager.GetString("QUOTATION2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RATE() As String
            Get
                Return ResourceManager.GetString("RATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RATE_HOUR() As String
            Get
                Return ResourceManager.GetString("RATE/HOUR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RATE1() As String
            Get
                Return ResourceManager.GetString("RATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RATE2() As String
            Get
                Return ResourceManager.GetString("RATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RATEVALUEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("RATEVALUEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RE_PROCESSPENDINGSMS() As String
            Get
                Return ResourceManager.GetString("RE-PROCESSPENDINGSMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RE_SELECTYOURTRANSFERTYPEANDAMOUNT() As String
            Get
                Return ResourceManager.GetString("RE-SELECTYOURTRANSFERTYPEANDAMOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RE_SELECTYOURTRANSFERTYPEANDAMOUNT1() As String
            Get
                Return ResourceManager.GetString("RE-SELECTYOURTRANSFERTYPEANDAMOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REASON() As String
            Get
                Return ResourceManager.GetString("REASON", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RECEIPT_() As String
            Get
                Return ResourceManager.GetString("RECEIPT#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RECEIPT_1() As String
            Get
                Return ResourceManager.GetString("RECEIPT#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RECEIPTVOUCHERS() As String
            Get
                Return ResourceManager.GetString("RECEIPTVOUCHERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RECEIPTVOUCHERS1() As String
            Get
                Return ResourceManager.GetString("RECEIPTVOUCHERS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RECEIVABLES() As String
            Get
                Return ResourceManager.GetString("RECEIVABLES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RECEIVABLES__PAYABLES() As String
            Get
                Return ResourceManager.GetString("RECEIVABLES&&PAYABLES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RECEIVEMONEY() As String
            Get
                Return ResourceManager.GetString("RECEIVEMONEY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RECEIVEMONEY1() As String
            Get
                Return ResourceManager.GetString("RECEIVEMONEY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RECURRENTTYPE() As String
            Get
                Return ResourceManager.GetString("RECURRENTTYPE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RECURRENTTYPEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("RECURRENTTYPEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REDUCEIMAGE() As String
            Get
                Return ResourceManager.GetString("REDUCEIMAGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REDUCEIMAGE1() As String
            Get
                Return ResourceManager.GetString("REDUCEIMAGE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REDUCEIMAGETOFOLDER() As String
            Get
                Return ResourceManager.GetString("REDUCEIMAGETOFOLDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REFNUMBERISMANDATORY() As String
            Get
                Return ResourceManager.GetString("REFNUMBERISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REFRESH() As String
            Get
                Return ResourceManager.GetString("REFRESH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REFRESH1() As String
            Get
                Return ResourceManager.GetString("REFRESH1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REFRESHDELIVERYSTATUS() As String
            Get
                Return ResourceManager.GetString("REFRESHDELIVERYSTATUS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RELIGION() As String
            Get
                Return ResourceManager.GetString("RELIGION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RELIGION1() As String
            Get
                Return ResourceManager.GetString("RELIGION1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RELIGION2() As String
            Get
                Return ResourceManager.GetString("RELIGION2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RELIGION3() As String
            Get
                Return ResourceManager.GetString("RELIGION3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RELIGION4() As String
            Get
                Return ResourceManager.GetString("RELIGION4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RELIGION5() As String
            Get
                Return ResourceManager.GetString("RELIGION5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RELIGION6() As String
            Get
                Return ResourceManager.GetString("RELIGION6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RELIGION7() As String
            Get
                Return ResourceManager.GetString("RELIGION7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMAINING() As String
            Get
                Return ResourceManager.GetString("REMAINING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMAINING1() As String
            Get
                Return ResourceManager.GetString("REMAINING1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMAINING2() As String
            Get
                Return ResourceManager.GetString("REMAINING2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMAININGTRIES() As String
            Get
                Return ResourceManager.GetString("REMAININGTRIES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMAININGWORKDAYS() As String
            Get
                Return ResourceManager.GetString("REMAININGWORKDAYS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMAININGWORKDAYS1() As String
            Get
                Return ResourceManager.GetString("REMAININGWORKDAYS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMAININGWORKDAYS2() As String
            Get
                Return ResourceManager.GetString("REMAININGWORKDAYS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMAININGWORKDAYS3() As String
            Get
                Return ResourceManager.GetString("REMAININGWORKDAYS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKISMANDATORY() As String
            Get
                Return ResourceManager.GetString("REMARKISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("REMARKISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("REMARKISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("REMARKISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("REMARKISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("REMARKISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("REMARKISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKISMANDATORY7() As String
            Get
                Return ResourceManager.GetString("REMARKISMANDATORY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS() As String
            Get
                Return ResourceManager.GetString("REMARKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS1() As String
            Get
                Return ResourceManager.GetString("REMARKS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS10() As String
            Get
                Return ResourceManager.GetString("REMARKS10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS11() As String
            Get
                Return ResourceManager.GetString("REMARKS11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS12() As String
            Get
                Return ResourceManager.GetString("REMARKS12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS13() As String
            Get
                Return ResourceManager.GetString("REMARKS13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS14() As String
            Get
                Return ResourceManager.GetString("REMARKS14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS15() As String
            Get
                Return ResourceManager.GetString("REMARKS15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS2() As String
            Get
                Return ResourceManager.GetString("REMARKS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS3() As String
            Get
                Return ResourceManager.GetString("REMARKS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS4() As String
            Get
                Return ResourceManager.GetString("REMARKS4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS5() As String
            Get
                Return ResourceManager.GetString("REMARKS5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS6() As String
            Get
                Return ResourceManager.GetString("REMARKS6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS7() As String
            Get
                Return ResourceManager.GetString("REMARKS7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS8() As String
            Get
                Return ResourceManager.GetString("REMARKS8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMARKS9() As String
            Get
                Return ResourceManager.GetString("REMARKS9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDER() As String
            Get
                Return ResourceManager.GetString("REMINDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERDATE() As String
            Get
                Return ResourceManager.GetString("REMINDERDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERDATE1() As String
            Get
                Return ResourceManager.GetString("REMINDERDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERDATE2() As String
            Get
                Return ResourceManager.GetString("REMINDERDATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERS() As String
            Get
                Return ResourceManager.GetString("REMINDERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERS_() As String
            Get
                Return ResourceManager.GetString("REMINDERS:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERS1() As String
            Get
                Return ResourceManager.GetString("REMINDERS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERS2() As String
            Get
                Return ResourceManager.GetString("REMINDERS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERS3() As String
            Get
                Return ResourceManager.GetString("REMINDERS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERSMS() As String
            Get
                Return ResourceManager.GetString("REMINDERSMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERTEXT() As String
            Get
                Return ResourceManager.GetString("REMINDERTEXT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERTEXT1() As String
            Get
                Return ResourceManager.GetString("REMINDERTEXT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERTEXTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("REMINDERTEXTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERTYPE() As String
            Get
                Return ResourceManager.GetString("REMINDERTYPE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMINDERTYPE1() As String
            Get
                Return ResourceManager.GetString("REMINDERTYPE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REMOVELASTHF() As String
            Get
                Return ResourceManager.GetString("REMOVELASTHF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RENEW() As String
            Get
                Return ResourceManager.GetString("RENEW", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REPAIRORDER() As String
            Get
                Return ResourceManager.GetString("REPAIRORDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REPAIRORDER1() As String
            Get
                Return ResourceManager.GetString("REPAIRORDER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REPAIRORDERDETAILS() As String
            Get
                Return ResourceManager.GetString("REPAIRORDERDETAILS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REPAIRORDERDETAILS1() As String
            Get
                Return ResourceManager.GetString("REPAIRORDERDETAILS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REPAIRORDERS() As String
            Get
                Return ResourceManager.GetString("REPAIRORDERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REPAIRS() As String
            Get
                Return ResourceManager.GetString("REPAIRS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REPAIRS1() As String
            Get
                Return ResourceManager.GetString("REPAIRS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REPAIRS2() As String
            Get
                Return ResourceManager.GetString("REPAIRS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property REPAIRS3() As String
            Get
                Return ResourceManager.GetString("REPAIRS3", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

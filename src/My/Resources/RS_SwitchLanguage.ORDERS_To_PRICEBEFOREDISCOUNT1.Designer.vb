Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property ORDERS() As String
            Get
                Return ResourceManager.GetString("ORDERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDERSMANAGEMENT() As String
            Get
                Return ResourceManager.GetString("ORDERSMANAGEMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDERSPRINTER1() As String
            Get
                Return ResourceManager.GetString("ORDERSPRINTER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDERSPRINTER2() As String
            Get
                Return ResourceManager.GetString("ORDERSPRINTER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDERSWITHPENDINGPAYMENT() As String
            Get
                Return ResourceManager.GetString("ORDERSWITHPENDINGPAYMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORIGUNITPRICE() As String
            Get
                Return ResourceManager.GetString("ORIGUNITPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORIGUNITPRICE1() As String
            Get
                Return ResourceManager.GetString("ORIGUNITPRICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OTHERCONTACTS() As String
            Get
                Return ResourceManager.GetString("OTHERCONTACTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OTHEREXPENSES() As String
            Get
                Return ResourceManager.GetString("OTHEREXPENSES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OTHEREXPENSES1() As String
            Get
                Return ResourceManager.GetString("OTHEREXPENSES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OTHERFEATURES() As String
            Get
                Return ResourceManager.GetString("OTHERFEATURES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OTHERFEATURES1() As String
            Get
                Return ResourceManager.GetString("OTHERFEATURES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OVERRIDEPRICE() As String
            Get
                Return ResourceManager.GetString("OVERRIDEPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OVERRIDEPRICEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("OVERRIDEPRICEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property P_RINT() As String
            Get
                Return ResourceManager.GetString("P&RINT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PACKAGE() As String
            Get
                Return ResourceManager.GetString("PACKAGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PACKAGEOFFER() As String
            Get
                Return ResourceManager.GetString("PACKAGEOFFER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PACKAGEOFFER1() As String
            Get
                Return ResourceManager.GetString("PACKAGEOFFER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PACKAGES() As String
            Get
                Return ResourceManager.GetString("PACKAGES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PACKAGES1() As String
            Get
                Return ResourceManager.GetString("PACKAGES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSPORT_() As String
            Get
                Return ResourceManager.GetString("PASSPORT#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSPORT_1() As String
            Get
                Return ResourceManager.GetString("PASSPORT#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSPORT_2() As String
            Get
                Return ResourceManager.GetString("PASSPORT#2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSPORT_3() As String
            Get
                Return ResourceManager.GetString("PASSPORT#3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSPORT_4() As String
            Get
                Return ResourceManager.GetString("PASSPORT#4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSPORTALREADYEXISTINOTHERBRANCH() As String
            Get
                Return ResourceManager.GetString("PASSPORTALREADYEXISTINOTHERBRANCH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSPORTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("PASSPORTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSPORTISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("PASSPORTISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSWORD() As String
            Get
                Return ResourceManager.GetString("PASSWORD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSWORD1() As String
            Get
                Return ResourceManager.GetString("PASSWORD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSWORDCHANGE() As String
            Get
                Return ResourceManager.GetString("PASSWORDCHANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PASSWORDSUCCESFULLYCHANGED_() As String
            Get
                Return ResourceManager.GetString("PASSWORDSUCCESFULLYCHANGED!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYABLES() As String
            Get
                Return ResourceManager.GetString("PAYABLES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYFROMBANK() As String
            Get
                Return ResourceManager.GetString("PAYFROMBANK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYFROMBANK1() As String
            Get
                Return ResourceManager.GetString("PAYFROMBANK1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYFROMCASHIER() As String
            Get
                Return ResourceManager.GetString("PAYFROMCASHIER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYFROMCASHIER1() As String
            Get
                Return ResourceManager.GetString("PAYFROMCASHIER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYFROMSAFE() As String
            Get
                Return ResourceManager.GetString("PAYFROMSAFE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYFROMSAFE1() As String
            Get
                Return ResourceManager.GetString("PAYFROMSAFE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENT() As String
            Get
                Return ResourceManager.GetString("PAYMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENT_() As String
            Get
                Return ResourceManager.GetString("PAYMENT#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENT_1() As String
            Get
                Return ResourceManager.GetString("PAYMENT#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENT_2() As String
            Get
                Return ResourceManager.GetString("PAYMENT#2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTAMOUNTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("PAYMENTAMOUNTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTAMOUNTISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("PAYMENTAMOUNTISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTAMOUNTISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("PAYMENTAMOUNTISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTAMOUNTISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("PAYMENTAMOUNTISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTDONESUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("PAYMENTDONESUCCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTMETHODISMANDATORY() As String
            Get
                Return ResourceManager.GetString("PAYMENTMETHODISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTMETHODISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("PAYMENTMETHODISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTMETHODISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("PAYMENTMETHODISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTMETHODISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("PAYMENTMETHODISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTSOURCE() As String
            Get
                Return ResourceManager.GetString("PAYMENTSOURCE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTSOURCE1() As String
            Get
                Return ResourceManager.GetString("PAYMENTSOURCE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTSOURCEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("PAYMENTSOURCEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTSOURCEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("PAYMENTSOURCEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTVOUCHERS() As String
            Get
                Return ResourceManager.GetString("PAYMENTVOUCHERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTVOUCHERS1() As String
            Get
                Return ResourceManager.GetString("PAYMENTVOUCHERS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTVOUCHERS2() As String
            Get
                Return ResourceManager.GetString("PAYMENTVOUCHERS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTVOUCHERS3() As String
            Get
                Return ResourceManager.GetString("PAYMENTVOUCHERS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PAYMENTVOUHCERS() As String
            Get
                Return ResourceManager.GetString("PAYMENTVOUHCERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PCDRIVE() As String
            Get
                Return ResourceManager.GetString("PCDRIVE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PCDRIVE1() As String
            Get
                Return ResourceManager.GetString("PCDRIVE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PENDINGREPAIRORDERS() As String
            Get
                Return ResourceManager.GetString("PENDINGREPAIRORDERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PENDINGREPAIRORDERS1() As String
            Get
                Return ResourceManager.GetString("PENDINGREPAIRORDERS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PENDINGSMS_() As String
            Get
                Return ResourceManager.GetString("PENDINGSMS:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PENDINGSMS_1() As String
            Get
                Return ResourceManager.GetString("PENDINGSMS:1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIOD() As String
            Get
                Return ResourceManager.GetString("PERIOD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIOD1() As String
            Get
                Return ResourceManager.GetString("PERIOD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIOD11() As String
            Get
                Return ResourceManager.GetString("PERIOD11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIOD2() As String
            Get
                Return ResourceManager.GetString("PERIOD2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIOD21() As String
            Get
                Return ResourceManager.GetString("PERIOD21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIOD3() As String
            Get
                Return ResourceManager.GetString("PERIOD3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIOD4() As String
            Get
                Return ResourceManager.GetString("PERIOD4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIOD5() As String
            Get
                Return ResourceManager.GetString("PERIOD5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIOD6() As String
            Get
                Return ResourceManager.GetString("PERIOD6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIOD7() As String
            Get
                Return ResourceManager.GetString("PERIOD7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PERIODISMANDATORY() As String
            Get
                Return ResourceManager.GetString("PERIODISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PHONE() As String
            Get
                Return ResourceManager.GetString("PHONE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PHONE_USEDATPAMENTVOUCHER_() As String
            Get
                Return ResourceManager.GetString("PHONE(USEDATPAMENTVOUCHER)", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PHONEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("PHONEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PHONENUMBER() As String
            Get
                Return ResourceManager.GetString("PHONENUMBER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PICKUPSMS() As String
            Get
                Return ResourceManager.GetString("PICKUPSMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PIECES() As String
            Get
                Return ResourceManager.GetString("PIECES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASECLOSETHECLOSEORDERFIRST() As String
            Get
                Return ResourceManager.GetString("PLEASECLOSETHECLOSEORDERFIRST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASECLOSETHECLOSEORDERFIRST1() As String
            Get
                Return ResourceManager.GetString("PLEASECLOSETHECLOSEORDERFIRST1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASECLOSETHECLOSEORDERFIRST2() As String
            Get
                Return ResourceManager.GetString("PLEASECLOSETHECLOSEORDERFIRST2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASECLOSETHEORDERPAYMENTFIRST() As String
            Get
                Return ResourceManager.GetString("PLEASECLOSETHEORDERPAYMENTFIRST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASECLOSETHEORDERPAYMENTFIRST1() As String
            Get
                Return ResourceManager.GetString("PLEASECLOSETHEORDERPAYMENTFIRST1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASECLOSETHEORDERPAYMENTFIRST2() As String
            Get
                Return ResourceManager.GetString("PLEASECLOSETHEORDERPAYMENTFIRST2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASECLOSETHESALESORDERFIRST() As String
            Get
                Return ResourceManager.GetString("PLEASECLOSETHESALESORDERFIRST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_1() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_10() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_11() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_12() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_13() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_14() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_15() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_16() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_17() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_18() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_19() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_2() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_20() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_21() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_22() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_23() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_24() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_25() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_26() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_27() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_28() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.28", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_29() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.29", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_3() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_30() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_31() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_32() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_33() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.33", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_34() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.34", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_35() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.35", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_36() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.36", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_37() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.37", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_38() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.38", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_39() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.39", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_4() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_40() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.40", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_41() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_42() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_43() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.43", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_44() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.44", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_45() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.45", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_46() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.46", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_47() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.47", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_48() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.48", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_49() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.49", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_5() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_50() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.50", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_51() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.51", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_52() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.52", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_53() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.53", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_54() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.54", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_55() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.55", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_56() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.56", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_57() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.57", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_58() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.58", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_59() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.59", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_6() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_60() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.60", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_7() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_8() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PLEASEWAITWHILETHEDOCUMENTISPROCESSING_9() As String
            Get
                Return ResourceManager.GetString("PLEASEWAITWHILETHEDOCUMENTISPROCESSING.9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PO_() As String
            Get
                Return ResourceManager.GetString("PO#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PO_1() As String
            Get
                Return ResourceManager.GetString("PO#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PO_2() As String
            Get
                Return ResourceManager.GetString("PO#2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PREFIXISMANDATORY() As String
            Get
                Return ResourceManager.GetString("PREFIXISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRESSYOURFINGERAGAINSTYOURFINGERPRINTSENSOR() As String
            Get
                Return ResourceManager.GetString("PRESSYOURFINGERAGAINSTYOURFINGERPRINTSENSOR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRESSYOURFINGERAGAINSTYOURFINGERPRINTSENSOR1() As String
            Get
                Return ResourceManager.GetString("PRESSYOURFINGERAGAINSTYOURFINGERPRINTSENSOR1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRESSYOURFINGERAGAINSTYOURFINGERPRINTSENSOR2() As String
            Get
                Return ResourceManager.GetString("PRESSYOURFINGERAGAINSTYOURFINGERPRINTSENSOR2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRESSYOURFINGERAGAINSTYOURFINGERPRINTSENSOR3() As String
            Get
                Return ResourceManager.GetString("PRESSYOURFINGERAGAINSTYOURFINGERPRINTSENSOR3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRESSYOURFINGERAGAINSTYOURFINGERPRINTSENSOR4() As String
            Get
                Return ResourceManager.GetString("PRESSYOURFINGERAGAINSTYOURFINGERPRINTSENSOR4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICE() As String
            Get
                Return ResourceManager.GetString("PRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICE1() As String
            Get
                Return ResourceManager.GetString("PRICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICE2() As String
            Get
                Return ResourceManager.GetString("PRICE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICE3() As String
            Get
                Return ResourceManager.GetString("PRICE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICE4() As String
            Get
                Return ResourceManager.GetString("PRICE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICE5() As String
            Get
                Return ResourceManager.GetString("PRICE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICE6() As String
            Get
                Return ResourceManager.GetString("PRICE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEBEFOREDISCOUNT() As String
            Get
                Return ResourceManager.GetString("PRICEBEFOREDISCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PRICEBEFOREDISCOUNT1() As String
            Get
                Return ResourceManager.GetString("PRICEBEFOREDISCOUNT1", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

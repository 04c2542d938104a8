Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED24() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED25() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED26() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED27() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED28() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED28", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED29() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED29", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED3() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED30() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED4() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED5() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED6() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED7() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED8() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED9() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCESSFULLYSAVED() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCESSFULLYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCESSFULLYSAVED1() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCESSFULLYSAVED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQV() As String
            Get
                Return ResourceManager.GetString("EQV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQV1() As String
            Get
                Return ResourceManager.GetString("EQV1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQV2() As String
            Get
                Return ResourceManager.GetString("EQV2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ERROR_TARGETQTY_SOURCEQTY() As String
            Get
                Return ResourceManager.GetString("ERROR!TARGETQTY>SOURCEQTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ERROR_TARGETQTYSHOULDBEPOSITIVE() As String
            Get
                Return ResourceManager.GetString("ERROR!TARGETQTYSHOULDBEPOSITIVE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ERROROCCURRED() As String
            Get
                Return ResourceManager.GetString("ERROROCCURRED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EURORATEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("EURORATEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCELFILESHOULDHAVETHEFORMAT_XLS() As String
            Get
                Return ResourceManager.GetString("EXCELFILESHOULDHAVETHEFORMAT.XLS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCHANGERATES() As String
            Get
                Return ResourceManager.GetString("EXCHANGERATES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCISETAX() As String
            Get
                Return ResourceManager.GetString("EXCISETAX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCISETAX_ISMANDATORY() As String
            Get
                Return ResourceManager.GetString("EXCISETAX%ISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXCLUDEPRODUCTSPURCHASE() As String
            Get
                Return ResourceManager.GetString("EXCLUDEPRODUCTSPURCHASE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXECUTEDSUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("EXECUTEDSUCCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXECUTEQUERY() As String
            Get
                Return ResourceManager.GetString("EXECUTEQUERY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXISTINGBARCODE() As String
            Get
                Return ResourceManager.GetString("EXISTINGBARCODE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXISTINGBARCODE1() As String
            Get
                Return ResourceManager.GetString("EXISTINGBARCODE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSE_() As String
            Get
                Return ResourceManager.GetString("EXPENSE#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSE_1() As String
            Get
                Return ResourceManager.GetString("EXPENSE#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSEALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("EXPENSEALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSEALREADYEXISTS_1() As String
            Get
                Return ResourceManager.GetString("EXPENSEALREADYEXISTS!1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSEAMOUNT() As String
            Get
                Return ResourceManager.GetString("EXPENSEAMOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSEAMOUNT1() As String
            Get
                Return ResourceManager.GetString("EXPENSEAMOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSEAMOUNT2() As String
            Get
                Return ResourceManager.GetString("EXPENSEAMOUNT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSECANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("EXPENSECANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSECATEGORY() As String
            Get
                Return ResourceManager.GetString("EXPENSECATEGORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSEITEMSUCCESSFULLYSAVED() As String
            Get
                Return ResourceManager.GetString("EXPENSEITEMSUCCESSFULLYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSES() As String
            Get
                Return ResourceManager.GetString("EXPENSES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSES1() As String
            Get
                Return ResourceManager.GetString("EXPENSES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSES2() As String
            Get
                Return ResourceManager.GetString("EXPENSES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSES3() As String
            Get
                Return ResourceManager.GetString("EXPENSES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSES4() As String
            Get
                Return ResourceManager.GetString("EXPENSES4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSES5() As String
            Get
                Return ResourceManager.GetString("EXPENSES5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSES6() As String
            Get
                Return ResourceManager.GetString("EXPENSES6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSES7() As String
            Get
                Return ResourceManager.GetString("EXPENSES7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSES8() As String
            Get
                Return ResourceManager.GetString("EXPENSES8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSES9() As String
            Get
                Return ResourceManager.GetString("EXPENSES9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPE() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPE1() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPE2() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPE3() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPE4() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPE5() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPE6() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPEISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPEISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPEISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPEISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPENSETYPES() As String
            Get
                Return ResourceManager.GetString("EXPENSETYPES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPERCOUNTRY() As String
            Get
                Return ResourceManager.GetString("EXPERCOUNTRY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPERCOUNTRY1() As String
            Get
                Return ResourceManager.GetString("EXPERCOUNTRY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPERCOUNTRY2() As String
            Get
                Return ResourceManager.GetString("EXPERCOUNTRY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPERCOUNTRY3() As String
            Get
                Return ResourceManager.GetString("EXPERCOUNTRY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPERIENCECOUNTRY() As String
            Get
                Return ResourceManager.GetString("EXPERIENCECOUNTRY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPERIENCECOUNTRY1() As String
            Get
                Return ResourceManager.GetString("EXPERIENCECOUNTRY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPERIENCECOUNTRY2() As String
            Get
                Return ResourceManager.GetString("EXPERIENCECOUNTRY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPERIENCECOUNTRY3() As String
            Get
                Return ResourceManager.GetString("EXPERIENCECOUNTRY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPIRED() As String
            Get
                Return ResourceManager.GetString("EXPIRED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPIRY() As String
            Get
                Return ResourceManager.GetString("EXPIRY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPIRY1() As String
            Get
                Return ResourceManager.GetString("EXPIRY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPIRYDATE() As String
            Get
                Return ResourceManager.GetString("EXPIRYDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPIRYDATE1() As String
            Get
                Return ResourceManager.GetString("EXPIRYDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPIRYDATE2() As String
            Get
                Return ResourceManager.GetString("EXPIRYDATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPIRYDATE3() As String
            Get
                Return ResourceManager.GetString("EXPIRYDATE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPIRYITEM() As String
            Get
                Return ResourceManager.GetString("EXPIRYITEM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTPDF() As String
            Get
                Return ResourceManager.GetString("EXPORTPDF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTPDF1() As String
            Get
                Return ResourceManager.GetString("EXPORTPDF1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTPDF2() As String
            Get
                Return ResourceManager.GetString("EXPORTPDF2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTPDF3() As String
            Get
                Return ResourceManager.GetString("EXPORTPDF3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTPDF4() As String
            Get
                Return ResourceManager.GetString("EXPORTPDF4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTREPORT() As String
            Get
                Return ResourceManager.GetString("EXPORTREPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTREPORT1() As String
            Get
                Return ResourceManager.GetString("EXPORTREPORT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTREPORT2() As String
            Get
                Return ResourceManager.GetString("EXPORTREPORT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTREPORT3() As String
            Get
                Return ResourceManager.GetString("EXPORTREPORT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTSUCCESSFULLYDONE_() As String
            Get
                Return ResourceManager.GetString("EXPORTSUCCESSFULLYDONE.", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTSUCCESSFULLYDONE_1() As String
            Get
                Return ResourceManager.GetString("EXPORTSUCCESSFULLYDONE.1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTTOPDF() As String
            Get
                Return ResourceManager.GetString("EXPORTTOPDF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTTOPDF1() As String
            Get
                Return ResourceManager.GetString("EXPORTTOPDF1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTTOPDF2() As String
            Get
                Return ResourceManager.GetString("EXPORTTOPDF2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTTOWORD() As String
            Get
                Return ResourceManager.GetString("EXPORTTOWORD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTTOWORD1() As String
            Get
                Return ResourceManager.GetString("EXPORTTOWORD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTTOWORD2() As String
            Get
                Return ResourceManager.GetString("EXPORTTOWORD2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTWORD() As String
            Get
                Return ResourceManager.GetString("EXPORTWORD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTWORD1() As String
            Get
                Return ResourceManager.GetString("EXPORTWORD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXPORTWORD2() As String
            Get
                Return ResourceManager.GetString("EXPORTWORD2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXTERNALREF_() As String
            Get
                Return ResourceManager.GetString("EXTERNALREF#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXTERNALSTORAGEDRIVE() As String
            Get
                Return ResourceManager.GetString("EXTERNALSTORAGEDRIVE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXTERNALSTORAGEDRIVE1() As String
            Get
                Return ResourceManager.GetString("EXTERNALSTORAGEDRIVE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXTRACTALLCONTROLSLABELSANDMSG() As String
            Get
                Return ResourceManager.GetString("EXTRACTALLCONTROLSLABELSANDMSG", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXTRACTALLNAMES() As String
            Get
                Return ResourceManager.GetString("EXTRACTALLNAMES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXTRACTMSGBOXTEXT() As String
            Get
                Return ResourceManager.GetString("EXTRACTMSGBOXTEXT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXTRACTMSGBOXTITLE() As String
            Get
                Return ResourceManager.GetString("EXTRACTMSGBOXTITLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXTRAEXPATPORT() As String
            Get
                Return ResourceManager.GetString("EXTRAEXPATPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXTRATHERAPISTFEATURE() As String
            Get
                Return ResourceManager.GetString("EXTRATHERAPISTFEATURE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EXTRATHERAPISTNEEDSTOBECREATEDASASERVICEFIRST_() As String
            Get
                Return ResourceManager.GetString("EXTRATHERAPISTNEEDSTOBECREATEDASASERVICEFIRST!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FIDELITYDISCOUNTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("FIDELITYDISCOUNTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FIDELITYDISCOUNTISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("FIDELITYDISCOUNTISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILE() As String
            Get
                Return ResourceManager.GetString("FILE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILE_() As String
            Get
                Return ResourceManager.GetString("FILE#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILE_1() As String
            Get
                Return ResourceManager.GetString("FILE#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILE_2() As String
            Get
                Return ResourceManager.GetString("FILE#2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILE_3() As String
            Get
                Return ResourceManager.GetString("FILE#3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILEDESCRIPTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("FILEDESCRIPTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILENAMEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("FILENAMEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILESELECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("FILESELECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILETYESHOULDBETXT() As String
            Get
                Return ResourceManager.GetString("FILETYESHOULDBETXT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTER() As String
            Get
                Return ResourceManager.GetString("FILTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYDESCRIPTION_REMARKS() As String
            Get
                Return ResourceManager.GetString("FILTERBYDESCRIPTION/REMARKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYEMPLOYEE() As String
            Get
                Return ResourceManager.GetString("FILTERBYEMPLOYEE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYFILE_() As String
            Get
                Return ResourceManager.GetString("FILTERBYFILE#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYFILE_1() As String
            Get
                Return ResourceManager.GetString("FILTERBYFILE#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYFILE_2() As String
            Get
                Return ResourceManager.GetString("FILTERBYFILE#2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYFILE_3() As String
            Get
                Return ResourceManager.GetString("FILTERBYFILE#3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYNAME_MOBILE() As String
            Get
                Return ResourceManager.GetString("FILTERBYNAME/MOBILE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYNAME_MOBILE1() As String
            Get
                Return ResourceManager.GetString("FILTERBYNAME/MOBILE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYNAME_MOBILE2() As String
            Get
                Return ResourceManager.GetString("FILTERBYNAME/MOBILE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYORDER_() As String
            Get
                Return ResourceManager.GetString("FILTERBYORDER#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYREMARK() As String
            Get
                Return ResourceManager.GetString("FILTERBYREMARK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYRO_() As String
            Get
                Return ResourceManager.GetString("FILTERBYRO#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYRO_1() As String
            Get
                Return ResourceManager.GetString("FILTERBYRO#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYSTATUS() As String
            Get
                Return ResourceManager.GetString("FILTERBYSTATUS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYSTATUS1() As String
            Get
                Return ResourceManager.GetString("FILTERBYSTATUS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYSTATUS2() As String
            Get
                Return ResourceManager.GetString("FILTERBYSTATUS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERBYSTATUS3() As String
            Get
                Return ResourceManager.GetString("FILTERBYSTATUS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERHIGHLIGHTED() As String
            Get
                Return ResourceManager.GetString("FILTERHIGHLIGHTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERSEARCH() As String
            Get
                Return ResourceManager.GetString("FILTERSEARCH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERSEARCH1() As String
            Get
                Return ResourceManager.GetString("FILTERSEARCH1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FILTERSEARCH2() As String
            Get
                Return ResourceManager.GetString("FILTERSEARCH2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINALPRICE() As String
            Get
                Return ResourceManager.GetString("FINALPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINGERPRINTNOTFOUND_() As String
            Get
                Return ResourceManager.GetString("FINGERPRINTNOTFOUND.", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINGERPRINTNOTFOUND_1() As String
            Get
                Return ResourceManager.GetString("FINGERPRINTNOTFOUND.1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINGERPRINTNOTFOUND_2() As String
            Get
                Return ResourceManager.GetString("FINGERPRINTNOTFOUND.2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINGERPRINTNOTFOUND_3() As String
            Get
                Return ResourceManager.GetString("FINGERPRINTNOTFOUND.3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINGERPRINTNOTFOUND_4() As String
            Get
                Return ResourceManager.GetString("FINGERPRINTNOTFOUND.4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINGERPRINTNOTFOUND_5() As String
            Get
                Return ResourceManager.GetString("FINGERPRINTNOTFOUND.5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINGERPRINTNOTVALID_() As String
            Get
                Return ResourceManager.GetString("FINGERPRINTNOTVALID.", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINISHED() As String
            Get
                Return ResourceManager.GetString("FINISHED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINISHED1() As String
            Get
                Return ResourceManager.GetString("FINISHED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINISHED2() As String
            Get
                Return ResourceManager.GetString("FINISHED2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FINISHED3() As String
            Get
                Return ResourceManager.GetString("FINISHED3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FIO() As String
            Get
                Return ResourceManager.GetString("FIO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FLATRATE() As String
            Get
                Return ResourceManager.GetString("FLATRATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FORBANKACCOUNTS() As String
            Get
                Return ResourceManager.GetString("FORBANKACCOUNTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FORCLIENTS() As String
            Get
                Return ResourceManager.GetString("FORCLIENTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FOROTHERACCOUNTS() As String
            Get
                Return ResourceManager.GetString("FOROTHERACCOUNTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM() As String
            Get
                Return ResourceManager.GetString("FROM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM1() As String
            Get
                Return ResourceManager.GetString("FROM1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM10() As String
            Get
                Return ResourceManager.GetString("FROM10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM11() As String
            Get
                Return ResourceManager.GetString("FROM11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM12() As String
            Get
                Return ResourceManager.GetString("FROM12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM13() As String
            Get
                Return ResourceManager.GetString("FROM13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM14() As String
            Get
                Return ResourceManager.GetString("FROM14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM15() As String
            Get
                Return ResourceManager.GetString("FROM15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM16() As String
            Get
                Return ResourceManager.GetString("FROM16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM17() As String
            Get
                Return ResourceManager.GetString("FROM17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM18() As String
            Get
                Return ResourceManager.GetString("FROM18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM19() As String
            Get
                Return ResourceManager.GetString("FROM19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM2() As String
            Get
                Return ResourceManager.GetString("FROM2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM20() As String
            Get
                Return ResourceManager.GetString("FROM20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM21() As String
            Get
                Return ResourceManager.GetString("FROM21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM22() As String
            Get
                Return ResourceManager.GetString("FROM22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM23() As String
            Get
                Return ResourceManager.GetString("FROM23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM24() As String
            Get
                Return ResourceManager.GetString("FROM24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM25() As String
            Get
                Return ResourceManager.GetString("FROM25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM26() As String
            Get
                Return ResourceManager.GetString("FROM26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM27() As String
            Get
                Return ResourceManager.GetString("FROM27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM28() As String
            Get
                Return ResourceManager.GetString("FROM28", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM29() As String
            Get
                Return ResourceManager.GetString("FROM29", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM3() As String
            Get
                Return ResourceManager.GetString("FROM3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM30() As String
            Get
                Return ResourceManager.GetString("FROM30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM31() As String
            Get
                Return ResourceManager.GetString("FROM31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM32() As String
            Get
                Return ResourceManager.GetString("FROM32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM33() As String
            Get
                Return ResourceManager.GetString("FROM33", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM34() As String
            Get
                Return ResourceManager.GetString("FROM34", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM35() As String
            Get
                Return ResourceManager.GetString("FROM35", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM36() As String
            Get
                Return ResourceManager.GetString("FROM36", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM37() As String
            Get
                Return ResourceManager.GetString("FROM37", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM38() As String
            Get
                Return ResourceManager.GetString("FROM38", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM39() As String
            Get
                Return ResourceManager.GetString("FROM39", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM4() As String
            Get
                Return ResourceManager.GetString("FROM4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM40() As String
            Get
                Return ResourceManager.GetString("FROM40", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM41() As String
            Get
                Return ResourceManager.GetString("FROM41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM42() As String
            Get
                Return ResourceManager.GetString("FROM42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM43() As String
            Get
                Return ResourceManager.GetString("FROM43", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM44() As String
            Get
                Return ResourceManager.GetString("FROM44", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM45() As String
            Get
                Return ResourceManager.GetString("FROM45", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM46() As String
            Get
                Return ResourceManager.GetString("FROM46", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM47() As String
            Get
                Return ResourceManager.GetString("FROM47", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM48() As String
            Get
                Return ResourceManager.GetString("FROM48", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM49() As String
            Get
                Return ResourceManager.GetString("FROM49", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM5() As String
            Get
                Return ResourceManager.GetString("FROM5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM50() As String
            Get
                Return ResourceManager.GetString("FROM50", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM51() As String
            Get
                Return ResourceManager.GetString("FROM51", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM52() As String
            Get
                Return ResourceManager.GetString("FROM52", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM53() As String
            Get
                Return ResourceManager.GetString("FROM53", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM54() As String
            Get
                Return ResourceManager.GetString("FROM54", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM6() As String
            Get
                Return ResourceManager.GetString("FROM6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM7() As String
            Get
                Return ResourceManager.GetString("FROM7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM8() As String
            Get
                Return ResourceManager.GetString("FROM8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROM9() As String
            Get
                Return ResourceManager.GetString("FROM9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMCLIENT() As String
            Get
                Return ResourceManager.GetString("FROMCLIENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMCLIENTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("FROMCLIENTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMDATE() As String
            Get
                Return ResourceManager.GetString("FROMDATE", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

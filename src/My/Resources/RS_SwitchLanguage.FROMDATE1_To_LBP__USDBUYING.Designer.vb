Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property FROMDATE1() As String
            Get
                Return ResourceManager.GetString("FROMDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMDATE2() As String
            Get
                Return ResourceManager.GetString("FROMDATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMDATE3() As String
            Get
                Return ResourceManager.GetString("FROMDATE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMDATE4() As String
            Get
                Return ResourceManager.GetString("FROMDATE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMDATE5() As String
            Get
                Return ResourceManager.GetString("FROMDATE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMDATE6() As String
            Get
                Return ResourceManager.GetString("FROMDATE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMDATE7() As String
            Get
                Return ResourceManager.GetString("FROMDATE7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMDATE8() As String
            Get
                Return ResourceManager.GetString("FROMDATE8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FULLNAME() As String
            Get
                Return ResourceManager.GetString("FULLNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FULLNAME1() As String
            Get
                Return ResourceManager.GetString("FULLNAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FULLNAME2() As String
            Get
                Return ResourceManager.GetString("FULLNAME2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FULLNAME3() As String
            Get
                Return ResourceManager.GetString("FULLNAME3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FULLNAME4() As String
            Get
                Return ResourceManager.GetString("FULLNAME4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FULLNAME5() As String
            Get
                Return ResourceManager.GetString("FULLNAME5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FULLNAME6() As String
            Get
                Return ResourceManager.GetString("FULLNAME6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FULLNAME7() As String
            Get
                Return ResourceManager.GetString("FULLNAME7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FUNDS() As String
            Get
                Return ResourceManager.GetString("FUNDS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FUNDSSUMMARY() As String
            Get
                Return ResourceManager.GetString("FUNDSSUMMARY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FUNDSSUMMARY1() As String
            Get
                Return ResourceManager.GetString("FUNDSSUMMARY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENDER() As String
            Get
                Return ResourceManager.GetString("GENDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENDER1() As String
            Get
                Return ResourceManager.GetString("GENDER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENDER2() As String
            Get
                Return ResourceManager.GetString("GENDER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENDER3() As String
            Get
                Return ResourceManager.GetString("GENDER3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL1() As String
            Get
                Return ResourceManager.GetString("GENERAL1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL11() As String
            Get
                Return ResourceManager.GetString("GENERAL11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL12() As String
            Get
                Return ResourceManager.GetString("GENERAL12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL13() As String
            Get
                Return ResourceManager.GetString("GENERAL13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL14() As String
            Get
                Return ResourceManager.GetString("GENERAL14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL2() As String
            Get
                Return ResourceManager.GetString("GENERAL2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL21() As String
            Get
                Return ResourceManager.GetString("GENERAL21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL3() As String
            Get
                Return ResourceManager.GetString("GENERAL3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL31() As String
            Get
                Return ResourceManager.GetString("GENERAL31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL32() As String
            Get
                Return ResourceManager.GetString("GENERAL32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL33() As String
            Get
                Return ResourceManager.GetString("GENERAL33", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL4() As String
            Get
                Return ResourceManager.GetString("GENERAL4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL41() As String
            Get
                Return ResourceManager.GetString("GENERAL41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GENERAL42() As String
            Get
                Return ResourceManager.GetString("GENERAL42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GETNEWBARCODE() As String
            Get
                Return ResourceManager.GetString("GETNEWBARCODE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GETNEWBARCODE1() As String
            Get
                Return ResourceManager.GetString("GETNEWBARCODE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GIFTITEM() As String
            Get
                Return ResourceManager.GetString("GIFTITEM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GIFTITEM1() As String
            Get
                Return ResourceManager.GetString("GIFTITEM1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GIFTVOUCHER() As String
            Get
                Return ResourceManager.GetString("GIFTVOUCHER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GIFTVOUCHERS() As String
            Get
                Return ResourceManager.GetString("GIFTVOUCHERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GIFTVOUCHERSAVESUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("GIFTVOUCHERSAVESUCCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GOLDITEM() As String
            Get
                Return ResourceManager.GetString("GOLDITEM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GOLDITEM1() As String
            Get
                Return ResourceManager.GetString("GOLDITEM1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GOLDOUNCE() As String
            Get
                Return ResourceManager.GetString("GOLDOUNCE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GOLDOUNCEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("GOLDOUNCEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROSSSALES() As String
            Get
                Return ResourceManager.GetString("GROSSSALES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROSSSALES1() As String
            Get
                Return ResourceManager.GetString("GROSSSALES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROSSSALES2() As String
            Get
                Return ResourceManager.GetString("GROSSSALES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROSSSALES3() As String
            Get
                Return ResourceManager.GetString("GROSSSALES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUP() As String
            Get
                Return ResourceManager.GetString("GROUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUP1() As String
            Get
                Return ResourceManager.GetString("GROUP1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUP2() As String
            Get
                Return ResourceManager.GetString("GROUP2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUP3() As String
            Get
                Return ResourceManager.GetString("GROUP3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUP4() As String
            Get
                Return ResourceManager.GetString("GROUP4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUPALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("GROUPALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUPBYCLIENTS() As String
            Get
                Return ResourceManager.GetString("GROUPBYCLIENTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUPBYSUPPLIERS() As String
            Get
                Return ResourceManager.GetString("GROUPBYSUPPLIERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUPCANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("GROUPCANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUPCANNOTBEEMPTY1() As String
            Get
                Return ResourceManager.GetString("GROUPCANNOTBEEMPTY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUPS() As String
            Get
                Return ResourceManager.GetString("GROUPS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HAIRCONDITION() As String
            Get
                Return ResourceManager.GetString("HAIRCONDITION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HAIRCONDITION1() As String
            Get
                Return ResourceManager.GetString("HAIRCONDITION1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HAIRREPLACEMENT() As String
            Get
                Return ResourceManager.GetString("HAIRREPLACEMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HAIRREPLACEMENT1() As String
            Get
                Return ResourceManager.GetString("HAIRREPLACEMENT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELP() As String
            Get
                Return ResourceManager.GetString("HELP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME() As String
            Get
                Return ResourceManager.GetString("HELPERNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME_PASSPORT_() As String
            Get
                Return ResourceManager.GetString("HELPERNAME/PASSPORT#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME_PASSPORT_1() As String
            Get
                Return ResourceManager.GetString("HELPERNAME/PASSPORT#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME_PASSPORT_2() As String
            Get
                Return ResourceManager.GetString("HELPERNAME/PASSPORT#2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME_PASSPORT_3() As String
            Get
                Return ResourceManager.GetString("HELPERNAME/PASSPORT#3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME1() As String
            Get
                Return ResourceManager.GetString("HELPERNAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME10() As String
            Get
                Return ResourceManager.GetString("HELPERNAME10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME11() As String
            Get
                Return ResourceManager.GetString("HELPERNAME11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME12() As String
            Get
                Return ResourceManager.GetString("HELPERNAME12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME13() As String
            Get
                Return ResourceManager.GetString("HELPERNAME13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME14() As String
            Get
                Return ResourceManager.GetString("HELPERNAME14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME15() As String
            Get
                Return ResourceManager.GetString("HELPERNAME15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME2() As String
            Get
                Return ResourceManager.GetString("HELPERNAME2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME3() As String
            Get
                Return ResourceManager.GetString("HELPERNAME3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME4() As String
            Get
                Return ResourceManager.GetString("HELPERNAME4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME5() As String
            Get
                Return ResourceManager.GetString("HELPERNAME5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME6() As String
            Get
                Return ResourceManager.GetString("HELPERNAME6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME7() As String
            Get
                Return ResourceManager.GetString("HELPERNAME7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME8() As String
            Get
                Return ResourceManager.GetString("HELPERNAME8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERNAME9() As String
            Get
                Return ResourceManager.GetString("HELPERNAME9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPEROPERATIONS() As String
            Get
                Return ResourceManager.GetString("HELPEROPERATIONS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPEROPERATIONS1() As String
            Get
                Return ResourceManager.GetString("HELPEROPERATIONS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPEROPERATIONS2() As String
            Get
                Return ResourceManager.GetString("HELPEROPERATIONS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPEROPERATIONS3() As String
            Get
                Return ResourceManager.GetString("HELPEROPERATIONS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERPROFILE() As String
            Get
                Return ResourceManager.GetString("HELPERPROFILE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERPROFILE1() As String
            Get
                Return ResourceManager.GetString("HELPERPROFILE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERPROFILE2() As String
            Get
                Return ResourceManager.GetString("HELPERPROFILE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERPROFILE3() As String
            Get
                Return ResourceManager.GetString("HELPERPROFILE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERS() As String
            Get
                Return ResourceManager.GetString("HELPERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERSELECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("HELPERSELECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERSHOULDBESELECTEDANDSAVED() As String
            Get
                Return ResourceManager.GetString("HELPERSHOULDBESELECTEDANDSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERSHOULDBESELECTEDANDSAVED1() As String
            Get
                Return ResourceManager.GetString("HELPERSHOULDBESELECTEDANDSAVED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERSHOULDBESELECTEDANDSAVED2() As String
            Get
                Return ResourceManager.GetString("HELPERSHOULDBESELECTEDANDSAVED2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERSHOULDBESELECTEDANDSAVED3() As String
            Get
                Return ResourceManager.GetString("HELPERSHOULDBESELECTEDANDSAVED3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERSHOULDBESELECTEDANDSAVED4() As String
            Get
                Return ResourceManager.GetString("HELPERSHOULDBESELECTEDANDSAVED4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERSOPERATIONS() As String
            Get
                Return ResourceManager.GetString("HELPERSOPERATIONS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERSREPORTS() As String
            Get
                Return ResourceManager.GetString("HELPERSREPORTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERSTATUSISMANDATORY() As String
            Get
                Return ResourceManager.GetString("HELPERSTATUSISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERSUCCESSFULLYSAVED() As String
            Get
                Return ResourceManager.GetString("HELPERSUCCESSFULLYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HELPERSUCCESSFULLYUPDATED() As String
            Get
                Return ResourceManager.GetString("HELPERSUCCESSFULLYUPDATED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HIGHLIGHTNO() As String
            Get
                Return ResourceManager.GetString("HIGHLIGHTNO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HIGHLIGHTSALES() As String
            Get
                Return ResourceManager.GetString("HIGHLIGHTSALES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HIGHLIGHTYES() As String
            Get
                Return ResourceManager.GetString("HIGHLIGHTYES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ID() As String
            Get
                Return ResourceManager.GetString("ID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMAGE() As String
            Get
                Return ResourceManager.GetString("IMAGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMAGE1() As String
            Get
                Return ResourceManager.GetString("IMAGE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMAGE2() As String
            Get
                Return ResourceManager.GetString("IMAGE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMAGE3() As String
            Get
                Return ResourceManager.GetString("IMAGE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMAGE4() As String
            Get
                Return ResourceManager.GetString("IMAGE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMAGE5() As String
            Get
                Return ResourceManager.GetString("IMAGE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMAGEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("IMAGEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORT() As String
            Get
                Return ResourceManager.GetString("IMPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORTCLIENTSFROMCSV() As String
            Get
                Return ResourceManager.GetString("IMPORTCLIENTSFROMCSV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORTDATAFROMBACKUP() As String
            Get
                Return ResourceManager.GetString("IMPORTDATAFROMBACKUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORTDATAFROMBACKUP1() As String
            Get
                Return ResourceManager.GetString("IMPORTDATAFROMBACKUP1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORTFROMCSV() As String
            Get
                Return ResourceManager.GetString("IMPORTFROMCSV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORTFROMEXCEL() As String
            Get
                Return ResourceManager.GetString("IMPORTFROMEXCEL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORTOTHERCONTACTSFROMCSVFILE() As String
            Get
                Return ResourceManager.GetString("IMPORTOTHERCONTACTSFROMCSVFILE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORTSTOCK() As String
            Get
                Return ResourceManager.GetString("IMPORTSTOCK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORTSTOCK1() As String
            Get
                Return ResourceManager.GetString("IMPORTSTOCK1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORTSTOCKDATAFROMCSVFILE() As String
            Get
                Return ResourceManager.GetString("IMPORTSTOCKDATAFROMCSVFILE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORTSTOCKFROMCSVTEMPLATE1() As String
            Get
                Return ResourceManager.GetString("IMPORTSTOCKFROMCSVTEMPLATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMPORTSTOCKFROMCSVTEMPLATE2() As String
            Get
                Return ResourceManager.GetString("IMPORTSTOCKFROMCSVTEMPLATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INCLUDEFEES() As String
            Get
                Return ResourceManager.GetString("INCLUDEFEES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INCORRECTKEYPROVIDED() As String
            Get
                Return ResourceManager.GetString("INCORRECTKEYPROVIDED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INCORRECTPASSWORD_() As String
            Get
                Return ResourceManager.GetString("INCORRECTPASSWORD!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INSURANCE() As String
            Get
                Return ResourceManager.GetString("INSURANCE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDACCESSCODE() As String
            Get
                Return ResourceManager.GetString("INVALIDACCESSCODE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDACCESSCODE1() As String
            Get
                Return ResourceManager.GetString("INVALIDACCESSCODE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDACCESSCODE2() As String
            Get
                Return ResourceManager.GetString("INVALIDACCESSCODE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDADMINCODE() As String
            Get
                Return ResourceManager.GetString("INVALIDADMINCODE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDDBVERSION() As String
            Get
                Return ResourceManager.GetString("INVALIDDBVERSION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDMOBILENUMBERENTERED() As String
            Get
                Return ResourceManager.GetString("INVALIDMOBILENUMBERENTERED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDMOBILENUMBERENTERED_SMSWILLNOTBESENT() As String
            Get
                Return ResourceManager.GetString("INVALIDMOBILENUMBERENTERED,SMSWILLNOTBESENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDMOBILENUMBERENTERED1() As String
            Get
                Return ResourceManager.GetString("INVALIDMOBILENUMBERENTERED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDMOBILENUMBERENTERED2() As String
            Get
                Return ResourceManager.GetString("INVALIDMOBILENUMBERENTERED2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDMOBILENUMBERENTERED3() As String
            Get
                Return ResourceManager.GetString("INVALIDMOBILENUMBERENTERED3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDSTOCKITEM() As String
            Get
                Return ResourceManager.GetString("INVALIDSTOCKITEM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVALIDSTOCKITEM1() As String
            Get
                Return ResourceManager.GetString("INVALIDSTOCKITEM1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVENTORYVALIDATION() As String
            Get
                Return ResourceManager.GetString("INVENTORYVALIDATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVENTORYVALIDATIONRESETSUCCESSFULLYDONE_() As String
            Get
                Return ResourceManager.GetString("INVENTORYVALIDATIONRESETSUCCESSFULLYDONE.", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVOICE_() As String
            Get
                Return ResourceManager.GetString("INVOICE#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVOICE__CLIENT_ORBARCODEAREMANDATORY() As String
            Get
                Return ResourceManager.GetString("INVOICE#,CLIENT,ORBARCODEAREMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVOICE_1() As String
            Get
                Return ResourceManager.GetString("INVOICE#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVOICE_2() As String
            Get
                Return ResourceManager.GetString("INVOICE#2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVOICE_3() As String
            Get
                Return ResourceManager.GetString("INVOICE#3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVOICEDISC_() As String
            Get
                Return ResourceManager.GetString("INVOICEDISC%", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVOICEDISPLAY() As String
            Get
                Return ResourceManager.GetString("INVOICEDISPLAY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVOICENUMBER() As String
            Get
                Return ResourceManager.GetString("INVOICENUMBER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVOICEPRINTCOUNT() As String
            Get
                Return ResourceManager.GetString("INVOICEPRINTCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property INVOICETOTAL_() As String
            Get
                Return ResourceManager.GetString("INVOICETOTAL:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("ITEMALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMALREADYEXISTS_1() As String
            Get
                Return ResourceManager.GetString("ITEMALREADYEXISTS!1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMALREADYEXISTS_2() As String
            Get
                Return ResourceManager.GetString("ITEMALREADYEXISTS!2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMALREADYEXISTS_3() As String
            Get
                Return ResourceManager.GetString("ITEMALREADYEXISTS!3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMALREADYEXISTS_4() As String
            Get
                Return ResourceManager.GetString("ITEMALREADYEXISTS!4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMCREATIONDATE() As String
            Get
                Return ResourceManager.GetString("ITEMCREATIONDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMCREATIONDATE1() As String
            Get
                Return ResourceManager.GetString("ITEMCREATIONDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMCREATIONDATE2() As String
            Get
                Return ResourceManager.GetString("ITEMCREATIONDATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDATE() As String
            Get
                Return ResourceManager.GetString("ITEMDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDELIVEREDSUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("ITEMDELIVEREDSUCCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDESCRIPTION() As String
            Get
                Return ResourceManager.GetString("ITEMDESCRIPTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDISCOUNT() As String
            Get
                Return ResourceManager.GetString("ITEMDISCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDISCOUNT1() As String
            Get
                Return ResourceManager.GetString("ITEMDISCOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDISCOUNT2() As String
            Get
                Return ResourceManager.GetString("ITEMDISCOUNT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDISCOUNT3() As String
            Get
                Return ResourceManager.GetString("ITEMDISCOUNT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDISCOUNT4() As String
            Get
                Return ResourceManager.GetString("ITEMDISCOUNT4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDISCOUNT5() As String
            Get
                Return ResourceManager.GetString("ITEMDISCOUNT5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDISCOUNT6() As String
            Get
                Return ResourceManager.GetString("ITEMDISCOUNT6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDISCOUNT7() As String
            Get
                Return ResourceManager.GetString("ITEMDISCOUNT7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMDOENS_TEXIST() As String
            Get
                Return ResourceManager.GetString("ITEMDOENS'TEXIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMENTRYDATE() As String
            Get
                Return ResourceManager.GetString("ITEMENTRYDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMENTRYDATE1() As String
            Get
                Return ResourceManager.GetString("ITEMENTRYDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMENTRYDATE2() As String
            Get
                Return ResourceManager.GetString("ITEMENTRYDATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMISMANDATORY() As String
            Get
                Return ResourceManager.GetString("ITEMISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMISNOTAGOLDITEMORITDOENS_TEXIST() As String
            Get
                Return ResourceManager.GetString("ITEMISNOTAGOLDITEMORITDOENS'TEXIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMRETURNEDSUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("ITEMRETURNEDSUCCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMSMOVEDTOSTOCK() As String
            Get
                Return ResourceManager.GetString("ITEMSMOVEDTOSTOCK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMWEIGHTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("ITEMWEIGHTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ITEMWEIGHTISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("ITEMWEIGHTISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KEY1() As String
            Get
                Return ResourceManager.GetString("KEY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KEY1ISMANDATORY() As String
            Get
                Return ResourceManager.GetString("KEY1ISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KEY2() As String
            Get
                Return ResourceManager.GetString("KEY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property KEY2ISMANDATORY() As String
            Get
                Return ResourceManager.GetString("KEY2ISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LABELCONTROL1() As String
            Get
                Return ResourceManager.GetString("LABELCONTROL1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LANDTRANSPORT() As String
            Get
                Return ResourceManager.GetString("LANDTRANSPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LANGUAGES() As String
            Get
                Return ResourceManager.GetString("LANGUAGES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LANGUAGES1() As String
            Get
                Return ResourceManager.GetString("LANGUAGES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LANGUAGES2() As String
            Get
                Return ResourceManager.GetString("LANGUAGES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LANGUAGES3() As String
            Get
                Return ResourceManager.GetString("LANGUAGES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LAST1YEARSALES() As String
            Get
                Return ResourceManager.GetString("LAST1YEARSALES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LAST1YEARSALES1() As String
            Get
                Return ResourceManager.GetString("LAST1YEARSALES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LAST3MONTHSSALES() As String
            Get
                Return ResourceManager.GetString("LAST3MONTHSSALES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LAST3MONTHSSALES1() As String
            Get
                Return ResourceManager.GetString("LAST3MONTHSSALES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LAST5ORDEREDSERVICES() As String
            Get
                Return ResourceManager.GetString("LAST5ORDEREDSERVICES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LAST6MONTHSSALES() As String
            Get
                Return ResourceManager.GetString("LAST6MONTHSSALES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LAST6MONTHSSALES1() As String
            Get
                Return ResourceManager.GetString("LAST6MONTHSSALES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LASTMODIFIED_() As String
            Get
                Return ResourceManager.GetString("LASTMODIFIED:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LASTMODIFIED_1() As String
            Get
                Return ResourceManager.GetString("LASTMODIFIED:1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LASTORDEREDSERVICES() As String
            Get
                Return ResourceManager.GetString("LASTORDEREDSERVICES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LASTTRANSACTION() As String
            Get
                Return ResourceManager.GetString("LASTTRANSACTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBP() As String
            Get
                Return ResourceManager.GetString("LBP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBP__EURBUYING() As String
            Get
                Return ResourceManager.GetString("LBP >EURBUYING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBP__EURSELLING() As String
            Get
                Return ResourceManager.GetString("LBP >EURSELLING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBP__USDBUYING() As String
            Get
                Return ResourceManager.GetString("LBP >USDBUYING", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

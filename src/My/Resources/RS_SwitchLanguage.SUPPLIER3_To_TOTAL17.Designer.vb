Namespace My.Resources

    Friend Partial Class RS_SwitchLanguage

        Friend Shared ReadOnly Property SUPPLIER3() As String
            Get
                Return ResourceManager.GetString("SUPPLIER3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIER4() As String
            Get
                Return ResourceManager.GetString("SUPPLIER4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIER5() As String
            Get
                Return ResourceManager.GetString("SUPPLIER5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIER6() As String
            Get
                Return ResourceManager.GetString("SUPPLIER6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIER7() As String
            Get
                Return ResourceManager.GetString("SUPPLIER7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIER8() As String
            Get
                Return ResourceManager.GetString("SUPPLIER8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIER9() As String
            Get
                Return ResourceManager.GetString("SUPPLIER9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERADJUSTMENT() As String
            Get
                Return ResourceManager.GetString("SUPPLIERADJUSTMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERALREADYEXISTS() As String
            Get
                Return ResourceManager.GetString("SUPPLIERALREADYEXISTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERCHARGE() As String
            Get
                Return ResourceManager.GetString("SUPPLIERCHARGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERCHARGE1() As String
            Get
                Return ResourceManager.GetString("SUPPLIERCHARGE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERINV_() As String
            Get
                Return ResourceManager.GetString("SUPPLIERINV#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERINVOICE_() As String
            Get
                Return ResourceManager.GetString("SUPPLIERINVOICE#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SUPPLIERISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("SUPPLIERISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERISMANDATORY10() As String
            Get
                Return ResourceManager.GetString("SUPPLIERISMANDATORY10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("SUPPLIERISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("SUPPLIERISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("SUPPLIERISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("SUPPLIERISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("SUPPLIERISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERISMANDATORY7() As String
            Get
                Return ResourceManager.GetString("SUPPLIERISMANDATORY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERISMANDATORY8() As String
            Get
                Return ResourceManager.GetString("SUPPLIERISMANDATORY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERISMANDATORY9() As String
            Get
                Return ResourceManager.GetString("SUPPLIERISMANDATORY9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERS_ACCOUNTS() As String
            Get
                Return ResourceManager.GetString("SUPPLIERS/ACCOUNTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERS_ACCOUNTS1() As String
            Get
                Return ResourceManager.GetString("SUPPLIERS/ACCOUNTS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERSPURCHASES() As String
            Get
                Return ResourceManager.GetString("SUPPLIERSPURCHASES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERSPURCHASES1() As String
            Get
                Return ResourceManager.GetString("SUPPLIERSPURCHASES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERSUCCESSFULLYDELETED() As String
            Get
                Return ResourceManager.GetString("SUPPLIERSUCCESSFULLYDELETED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERSUCCESSFULLYSAVED() As String
            Get
                Return ResourceManager.GetString("SUPPLIERSUCCESSFULLYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERSUCCESSFULLYUPDATED() As String
            Get
                Return ResourceManager.GetString("SUPPLIERSUCCESSFULLYUPDATED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERSUSD() As String
            Get
                Return ResourceManager.GetString("SUPPLIERSUSD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIERSUSD1() As String
            Get
                Return ResourceManager.GetString("SUPPLIERSUSD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SWITCHCOUNTER() As String
            Get
                Return ResourceManager.GetString("SWITCHCOUNTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SWITCHLANGUAGE() As String
            Get
                Return ResourceManager.GetString("SWITCHLANGUAGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SWITCHUSER() As String
            Get
                Return ResourceManager.GetString("SWITCHUSER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCAPP() As String
            Get
                Return ResourceManager.GetString("SYNCAPP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYNCAPP1() As String
            Get
                Return ResourceManager.GetString("SYNCAPP1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SYSTEMWILLSTOPINWHILETOPERFORMTHEUPDATE_() As String
            Get
                Return ResourceManager.GetString("SYSTEMWILLSTOPINWHILETOPERFORMTHEUPDATE!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T1() As String
            Get
                Return ResourceManager.GetString("T1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T11() As String
            Get
                Return ResourceManager.GetString("T11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2() As String
            Get
                Return ResourceManager.GetString("T2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T21() As String
            Get
                Return ResourceManager.GetString("T21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T3() As String
            Get
                Return ResourceManager.GetString("T3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T31() As String
            Get
                Return ResourceManager.GetString("T31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4() As String
            Get
                Return ResourceManager.GetString("T4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T41() As String
            Get
                Return ResourceManager.GetString("T41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5() As String
            Get
                Return ResourceManager.GetString("T5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T51() As String
            Get
                Return ResourceManager.GetString("T51", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T6() As String
            Get
                Return ResourceManager.GetString("T6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T61() As String
            Get
                Return ResourceManager.GetString("T61", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TAG1DIRECTORY() As String
            Get
                Return ResourceManager.GetString("TAG1DIRECTORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TAG1DIRECTORY1() As String
            Get
                Return ResourceManager.GetString("TAG1DIRECTORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TAG2DIRECTORY() As String
            Get
                Return ResourceManager.GetString("TAG2DIRECTORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TAG2DIRECTORY1() As String
            Get
                Return ResourceManager.GetString("TAG2DIRECTORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TAG3DIRECTORY() As String
            Get
                Return ResourceManager.GetString("TAG3DIRECTORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TAG3DIRECTORY1() As String
            Get
                Return ResourceManager.GetString("TAG3DIRECTORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TARGETCLIENTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("TARGETCLIENTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TARGETCLIENTISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("TARGETCLIENTISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TARGETDIRECTORY() As String
            Get
                Return ResourceManager.GetString("TARGETDIRECTORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TARGETQTYISMANDATORY() As String
            Get
                Return ResourceManager.GetString("TARGETQTYISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TARGETWAREHOUSE() As String
            Get
                Return ResourceManager.GetString("TARGETWAREHOUSE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TASKSTATUS() As String
            Get
                Return ResourceManager.GetString("TASKSTATUS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TASKSUCCESSFULLYSAVED() As String
            Get
                Return ResourceManager.GetString("TASKSUCCESSFULLYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TAXESSUCCESSFULLYUPDATED() As String
            Get
                Return ResourceManager.GetString("TAXESSUCCESSFULLYUPDATED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TAXESSUCCESSFULLYUPDATED1() As String
            Get
                Return ResourceManager.GetString("TAXESSUCCESSFULLYUPDATED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TENTATIVE() As String
            Get
                Return ResourceManager.GetString("TENTATIVE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TENTATIVE1() As String
            Get
                Return ResourceManager.GetString("TENTATIVE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TENTATIVE2() As String
            Get
                Return ResourceManager.GetString("TENTATIVE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TENTATIVE3() As String
            Get
                Return ResourceManager.GetString("TENTATIVE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTMOBILE_() As String
            Get
                Return ResourceManager.GetString("TESTMOBILE#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTMOBILE_1() As String
            Get
                Return ResourceManager.GetString("TESTMOBILE#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTMOBILE_2() As String
            Get
                Return ResourceManager.GetString("TESTMOBILE#2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTMOBILE_3() As String
            Get
                Return ResourceManager.GetString("TESTMOBILE#3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTMOBILENUMBERISMANDATORY() As String
            Get
                Return ResourceManager.GetString("TESTMOBILENUMBERISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTMOBILENUMBERISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("TESTMOBILENUMBERISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTMOBILENUMBERISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("TESTMOBILENUMBERISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTMOBILENUMBERISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("TESTMOBILENUMBERISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTNEWREPORTSAMPLE() As String
            Get
                Return ResourceManager.GetString("TESTNEWREPORTSAMPLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTSMS() As String
            Get
                Return ResourceManager.GetString("TESTSMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTSMS1() As String
            Get
                Return ResourceManager.GetString("TESTSMS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTSMS2() As String
            Get
                Return ResourceManager.GetString("TESTSMS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTSMS3() As String
            Get
                Return ResourceManager.GetString("TESTSMS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TESTSMS4() As String
            Get
                Return ResourceManager.GetString("TESTSMS4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TEXT() As String
            Get
                Return ResourceManager.GetString("TEXT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TEXT1() As String
            Get
                Return ResourceManager.GetString("TEXT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TEXT2() As String
            Get
                Return ResourceManager.GetString("TEXT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TEXT3() As String
            Get
                Return ResourceManager.GetString("TEXT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TEXT4() As String
            Get
                Return ResourceManager.GetString("TEXT4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TEXT5() As String
            Get
                Return ResourceManager.GetString("TEXT5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TEXTONSCREEN() As String
            Get
                Return ResourceManager.GetString("TEXTONSCREEN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TEXTSIZE() As String
            Get
                Return ResourceManager.GetString("TEXTSIZE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THANKYOUSMS() As String
            Get
                Return ResourceManager.GetString("THANKYOUSMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPIST() As String
            Get
                Return ResourceManager.GetString("THERAPIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPIST1() As String
            Get
                Return ResourceManager.GetString("THERAPIST1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPIST2() As String
            Get
                Return ResourceManager.GetString("THERAPIST2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPIST3() As String
            Get
                Return ResourceManager.GetString("THERAPIST3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPIST4() As String
            Get
                Return ResourceManager.GetString("THERAPIST4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPIST5() As String
            Get
                Return ResourceManager.GetString("THERAPIST5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("THERAPISTALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTISALREADYOCCUPIEDATTHISTIMERANGE() As String
            Get
                Return ResourceManager.GetString("THERAPISTISALREADYOCCUPIEDATTHISTIMERANGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTISALREADYOCCUPIEDATTHISTIMERANGE1() As String
            Get
                Return ResourceManager.GetString("THERAPISTISALREADYOCCUPIEDATTHISTIMERANGE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("THERAPISTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTISNOTAVAILABLEATTHISTIME() As String
            Get
                Return ResourceManager.GetString("THERAPISTISNOTAVAILABLEATTHISTIME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTNAME() As String
            Get
                Return ResourceManager.GetString("THERAPISTNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTNAME1() As String
            Get
                Return ResourceManager.GetString("THERAPISTNAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTNAME2() As String
            Get
                Return ResourceManager.GetString("THERAPISTNAME2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTNAME3() As String
            Get
                Return ResourceManager.GetString("THERAPISTNAME3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTNAMEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("THERAPISTNAMEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTNAMEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("THERAPISTNAMEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTNOTAVAILABLE() As String
            Get
                Return ResourceManager.GetString("THERAPISTNOTAVAILABLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTSCHEDULE() As String
            Get
                Return ResourceManager.GetString("THERAPISTSCHEDULE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTSCHEDULE1() As String
            Get
                Return ResourceManager.GetString("THERAPISTSCHEDULE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTSCHEDULEISALREADYSETFORTHISDATE() As String
            Get
                Return ResourceManager.GetString("THERAPISTSCHEDULEISALREADYSETFORTHISDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTSCHEDULEISALREADYSETFORTHISDATE1() As String
            Get
                Return ResourceManager.GetString("THERAPISTSCHEDULEISALREADYSETFORTHISDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTSELECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("THERAPISTSELECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTSELECTIONISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("THERAPISTSELECTIONISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTSELECTIONISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("THERAPISTSELECTIONISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTSELECTIONISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("THERAPISTSELECTIONISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTSELECTIONISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("THERAPISTSELECTIONISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTSELECTIONISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("THERAPISTSELECTIONISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPISTSELECTIONISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("THERAPISTSELECTIONISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPSITISMANDATORY() As String
            Get
                Return ResourceManager.GetString("THERAPSITISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPSITISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("THERAPSITISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPSITSELECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("THERAPSITSELECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THERAPSITSELECTIONISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("THERAPSITSELECTIONISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THEREARENORETURNEDITEMS_() As String
            Get
                Return ResourceManager.GetString("THEREARENORETURNEDITEMS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THEREARENORETURNEDITEMS_1() As String
            Get
                Return ResourceManager.GetString("THEREARENORETURNEDITEMS!1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THEREARENORETURNEDITEMS_2() As String
            Get
                Return ResourceManager.GetString("THEREARENORETURNEDITEMS!2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THEREARENORETURNEDITEMS_3() As String
            Get
                Return ResourceManager.GetString("THEREARENORETURNEDITEMS!3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THEREARENORETURNEDITEMS_4() As String
            Get
                Return ResourceManager.GetString("THEREARENORETURNEDITEMS!4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THEREARENORETURNEDITEMS_5() As String
            Get
                Return ResourceManager.GetString("THEREARENORETURNEDITEMS!5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THEREISNOTENOUGHQTYINTHESTOCK() As String
            Get
                Return ResourceManager.GetString("THEREISNOTENOUGHQTYINTHESTOCK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THEREISNOTENOUGHQTYINTHESTOCK1() As String
            Get
                Return ResourceManager.GetString("THEREISNOTENOUGHQTYINTHESTOCK1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THEREISNOTENOUGHQTYINTHESTOCK2() As String
            Get
                Return ResourceManager.GetString("THEREISNOTENOUGHQTYINTHESTOCK2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THEREISNOTENOUGHQTYINTHESTOCK3() As String
            Get
                Return ResourceManager.GetString("THEREISNOTENOUGHQTYINTHESTOCK3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THRESHOLDS() As String
            Get
                Return ResourceManager.GetString("THRESHOLDS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property THUMBNAIL_() As String
            Get
                Return ResourceManager.GetString("THUMBNAIL:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO1() As String
            Get
                Return ResourceManager.GetString("TO1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO10() As String
            Get
                Return ResourceManager.GetString("TO10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO11() As String
            Get
                Return ResourceManager.GetString("TO11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO12() As String
            Get
                Return ResourceManager.GetString("TO12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO13() As String
            Get
                Return ResourceManager.GetString("TO13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO14() As String
            Get
                Return ResourceManager.GetString("TO14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO15() As String
            Get
                Return ResourceManager.GetString("TO15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO16() As String
            Get
                Return ResourceManager.GetString("TO16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO17() As String
            Get
                Return ResourceManager.GetString("TO17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO18() As String
            Get
                Return ResourceManager.GetString("TO18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO19() As String
            Get
                Return ResourceManager.GetString("TO19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO2() As String
            Get
                Return ResourceManager.GetString("TO2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO20() As String
            Get
                Return ResourceManager.GetString("TO20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO21() As String
            Get
                Return ResourceManager.GetString("TO21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO22() As String
            Get
                Return ResourceManager.GetString("TO22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO23() As String
            Get
                Return ResourceManager.GetString("TO23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO24() As String
            Get
                Return ResourceManager.GetString("TO24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO25() As String
            Get
                Return ResourceManager.GetString("TO25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO26() As String
            Get
                Return ResourceManager.GetString("TO26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO27() As String
            Get
                Return ResourceManager.GetString("TO27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO28() As String
            Get
                Return ResourceManager.GetString("TO28", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO29() As String
            Get
                Return ResourceManager.GetString("TO29", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO3() As String
            Get
                Return ResourceManager.GetString("TO3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO30() As String
            Get
                Return ResourceManager.GetString("TO30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO31() As String
            Get
                Return ResourceManager.GetString("TO31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO32() As String
            Get
                Return ResourceManager.GetString("TO32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO33() As String
            Get
                Return ResourceManager.GetString("TO33", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO34() As String
            Get
                Return ResourceManager.GetString("TO34", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO35() As String
            Get
                Return ResourceManager.GetString("TO35", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO36() As String
            Get
                Return ResourceManager.GetString("TO36", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO37() As String
            Get
                Return ResourceManager.GetString("TO37", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO38() As String
            Get
                Return ResourceManager.GetString("TO38", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO39() As String
            Get
                Return ResourceManager.GetString("TO39", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO4() As String
            Get
                Return ResourceManager.GetString("TO4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO40() As String
            Get
                Return ResourceManager.GetString("TO40", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO41() As String
            Get
                Return ResourceManager.GetString("TO41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO42() As String
            Get
                Return ResourceManager.GetString("TO42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO43() As String
            Get
                Return ResourceManager.GetString("TO43", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO44() As String
            Get
                Return ResourceManager.GetString("TO44", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO45() As String
            Get
                Return ResourceManager.GetString("TO45", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO46() As String
            Get
                Return ResourceManager.GetString("TO46", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO47() As String
            Get
                Return ResourceManager.GetString("TO47", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO48() As String
            Get
                Return ResourceManager.GetString("TO48", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO49() As String
            Get
                Return ResourceManager.GetString("TO49", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO5() As String
            Get
                Return ResourceManager.GetString("TO5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO50() As String
            Get
                Return ResourceManager.GetString("TO50", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO51() As String
            Get
                Return ResourceManager.GetString("TO51", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO52() As String
            Get
                Return ResourceManager.GetString("TO52", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO53() As String
            Get
                Return ResourceManager.GetString("TO53", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO54() As String
            Get
                Return ResourceManager.GetString("TO54", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO6() As String
            Get
                Return ResourceManager.GetString("TO6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO7() As String
            Get
                Return ResourceManager.GetString("TO7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO8() As String
            Get
                Return ResourceManager.GetString("TO8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TO9() As String
            Get
                Return ResourceManager.GetString("TO9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOCLIENT() As String
            Get
                Return ResourceManager.GetString("TOCLIENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOCLIENTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("TOCLIENTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TODATE() As String
            Get
                Return ResourceManager.GetString("TODATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TODATE1() As String
            Get
                Return ResourceManager.GetString("TODATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TODATE2() As String
            Get
                Return ResourceManager.GetString("TODATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TODATE3() As String
            Get
                Return ResourceManager.GetString("TODATE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TODATE4() As String
            Get
                Return ResourceManager.GetString("TODATE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TODATE5() As String
            Get
                Return ResourceManager.GetString("TODATE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TODATE6() As String
            Get
                Return ResourceManager.GetString("TODATE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TODATE7() As String
            Get
                Return ResourceManager.GetString("TODATE7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TODATE8() As String
            Get
                Return ResourceManager.GetString("TODATE8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TODAY() As String
            Get
                Return ResourceManager.GetString("TODAY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TODAY_SAPPTS_() As String
            Get
                Return ResourceManager.GetString("TODAY'SAPPTS:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOGGLESWITCH() As String
            Get
                Return ResourceManager.GetString("TOGGLESWITCH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOGGLESWITCH1() As String
            Get
                Return ResourceManager.GetString("TOGGLESWITCH1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOOLS() As String
            Get
                Return ResourceManager.GetString("TOOLS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOP10CLIENTS() As String
            Get
                Return ResourceManager.GetString("TOP10CLIENTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOP10CLIENTS1() As String
            Get
                Return ResourceManager.GetString("TOP10CLIENTS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOPSERVICES() As String
            Get
                Return ResourceManager.GetString("TOPSERVICES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOPSERVICES1() As String
            Get
                Return ResourceManager.GetString("TOPSERVICES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL() As String
            Get
                Return ResourceManager.GetString("TOTAL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL_() As String
            Get
                Return ResourceManager.GetString("TOTAL#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL1() As String
            Get
                Return ResourceManager.GetString("TOTAL1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL10() As String
            Get
                Return ResourceManager.GetString("TOTAL10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL11() As String
            Get
                Return ResourceManager.GetString("TOTAL11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL12() As String
            Get
                Return ResourceManager.GetString("TOTAL12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL13() As String
            Get
                Return ResourceManager.GetString("TOTAL13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL14() As String
            Get
                Return ResourceManager.GetString("TOTAL14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL15() As String
            Get
                Return ResourceManager.GetString("TOTAL15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL16() As String
            Get
                Return ResourceManager.GetString("TOTAL16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL17() As String
            Get
                Return ResourceManager.GetString("TOTAL17", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

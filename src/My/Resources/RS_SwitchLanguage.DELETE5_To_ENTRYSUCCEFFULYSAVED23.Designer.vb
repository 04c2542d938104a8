Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property DELETE5() As String
            Get
                Return ResourceManager.GetString("DELETE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETE6() As String
            Get
                Return ResourceManager.GetString("DELETE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETE7() As String
            Get
                Return ResourceManager.GetString("DELETE7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETE8() As String
            Get
                Return ResourceManager.GetString("DELETE8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETE9() As String
            Get
                Return ResourceManager.GetString("DELETE9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEATTACHMENT() As String
            Get
                Return ResourceManager.GetString("DELETEATTACHMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEATTACHMENT1() As String
            Get
                Return ResourceManager.GetString("DELETEATTACHMENT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEDSUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("DELETEDSUCCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEDSUCCESSFULLY1() As String
            Get
                Return ResourceManager.GetString("DELETEDSUCCESSFULLY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEDSUCCESSFULLY2() As String
            Get
                Return ResourceManager.GetString("DELETEDSUCCESSFULLY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEDSUCCESSFULLY3() As String
            Get
                Return ResourceManager.GetString("DELETEDSUCCESSFULLY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEDSUCCESSFULLY4() As String
            Get
                Return ResourceManager.GetString("DELETEDSUCCESSFULLY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEDSUCCESSFULLY5() As String
            Get
                Return ResourceManager.GetString("DELETEDSUCCESSFULLY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEDSUCCESSFULLY6() As String
            Get
                Return ResourceManager.GetString("DELETEDSUCCESSFULLY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEITEM() As String
            Get
                Return ResourceManager.GetString("DELETEITEM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEITEM1() As String
            Get
                Return ResourceManager.GetString("DELETEITEM1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEITEM2() As String
            Get
                Return ResourceManager.GetString("DELETEITEM2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETEITEM3() As String
            Get
                Return ResourceManager.GetString("DELETEITEM3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELETETASK() As String
            Get
                Return ResourceManager.GetString("DELETETASK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELIVEREDBY() As String
            Get
                Return ResourceManager.GetString("DELIVEREDBY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELIVEREDTO() As String
            Get
                Return ResourceManager.GetString("DELIVEREDTO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELIVEREDTOISMANDATORY() As String
            Get
                Return ResourceManager.GetString("DELIVEREDTOISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELIVERYDATETIME() As String
            Get
                Return ResourceManager.GetString("DELIVERYDATETIME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DELIVERYSTATUS() As String
            Get
                Return ResourceManager.GetString("DELIVERYSTATUS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DEPARTALDATE() As String
            Get
                Return ResourceManager.GetString("DEPARTALDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DEPARTALDATE1() As String
            Get
                Return ResourceManager.GetString("DEPARTALDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DEPARTALDATE2() As String
            Get
                Return ResourceManager.GetString("DEPARTALDATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DEPARTALDATE3() As String
            Get
                Return ResourceManager.GetString("DEPARTALDATE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DEPARTED() As String
            Get
                Return ResourceManager.GetString("DEPARTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DEPARTED1() As String
            Get
                Return ResourceManager.GetString("DEPARTED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DEPARTED2() As String
            Get
                Return ResourceManager.GetString("DEPARTED2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DEPARTED3() As String
            Get
                Return ResourceManager.GetString("DEPARTED3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION_REMARKS() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION/REMARKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION_REMARKS1() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION/REMARKS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION1() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION10() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION11() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION12() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION13() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION14() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION15() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION16() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION17() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION18() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION19() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION2() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION20() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION21() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION22() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION23() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION24() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION25() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION26() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION27() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION28() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION28", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION29() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION29", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION3() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION30() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION4() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION5() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION6() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION7() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION8() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTION9() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONALREADYEXISTS_1() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONALREADYEXISTS!1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONCANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONCANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONCANNOTBEEMPTY1() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONCANNOTBEEMPTY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONCANNOTBEEMPTY2() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONCANNOTBEEMPTY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONFILTER() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONFILTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONFILTER1() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONFILTER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONFILTER2() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONFILTER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONFILTER3() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONFILTER3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONFILTER4() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONFILTER4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONFILTER5() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONFILTER5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONFILTER6() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONFILTER6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONFILTER7() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONFILTER7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONFILTER8() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONFILTER8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONISMANDATORY7() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONISMANDATORY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONISMANDATORY8() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONISMANDATORY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONORBARCODEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONORBARCODEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESCRIPTIONORBARCODEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("DESCRIPTIONORBARCODEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESTINATION() As String
            Get
                Return ResourceManager.GetString("DESTINATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DESTINATION1() As String
            Get
                Return ResourceManager.GetString("DESTINATION1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DETAILS() As String
            Get
                Return ResourceManager.GetString("DETAILS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DETAILSAREMANDATORY() As String
            Get
                Return ResourceManager.GetString("DETAILSAREMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DIRECTORY() As String
            Get
                Return ResourceManager.GetString("DIRECTORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DIRECTORY1() As String
            Get
                Return ResourceManager.GetString("DIRECTORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISABLEAPPOINTMENTSERVICELIST() As String
            Get
                Return ResourceManager.GetString("DISABLEAPPOINTMENTSERVICELIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNT() As String
            Get
                Return ResourceManager.GetString("DISCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNT_() As String
            Get
                Return ResourceManager.GetString("DISCOUNT%", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNT1() As String
            Get
                Return ResourceManager.GetString("DISCOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNT2() As String
            Get
                Return ResourceManager.GetString("DISCOUNT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNT3() As String
            Get
                Return ResourceManager.GetString("DISCOUNT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNT4() As String
            Get
                Return ResourceManager.GetString("DISCOUNT4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNT5() As String
            Get
                Return ResourceManager.GetString("DISCOUNT5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNTCANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("DISCOUNTCANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNTCANNOTBEEMPTY1() As String
            Get
                Return ResourceManager.GetString("DISCOUNTCANNOTBEEMPTY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNTEDAMOUNT() As String
            Get
                Return ResourceManager.GetString("DISCOUNTEDAMOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNTS() As String
            Get
                Return ResourceManager.GetString("DISCOUNTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISCOUNTS1() As String
            Get
                Return ResourceManager.GetString("DISCOUNTS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISPLAYONINVOICE() As String
            Get
                Return ResourceManager.GetString("DISPLAYONINVOICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DISPLAYONINVOICE1() As String
            Get
                Return ResourceManager.GetString("DISPLAYONINVOICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOB() As String
            Get
                Return ResourceManager.GetString("DOB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOB1() As String
            Get
                Return ResourceManager.GetString("DOB1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOC_PORTCHG_DO() As String
            Get
                Return ResourceManager.GetString("DOC/PORTCHG/DO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOCUMENTDESCRIPTION() As String
            Get
                Return ResourceManager.GetString("DOCUMENTDESCRIPTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOCUMENTDESCRIPTION1() As String
            Get
                Return ResourceManager.GetString("DOCUMENTDESCRIPTION1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DONE_() As String
            Get
                Return ResourceManager.GetString("DONE!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOUBLESERVICE() As String
            Get
                Return ResourceManager.GetString("DOUBLESERVICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOWNLOADLATESTVERSION() As String
            Get
                Return ResourceManager.GetString("DOWNLOADLATESTVERSION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DOYOUWANTTOPROCEED_() As String
            Get
                Return ResourceManager.GetString("DOYOUWANTTOPROCEED?", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DURATION() As String
            Get
                Return ResourceManager.GetString("DURATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DURATION1() As String
            Get
                Return ResourceManager.GetString("DURATION1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DURATION2() As String
            Get
                Return ResourceManager.GetString("DURATION2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DURATIONCANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("DURATIONCANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DURATIONCANNOTBEEMPTY1() As String
            Get
                Return ResourceManager.GetString("DURATIONCANNOTBEEMPTY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DURATIONCANNOTBEEMPTY2() As String
            Get
                Return ResourceManager.GetString("DURATIONCANNOTBEEMPTY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DURATIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("DURATIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DURATIONISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("DURATIONISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DYNAMICPRINTOUTLAYOUT() As String
            Get
                Return ResourceManager.GetString("DYNAMICPRINTOUTLAYOUT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ELIGIBLEFORDISCOUNT() As String
            Get
                Return ResourceManager.GetString("ELIGIBLEFORDISCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ELIGIBLEFORDISCOUNT1() As String
            Get
                Return ResourceManager.GetString("ELIGIBLEFORDISCOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAIL() As String
            Get
                Return ResourceManager.GetString("EMAIL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAIL1() As String
            Get
                Return ResourceManager.GetString("EMAIL1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAIL2() As String
            Get
                Return ResourceManager.GetString("EMAIL2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAIL3() As String
            Get
                Return ResourceManager.GetString("EMAIL3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAIL4() As String
            Get
                Return ResourceManager.GetString("EMAIL4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAIL5() As String
            Get
                Return ResourceManager.GetString("EMAIL5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAIL6() As String
            Get
                Return ResourceManager.GetString("EMAIL6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAILALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("EMAILALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAILINVOICE() As String
            Get
                Return ResourceManager.GetString("EMAILINVOICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAILINVOICE1() As String
            Get
                Return ResourceManager.GetString("EMAILINVOICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAILISMANDATORY() As String
            Get
                Return ResourceManager.GetString("EMAILISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAILMANAGEMENT() As String
            Get
                Return ResourceManager.GetString("EMAILMANAGEMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAILPASSWORD() As String
            Get
                Return ResourceManager.GetString("EMAILPASSWORD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAILPASSWORD1() As String
            Get
                Return ResourceManager.GetString("EMAILPASSWORD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAILSENTSUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("EMAILSENTSUCCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAILSTATEMENT() As String
            Get
                Return ResourceManager.GetString("EMAILSTATEMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAILUSER() As String
            Get
                Return ResourceManager.GetString("EMAILUSER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMAILUSER1() As String
            Get
                Return ResourceManager.GetString("EMAILUSER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMERGENCYCONTACT__DETAILS() As String
            Get
                Return ResourceManager.GetString("EMERGENCYCONTACT&&DETAILS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMPLOYEE() As String
            Get
                Return ResourceManager.GetString("EMPLOYEE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMPLOYEE1() As String
            Get
                Return ResourceManager.GetString("EMPLOYEE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EMPLOYEEFILTER() As String
            Get
                Return ResourceManager.GetString("EMPLOYEEFILTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDDATE() As String
            Get
                Return ResourceManager.GetString("ENDDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDDATE1() As String
            Get
                Return ResourceManager.GetString("ENDDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDDATECANNOTBELESSTHANTHESTARTDATE() As String
            Get
                Return ResourceManager.GetString("ENDDATECANNOTBELESSTHANTHESTARTDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDDAY() As String
            Get
                Return ResourceManager.GetString("ENDDAY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDOFDAYSUCCESSFULLYDONE_() As String
            Get
                Return ResourceManager.GetString("ENDOFDAYSUCCESSFULLYDONE!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDOFSHIFTSUCCESSFULLYDONE_() As String
            Get
                Return ResourceManager.GetString("ENDOFSHIFTSUCCESSFULLYDONE!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDSHIFT() As String
            Get
                Return ResourceManager.GetString("ENDSHIFT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDSHIFTSBEFOREENDINGADAY() As String
            Get
                Return ResourceManager.GetString("ENDSHIFTSBEFOREENDINGADAY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDTIME() As String
            Get
                Return ResourceManager.GetString("ENDTIME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDTIME1() As String
            Get
                Return ResourceManager.GetString("ENDTIME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDTIMEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("ENDTIMEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENDTIMEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("ENDTIMEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENROLLFINGERONFINGERPRINTREADER() As String
            Get
                Return ResourceManager.GetString("ENROLLFINGERONFINGERPRINTREADER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRY_D() As String
            Get
                Return ResourceManager.GetString("ENTRY_D", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRY_D1() As String
            Get
                Return ResourceManager.GetString("ENTRY_D1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRY_D2() As String
            Get
                Return ResourceManager.GetString("ENTRY_D2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRY_D3() As String
            Get
                Return ResourceManager.GetString("ENTRY_D3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRY_DATE() As String
            Get
                Return ResourceManager.GetString("ENTRY_DATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRY_DATE1() As String
            Get
                Return ResourceManager.GetString("ENTRY_DATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRY_DATE2() As String
            Get
                Return ResourceManager.GetString("ENTRY_DATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRY_DATE3() As String
            Get
                Return ResourceManager.GetString("ENTRY_DATE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYD() As String
            Get
                Return ResourceManager.GetString("ENTRYD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE1() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE10() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE11() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE12() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE13() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE14() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE2() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE3() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE4() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE5() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE6() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE7() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE8() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYDATE9() As String
            Get
                Return ResourceManager.GetString("ENTRYDATE9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED1() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED10() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED11() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED12() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED13() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED14() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED15() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED16() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED17() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED18() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED19() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED2() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED20() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED21() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED22() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ENTRYSUCCEFFULYSAVED23() As String
            Get
                Return ResourceManager.GetString("ENTRYSUCCEFFULYSAVED23", resourceCulture)
            End Get
        End Property

    End Class
End Namespace

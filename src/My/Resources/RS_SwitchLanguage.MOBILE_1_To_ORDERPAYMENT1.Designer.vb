Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property MOBILE_1() As String
            Get
                Return ResourceManager.GetString("MOBILE#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILE1() As String
            Get
                Return ResourceManager.GetString("MOBILE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILE2() As String
            Get
                Return ResourceManager.GetString("MOBILE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILE21() As String
            Get
                Return ResourceManager.GetString("MOBILE21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILE22() As String
            Get
                Return ResourceManager.GetString("MOBILE22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILE3() As String
            Get
                Return ResourceManager.GetString("MOBILE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILE4() As String
            Get
                Return ResourceManager.GetString("MOBILE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILE5() As String
            Get
                Return ResourceManager.GetString("MOBILE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILE6() As String
            Get
                Return ResourceManager.GetString("MOBILE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("MOBILEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("MOBILEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILEISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("MOBILEISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILEISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("MOBILEISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILEISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("MOBILEISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILENUMBER() As String
            Get
                Return ResourceManager.GetString("MOBILENUMBER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILENUMBERALREADYEXIST() As String
            Get
                Return ResourceManager.GetString("MOBILENUMBERALREADYEXIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOBILENUMBERISMANDATORY() As String
            Get
                Return ResourceManager.GetString("MOBILENUMBERISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODE() As String
            Get
                Return ResourceManager.GetString("MODE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODIFIEDBY_() As String
            Get
                Return ResourceManager.GetString("MODIFIEDBY:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODIFIEDBY_1() As String
            Get
                Return ResourceManager.GetString("MODIFIEDBY:1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODIFIEDQTY() As String
            Get
                Return ResourceManager.GetString("MODIFIEDQTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODIFIEDQTYISGREATERTHANSOLDQTY() As String
            Get
                Return ResourceManager.GetString("MODIFIEDQTYISGREATERTHANSOLDQTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODIFIEDQTYISMANDATORY() As String
            Get
                Return ResourceManager.GetString("MODIFIEDQTYISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MODIFIEDQTYISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("MODIFIEDQTYISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOF_() As String
            Get
                Return ResourceManager.GetString("MOF#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOF_1() As String
            Get
                Return ResourceManager.GetString("MOF#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOF_ISMANDATORY() As String
            Get
                Return ResourceManager.GetString("MOF#ISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOF_ISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("MOF#ISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONEY() As String
            Get
                Return ResourceManager.GetString("MONEY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONEYSUCCESSFULLYPAID() As String
            Get
                Return ResourceManager.GetString("MONEYSUCCESSFULLYPAID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONEYSUCCESSFULLYRECEIVED_() As String
            Get
                Return ResourceManager.GetString("MONEYSUCCESSFULLYRECEIVED!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONEYSUCCESSFULLYSENT_() As String
            Get
                Return ResourceManager.GetString("MONEYSUCCESSFULLYSENT!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONEYTRANSFER() As String
            Get
                Return ResourceManager.GetString("MONEYTRANSFER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONEYTRANSFER1() As String
            Get
                Return ResourceManager.GetString("MONEYTRANSFER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONEYTRANSFER2() As String
            Get
                Return ResourceManager.GetString("MONEYTRANSFER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONEYTRANSFER3() As String
            Get
                Return ResourceManager.GetString("MONEYTRANSFER3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONEYTRANSFERS() As String
            Get
                Return ResourceManager.GetString("MONEYTRANSFERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONEYTRANSFERS1() As String
            Get
                Return ResourceManager.GetString("MONEYTRANSFERS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MONTHISMANDATORY() As String
            Get
                Return ResourceManager.GetString("MONTHISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MOVEAPPOINTMENT() As String
            Get
                Return ResourceManager.GetString("MOVEAPPOINTMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MULTIPLE() As String
            Get
                Return ResourceManager.GetString("MULTIPLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MULTIPLEBARCODES() As String
            Get
                Return ResourceManager.GetString("MULTIPLEBARCODES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MULTIPLEBARCODES1() As String
            Get
                Return ResourceManager.GetString("MULTIPLEBARCODES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MULTIPLEBARCODES2() As String
            Get
                Return ResourceManager.GetString("MULTIPLEBARCODES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MULTIPLEQTY() As String
            Get
                Return ResourceManager.GetString("MULTIPLEQTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MULTIPLEQTY1() As String
            Get
                Return ResourceManager.GetString("MULTIPLEQTY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MULTIPLEQTY2() As String
            Get
                Return ResourceManager.GetString("MULTIPLEQTY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MULTIPLEQTY3() As String
            Get
                Return ResourceManager.GetString("MULTIPLEQTY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MULTIPLIER() As String
            Get
                Return ResourceManager.GetString("MULTIPLIER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MULTIPLIERVALUEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("MULTIPLIERVALUEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MULTIPLIERVALUEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("MULTIPLIERVALUEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAME() As String
            Get
                Return ResourceManager.GetString("NAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAME_() As String
            Get
                Return ResourceManager.GetString("NAME:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAME_MOBILE() As String
            Get
                Return ResourceManager.GetString("NAME/MOBILE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAME1() As String
            Get
                Return ResourceManager.GetString("NAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAME2() As String
            Get
                Return ResourceManager.GetString("NAME2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAME3() As String
            Get
                Return ResourceManager.GetString("NAME3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAME4() As String
            Get
                Return ResourceManager.GetString("NAME4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAME5() As String
            Get
                Return ResourceManager.GetString("NAME5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAME6() As String
            Get
                Return ResourceManager.GetString("NAME6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAMEFILTER() As String
            Get
                Return ResourceManager.GetString("NAMEFILTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAMEFILTER1() As String
            Get
                Return ResourceManager.GetString("NAMEFILTER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAMEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("NAMEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAMEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("NAMEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAMEISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("NAMEISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAMEISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("NAMEISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAMEISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("NAMEISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAMEISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("NAMEISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NAMEISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("NAMEISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NATIONALITY() As String
            Get
                Return ResourceManager.GetString("NATIONALITY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NATIONALITY1() As String
            Get
                Return ResourceManager.GetString("NATIONALITY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NATIONALITY10() As String
            Get
                Return ResourceManager.GetString("NATIONALITY10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NATIONALITY2() As String
            Get
                Return ResourceManager.GetString("NATIONALITY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NATIONALITY3() As String
            Get
                Return ResourceManager.GetString("NATIONALITY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NATIONALITY4() As String
            Get
                Return ResourceManager.GetString("NATIONALITY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NATIONALITY5() As String
            Get
                Return ResourceManager.GetString("NATIONALITY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NATIONALITY6() As String
            Get
                Return ResourceManager.GetString("NATIONALITY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NATIONALITY7() As String
            Get
                Return ResourceManager.GetString("NATIONALITY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NATIONALITY8() As String
            Get
                Return ResourceManager.GetString("NATIONALITY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NATIONALITY9() As String
            Get
                Return ResourceManager.GetString("NATIONALITY9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEEDTODEFINELICENSERENEWALDATE() As String
            Get
                Return ResourceManager.GetString("NEEDTODEFINELICENSERENEWALDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEEDTODEFINELICENSERENEWALDATE1() As String
            Get
                Return ResourceManager.GetString("NEEDTODEFINELICENSERENEWALDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEEDTOSAVETHEACCOUNTFIRST() As String
            Get
                Return ResourceManager.GetString("NEEDTOSAVETHEACCOUNTFIRST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NETCASH() As String
            Get
                Return ResourceManager.GetString("NETCASH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NETCASH1() As String
            Get
                Return ResourceManager.GetString("NETCASH1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NETCASH2() As String
            Get
                Return ResourceManager.GetString("NETCASH2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NETREVENUE() As String
            Get
                Return ResourceManager.GetString("NETREVENUE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NETREVENUE1() As String
            Get
                Return ResourceManager.GetString("NETREVENUE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NETREVENUE2() As String
            Get
                Return ResourceManager.GetString("NETREVENUE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NETVALUES() As String
            Get
                Return ResourceManager.GetString("NETVALUES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWAPPOINTMENT() As String
            Get
                Return ResourceManager.GetString("NEWAPPOINTMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWCLIENT() As String
            Get
                Return ResourceManager.GetString("NEWCLIENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWCLIENT1() As String
            Get
                Return ResourceManager.GetString("NEWCLIENT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWCOMBINATIONALREADYEXIST() As String
            Get
                Return ResourceManager.GetString("NEWCOMBINATIONALREADYEXIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWCOUNTER() As String
            Get
                Return ResourceManager.GetString("NEWCOUNTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWEXPENSE() As String
            Get
                Return ResourceManager.GetString("NEWEXPENSE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWEXPENSE1() As String
            Get
                Return ResourceManager.GetString("NEWEXPENSE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWEXPIRYDATE() As String
            Get
                Return ResourceManager.GetString("NEWEXPIRYDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWORDER() As String
            Get
                Return ResourceManager.GetString("NEWORDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWORDER1() As String
            Get
                Return ResourceManager.GetString("NEWORDER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPASSWORD() As String
            Get
                Return ResourceManager.GetString("NEWPASSWORD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPASSWORDISDIFFERENTFORMTHECONFIRMEDONE() As String
            Get
                Return ResourceManager.GetString("NEWPASSWORDISDIFFERENTFORMTHECONFIRMEDONE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICE() As String
            Get
                Return ResourceManager.GetString("NEWPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICE1() As String
            Get
                Return ResourceManager.GetString("NEWPRICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICE2() As String
            Get
                Return ResourceManager.GetString("NEWPRICE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICE3() As String
            Get
                Return ResourceManager.GetString("NEWPRICE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICE4() As String
            Get
                Return ResourceManager.GetString("NEWPRICE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICE5() As String
            Get
                Return ResourceManager.GetString("NEWPRICE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICE6() As String
            Get
                Return ResourceManager.GetString("NEWPRICE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICEANDITEMDISCOUNTSAREMANDATORY() As String
            Get
                Return ResourceManager.GetString("NEWPRICEANDITEMDISCOUNTSAREMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICEANDITEMDISCOUNTSAREMANDATORY1() As String
            Get
                Return ResourceManager.GetString("NEWPRICEANDITEMDISCOUNTSAREMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICEANDITEMDISCOUNTSAREMANDATORY2() As String
            Get
                Return ResourceManager.GetString("NEWPRICEANDITEMDISCOUNTSAREMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICEANDITEMDISCOUNTSAREMANDATORY3() As String
            Get
                Return ResourceManager.GetString("NEWPRICEANDITEMDISCOUNTSAREMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICEANDITEMDISCOUNTSAREMANDATORY4() As String
            Get
                Return ResourceManager.GetString("NEWPRICEANDITEMDISCOUNTSAREMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWPRICEEQUIVALENT() As String
            Get
                Return ResourceManager.GetString("NEWPRICEEQUIVALENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWSALESORDER() As String
            Get
                Return ResourceManager.GetString("NEWSALESORDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWSALESORDER1() As String
            Get
                Return ResourceManager.GetString("NEWSALESORDER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWTRANSFER() As String
            Get
                Return ResourceManager.GetString("NEWTRANSFER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEWUSER() As String
            Get
                Return ResourceManager.GetString("NEWUSER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEXTDATE() As String
            Get
                Return ResourceManager.GetString("NEXTDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEXTTASKDATEFROM() As String
            Get
                Return ResourceManager.GetString("NEXTTASKDATEFROM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NEXTTASKDATETO() As String
            Get
                Return ResourceManager.GetString("NEXTTASKDATETO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOCLIENTWERELOADED() As String
            Get
                Return ResourceManager.GetString("NOCLIENTWERELOADED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOPENDINGPAYMENTFORTHISTABLE() As String
            Get
                Return ResourceManager.GetString("NOPENDINGPAYMENTFORTHISTABLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOROWSFOUND_() As String
            Get
                Return ResourceManager.GetString("NOROWSFOUND.", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOROWSFOUND_1() As String
            Get
                Return ResourceManager.GetString("NOROWSFOUND.1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOROWSFOUND_2() As String
            Get
                Return ResourceManager.GetString("NOROWSFOUND.2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOROWSFOUND_3() As String
            Get
                Return ResourceManager.GetString("NOROWSFOUND.3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTALLPAYMENTISCASHED() As String
            Get
                Return ResourceManager.GetString("NOTALLPAYMENTISCASHED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTAVAILABLE() As String
            Get
                Return ResourceManager.GetString("NOTAVAILABLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTELIGIBLECLIENT() As String
            Get
                Return ResourceManager.GetString("NOTELIGIBLECLIENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTEPAD() As String
            Get
                Return ResourceManager.GetString("NOTEPAD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES() As String
            Get
                Return ResourceManager.GetString("NOTES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES1() As String
            Get
                Return ResourceManager.GetString("NOTES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES11() As String
            Get
                Return ResourceManager.GetString("NOTES11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES12() As String
            Get
                Return ResourceManager.GetString("NOTES12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES13() As String
            Get
                Return ResourceManager.GetString("NOTES13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES2() As String
            Get
                Return ResourceManager.GetString("NOTES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES21() As String
            Get
                Return ResourceManager.GetString("NOTES21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES210() As String
            Get
                Return ResourceManager.GetString("NOTES210", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES211() As String
            Get
                Return ResourceManager.GetString("NOTES211", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES212() As String
            Get
                Return ResourceManager.GetString("NOTES212", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES213() As String
            Get
                Return ResourceManager.GetString("NOTES213", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES214() As String
            Get
                Return ResourceManager.GetString("NOTES214", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES215() As String
            Get
                Return ResourceManager.GetString("NOTES215", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES216() As String
            Get
                Return ResourceManager.GetString("NOTES216", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES217() As String
            Get
                Return ResourceManager.GetString("NOTES217", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES218() As String
            Get
                Return ResourceManager.GetString("NOTES218", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES219() As String
            Get
                Return ResourceManager.GetString("NOTES219", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES22() As String
            Get
                Return ResourceManager.GetString("NOTES22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES23() As String
            Get
                Return ResourceManager.GetString("NOTES23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES24() As String
            Get
                Return ResourceManager.GetString("NOTES24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES25() As String
            Get
                Return ResourceManager.GetString("NOTES25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES26() As String
            Get
                Return ResourceManager.GetString("NOTES26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES27() As String
            Get
                Return ResourceManager.GetString("NOTES27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES28() As String
            Get
                Return ResourceManager.GetString("NOTES28", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES29() As String
            Get
                Return ResourceManager.GetString("NOTES29", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES3() As String
            Get
                Return ResourceManager.GetString("NOTES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES31() As String
            Get
                Return ResourceManager.GetString("NOTES31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES32() As String
            Get
                Return ResourceManager.GetString("NOTES32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES33() As String
            Get
                Return ResourceManager.GetString("NOTES33", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES4() As String
            Get
                Return ResourceManager.GetString("NOTES4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES41() As String
            Get
                Return ResourceManager.GetString("NOTES41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES42() As String
            Get
                Return ResourceManager.GetString("NOTES42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES43() As String
            Get
                Return ResourceManager.GetString("NOTES43", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTES5() As String
            Get
                Return ResourceManager.GetString("NOTES5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NOTPROCESSED() As String
            Get
                Return ResourceManager.GetString("NOTPROCESSED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NUMBEROFIMAPACTEDSTOCKITEMSIS() As String
            Get
                Return ResourceManager.GetString("NUMBEROFIMAPACTEDSTOCKITEMSIS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NUMBEROFMONTHISMANDATORY() As String
            Get
                Return ResourceManager.GetString("NUMBEROFMONTHISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NUMBEROFSESSIONSISMANDATORYFORAPACKAGE() As String
            Get
                Return ResourceManager.GetString("NUMBEROFSESSIONSISMANDATORYFORAPACKAGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NUMBEROFSESSIONSISMANDATORYFORAPACKAGE1() As String
            Get
                Return ResourceManager.GetString("NUMBEROFSESSIONSISMANDATORYFORAPACKAGE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NUMBEROFSESSIONSISMANDATORYFORAPACKAGE2() As String
            Get
                Return ResourceManager.GetString("NUMBEROFSESSIONSISMANDATORYFORAPACKAGE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OFFICENAME() As String
            Get
                Return ResourceManager.GetString("OFFICENAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OFFICENAME1() As String
            Get
                Return ResourceManager.GetString("OFFICENAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OFFICENAME2() As String
            Get
                Return ResourceManager.GetString("OFFICENAME2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OFFICENAME3() As String
            Get
                Return ResourceManager.GetString("OFFICENAME3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OK() As String
            Get
                Return ResourceManager.GetString("OK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OLDAPPOINTMENT() As String
            Get
                Return ResourceManager.GetString("OLDAPPOINTMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OLDPASSWORD() As String
            Get
                Return ResourceManager.GetString("OLDPASSWORD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ONACCOUNT() As String
            Get
                Return ResourceManager.GetString("ONACCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ONACCOUNT1() As String
            Get
                Return ResourceManager.GetString("ONACCOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ONACCOUNT2() As String
            Get
                Return ResourceManager.GetString("ONACCOUNT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ONCETHEDOWNLOADISFINISHED_THESYSTEMWILLBESTOPPEDAUTOMATICALLY_INTHEMEANTIMEDONOTWORKONTHESYSTEM_() As String
            Get
                Return ResourceManager.GetString("ONCETHEDOWNLOADISFINISHED,THESYSTEMWILLBESTOPPEDAUTOMATICALLY.INTHEMEANTIMEDONOTWORKONTHESY" & _
                        "STEM.", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPENBARTENDERLABELFORMAT() As String
            Get
                Return ResourceManager.GetString("OPENBARTENDERLABELFORMAT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPENCONSIGNMENTORDERS() As String
            Get
                Return ResourceManager.GetString("OPENCONSIGNMENTORDERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPENORDERS() As String
            Get
                Return ResourceManager.GetString("OPENORDERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPENORDERS_() As String
            Get
                Return ResourceManager.GetString("OPENORDERS:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPENORDERS1() As String
            Get
                Return ResourceManager.GetString("OPENORDERS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPENTRANSFERS() As String
            Get
                Return ResourceManager.GetString("OPENTRANSFERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPERATION_DAY() As String
            Get
                Return ResourceManager.GetString("OPERATION_DAY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPERATION_DAY_ORDER_ID() As String
            Get
                Return ResourceManager.GetString("OPERATION_DAY_ORDER_ID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPERATIONDAY() As String
            Get
                Return ResourceManager.GetString("OPERATIONDAY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPERATIONDAY1() As String
            Get
                Return ResourceManager.GetString("OPERATIONDAY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPERATIONDAY2() As String
            Get
                Return ResourceManager.GetString("OPERATIONDAY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPERATIONDAY3() As String
            Get
                Return ResourceManager.GetString("OPERATIONDAY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPERATIONDAY4() As String
            Get
                Return ResourceManager.GetString("OPERATIONDAY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPERATIONDAY5() As String
            Get
                Return ResourceManager.GetString("OPERATIONDAY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPERATIONS() As String
            Get
                Return ResourceManager.GetString("OPERATIONS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPTIONNOTCONFIGURED_CONTACTSUPPORT() As String
            Get
                Return ResourceManager.GetString("OPTIONNOTCONFIGURED,CONTACTSUPPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPTIONS() As String
            Get
                Return ResourceManager.GetString("OPTIONS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_() As String
            Get
                Return ResourceManager.GetString("ORDER#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_1() As String
            Get
                Return ResourceManager.GetString("ORDER#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_10() As String
            Get
                Return ResourceManager.GetString("ORDER#10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_11() As String
            Get
                Return ResourceManager.GetString("ORDER#11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_12() As String
            Get
                Return ResourceManager.GetString("ORDER#12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_13() As String
            Get
                Return ResourceManager.GetString("ORDER#13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_2() As String
            Get
                Return ResourceManager.GetString("ORDER#2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_3() As String
            Get
                Return ResourceManager.GetString("ORDER#3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_4() As String
            Get
                Return ResourceManager.GetString("ORDER#4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_5() As String
            Get
                Return ResourceManager.GetString("ORDER#5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_6() As String
            Get
                Return ResourceManager.GetString("ORDER#6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_7() As String
            Get
                Return ResourceManager.GetString("ORDER#7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_8() As String
            Get
                Return ResourceManager.GetString("ORDER#8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_9() As String
            Get
                Return ResourceManager.GetString("ORDER#9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDER_ID() As String
            Get
                Return ResourceManager.GetString("ORDER_ID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDERDOESN_TEXIST() As String
            Get
                Return ResourceManager.GetString("ORDERDOESN'TEXIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDERPAYMENT() As String
            Get
                Return ResourceManager.GetString("ORDERPAYMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ORDERPAYMENT1() As String
            Get
                Return ResourceManager.GetString("ORDERPAYMENT1", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

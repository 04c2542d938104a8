Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property ARRIVALDATE2() As String
            Get
                Return ResourceManager.GetString("ARRIVALDATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ARRIVALDATE3() As String
            Get
                Return ResourceManager.GetString("ARRIVALDATE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ATLEASTONESERVICESHOULDBEADDED() As String
            Get
                Return ResourceManager.GetString("ATLEASTONESERVICESHOULDBEADDED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ATLEASTONESERVICESHOULDBEADDED1() As String
            Get
                Return ResourceManager.GetString("ATLEASTONESERVICESHOULDBEADDED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AVAILABLE() As String
            Get
                Return ResourceManager.GetString("AVAILABLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AVAILABLE1() As String
            Get
                Return ResourceManager.GetString("AVAILABLE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AVAILABLE2() As String
            Get
                Return ResourceManager.GetString("AVAILABLE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AVAILABLE3() As String
            Get
                Return ResourceManager.GetString("AVAILABLE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AVAILABLE4() As String
            Get
                Return ResourceManager.GetString("AVAILABLE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AVAILABLE5() As String
            Get
                Return ResourceManager.GetString("AVAILABLE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AVAILABLEINSTOCK() As String
            Get
                Return ResourceManager.GetString("AVAILABLEINSTOCK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property B4DISC_() As String
            Get
                Return ResourceManager.GetString("B4DISC:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property B4DISC_1() As String
            Get
                Return ResourceManager.GetString("B4DISC:1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property B4DISC_2() As String
            Get
                Return ResourceManager.GetString("B4DISC:2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property B4DISC_3() As String
            Get
                Return ResourceManager.GetString("B4DISC:3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property B4DISC_4() As String
            Get
                Return ResourceManager.GetString("B4DISC:4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property B4TAX() As String
            Get
                Return ResourceManager.GetString("B4TAX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BACKUPIMPORTFAILED_RETRYAGAIN() As String
            Get
                Return ResourceManager.GetString("BACKUPIMPORTFAILED-RETRYAGAIN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BACKUPIMPORTSUCCEEDED() As String
            Get
                Return ResourceManager.GetString("BACKUPIMPORTSUCCEEDED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BACKUPINPROGRESSPLEASEWAIT___() As String
            Get
                Return ResourceManager.GetString("BACKUPINPROGRESSPLEASEWAIT...", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCE() As String
            Get
                Return ResourceManager.GetString("BALANCE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCE_() As String
            Get
                Return ResourceManager.GetString("BALANCE:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCE_1() As String
            Get
                Return ResourceManager.GetString("BALANCE:1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCE_2() As String
            Get
                Return ResourceManager.GetString("BALANCE:2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCE_3() As String
            Get
                Return ResourceManager.GetString("BALANCE:3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCE_4() As String
            Get
                Return ResourceManager.GetString("BALANCE:4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCE1() As String
            Get
                Return ResourceManager.GetString("BALANCE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCE2() As String
            Get
                Return ResourceManager.GetString("BALANCE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCE3() As String
            Get
                Return ResourceManager.GetString("BALANCE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCECHEQUES() As String
            Get
                Return ResourceManager.GetString("BALANCECHEQUES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCEMAIN() As String
            Get
                Return ResourceManager.GetString("BALANCEMAIN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BALANCESECONDARY() As String
            Get
                Return ResourceManager.GetString("BALANCESECONDARY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANK() As String
            Get
                Return ResourceManager.GetString("BANK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANK1() As String
            Get
                Return ResourceManager.GetString("BANK1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANK2() As String
            Get
                Return ResourceManager.GetString("BANK2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANK3() As String
            Get
                Return ResourceManager.GetString("BANK3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKACCOUNT() As String
            Get
                Return ResourceManager.GetString("BANKACCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKACCOUNT1() As String
            Get
                Return ResourceManager.GetString("BANKACCOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKACCOUNT2() As String
            Get
                Return ResourceManager.GetString("BANKACCOUNT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKACCOUNT3() As String
            Get
                Return ResourceManager.GetString("BANKACCOUNT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKACCOUNT4() As String
            Get
                Return ResourceManager.GetString("BANKACCOUNT4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKACCOUNT5() As String
            Get
                Return ResourceManager.GetString("BANKACCOUNT5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKACCOUNT6() As String
            Get
                Return ResourceManager.GetString("BANKACCOUNT6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKACCOUNTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("BANKACCOUNTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKACCOUNTISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("BANKACCOUNTISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKACCOUNTS() As String
            Get
                Return ResourceManager.GetString("BANKACCOUNTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("BANKALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKCANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("BANKCANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKS() As String
            Get
                Return ResourceManager.GetString("BANKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKSELECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("BANKSELECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKSELECTIONISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("BANKSELECTIONISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BANKSELECTIONISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("BANKSELECTIONISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE() As String
            Get
                Return ResourceManager.GetString("BARCODE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE_REF_() As String
            Get
                Return ResourceManager.GetString("BARCODE/REF#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE_REF_1() As String
            Get
                Return ResourceManager.GetString("BARCODE/REF#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE_REF_2() As String
            Get
                Return ResourceManager.GetString("BARCODE/REF#2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE1() As String
            Get
                Return ResourceManager.GetString("BARCODE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE10() As String
            Get
                Return ResourceManager.GetString("BARCODE10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE11() As String
            Get
                Return ResourceManager.GetString("BARCODE11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE12() As String
            Get
                Return ResourceManager.GetString("BARCODE12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE13() As String
            Get
                Return ResourceManager.GetString("BARCODE13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE14() As String
            Get
                Return ResourceManager.GetString("BARCODE14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE15() As String
            Get
                Return ResourceManager.GetString("BARCODE15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE16() As String
            Get
                Return ResourceManager.GetString("BARCODE16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE17() As String
            Get
                Return ResourceManager.GetString("BARCODE17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE18() As String
            Get
                Return ResourceManager.GetString("BARCODE18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE19() As String
            Get
                Return ResourceManager.GetString("BARCODE19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE2() As String
            Get
                Return ResourceManager.GetString("BARCODE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE20() As String
            Get
                Return ResourceManager.GetString("BARCODE20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE21() As String
            Get
                Return ResourceManager.GetString("BARCODE21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE22() As String
            Get
                Return ResourceManager.GetString("BARCODE22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE23() As String
            Get
                Return ResourceManager.GetString("BARCODE23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE24() As String
            Get
                Return ResourceManager.GetString("BARCODE24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE25() As String
            Get
                Return ResourceManager.GetString("BARCODE25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE26() As String
            Get
                Return ResourceManager.GetString("BARCODE26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE27() As String
            Get
                Return ResourceManager.GetString("BARCODE27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE3() As String
            Get
                Return ResourceManager.GetString("BARCODE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE4() As String
            Get
                Return ResourceManager.GetString("BARCODE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE5() As String
            Get
                Return ResourceManager.GetString("BARCODE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE6() As String
            Get
                Return ResourceManager.GetString("BARCODE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE7() As String
            Get
                Return ResourceManager.GetString("BARCODE7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE8() As String
            Get
                Return ResourceManager.GetString("BARCODE8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODE9() As String
            Get
                Return ResourceManager.GetString("BARCODE9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEDOESN_TEXIST() As String
            Get
                Return ResourceManager.GetString("BARCODEDOESN'TEXIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEDOESN_TEXIST1() As String
            Get
                Return ResourceManager.GetString("BARCODEDOESN'TEXIST1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEFILTER() As String
            Get
                Return ResourceManager.GetString("BARCODEFILTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEISMANADATORY() As String
            Get
                Return ResourceManager.GetString("BARCODEISMANADATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEISMANADATORY1() As String
            Get
                Return ResourceManager.GetString("BARCODEISMANADATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEISMANADATORY2() As String
            Get
                Return ResourceManager.GetString("BARCODEISMANADATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEISMANADATORY3() As String
            Get
                Return ResourceManager.GetString("BARCODEISMANADATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("BARCODEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("BARCODEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("BARCODEISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("BARCODEISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEPREFIX() As String
            Get
                Return ResourceManager.GetString("BARCODEPREFIX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODEPREFIX1() As String
            Get
                Return ResourceManager.GetString("BARCODEPREFIX1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BARCODES() As String
            Get
                Return ResourceManager.GetString("BARCODES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BC() As String
            Get
                Return ResourceManager.GetString("BC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BECASUSEOFTHEINTERNETISSUEFACED_THECLOUDCONNECTIONWASNOTSUCCESSFUL() As String
            Get
                Return ResourceManager.GetString("BECASUSEOFTHEINTERNETISSUEFACED,THECLOUDCONNECTIONWASNOTSUCCESSFUL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BECASUSEOFTHEINTERNETISSUEFACED_THECLOUDCONNECTIONWASNOTSUCCESSFUL1() As String
            Get
                Return ResourceManager.GetString("BECASUSEOFTHEINTERNETISSUEFACED,THECLOUDCONNECTIONWASNOTSUCCESSFUL1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BELOWMINIMUMQTY() As String
            Get
                Return ResourceManager.GetString("BELOWMINIMUMQTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BIRTHDAY() As String
            Get
                Return ResourceManager.GetString("BIRTHDAY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BIRTHDAY_() As String
            Get
                Return ResourceManager.GetString("BIRTHDAY:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BIRTHDAY1() As String
            Get
                Return ResourceManager.GetString("BIRTHDAY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BIRTHDAYDATE() As String
            Get
                Return ResourceManager.GetString("BIRTHDAYDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BOX() As String
            Get
                Return ResourceManager.GetString("BOX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRANCH() As String
            Get
                Return ResourceManager.GetString("BRANCH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRANCH1() As String
            Get
                Return ResourceManager.GetString("BRANCH1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRAND() As String
            Get
                Return ResourceManager.GetString("BRAND", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRAND1() As String
            Get
                Return ResourceManager.GetString("BRAND1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRAND2() As String
            Get
                Return ResourceManager.GetString("BRAND2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRAND3() As String
            Get
                Return ResourceManager.GetString("BRAND3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRAND4() As String
            Get
                Return ResourceManager.GetString("BRAND4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRAND5() As String
            Get
                Return ResourceManager.GetString("BRAND5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRAND6() As String
            Get
                Return ResourceManager.GetString("BRAND6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRANDALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("BRANDALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRANDISMANDATORY() As String
            Get
                Return ResourceManager.GetString("BRANDISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRANDS() As String
            Get
                Return ResourceManager.GetString("BRANDS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BRANDSCANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("BRANDSCANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BROUGHTFORWARD() As String
            Get
                Return ResourceManager.GetString("BROUGHTFORWARD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BROUGHTFORWARD_() As String
            Get
                Return ResourceManager.GetString("BROUGHTFORWARD:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BROWSE() As String
            Get
                Return ResourceManager.GetString("BROWSE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BROWSE__IMPORTSTOCKFROMEXCELTEMPLATE2V12_0() As String
            Get
                Return ResourceManager.GetString("BROWSE&&IMPORTSTOCKFROMEXCELTEMPLATE2V12.0", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BROWSE1() As String
            Get
                Return ResourceManager.GetString("BROWSE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BROWSEBACKUPFOLDER() As String
            Get
                Return ResourceManager.GetString("BROWSEBACKUPFOLDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BROWSEDATACOLLECTORTXTFILE() As String
            Get
                Return ResourceManager.GetString("BROWSEDATACOLLECTORTXTFILE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BROWSEFILE() As String
            Get
                Return ResourceManager.GetString("BROWSEFILE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BROWSEFILE1() As String
            Get
                Return ResourceManager.GetString("BROWSEFILE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BUNDLEDETAILS() As String
            Get
                Return ResourceManager.GetString("BUNDLEDETAILS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BUNDLENAME() As String
            Get
                Return ResourceManager.GetString("BUNDLENAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BUNDLEOFSERVICES() As String
            Get
                Return ResourceManager.GetString("BUNDLEOFSERVICES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BUNDLEOFSERVICES1() As String
            Get
                Return ResourceManager.GetString("BUNDLEOFSERVICES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BUYINGEXCHANGERATEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("BUYINGEXCHANGERATEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BUYINGEXCHRATE() As String
            Get
                Return ResourceManager.GetString("BUYINGEXCHRATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CALCULATECOST() As String
            Get
                Return ResourceManager.GetString("CALCULATECOST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CALCULATECOST___() As String
            Get
                Return ResourceManager.GetString("CALCULATECOST-->", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CALCULATEDISCOUNT() As String
            Get
                Return ResourceManager.GetString("CALCULATEDISCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CALCULATEDISCOUNT1() As String
            Get
                Return ResourceManager.GetString("CALCULATEDISCOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CALCULATEDISCOUNT2() As String
            Get
                Return ResourceManager.GetString("CALCULATEDISCOUNT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CALCULATENEWCOSTS() As String
            Get
                Return ResourceManager.GetString("CALCULATENEWCOSTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CALCULATESELLING() As String
            Get
                Return ResourceManager.GetString("CALCULATESELLING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CALCULATESELLING___() As String
            Get
                Return ResourceManager.GetString("CALCULATESELLING-->", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CALCULATOR() As String
            Get
                Return ResourceManager.GetString("CALCULATOR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL() As String
            Get
                Return ResourceManager.GetString("CANCEL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL1() As String
            Get
                Return ResourceManager.GetString("CANCEL1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL10() As String
            Get
                Return ResourceManager.GetString("CANCEL10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL11() As String
            Get
                Return ResourceManager.GetString("CANCEL11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL12() As String
            Get
                Return ResourceManager.GetString("CANCEL12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL13() As String
            Get
                Return ResourceManager.GetString("CANCEL13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL14() As String
            Get
                Return ResourceManager.GetString("CANCEL14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL15() As String
            Get
                Return ResourceManager.GetString("CANCEL15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL16() As String
            Get
                Return ResourceManager.GetString("CANCEL16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL17() As String
            Get
                Return ResourceManager.GetString("CANCEL17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL18() As String
            Get
                Return ResourceManager.GetString("CANCEL18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL19() As String
            Get
                Return ResourceManager.GetString("CANCEL19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL2() As String
            Get
                Return ResourceManager.GetString("CANCEL2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL20() As String
            Get
                Return ResourceManager.GetString("CANCEL20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL3() As String
            Get
                Return ResourceManager.GetString("CANCEL3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL4() As String
            Get
                Return ResourceManager.GetString("CANCEL4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL5() As String
            Get
                Return ResourceManager.GetString("CANCEL5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL6() As String
            Get
                Return ResourceManager.GetString("CANCEL6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL7() As String
            Get
                Return ResourceManager.GetString("CANCEL7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL8() As String
            Get
                Return ResourceManager.GetString("CANCEL8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCEL9() As String
            Get
                Return ResourceManager.GetString("CANCEL9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCELALLSMSINGRID() As String
            Get
                Return ResourceManager.GetString("CANCELALLSMSINGRID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCELAPPOINTMENT() As String
            Get
                Return ResourceManager.GetString("CANCELAPPOINTMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCELLATIONREASON() As String
            Get
                Return ResourceManager.GetString("CANCELLATIONREASON", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCELLATIONREASON1() As String
            Get
                Return ResourceManager.GetString("CANCELLATIONREASON1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCELLATIONREASONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("CANCELLATIONREASONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CANCELRETURN() As String
            Get
                Return ResourceManager.GetString("CANCELRETURN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CAPTURE() As String
            Get
                Return ResourceManager.GetString("CAPTURE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CARDENDINGDIGITS() As String
            Get
                Return ResourceManager.GetString("CARDENDINGDIGITS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CARDRATE() As String
            Get
                Return ResourceManager.GetString("CARDRATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CARDRATEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("CARDRATEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CARDRATEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("CARDRATEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CARDTYPE() As String
            Get
                Return ResourceManager.GetString("CARDTYPE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CARDTYPE1() As String
            Get
                Return ResourceManager.GetString("CARDTYPE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CARDTYPEALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("CARDTYPEALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CARDTYPEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("CARDTYPEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CARDTYPEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("CARDTYPEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CARDTYPEISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("CARDTYPEISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH() As String
            Get
                Return ResourceManager.GetString("CASH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH1() As String
            Get
                Return ResourceManager.GetString("CASH1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH10() As String
            Get
                Return ResourceManager.GetString("CASH10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH11() As String
            Get
                Return ResourceManager.GetString("CASH11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH12() As String
            Get
                Return ResourceManager.GetString("CASH12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH13() As String
            Get
                Return ResourceManager.GetString("CASH13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH14() As String
            Get
                Return ResourceManager.GetString("CASH14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH15() As String
            Get
                Return ResourceManager.GetString("CASH15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH16() As String
            Get
                Return ResourceManager.GetString("CASH16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH17() As String
            Get
                Return ResourceManager.GetString("CASH17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH18() As String
            Get
                Return ResourceManager.GetString("CASH18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH19() As String
            Get
                Return ResourceManager.GetString("CASH19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH2() As String
            Get
                Return ResourceManager.GetString("CASH2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH20() As String
            Get
                Return ResourceManager.GetString("CASH20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH21() As String
            Get
                Return ResourceManager.GetString("CASH21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH22() As String
            Get
                Return ResourceManager.GetString("CASH22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH3() As String
            Get
                Return ResourceManager.GetString("CASH3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH4() As String
            Get
                Return ResourceManager.GetString("CASH4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH5() As String
            Get
                Return ResourceManager.GetString("CASH5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH6() As String
            Get
                Return ResourceManager.GetString("CASH6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH7() As String
            Get
                Return ResourceManager.GetString("CASH7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH8() As String
            Get
                Return ResourceManager.GetString("CASH8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASH9() As String
            Get
                Return ResourceManager.GetString("CASH9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHBALANCE() As String
            Get
                Return ResourceManager.GetString("CASHBALANCE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHBALANCE1() As String
            Get
                Return ResourceManager.GetString("CASHBALANCE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHBALANCE2() As String
            Get
                Return ResourceManager.GetString("CASHBALANCE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHBALANCE3() As String
            Get
                Return ResourceManager.GetString("CASHBALANCE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHDATE() As String
            Get
                Return ResourceManager.GetString("CASHDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHDATE1() As String
            Get
                Return ResourceManager.GetString("CASHDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHDATE2() As String
            Get
                Return ResourceManager.GetString("CASHDATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHIER() As String
            Get
                Return ResourceManager.GetString("CASHIER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHIER1() As String
            Get
                Return ResourceManager.GetString("CASHIER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHIER2() As String
            Get
                Return ResourceManager.GetString("CASHIER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHIERCHEQUEBALANCE() As String
            Get
                Return ResourceManager.GetString("CASHIERCHEQUEBALANCE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHIERCHEQUEBALANCE1() As String
            Get
                Return ResourceManager.GetString("CASHIERCHEQUEBALANCE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHIERPRINTER() As String
            Get
                Return ResourceManager.GetString("CASHIERPRINTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHINVOICE() As String
            Get
                Return ResourceManager.GetString("CASHINVOICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHLBP() As String
            Get
                Return ResourceManager.GetString("CASHLBP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHLBP1() As String
            Get
                Return ResourceManager.GetString("CASHLBP1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHMANAGEMENT() As String
            Get
                Return ResourceManager.GetString("CASHMANAGEMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHMANAGEMENT1() As String
            Get
                Return ResourceManager.GetString("CASHMANAGEMENT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHONLY() As String
            Get
                Return ResourceManager.GetString("CASHONLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHORDER() As String
            Get
                Return ResourceManager.GetString("CASHORDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHUSD() As String
            Get
                Return ResourceManager.GetString("CASHUSD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CASHUSD1() As String
            Get
                Return ResourceManager.GetString("CASHUSD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY() As String
            Get
                Return ResourceManager.GetString("CATEGORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY1() As String
            Get
                Return ResourceManager.GetString("CATEGORY1", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

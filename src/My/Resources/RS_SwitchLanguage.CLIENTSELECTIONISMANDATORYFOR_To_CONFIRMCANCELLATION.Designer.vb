Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORYFORONACCOUNTTRANSFERS() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORYFORONACCOUNTTRANSFERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSLECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("CLIENTSLECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSLECTIONISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("CLIENTSLECTIONISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSLECTIONISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("CLIENTSLECTIONISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSLECTIONISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("CLIENTSLECTIONISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSLECTIONISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("CLIENTSLECTIONISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSLIST() As String
            Get
                Return ResourceManager.GetString("CLIENTSLIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSLIST1() As String
            Get
                Return ResourceManager.GetString("CLIENTSLIST1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSRECEIPT() As String
            Get
                Return ResourceManager.GetString("CLIENTSRECEIPT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSRECEIPT1() As String
            Get
                Return ResourceManager.GetString("CLIENTSRECEIPT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSTATEMENT() As String
            Get
                Return ResourceManager.GetString("CLIENTSTATEMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSUCCESSFULLYDELETED() As String
            Get
                Return ResourceManager.GetString("CLIENTSUCCESSFULLYDELETED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSUCCESSFULLYDELETED1() As String
            Get
                Return ResourceManager.GetString("CLIENTSUCCESSFULLYDELETED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSUCCESSFULLYSAVED() As String
            Get
                Return ResourceManager.GetString("CLIENTSUCCESSFULLYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSUCCESSFULLYUPDATED() As String
            Get
                Return ResourceManager.GetString("CLIENTSUCCESSFULLYUPDATED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSUSD() As String
            Get
                Return ResourceManager.GetString("CLIENTSUSD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSUSD1() As String
            Get
                Return ResourceManager.GetString("CLIENTSUSD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSWHITELIST() As String
            Get
                Return ResourceManager.GetString("CLIENTSWHITELIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIETCOUNTERSUCCESSFULLYRESET() As String
            Get
                Return ResourceManager.GetString("CLIETCOUNTERSUCCESSFULLYRESET", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE() As String
            Get
                Return ResourceManager.GetString("CLOSE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE1() As String
            Get
                Return ResourceManager.GetString("CLOSE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE10() As String
            Get
                Return ResourceManager.GetString("CLOSE10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE100() As String
            Get
                Return ResourceManager.GetString("CLOSE100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE101() As String
            Get
                Return ResourceManager.GetString("CLOSE101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE102() As String
            Get
                Return ResourceManager.GetString("CLOSE102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE103() As String
            Get
                Return ResourceManager.GetString("CLOSE103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE104() As String
            Get
                Return ResourceManager.GetString("CLOSE104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE105() As String
            Get
                Return ResourceManager.GetString("CLOSE105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE106() As String
            Get
                Return ResourceManager.GetString("CLOSE106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE107() As String
            Get
                Return ResourceManager.GetString("CLOSE107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE108() As String
            Get
                Return ResourceManager.GetString("CLOSE108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE109() As String
            Get
                Return ResourceManager.GetString("CLOSE109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE11() As String
            Get
                Return ResourceManager.GetString("CLOSE11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE110() As String
            Get
                Return ResourceManager.GetString("CLOSE110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE111() As String
            Get
                Return ResourceManager.GetString("CLOSE111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE112() As String
            Get
                Return ResourceManager.GetString("CLOSE112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE113() As String
            Get
                Return ResourceManager.GetString("CLOSE113", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE114() As String
            Get
                Return ResourceManager.GetString("CLOSE114", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE115() As String
            Get
                Return ResourceManager.GetString("CLOSE115", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE116() As String
            Get
                Return ResourceManager.GetString("CLOSE116", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE117() As String
            Get
                Return ResourceManager.GetString("CLOSE117", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE118() As String
            Get
                Return ResourceManager.GetString("CLOSE118", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE119() As String
            Get
                Return ResourceManager.GetString("CLOSE119", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE12() As String
            Get
                Return ResourceManager.GetString("CLOSE12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE120() As String
            Get
                Return ResourceManager.GetString("CLOSE120", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE121() As String
            Get
                Return ResourceManager.GetString("CLOSE121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE122() As String
            Get
                Return ResourceManager.GetString("CLOSE122", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE123() As String
            Get
                Return ResourceManager.GetString("CLOSE123", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE124() As String
            Get
                Return ResourceManager.GetString("CLOSE124", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE125() As String
            Get
                Return ResourceManager.GetString("CLOSE125", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE126() As String
            Get
                Return ResourceManager.GetString("CLOSE126", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE127() As String
            Get
                Return ResourceManager.GetString("CLOSE127", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE128() As String
            Get
                Return ResourceManager.GetString("CLOSE128", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE129() As String
            Get
                Return ResourceManager.GetString("CLOSE129", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE13() As String
            Get
                Return ResourceManager.GetString("CLOSE13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE130() As String
            Get
                Return ResourceManager.GetString("CLOSE130", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE131() As String
            Get
                Return ResourceManager.GetString("CLOSE131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE132() As String
            Get
                Return ResourceManager.GetString("CLOSE132", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE133() As String
            Get
                Return ResourceManager.GetString("CLOSE133", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE134() As String
            Get
                Return ResourceManager.GetString("CLOSE134", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE135() As String
            Get
                Return ResourceManager.GetString("CLOSE135", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE136() As String
            Get
                Return ResourceManager.GetString("CLOSE136", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE137() As String
            Get
                Return ResourceManager.GetString("CLOSE137", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE138() As String
            Get
                Return ResourceManager.GetString("CLOSE138", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE139() As String
            Get
                Return ResourceManager.GetString("CLOSE139", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE14() As String
            Get
                Return ResourceManager.GetString("CLOSE14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE140() As String
            Get
                Return ResourceManager.GetString("CLOSE140", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE141() As String
            Get
                Return ResourceManager.GetString("CLOSE141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE15() As String
            Get
                Return ResourceManager.GetString("CLOSE15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE16() As String
            Get
                Return ResourceManager.GetString("CLOSE16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE17() As String
            Get
                Return ResourceManager.GetString("CLOSE17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE18() As String
            Get
                Return ResourceManager.GetString("CLOSE18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE19() As String
            Get
                Return ResourceManager.GetString("CLOSE19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE2() As String
            Get
                Return ResourceManager.GetString("CLOSE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE20() As String
            Get
                Return ResourceManager.GetString("CLOSE20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE21() As String
            Get
                Return ResourceManager.GetString("CLOSE21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE22() As String
            Get
                Return ResourceManager.GetString("CLOSE22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE23() As String
            Get
                Return ResourceManager.GetString("CLOSE23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE24() As String
            Get
                Return ResourceManager.GetString("CLOSE24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE25() As String
            Get
                Return ResourceManager.GetString("CLOSE25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE26() As String
            Get
                Return ResourceManager.GetString("CLOSE26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE27() As String
            Get
                Return ResourceManager.GetString("CLOSE27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE28() As String
            Get
                Return ResourceManager.GetString("CLOSE28", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE29() As String
            Get
                Return ResourceManager.GetString("CLOSE29", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE3() As String
            Get
                Return ResourceManager.GetString("CLOSE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE30() As String
            Get
                Return ResourceManager.GetString("CLOSE30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE31() As String
            Get
                Return ResourceManager.GetString("CLOSE31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE32() As String
            Get
                Return ResourceManager.GetString("CLOSE32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE33() As String
            Get
                Return ResourceManager.GetString("CLOSE33", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE34() As String
            Get
                Return ResourceManager.GetString("CLOSE34", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE35() As String
            Get
                Return ResourceManager.GetString("CLOSE35", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE36() As String
            Get
                Return ResourceManager.GetString("CLOSE36", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE37() As String
            Get
                Return ResourceManager.GetString("CLOSE37", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE38() As String
            Get
                Return ResourceManager.GetString("CLOSE38", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE39() As String
            Get
                Return ResourceManager.GetString("CLOSE39", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE4() As String
            Get
                Return ResourceManager.GetString("CLOSE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE40() As String
            Get
                Return ResourceManager.GetString("CLOSE40", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE41() As String
            Get
                Return ResourceManager.GetString("CLOSE41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE42() As String
            Get
                Return ResourceManager.GetString("CLOSE42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE43() As String
            Get
                Return ResourceManager.GetString("CLOSE43", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE44() As String
            Get
                Return ResourceManager.GetString("CLOSE44", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE45() As String
            Get
                Return ResourceManager.GetString("CLOSE45", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE46() As String
            Get
                Return ResourceManager.GetString("CLOSE46", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE47() As String
            Get
                Return ResourceManager.GetString("CLOSE47", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE48() As String
            Get
                Return ResourceManager.GetString("CLOSE48", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE49() As String
            Get
                Return ResourceManager.GetString("CLOSE49", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE5() As String
            Get
                Return ResourceManager.GetString("CLOSE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE50() As String
            Get
                Return ResourceManager.GetString("CLOSE50", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE51() As String
            Get
                Return ResourceManager.GetString("CLOSE51", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE52() As String
            Get
                Return ResourceManager.GetString("CLOSE52", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE53() As String
            Get
                Return ResourceManager.GetString("CLOSE53", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE54() As String
            Get
                Return ResourceManager.GetString("CLOSE54", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE55() As String
            Get
                Return ResourceManager.GetString("CLOSE55", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE56() As String
            Get
                Return ResourceManager.GetString("CLOSE56", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE57() As String
            Get
                Return ResourceManager.GetString("CLOSE57", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE58() As String
            Get
                Return ResourceManager.GetString("CLOSE58", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE59() As String
            Get
                Return ResourceManager.GetString("CLOSE59", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE6() As String
            Get
                Return ResourceManager.GetString("CLOSE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE60() As String
            Get
                Return ResourceManager.GetString("CLOSE60", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE61() As String
            Get
                Return ResourceManager.GetString("CLOSE61", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE62() As String
            Get
                Return ResourceManager.GetString("CLOSE62", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE63() As String
            Get
                Return ResourceManager.GetString("CLOSE63", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE64() As String
            Get
                Return ResourceManager.GetString("CLOSE64", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE65() As String
            Get
                Return ResourceManager.GetString("CLOSE65", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE66() As String
            Get
                Return ResourceManager.GetString("CLOSE66", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE67() As String
            Get
                Return ResourceManager.GetString("CLOSE67", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE68() As String
            Get
                Return ResourceManager.GetString("CLOSE68", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE69() As String
            Get
                Return ResourceManager.GetString("CLOSE69", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE7() As String
            Get
                Return ResourceManager.GetString("CLOSE7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE70() As String
            Get
                Return ResourceManager.GetString("CLOSE70", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE71() As String
            Get
                Return ResourceManager.GetString("CLOSE71", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE72() As String
            Get
                Return ResourceManager.GetString("CLOSE72", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE73() As String
            Get
                Return ResourceManager.GetString("CLOSE73", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE74() As String
            Get
                Return ResourceManager.GetString("CLOSE74", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE75() As String
            Get
                Return ResourceManager.GetString("CLOSE75", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE76() As String
            Get
                Return ResourceManager.GetString("CLOSE76", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE77() As String
            Get
                Return ResourceManager.GetString("CLOSE77", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE78() As String
            Get
                Return ResourceManager.GetString("CLOSE78", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE79() As String
            Get
                Return ResourceManager.GetString("CLOSE79", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE8() As String
            Get
                Return ResourceManager.GetString("CLOSE8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE80() As String
            Get
                Return ResourceManager.GetString("CLOSE80", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE81() As String
            Get
                Return ResourceManager.GetString("CLOSE81", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE82() As String
            Get
                Return ResourceManager.GetString("CLOSE82", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE83() As String
            Get
                Return ResourceManager.GetString("CLOSE83", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE84() As String
            Get
                Return ResourceManager.GetString("CLOSE84", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE85() As String
            Get
                Return ResourceManager.GetString("CLOSE85", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE86() As String
            Get
                Return ResourceManager.GetString("CLOSE86", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE87() As String
            Get
                Return ResourceManager.GetString("CLOSE87", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE88() As String
            Get
                Return ResourceManager.GetString("CLOSE88", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE89() As String
            Get
                Return ResourceManager.GetString("CLOSE89", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE9() As String
            Get
                Return ResourceManager.GetString("CLOSE9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE90() As String
            Get
                Return ResourceManager.GetString("CLOSE90", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE91() As String
            Get
                Return ResourceManager.GetString("CLOSE91", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE92() As String
            Get
                Return ResourceManager.GetString("CLOSE92", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE93() As String
            Get
                Return ResourceManager.GetString("CLOSE93", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE94() As String
            Get
                Return ResourceManager.GetString("CLOSE94", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE95() As String
            Get
                Return ResourceManager.GetString("CLOSE95", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE96() As String
            Get
                Return ResourceManager.GetString("CLOSE96", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE97() As String
            Get
                Return ResourceManager.GetString("CLOSE97", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE98() As String
            Get
                Return ResourceManager.GetString("CLOSE98", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSE99() As String
            Get
                Return ResourceManager.GetString("CLOSE99", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSEPAGE() As String
            Get
                Return ResourceManager.GetString("CLOSEPAGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOSEPAGE1() As String
            Get
                Return ResourceManager.GetString("CLOSEPAGE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOUDCONNECTIONTOOTHERBRANCHFAILED_() As String
            Get
                Return ResourceManager.GetString("CLOUDCONNECTIONTOOTHERBRANCHFAILED!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOUDCONNECTIONTOOTHERBRANCHFAILED_1() As String
            Get
                Return ResourceManager.GetString("CLOUDCONNECTIONTOOTHERBRANCHFAILED!1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLOUDHISTORY() As String
            Get
                Return ResourceManager.GetString("CLOUDHISTORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLR() As String
            Get
                Return ResourceManager.GetString("CLR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLR1() As String
            Get
                Return ResourceManager.GetString("CLR1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLR2() As String
            Get
                Return ResourceManager.GetString("CLR2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLR3() As String
            Get
                Return ResourceManager.GetString("CLR3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLR4() As String
            Get
                Return ResourceManager.GetString("CLR4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CODE() As String
            Get
                Return ResourceManager.GetString("CODE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CODE_DOUBLECLICKTOGENERATE_() As String
            Get
                Return ResourceManager.GetString("CODE(DOUBLECLICKTOGENERATE)", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CODE1() As String
            Get
                Return ResourceManager.GetString("CODE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLOR() As String
            Get
                Return ResourceManager.GetString("COLOR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLOR1() As String
            Get
                Return ResourceManager.GetString("COLOR1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLOR2() As String
            Get
                Return ResourceManager.GetString("COLOR2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLOR3() As String
            Get
                Return ResourceManager.GetString("COLOR3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLOR4() As String
            Get
                Return ResourceManager.GetString("COLOR4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLOR5() As String
            Get
                Return ResourceManager.GetString("COLOR5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLOR6() As String
            Get
                Return ResourceManager.GetString("COLOR6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLOR7() As String
            Get
                Return ResourceManager.GetString("COLOR7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLORALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("COLORALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLORCANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("COLORCANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN1() As String
            Get
                Return ResourceManager.GetString("COLUMN1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN10() As String
            Get
                Return ResourceManager.GetString("COLUMN10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN101() As String
            Get
                Return ResourceManager.GetString("COLUMN101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN11() As String
            Get
                Return ResourceManager.GetString("COLUMN11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN110() As String
            Get
                Return ResourceManager.GetString("COLUMN110", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN111() As String
            Get
                Return ResourceManager.GetString("COLUMN111", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN112() As String
            Get
                Return ResourceManager.GetString("COLUMN112", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN12() As String
            Get
                Return ResourceManager.GetString("COLUMN12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN121() As String
            Get
                Return ResourceManager.GetString("COLUMN121", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN13() As String
            Get
                Return ResourceManager.GetString("COLUMN13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN131() As String
            Get
                Return ResourceManager.GetString("COLUMN131", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN14() As String
            Get
                Return ResourceManager.GetString("COLUMN14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN141() As String
            Get
                Return ResourceManager.GetString("COLUMN141", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN15() As String
            Get
                Return ResourceManager.GetString("COLUMN15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN16() As String
            Get
                Return ResourceManager.GetString("COLUMN16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN17() As String
            Get
                Return ResourceManager.GetString("COLUMN17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN18() As String
            Get
                Return ResourceManager.GetString("COLUMN18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN19() As String
            Get
                Return ResourceManager.GetString("COLUMN19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN2() As String
            Get
                Return ResourceManager.GetString("COLUMN2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN20() As String
            Get
                Return ResourceManager.GetString("COLUMN20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN21() As String
            Get
                Return ResourceManager.GetString("COLUMN21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN22() As String
            Get
                Return ResourceManager.GetString("COLUMN22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN3() As String
            Get
                Return ResourceManager.GetString("COLUMN3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN31() As String
            Get
                Return ResourceManager.GetString("COLUMN31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN32() As String
            Get
                Return ResourceManager.GetString("COLUMN32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN4() As String
            Get
                Return ResourceManager.GetString("COLUMN4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN41() As String
            Get
                Return ResourceManager.GetString("COLUMN41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN42() As String
            Get
                Return ResourceManager.GetString("COLUMN42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN5() As String
            Get
                Return ResourceManager.GetString("COLUMN5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN51() As String
            Get
                Return ResourceManager.GetString("COLUMN51", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN52() As String
            Get
                Return ResourceManager.GetString("COLUMN52", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN6() As String
            Get
                Return ResourceManager.GetString("COLUMN6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN61() As String
            Get
                Return ResourceManager.GetString("COLUMN61", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN62() As String
            Get
                Return ResourceManager.GetString("COLUMN62", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN7() As String
            Get
                Return ResourceManager.GetString("COLUMN7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN71() As String
            Get
                Return ResourceManager.GetString("COLUMN71", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN8() As String
            Get
                Return ResourceManager.GetString("COLUMN8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN81() As String
            Get
                Return ResourceManager.GetString("COLUMN81", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN9() As String
            Get
                Return ResourceManager.GetString("COLUMN9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COLUMN91() As String
            Get
                Return ResourceManager.GetString("COLUMN91", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMISSION_() As String
            Get
                Return ResourceManager.GetString("COMISSION%", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMISSIONVALUEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("COMISSIONVALUEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMMENTS() As String
            Get
                Return ResourceManager.GetString("COMMENTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMMENTS1() As String
            Get
                Return ResourceManager.GetString("COMMENTS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMPANYNAME() As String
            Get
                Return ResourceManager.GetString("COMPANYNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMPAREVSRESXFILE() As String
            Get
                Return ResourceManager.GetString("COMPAREVSRESXFILE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMPLETETASK() As String
            Get
                Return ResourceManager.GetString("COMPLETETASK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMPLIMENTARY() As String
            Get
                Return ResourceManager.GetString("COMPLIMENTARY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMPLIMENTARY1() As String
            Get
                Return ResourceManager.GetString("COMPLIMENTARY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMPORT() As String
            Get
                Return ResourceManager.GetString("COMPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMPORT1() As String
            Get
                Return ResourceManager.GetString("COMPORT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COMPRESSIMAGES() As String
            Get
                Return ResourceManager.GetString("COMPRESSIMAGES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CONFIRM_() As String
            Get
                Return ResourceManager.GetString("CONFIRM!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CONFIRMADJUSTMENT_() As String
            Get
                Return ResourceManager.GetString("CONFIRMADJUSTMENT!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CONFIRMAPPOINTMENTMOVE() As String
            Get
                Return ResourceManager.GetString("CONFIRMAPPOINTMENTMOVE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CONFIRMCANCELLATION() As String
            Get
                Return ResourceManager.GetString("CONFIRMCANCELLATION", resourceCulture)
            End Get
        End Property

    End Class
End Namespace

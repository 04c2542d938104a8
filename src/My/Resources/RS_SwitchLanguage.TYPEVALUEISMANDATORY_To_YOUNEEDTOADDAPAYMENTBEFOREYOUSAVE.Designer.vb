Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property TYPEVALUEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("TYPEVALUEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UNITPRICE() As String
            Get
                Return ResourceManager.GetString("UNITPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UNITPRICEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("UNITPRICEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UNKNOWNCLIENT() As String
            Get
                Return ResourceManager.GetString("UNKNOWNCLIENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UNPAIDORDERS_() As String
            Get
                Return ResourceManager.GetString("UNPAIDORDERS:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UOM() As String
            Get
                Return ResourceManager.GetString("UOM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UOM1() As String
            Get
                Return ResourceManager.GetString("UOM1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UOM2() As String
            Get
                Return ResourceManager.GetString("UOM2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UOM3() As String
            Get
                Return ResourceManager.GetString("UOM3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UOM4() As String
            Get
                Return ResourceManager.GetString("UOM4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE() As String
            Get
                Return ResourceManager.GetString("UPDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE_DELETESUCCESSFULLYEXECUTED() As String
            Get
                Return ResourceManager.GetString("UPDATE/DELETESUCCESSFULLYEXECUTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE1() As String
            Get
                Return ResourceManager.GetString("UPDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE10() As String
            Get
                Return ResourceManager.GetString("UPDATE10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE11() As String
            Get
                Return ResourceManager.GetString("UPDATE11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE12() As String
            Get
                Return ResourceManager.GetString("UPDATE12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE13() As String
            Get
                Return ResourceManager.GetString("UPDATE13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE14() As String
            Get
                Return ResourceManager.GetString("UPDATE14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE15() As String
            Get
                Return ResourceManager.GetString("UPDATE15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE16() As String
            Get
                Return ResourceManager.GetString("UPDATE16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE17() As String
            Get
                Return ResourceManager.GetString("UPDATE17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE18() As String
            Get
                Return ResourceManager.GetString("UPDATE18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE19() As String
            Get
                Return ResourceManager.GetString("UPDATE19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE2() As String
            Get
                Return ResourceManager.GetString("UPDATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE20() As String
            Get
                Return ResourceManager.GetString("UPDATE20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE21() As String
            Get
                Return ResourceManager.GetString("UPDATE21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE22() As String
            Get
                Return ResourceManager.GetString("UPDATE22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE23() As String
            Get
                Return ResourceManager.GetString("UPDATE23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE24() As String
            Get
                Return ResourceManager.GetString("UPDATE24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE25() As String
            Get
                Return ResourceManager.GetString("UPDATE25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE26() As String
            Get
                Return ResourceManager.GetString("UPDATE26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE27() As String
            Get
                Return ResourceManager.GetString("UPDATE27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE28() As String
            Get
                Return ResourceManager.GetString("UPDATE28", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE29() As String
            Get
                Return ResourceManager.GetString("UPDATE29", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE3() As String
            Get
                Return ResourceManager.GetString("UPDATE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE30() As String
            Get
                Return ResourceManager.GetString("UPDATE30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE31() As String
            Get
                Return ResourceManager.GetString("UPDATE31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE32() As String
            Get
                Return ResourceManager.GetString("UPDATE32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE33() As String
            Get
                Return ResourceManager.GetString("UPDATE33", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE34() As String
            Get
                Return ResourceManager.GetString("UPDATE34", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE35() As String
            Get
                Return ResourceManager.GetString("UPDATE35", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE36() As String
            Get
                Return ResourceManager.GetString("UPDATE36", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE37() As String
            Get
                Return ResourceManager.GetString("UPDATE37", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE38() As String
            Get
                Return ResourceManager.GetString("UPDATE38", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE39() As String
            Get
                Return ResourceManager.GetString("UPDATE39", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE4() As String
            Get
                Return ResourceManager.GetString("UPDATE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE40() As String
            Get
                Return ResourceManager.GetString("UPDATE40", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE41() As String
            Get
                Return ResourceManager.GetString("UPDATE41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE42() As String
            Get
                Return ResourceManager.GetString("UPDATE42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE43() As String
            Get
                Return ResourceManager.GetString("UPDATE43", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE44() As String
            Get
                Return ResourceManager.GetString("UPDATE44", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE45() As String
            Get
                Return ResourceManager.GetString("UPDATE45", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE46() As String
            Get
                Return ResourceManager.GetString("UPDATE46", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE47() As String
            Get
                Return ResourceManager.GetString("UPDATE47", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE48() As String
            Get
                Return ResourceManager.GetString("UPDATE48", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE49() As String
            Get
                Return ResourceManager.GetString("UPDATE49", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE5() As String
            Get
                Return ResourceManager.GetString("UPDATE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE50() As String
            Get
                Return ResourceManager.GetString("UPDATE50", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE51() As String
            Get
                Return ResourceManager.GetString("UPDATE51", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE52() As String
            Get
                Return ResourceManager.GetString("UPDATE52", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE53() As String
            Get
                Return ResourceManager.GetString("UPDATE53", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE54() As String
            Get
                Return ResourceManager.GetString("UPDATE54", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE55() As String
            Get
                Return ResourceManager.GetString("UPDATE55", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE56() As String
            Get
                Return ResourceManager.GetString("UPDATE56", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE57() As String
            Get
                Return ResourceManager.GetString("UPDATE57", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE58() As String
            Get
                Return ResourceManager.GetString("UPDATE58", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE59() As String
            Get
                Return ResourceManager.GetString("UPDATE59", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE6() As String
            Get
                Return ResourceManager.GetString("UPDATE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE60() As String
            Get
                Return ResourceManager.GetString("UPDATE60", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE61() As String
            Get
                Return ResourceManager.GetString("UPDATE61", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE62() As String
            Get
                Return ResourceManager.GetString("UPDATE62", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE63() As String
            Get
                Return ResourceManager.GetString("UPDATE63", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE64() As String
            Get
                Return ResourceManager.GetString("UPDATE64", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE65() As String
            Get
                Return ResourceManager.GetString("UPDATE65", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE66() As String
            Get
                Return ResourceManager.GetString("UPDATE66", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE67() As String
            Get
                Return ResourceManager.GetString("UPDATE67", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE7() As String
            Get
                Return ResourceManager.GetString("UPDATE7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE8() As String
            Get
                Return ResourceManager.GetString("UPDATE8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATE9() As String
            Get
                Return ResourceManager.GetString("UPDATE9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATECLOUDCOUNTER() As String
            Get
                Return ResourceManager.GetString("UPDATECLOUDCOUNTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEDBVERSION() As String
            Get
                Return ResourceManager.GetString("UPDATEDBVERSION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEDETAILS() As String
            Get
                Return ResourceManager.GetString("UPDATEDETAILS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEDSUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("UPDATEDSUCCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEDSUCCESSFULLY_() As String
            Get
                Return ResourceManager.GetString("UPDATEDSUCCESSFULLY!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEDSUCCESSFULLY1() As String
            Get
                Return ResourceManager.GetString("UPDATEDSUCCESSFULLY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEDSUCCESSFULLY2() As String
            Get
                Return ResourceManager.GetString("UPDATEDSUCCESSFULLY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEDSUCCESSFULLY3() As String
            Get
                Return ResourceManager.GetString("UPDATEDSUCCESSFULLY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEDSUCESSFULLY() As String
            Get
                Return ResourceManager.GetString("UPDATEDSUCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEDSUCESSFULLY1() As String
            Get
                Return ResourceManager.GetString("UPDATEDSUCESSFULLY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEDSUCESSFULLY2() As String
            Get
                Return ResourceManager.GetString("UPDATEDSUCESSFULLY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEHIGHLIGHT() As String
            Get
                Return ResourceManager.GetString("UPDATEHIGHLIGHT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEITEM() As String
            Get
                Return ResourceManager.GetString("UPDATEITEM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEITEM1() As String
            Get
                Return ResourceManager.GetString("UPDATEITEM1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEPRINTERS() As String
            Get
                Return ResourceManager.GetString("UPDATEPRINTERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATESALESARCHIVEQUERY() As String
            Get
                Return ResourceManager.GetString("UPDATESALESARCHIVEQUERY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPDATEUNITPRICE() As String
            Get
                Return ResourceManager.GetString("UPDATEUNITPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USD() As String
            Get
                Return ResourceManager.GetString("USD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USD1() As String
            Get
                Return ResourceManager.GetString("USD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USD2() As String
            Get
                Return ResourceManager.GetString("USD2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USD3() As String
            Get
                Return ResourceManager.GetString("USD3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USD4() As String
            Get
                Return ResourceManager.GetString("USD4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USD5() As String
            Get
                Return ResourceManager.GetString("USD5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USD6() As String
            Get
                Return ResourceManager.GetString("USD6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USD7() As String
            Get
                Return ResourceManager.GetString("USD7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USD8() As String
            Get
                Return ResourceManager.GetString("USD8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USERMAINTENANCE() As String
            Get
                Return ResourceManager.GetString("USERMAINTENANCE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USERNAME() As String
            Get
                Return ResourceManager.GetString("USERNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USERNAME1() As String
            Get
                Return ResourceManager.GetString("USERNAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USERNAMEALREADYEXISTS() As String
            Get
                Return ResourceManager.GetString("USERNAMEALREADYEXISTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USERNAMEANDPASSWORDAREMANDATORY() As String
            Get
                Return ResourceManager.GetString("USERNAMEANDPASSWORDAREMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USERNAMEANDPASSWORDAREMANDATORY1() As String
            Get
                Return ResourceManager.GetString("USERNAMEANDPASSWORDAREMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USERSELECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("USERSELECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property USERSUCCESSFULLYDELETED() As String
            Get
                Return ResourceManager.GetString("USERSUCCESSFULLYDELETED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VAT() As String
            Get
                Return ResourceManager.GetString("VAT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VAT_() As String
            Get
                Return ResourceManager.GetString("VAT%", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VAT_1() As String
            Get
                Return ResourceManager.GetString("VAT%1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VAT_ISMANDATORY() As String
            Get
                Return ResourceManager.GetString("VAT%ISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VATAMOUNT() As String
            Get
                Return ResourceManager.GetString("VATAMOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VATSHOULDBECONFIGUREDBEFOREDOINGANYSALESORDER() As String
            Get
                Return ResourceManager.GetString("VATSHOULDBECONFIGUREDBEFOREDOINGANYSALESORDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VERSION() As String
            Get
                Return ResourceManager.GetString("VERSION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VIDEOSOURCEPLAYER1() As String
            Get
                Return ResourceManager.GetString("VIDEOSOURCEPLAYER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VIEWDETAILS() As String
            Get
                Return ResourceManager.GetString("VIEWDETAILS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VISA() As String
            Get
                Return ResourceManager.GetString("VISA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VISAINVOICE() As String
            Get
                Return ResourceManager.GetString("VISAINVOICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VISAINVOICE1() As String
            Get
                Return ResourceManager.GetString("VISAINVOICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VOUCHER_FILTER() As String
            Get
                Return ResourceManager.GetString("VOUCHER#FILTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VOUCHERAMOUNT() As String
            Get
                Return ResourceManager.GetString("VOUCHERAMOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VOUCHERREF_() As String
            Get
                Return ResourceManager.GetString("VOUCHERREF#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VOUCHERREF_ISMANDATORY() As String
            Get
                Return ResourceManager.GetString("VOUCHERREF#ISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VOUCHERS() As String
            Get
                Return ResourceManager.GetString("VOUCHERS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VOUCHERS1() As String
            Get
                Return ResourceManager.GetString("VOUCHERS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE1() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE10() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE11() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE12() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE13() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE14() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE15() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE16() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE17() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE18() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE19() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE2() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE20() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE21() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE22() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE23() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE24() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE25() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE26() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE27() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE27", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE28() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE28", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE29() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE29", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE3() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE30() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE30", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE4() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE5() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE6() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE7() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE8() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSE9() As String
            Get
                Return ResourceManager.GetString("WAREHOUSE9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSEALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("WAREHOUSEALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("WAREHOUSEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("WAREHOUSEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSEISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("WAREHOUSEISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSEISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("WAREHOUSEISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSEISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("WAREHOUSEISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSEISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("WAREHOUSEISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSEISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("WAREHOUSEISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSEISMANDATORY7() As String
            Get
                Return ResourceManager.GetString("WAREHOUSEISMANDATORY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSEISMANDATORY8() As String
            Get
                Return ResourceManager.GetString("WAREHOUSEISMANDATORY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSES() As String
            Get
                Return ResourceManager.GetString("WAREHOUSES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WAREHOUSESAREMANDATORY() As String
            Get
                Return ResourceManager.GetString("WAREHOUSESAREMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WEIGHT() As String
            Get
                Return ResourceManager.GetString("WEIGHT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WEIGHT_G_() As String
            Get
                Return ResourceManager.GetString("WEIGHT(G)", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WEIGHT_G_1() As String
            Get
                Return ResourceManager.GetString("WEIGHT(G)1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WEIGHT_G_2() As String
            Get
                Return ResourceManager.GetString("WEIGHT(G)2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WEIGHT1() As String
            Get
                Return ResourceManager.GetString("WEIGHT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WELCOME_() As String
            Get
                Return ResourceManager.GetString("WELCOME:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WITHREMINDER() As String
            Get
                Return ResourceManager.GetString("WITHREMINDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WORDCOUNT() As String
            Get
                Return ResourceManager.GetString("WORDCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WORDCOUNT1() As String
            Get
                Return ResourceManager.GetString("WORDCOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WORDCOUNT2() As String
            Get
                Return ResourceManager.GetString("WORDCOUNT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WORDCOUNT3() As String
            Get
                Return ResourceManager.GetString("WORDCOUNT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WORDCOUNT4() As String
            Get
                Return ResourceManager.GetString("WORDCOUNT4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WORDCOUNT5() As String
            Get
                Return ResourceManager.GetString("WORDCOUNT5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WORDCOUNT6() As String
            Get
                Return ResourceManager.GetString("WORDCOUNT6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WORDCOUNT7() As String
            Get
                Return ResourceManager.GetString("WORDCOUNT7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property WRONGMOBILEFORMAT() As String
            Get
                Return ResourceManager.GetString("WRONGMOBILEFORMAT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YEAROFEXPR() As String
            Get
                Return ResourceManager.GetString("YEAROFEXPR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YEAROFEXPR1() As String
            Get
                Return ResourceManager.GetString("YEAROFEXPR1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YEAROFEXPR2() As String
            Get
                Return ResourceManager.GetString("YEAROFEXPR2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YEAROFEXPR3() As String
            Get
                Return ResourceManager.GetString("YEAROFEXPR3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YEARSOFEXPER() As String
            Get
                Return ResourceManager.GetString("YEARSOFEXPER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YEARSOFEXPER1() As String
            Get
                Return ResourceManager.GetString("YEARSOFEXPER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YEARSOFEXPER2() As String
            Get
                Return ResourceManager.GetString("YEARSOFEXPER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YEARSOFEXPER3() As String
            Get
                Return ResourceManager.GetString("YEARSOFEXPER3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUAREFACINGINTERNETISSUE_THECLOUDCONNECTIONWASNOTSUCCESSFUL() As String
            Get
                Return ResourceManager.GetString("YOUAREFACINGINTERNETISSUE;THECLOUDCONNECTIONWASNOTSUCCESSFUL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUAREFACINGINTERNETISSUE_THECLOUDCONNECTIONWASNOTSUCCESSFUL1() As String
            Get
                Return ResourceManager.GetString("YOUAREFACINGINTERNETISSUE;THECLOUDCONNECTIONWASNOTSUCCESSFUL1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUARENOTALLOWEDTOMOVECHECKEDIN_OUTAPPOINTEMENTS() As String
            Get
                Return ResourceManager.GetString("YOUARENOTALLOWEDTOMOVECHECKEDIN/OUTAPPOINTEMENTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUCAN_TCLOSEANDEMPTYORDER() As String
            Get
                Return ResourceManager.GetString("YOUCAN'TCLOSEANDEMPTYORDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUCAN_TCLOSEANDEMPTYORDER1() As String
            Get
                Return ResourceManager.GetString("YOUCAN'TCLOSEANDEMPTYORDER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUCAN_TCLOSEANDEMPTYORDER2() As String
            Get
                Return ResourceManager.GetString("YOUCAN'TCLOSEANDEMPTYORDER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUCAN_TCLOSEANDEMPTYORDER3() As String
            Get
                Return ResourceManager.GetString("YOUCAN'TCLOSEANDEMPTYORDER3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUCAN_TCLOSEANDEMPTYTABLE() As String
            Get
                Return ResourceManager.GetString("YOUCAN'TCLOSEANDEMPTYTABLE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUHAVEPENDINGORDERFORSUBMISSION() As String
            Get
                Return ResourceManager.GetString("YOUHAVEPENDINGORDERFORSUBMISSION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUHAVEPENDINGORDERFORSUBMISSION1() As String
            Get
                Return ResourceManager.GetString("YOUHAVEPENDINGORDERFORSUBMISSION1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUHAVEPENDINGORDERFORSUBMISSION2() As String
            Get
                Return ResourceManager.GetString("YOUHAVEPENDINGORDERFORSUBMISSION2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUHAVEPENDINGORDERFORSUBMISSION3() As String
            Get
                Return ResourceManager.GetString("YOUHAVEPENDINGORDERFORSUBMISSION3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUHAVEPENDINGORDERFORSUBMISSION4() As String
            Get
                Return ResourceManager.GetString("YOUHAVEPENDINGORDERFORSUBMISSION4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUHAVEPENDINGORDERFORSUBMISSION5() As String
            Get
                Return ResourceManager.GetString("YOUHAVEPENDINGORDERFORSUBMISSION5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUHAVEPENDINGORDERFORSUBMISSION6() As String
            Get
                Return ResourceManager.GetString("YOUHAVEPENDINGORDERFORSUBMISSION6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUHAVEPENDINGORDERFORSUBMISSION7() As String
            Get
                Return ResourceManager.GetString("YOUHAVEPENDINGORDERFORSUBMISSION7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUHAVEPENDINGORDERFORSUBMISSION8() As String
            Get
                Return ResourceManager.GetString("YOUHAVEPENDINGORDERFORSUBMISSION8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YOUNEEDTOADDAPAYMENTBEFOREYOUSAVE() As String
            Get
                Return ResourceManager.GetString("YOUNEEDTOADDAPAYMENTBEFOREYOUSAVE", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property SEARCH9() As String
            Get
                Return ResourceManager.GetString("SEARCH9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHBOX() As String
            Get
                Return ResourceManager.GetString("SEARCHBOX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHBOX1() As String
            Get
                Return ResourceManager.GetString("SEARCHBOX1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHBYCLIENTNAME() As String
            Get
                Return ResourceManager.GetString("SEARCHBYCLIENTNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHBYCLIENTNAME1() As String
            Get
                Return ResourceManager.GetString("SEARCHBYCLIENTNAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHBYCLIENTNAME2() As String
            Get
                Return ResourceManager.GetString("SEARCHBYCLIENTNAME2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHBYCLIENTNAME3() As String
            Get
                Return ResourceManager.GetString("SEARCHBYCLIENTNAME3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHCLIENT() As String
            Get
                Return ResourceManager.GetString("SEARCHCLIENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHCLIENT1() As String
            Get
                Return ResourceManager.GetString("SEARCHCLIENT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHDETAILS() As String
            Get
                Return ResourceManager.GetString("SEARCHDETAILS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHEXPENSE() As String
            Get
                Return ResourceManager.GetString("SEARCHEXPENSE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHINGOTHERBRANCHES() As String
            Get
                Return ResourceManager.GetString("SEARCHINGOTHERBRANCHES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHOTHERBRANCHES() As String
            Get
                Return ResourceManager.GetString("SEARCHOTHERBRANCHES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHSUMMARY() As String
            Get
                Return ResourceManager.GetString("SEARCHSUMMARY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEARCHUSD() As String
            Get
                Return ResourceManager.GetString("SEARCHUSD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEASON() As String
            Get
                Return ResourceManager.GetString("SEASON", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEASON1() As String
            Get
                Return ResourceManager.GetString("SEASON1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEASON2() As String
            Get
                Return ResourceManager.GetString("SEASON2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEASON3() As String
            Get
                Return ResourceManager.GetString("SEASON3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SEASON4() As String
            Get
                Return ResourceManager.GetString("SEASON4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SECONDARYBALANCEAMOUNTISMANDATORY_() As String
            Get
                Return ResourceManager.GetString("SECONDARYBALANCEAMOUNTISMANDATORY!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SECONDARYTAG() As String
            Get
                Return ResourceManager.GetString("SECONDARYTAG", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SECONDARYTAG1() As String
            Get
                Return ResourceManager.GetString("SECONDARYTAG1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SECONDARYTAG2() As String
            Get
                Return ResourceManager.GetString("SECONDARYTAG2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SECONDARYTAG3() As String
            Get
                Return ResourceManager.GetString("SECONDARYTAG3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SECONDARYTAG4() As String
            Get
                Return ResourceManager.GetString("SECONDARYTAG4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SECONDARYTAGNAME() As String
            Get
                Return ResourceManager.GetString("SECONDARYTAGNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SECONDARYTAGNAME1() As String
            Get
                Return ResourceManager.GetString("SECONDARYTAGNAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SECTION() As String
            Get
                Return ResourceManager.GetString("SECTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTACCOUNT() As String
            Get
                Return ResourceManager.GetString("SELECTACCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTACCOUNT1() As String
            Get
                Return ResourceManager.GetString("SELECTACCOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTACCOUNT2() As String
            Get
                Return ResourceManager.GetString("SELECTACCOUNT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTACCOUNT3() As String
            Get
                Return ResourceManager.GetString("SELECTACCOUNT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTACCOUNT4() As String
            Get
                Return ResourceManager.GetString("SELECTACCOUNT4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTBACKCOLOR() As String
            Get
                Return ResourceManager.GetString("SELECTBACKCOLOR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTBACKCOLOR1() As String
            Get
                Return ResourceManager.GetString("SELECTBACKCOLOR1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT1() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT10() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT11() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT12() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT13() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT14() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT15() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT16() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT17() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT18() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT19() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT2() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT20() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT21() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT3() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT4() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT5() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT6() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT7() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT8() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCLIENT9() As String
            Get
                Return ResourceManager.GetString("SELECTCLIENT9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTCONSIGNEE() As String
            Get
                Return ResourceManager.GetString("SELECTCONSIGNEE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTEDITEM() As String
            Get
                Return ResourceManager.GetString("SELECTEDITEM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTEDITEM1() As String
            Get
                Return ResourceManager.GetString("SELECTEDITEM1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTFORECOLOR() As String
            Get
                Return ResourceManager.GetString("SELECTFORECOLOR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTFORECOLOR1() As String
            Get
                Return ResourceManager.GetString("SELECTFORECOLOR1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTSUCCESSFULLYEXECUTED() As String
            Get
                Return ResourceManager.GetString("SELECTSUCCESSFULLYEXECUTED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTSUPPLIER() As String
            Get
                Return ResourceManager.GetString("SELECTSUPPLIER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTSUPPLIER1() As String
            Get
                Return ResourceManager.GetString("SELECTSUPPLIER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTSUPPLIER2() As String
            Get
                Return ResourceManager.GetString("SELECTSUPPLIER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTSUPPLIER3() As String
            Get
                Return ResourceManager.GetString("SELECTSUPPLIER3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTSUPPLIER4() As String
            Get
                Return ResourceManager.GetString("SELECTSUPPLIER4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTSUPPLIER5() As String
            Get
                Return ResourceManager.GetString("SELECTSUPPLIER5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTTARGETCLIENT() As String
            Get
                Return ResourceManager.GetString("SELECTTARGETCLIENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTTHEADJUSTMENTTYPEFIRST() As String
            Get
                Return ResourceManager.GetString("SELECTTHEADJUSTMENTTYPEFIRST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTTHECHART1TYPEFIRST() As String
            Get
                Return ResourceManager.GetString("SELECTTHECHART1TYPEFIRST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTTHECHART2TYPEFIRST() As String
            Get
                Return ResourceManager.GetString("SELECTTHECHART2TYPEFIRST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTTHECHART4TYPEFIRST() As String
            Get
                Return ResourceManager.GetString("SELECTTHECHART4TYPEFIRST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELECTUSERNAME() As String
            Get
                Return ResourceManager.GetString("SELECTUSERNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELL__CASH() As String
            Get
                Return ResourceManager.GetString("SELL&&CASH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLALLITEMS() As String
            Get
                Return ResourceManager.GetString("SELLALLITEMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGLABORPERGRAMISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SELLINGLABORPERGRAMISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGLABORPERGRAMISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("SELLINGLABORPERGRAMISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGLABORPERGRAMISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("SELLINGLABORPERGRAMISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICE() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICE1() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICE2() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICE3() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICE4() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICE5() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEEUR() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEEUR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEEUR1() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEEUR1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEEUR2() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEEUR2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEEUR3() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEEUR3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICELBP() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICELBP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICELBP1() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICELBP1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICELBP2() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICELBP2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICELBP3() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICELBP3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEUSD() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEUSD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEUSD1() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEUSD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEUSD2() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEUSD2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLINGPRICEUSD3() As String
            Get
                Return ResourceManager.GetString("SELLINGPRICEUSD3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLITEM() As String
            Get
                Return ResourceManager.GetString("SELLITEM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLSELECTION() As String
            Get
                Return ResourceManager.GetString("SELLSELECTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SELLTOCLIENT() As String
            Get
                Return ResourceManager.GetString("SELLTOCLIENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDBIRTHDAYSMS() As String
            Get
                Return ResourceManager.GetString("SENDBIRTHDAYSMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDBYEMAIL() As String
            Get
                Return ResourceManager.GetString("SENDBYEMAIL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDEMAIL() As String
            Get
                Return ResourceManager.GetString("SENDEMAIL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDEMAIL1() As String
            Get
                Return ResourceManager.GetString("SENDEMAIL1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDEMAIL2() As String
            Get
                Return ResourceManager.GetString("SENDEMAIL2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDEMAIL3() As String
            Get
                Return ResourceManager.GetString("SENDEMAIL3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERID() As String
            Get
                Return ResourceManager.GetString("SENDERID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERID1() As String
            Get
                Return ResourceManager.GetString("SENDERID1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERID2() As String
            Get
                Return ResourceManager.GetString("SENDERID2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERID3() As String
            Get
                Return ResourceManager.GetString("SENDERID3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERID4() As String
            Get
                Return ResourceManager.GetString("SENDERID4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERID5() As String
            Get
                Return ResourceManager.GetString("SENDERID5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERID6() As String
            Get
                Return ResourceManager.GetString("SENDERID6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERID7() As String
            Get
                Return ResourceManager.GetString("SENDERID7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERID8() As String
            Get
                Return ResourceManager.GetString("SENDERID8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERID9() As String
            Get
                Return ResourceManager.GetString("SENDERID9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY10() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY11() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY7() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY8() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDERIDISMANDATORY9() As String
            Get
                Return ResourceManager.GetString("SENDERIDISMANDATORY9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDMONEY() As String
            Get
                Return ResourceManager.GetString("SENDMONEY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDMONEY1() As String
            Get
                Return ResourceManager.GetString("SENDMONEY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSINGLESMS() As String
            Get
                Return ResourceManager.GetString("SENDSINGLESMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS() As String
            Get
                Return ResourceManager.GetString("SENDSMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS1() As String
            Get
                Return ResourceManager.GetString("SENDSMS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS10() As String
            Get
                Return ResourceManager.GetString("SENDSMS10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS11() As String
            Get
                Return ResourceManager.GetString("SENDSMS11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS12() As String
            Get
                Return ResourceManager.GetString("SENDSMS12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS13() As String
            Get
                Return ResourceManager.GetString("SENDSMS13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS14() As String
            Get
                Return ResourceManager.GetString("SENDSMS14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS15() As String
            Get
                Return ResourceManager.GetString("SENDSMS15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS16() As String
            Get
                Return ResourceManager.GetString("SENDSMS16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS17() As String
            Get
                Return ResourceManager.GetString("SENDSMS17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS18() As String
            Get
                Return ResourceManager.GetString("SENDSMS18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS19() As String
            Get
                Return ResourceManager.GetString("SENDSMS19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS2() As String
            Get
                Return ResourceManager.GetString("SENDSMS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS3() As String
            Get
                Return ResourceManager.GetString("SENDSMS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS4() As String
            Get
                Return ResourceManager.GetString("SENDSMS4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS5() As String
            Get
                Return ResourceManager.GetString("SENDSMS5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS6() As String
            Get
                Return ResourceManager.GetString("SENDSMS6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS7() As String
            Get
                Return ResourceManager.GetString("SENDSMS7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS8() As String
            Get
                Return ResourceManager.GetString("SENDSMS8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMS9() As String
            Get
                Return ResourceManager.GetString("SENDSMS9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMSAUTO() As String
            Get
                Return ResourceManager.GetString("SENDSMSAUTO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMSAUTO1() As String
            Get
                Return ResourceManager.GetString("SENDSMSAUTO1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMSFROMCALLSLOG() As String
            Get
                Return ResourceManager.GetString("SENDSMSFROMCALLSLOG", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMSFROMOTHERCONTACTS() As String
            Get
                Return ResourceManager.GetString("SENDSMSFROMOTHERCONTACTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMSREMINDER() As String
            Get
                Return ResourceManager.GetString("SENDSMSREMINDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMSTOALL() As String
            Get
                Return ResourceManager.GetString("SENDSMSTOALL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SENDSMSTOALLCLIENTS() As String
            Get
                Return ResourceManager.GetString("SENDSMSTOALLCLIENTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERIAL_() As String
            Get
                Return ResourceManager.GetString("SERIAL#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERIAL_1() As String
            Get
                Return ResourceManager.GetString("SERIAL#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERIALNUMBERISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SERIALNUMBERISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERIALNUMBERISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("SERIALNUMBERISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICE() As String
            Get
                Return ResourceManager.GetString("SERVICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SERVICEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICEMAPPINGALREADYEXIST() As String
            Get
                Return ResourceManager.GetString("SERVICEMAPPINGALREADYEXIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICES() As String
            Get
                Return ResourceManager.GetString("SERVICES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICES1() As String
            Get
                Return ResourceManager.GetString("SERVICES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICES2() As String
            Get
                Return ResourceManager.GetString("SERVICES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICES3() As String
            Get
                Return ResourceManager.GetString("SERVICES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICES4() As String
            Get
                Return ResourceManager.GetString("SERVICES4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICES5() As String
            Get
                Return ResourceManager.GetString("SERVICES5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICES6() As String
            Get
                Return ResourceManager.GetString("SERVICES6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICES7() As String
            Get
                Return ResourceManager.GetString("SERVICES7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICES8() As String
            Get
                Return ResourceManager.GetString("SERVICES8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICESACCOUNTS() As String
            Get
                Return ResourceManager.GetString("SERVICESACCOUNTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICESAREMANDATORY() As String
            Get
                Return ResourceManager.GetString("SERVICESAREMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICESELECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SERVICESELECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SERVICESPRINTCOUNT() As String
            Get
                Return ResourceManager.GetString("SERVICESPRINTCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETDISCOUNT() As String
            Get
                Return ResourceManager.GetString("SETDISCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETDISCOUNT1() As String
            Get
                Return ResourceManager.GetString("SETDISCOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETDISCOUNT2() As String
            Get
                Return ResourceManager.GetString("SETDISCOUNT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETDISCOUNT3() As String
            Get
                Return ResourceManager.GetString("SETDISCOUNT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETDISCOUNT4() As String
            Get
                Return ResourceManager.GetString("SETDISCOUNT4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETDISCOUNT5() As String
            Get
                Return ResourceManager.GetString("SETDISCOUNT5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETPRICE() As String
            Get
                Return ResourceManager.GetString("SETPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETPRICE1() As String
            Get
                Return ResourceManager.GetString("SETPRICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETPRICE2() As String
            Get
                Return ResourceManager.GetString("SETPRICE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETPRICE3() As String
            Get
                Return ResourceManager.GetString("SETPRICE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETPRICE4() As String
            Get
                Return ResourceManager.GetString("SETPRICE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETPRICE5() As String
            Get
                Return ResourceManager.GetString("SETPRICE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETREMINDER() As String
            Get
                Return ResourceManager.GetString("SETREMINDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETTLEPAYMENT() As String
            Get
                Return ResourceManager.GetString("SETTLEPAYMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETTLEPAYMENT1() As String
            Get
                Return ResourceManager.GetString("SETTLEPAYMENT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETTLEPAYMENT2() As String
            Get
                Return ResourceManager.GetString("SETTLEPAYMENT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETTLEPAYMENT3() As String
            Get
                Return ResourceManager.GetString("SETTLEPAYMENT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETTLEPAYMENT4() As String
            Get
                Return ResourceManager.GetString("SETTLEPAYMENT4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETTLEPAYMENT5() As String
            Get
                Return ResourceManager.GetString("SETTLEPAYMENT5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETTLEPAYMENT6() As String
            Get
                Return ResourceManager.GetString("SETTLEPAYMENT6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SETUP() As String
            Get
                Return ResourceManager.GetString("SETUP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SHIFT_() As String
            Get
                Return ResourceManager.GetString("SHIFT#", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SHIFT_1() As String
            Get
                Return ResourceManager.GetString("SHIFT#1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SHIFT_2() As String
            Get
                Return ResourceManager.GetString("SHIFT#2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SHIFT_ID() As String
            Get
                Return ResourceManager.GetString("SHIFT_ID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SHOPNAME() As String
            Get
                Return ResourceManager.GetString("SHOPNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SHOPNAME1() As String
            Get
                Return ResourceManager.GetString("SHOPNAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CYDEVIK() As String
            Get
                Return ResourceManager.GetString("CYDEVIK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CYDEVIKMAP() As String
            Get
                Return ResourceManager.GetString("CYDEVIKMAP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SHOWIMAGE() As String
            Get
                Return ResourceManager.GetString("SHOWIMAGE", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

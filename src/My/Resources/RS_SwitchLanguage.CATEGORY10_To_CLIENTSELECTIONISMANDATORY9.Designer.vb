Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property CATEGORY10() As String
            Get
                Return ResourceManager.GetString("CATEGORY10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY11() As String
            Get
                Return ResourceManager.GetString("CATEGORY11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY12() As String
            Get
                Return ResourceManager.GetString("CATEGORY12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY13() As String
            Get
                Return ResourceManager.GetString("CATEGORY13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY14() As String
            Get
                Return ResourceManager.GetString("CATEGORY14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY15() As String
            Get
                Return ResourceManager.GetString("CATEGORY15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY16() As String
            Get
                Return ResourceManager.GetString("CATEGORY16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY17() As String
            Get
                Return ResourceManager.GetString("CATEGORY17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY18() As String
            Get
                Return ResourceManager.GetString("CATEGORY18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY19() As String
            Get
                Return ResourceManager.GetString("CATEGORY19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY2() As String
            Get
                Return ResourceManager.GetString("CATEGORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY3() As String
            Get
                Return ResourceManager.GetString("CATEGORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY4() As String
            Get
                Return ResourceManager.GetString("CATEGORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY5() As String
            Get
                Return ResourceManager.GetString("CATEGORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY6() As String
            Get
                Return ResourceManager.GetString("CATEGORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY7() As String
            Get
                Return ResourceManager.GetString("CATEGORY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY8() As String
            Get
                Return ResourceManager.GetString("CATEGORY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORY9() As String
            Get
                Return ResourceManager.GetString("CATEGORY9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("CATEGORYALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYALREADYEXISTS_1() As String
            Get
                Return ResourceManager.GetString("CATEGORYALREADYEXISTS!1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYCANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("CATEGORYCANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYCANNOTBEEMPTY1() As String
            Get
                Return ResourceManager.GetString("CATEGORYCANNOTBEEMPTY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYCANNOTBEEMPTY2() As String
            Get
                Return ResourceManager.GetString("CATEGORYCANNOTBEEMPTY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYCANNOTBEEMPTY3() As String
            Get
                Return ResourceManager.GetString("CATEGORYCANNOTBEEMPTY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYFILTER() As String
            Get
                Return ResourceManager.GetString("CATEGORYFILTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYISMANDATORY() As String
            Get
                Return ResourceManager.GetString("CATEGORYISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("CATEGORYISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("CATEGORYISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("CATEGORYISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("CATEGORYISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CATEGORYISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("CATEGORYISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHANGEPASSWORD() As String
            Get
                Return ResourceManager.GetString("CHANGEPASSWORD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHARGESUCCESSFULLYSAVED() As String
            Get
                Return ResourceManager.GetString("CHARGESUCCESSFULLYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART1() As String
            Get
                Return ResourceManager.GetString("CHART1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART11() As String
            Get
                Return ResourceManager.GetString("CHART11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART12() As String
            Get
                Return ResourceManager.GetString("CHART12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART13() As String
            Get
                Return ResourceManager.GetString("CHART13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART2() As String
            Get
                Return ResourceManager.GetString("CHART2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART21() As String
            Get
                Return ResourceManager.GetString("CHART21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART22() As String
            Get
                Return ResourceManager.GetString("CHART22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART23() As String
            Get
                Return ResourceManager.GetString("CHART23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART3() As String
            Get
                Return ResourceManager.GetString("CHART3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART31() As String
            Get
                Return ResourceManager.GetString("CHART31", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART32() As String
            Get
                Return ResourceManager.GetString("CHART32", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART33() As String
            Get
                Return ResourceManager.GetString("CHART33", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART4() As String
            Get
                Return ResourceManager.GetString("CHART4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART41() As String
            Get
                Return ResourceManager.GetString("CHART41", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART42() As String
            Get
                Return ResourceManager.GetString("CHART42", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART43() As String
            Get
                Return ResourceManager.GetString("CHART43", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART5() As String
            Get
                Return ResourceManager.GetString("CHART5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHART51() As String
            Get
                Return ResourceManager.GetString("CHART51", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHARTCOMINGSOON__() As String
            Get
                Return ResourceManager.GetString("CHARTCOMINGSOON!!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHARTCOMINGSOON__1() As String
            Get
                Return ResourceManager.GetString("CHARTCOMINGSOON!!1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHARTCOMINGSOON__2() As String
            Get
                Return ResourceManager.GetString("CHARTCOMINGSOON!!2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHARTCOMINGSOON__3() As String
            Get
                Return ResourceManager.GetString("CHARTCOMINGSOON!!3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHARTS() As String
            Get
                Return ResourceManager.GetString("CHARTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECK() As String
            Get
                Return ResourceManager.GetString("CHECK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECK1() As String
            Get
                Return ResourceManager.GetString("CHECK1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKED_IN() As String
            Get
                Return ResourceManager.GetString("CHECKED-IN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKED_OUT() As String
            Get
                Return ResourceManager.GetString("CHECKED-OUT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKEDIN() As String
            Get
                Return ResourceManager.GetString("CHECKEDIN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKEDOUT() As String
            Get
                Return ResourceManager.GetString("CHECKEDOUT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKIN() As String
            Get
                Return ResourceManager.GetString("CHECKIN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKIN1() As String
            Get
                Return ResourceManager.GetString("CHECKIN1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKIN2() As String
            Get
                Return ResourceManager.GetString("CHECKIN2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKIN3() As String
            Get
                Return ResourceManager.GetString("CHECKIN3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKIN4() As String
            Get
                Return ResourceManager.GetString("CHECKIN4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKORDERSTATUS() As String
            Get
                Return ResourceManager.GetString("CHECKORDERSTATUS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKOTHERBRANCHES() As String
            Get
                Return ResourceManager.GetString("CHECKOTHERBRANCHES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKOTHERBRANCHES1() As String
            Get
                Return ResourceManager.GetString("CHECKOTHERBRANCHES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKOUT() As String
            Get
                Return ResourceManager.GetString("CHECKOUT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKOUT1() As String
            Get
                Return ResourceManager.GetString("CHECKOUT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKOUT2() As String
            Get
                Return ResourceManager.GetString("CHECKOUT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKOUT3() As String
            Get
                Return ResourceManager.GetString("CHECKOUT3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKPRICE() As String
            Get
                Return ResourceManager.GetString("CHECKPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKPRICE1() As String
            Get
                Return ResourceManager.GetString("CHECKPRICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECKYOURCONNECTION() As String
            Get
                Return ResourceManager.GetString("CHECKYOURCONNECTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHECQUEDETAILSAREMANDATORY() As String
            Get
                Return ResourceManager.GetString("CHECQUEDETAILSAREMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUE() As String
            Get
                Return ResourceManager.GetString("CHEQUE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUE1() As String
            Get
                Return ResourceManager.GetString("CHEQUE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUE2() As String
            Get
                Return ResourceManager.GetString("CHEQUE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUEBALANCE() As String
            Get
                Return ResourceManager.GetString("CHEQUEBALANCE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUEBALANCE1() As String
            Get
                Return ResourceManager.GetString("CHEQUEBALANCE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUEBALANCE2() As String
            Get
                Return ResourceManager.GetString("CHEQUEBALANCE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUEBALANCE3() As String
            Get
                Return ResourceManager.GetString("CHEQUEBALANCE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUENUMBER() As String
            Get
                Return ResourceManager.GetString("CHEQUENUMBER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUENUMBER1() As String
            Get
                Return ResourceManager.GetString("CHEQUENUMBER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUENUMBER2() As String
            Get
                Return ResourceManager.GetString("CHEQUENUMBER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUENUMBERISMANDATORY() As String
            Get
                Return ResourceManager.GetString("CHEQUENUMBERISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUENUMBERISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("CHEQUENUMBERISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES() As String
            Get
                Return ResourceManager.GetString("CHEQUES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES1() As String
            Get
                Return ResourceManager.GetString("CHEQUES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES10() As String
            Get
                Return ResourceManager.GetString("CHEQUES10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES11() As String
            Get
                Return ResourceManager.GetString("CHEQUES11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES2() As String
            Get
                Return ResourceManager.GetString("CHEQUES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES3() As String
            Get
                Return ResourceManager.GetString("CHEQUES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES4() As String
            Get
                Return ResourceManager.GetString("CHEQUES4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES5() As String
            Get
                Return ResourceManager.GetString("CHEQUES5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES6() As String
            Get
                Return ResourceManager.GetString("CHEQUES6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES7() As String
            Get
                Return ResourceManager.GetString("CHEQUES7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES8() As String
            Get
                Return ResourceManager.GetString("CHEQUES8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUES9() As String
            Get
                Return ResourceManager.GetString("CHEQUES9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUESBALANCEISMANDATORY_() As String
            Get
                Return ResourceManager.GetString("CHEQUESBALANCEISMANDATORY!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUESTOACCOUNT() As String
            Get
                Return ResourceManager.GetString("CHEQUESTOACCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHEQUESTOACCOUNT1() As String
            Get
                Return ResourceManager.GetString("CHEQUESTOACCOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICE() As String
            Get
                Return ResourceManager.GetString("CHOICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICE1() As String
            Get
                Return ResourceManager.GetString("CHOICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICE11() As String
            Get
                Return ResourceManager.GetString("CHOICE11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICE12() As String
            Get
                Return ResourceManager.GetString("CHOICE12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICE2() As String
            Get
                Return ResourceManager.GetString("CHOICE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICE21() As String
            Get
                Return ResourceManager.GetString("CHOICE21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICE22() As String
            Get
                Return ResourceManager.GetString("CHOICE22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICE23() As String
            Get
                Return ResourceManager.GetString("CHOICE23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICE24() As String
            Get
                Return ResourceManager.GetString("CHOICE24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICE25() As String
            Get
                Return ResourceManager.GetString("CHOICE25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICE3() As String
            Get
                Return ResourceManager.GetString("CHOICE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICEALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("CHOICEALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICECANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("CHOICECANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CHOICEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("CHOICEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLEARLOCKER() As String
            Get
                Return ResourceManager.GetString("CLEARLOCKER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLICKONLOUPETOSELECTSUPPLIER() As String
            Get
                Return ResourceManager.GetString("CLICKONLOUPETOSELECTSUPPLIER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLICKONLOUPETOSELECTSUPPLIER1() As String
            Get
                Return ResourceManager.GetString("CLICKONLOUPETOSELECTSUPPLIER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENT() As String
            Get
                Return ResourceManager.GetString("CLIENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENT_ID() As String
            Get
                Return ResourceManager.GetString("CLIENT_ID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENT1() As String
            Get
                Return ResourceManager.GetString("CLIENT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENT2() As String
            Get
                Return ResourceManager.GetString("CLIENT2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTALREADYEXIST() As String
            Get
                Return ResourceManager.GetString("CLIENTALREADYEXIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTALREADYEXISTINOTHERBRANCH() As String
            Get
                Return ResourceManager.GetString("CLIENTALREADYEXISTINOTHERBRANCH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTALREADYEXISTS() As String
            Get
                Return ResourceManager.GetString("CLIENTALREADYEXISTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTCHARGE() As String
            Get
                Return ResourceManager.GetString("CLIENTCHARGE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTCHARGE1() As String
            Get
                Return ResourceManager.GetString("CLIENTCHARGE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTCHARGES() As String
            Get
                Return ResourceManager.GetString("CLIENTCHARGES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTCHARGES1() As String
            Get
                Return ResourceManager.GetString("CLIENTCHARGES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTCHARGES2() As String
            Get
                Return ResourceManager.GetString("CLIENTCHARGES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTCHARGES3() As String
            Get
                Return ResourceManager.GetString("CLIENTCHARGES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTCODE() As String
            Get
                Return ResourceManager.GetString("CLIENTCODE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTCODEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("CLIENTCODEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTCONSULTATION() As String
            Get
                Return ResourceManager.GetString("CLIENTCONSULTATION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTCONSULTATIONS() As String
            Get
                Return ResourceManager.GetString("CLIENTCONSULTATIONS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTDETAILSSUCCESSFULLYSAVED() As String
            Get
                Return ResourceManager.GetString("CLIENTDETAILSSUCCESSFULLYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTDOESN_TEXISTINSECONDARYDB() As String
            Get
                Return ResourceManager.GetString("CLIENTDOESN'TEXISTINSECONDARYDB", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTDOESN_TEXISTINSECONDARYDB1() As String
            Get
                Return ResourceManager.GetString("CLIENTDOESN'TEXISTINSECONDARYDB1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTDOESNTEXISTORNOOPERATIONSDETECTEDTODAY_() As String
            Get
                Return ResourceManager.GetString("CLIENTDOESNTEXISTORNOOPERATIONSDETECTEDTODAY.", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTFILTER() As String
            Get
                Return ResourceManager.GetString("CLIENTFILTER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTFILTER1() As String
            Get
                Return ResourceManager.GetString("CLIENTFILTER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTID() As String
            Get
                Return ResourceManager.GetString("CLIENTID", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTID1() As String
            Get
                Return ResourceManager.GetString("CLIENTID1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTID2() As String
            Get
                Return ResourceManager.GetString("CLIENTID2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTID3() As String
            Get
                Return ResourceManager.GetString("CLIENTID3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTID4() As String
            Get
                Return ResourceManager.GetString("CLIENTID4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTID5() As String
            Get
                Return ResourceManager.GetString("CLIENTID5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTISELIGIBLEFORAFREESESSION() As String
            Get
                Return ResourceManager.GetString("CLIENTISELIGIBLEFORAFREESESSION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTISELIGIBLEFORAFREESESSION1() As String
            Get
                Return ResourceManager.GetString("CLIENTISELIGIBLEFORAFREESESSION1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("CLIENTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("CLIENTISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("CLIENTISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("CLIENTISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("CLIENTISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("CLIENTISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("CLIENTISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTISMANDATORY7() As String
            Get
                Return ResourceManager.GetString("CLIENTISMANDATORY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTKEY() As String
            Get
                Return ResourceManager.GetString("CLIENTKEY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTLIST() As String
            Get
                Return ResourceManager.GetString("CLIENTLIST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTMEDICALSUMMARY() As String
            Get
                Return ResourceManager.GetString("CLIENTMEDICALSUMMARY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME1() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME10() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME11() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME12() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME2() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME3() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME4() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME5() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME6() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME7() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME8() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTNAME9() As String
            Get
                Return ResourceManager.GetString("CLIENTNAME9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTRECEIPTVOUCHER() As String
            Get
                Return ResourceManager.GetString("CLIENTRECEIPTVOUCHER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTRECEIPTVOUCHER1() As String
            Get
                Return ResourceManager.GetString("CLIENTRECEIPTVOUCHER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTRECEIPTVOUCHER2() As String
            Get
                Return ResourceManager.GetString("CLIENTRECEIPTVOUCHER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTREMARKS() As String
            Get
                Return ResourceManager.GetString("CLIENTREMARKS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTREMARKS1() As String
            Get
                Return ResourceManager.GetString("CLIENTREMARKS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTREMARKS2() As String
            Get
                Return ResourceManager.GetString("CLIENTREMARKS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTREMARKS3() As String
            Get
                Return ResourceManager.GetString("CLIENTREMARKS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTS() As String
            Get
                Return ResourceManager.GetString("CLIENTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTS1() As String
            Get
                Return ResourceManager.GetString("CLIENTS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTS2() As String
            Get
                Return ResourceManager.GetString("CLIENTS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTS3() As String
            Get
                Return ResourceManager.GetString("CLIENTS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTS4() As String
            Get
                Return ResourceManager.GetString("CLIENTS4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTS5() As String
            Get
                Return ResourceManager.GetString("CLIENTS5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY10() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY11() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY12() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY13() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY14() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY15() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY16() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY17() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY18() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY19() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY20() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY21() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY22() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY7() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY8() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CLIENTSELECTIONISMANDATORY9() As String
            Get
                Return ResourceManager.GetString("CLIENTSELECTIONISMANDATORY9", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

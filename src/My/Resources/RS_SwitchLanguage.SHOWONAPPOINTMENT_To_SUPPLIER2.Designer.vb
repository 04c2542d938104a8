Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property SHOWONAPPOINTMENT() As String
            Get
                Return ResourceManager.GetString("SHOWONAPPOINTMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIMPLEBUTTON1() As String
            Get
                Return ResourceManager.GetString("SIMPLEBUTTON1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIMPLEBUTTON2() As String
            Get
                Return ResourceManager.GetString("SIMPLEBUTTON2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIZE() As String
            Get
                Return ResourceManager.GetString("SIZE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIZE1() As String
            Get
                Return ResourceManager.GetString("SIZE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIZE2() As String
            Get
                Return ResourceManager.GetString("SIZE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIZE3() As String
            Get
                Return ResourceManager.GetString("SIZE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIZE4() As String
            Get
                Return ResourceManager.GetString("SIZE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIZE5() As String
            Get
                Return ResourceManager.GetString("SIZE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIZE6() As String
            Get
                Return ResourceManager.GetString("SIZE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIZE7() As String
            Get
                Return ResourceManager.GetString("SIZE7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIZEALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("SIZEALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIZECANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("SIZECANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SIZEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SIZEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMS1NAME() As String
            Get
                Return ResourceManager.GetString("SMS1NAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMS1NAME1() As String
            Get
                Return ResourceManager.GetString("SMS1NAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMS2NAME() As String
            Get
                Return ResourceManager.GetString("SMS2NAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMS2NAME1() As String
            Get
                Return ResourceManager.GetString("SMS2NAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMS3NAME() As String
            Get
                Return ResourceManager.GetString("SMS3NAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMS3NAME1() As String
            Get
                Return ResourceManager.GetString("SMS3NAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSACCOUNTPASSWORD() As String
            Get
                Return ResourceManager.GetString("SMSACCOUNTPASSWORD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSACCOUNTPASSWORD1() As String
            Get
                Return ResourceManager.GetString("SMSACCOUNTPASSWORD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSACCOUNTUSER() As String
            Get
                Return ResourceManager.GetString("SMSACCOUNTUSER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSACCOUNTUSER1() As String
            Get
                Return ResourceManager.GetString("SMSACCOUNTUSER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODY() As String
            Get
                Return ResourceManager.GetString("SMSBODY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODY1() As String
            Get
                Return ResourceManager.GetString("SMSBODY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODY2() As String
            Get
                Return ResourceManager.GetString("SMSBODY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODY3() As String
            Get
                Return ResourceManager.GetString("SMSBODY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODY4() As String
            Get
                Return ResourceManager.GetString("SMSBODY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODY5() As String
            Get
                Return ResourceManager.GetString("SMSBODY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODY6() As String
            Get
                Return ResourceManager.GetString("SMSBODY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODY7() As String
            Get
                Return ResourceManager.GetString("SMSBODY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODY8() As String
            Get
                Return ResourceManager.GetString("SMSBODY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYCANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("SMSBODYCANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY10() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY11() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY7() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY8() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSBODYISMANDATORY9() As String
            Get
                Return ResourceManager.GetString("SMSBODYISMANDATORY9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSFROMYOURCLOUD() As String
            Get
                Return ResourceManager.GetString("SMSFROMYOURCLOUD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSQUOTE1() As String
            Get
                Return ResourceManager.GetString("SMSQUOTE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSQUOTE11() As String
            Get
                Return ResourceManager.GetString("SMSQUOTE11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSQUOTE2() As String
            Get
                Return ResourceManager.GetString("SMSQUOTE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSQUOTE21() As String
            Get
                Return ResourceManager.GetString("SMSQUOTE21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSRELATED() As String
            Get
                Return ResourceManager.GetString("SMSRELATED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSRELATED1() As String
            Get
                Return ResourceManager.GetString("SMSRELATED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSREPORT() As String
            Get
                Return ResourceManager.GetString("SMSREPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSALES1() As String
            Get
                Return ResourceManager.GetString("SMSSALES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSALES11() As String
            Get
                Return ResourceManager.GetString("SMSSALES11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSALES2() As String
            Get
                Return ResourceManager.GetString("SMSSALES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSALES21() As String
            Get
                Return ResourceManager.GetString("SMSSALES21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PLEASEWAITUNTILPAGEISCLOSED() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PLEASEWAITUNTILPAGEISCLOSED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PLEASEWAITUNTILPAGEISCLOSED1() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PLEASEWAITUNTILPAGEISCLOSED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PLEASEWAITUNTILPAGEISCLOSED10() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PLEASEWAITUNTILPAGEISCLOSED10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PLEASEWAITUNTILPAGEISCLOSED2() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PLEASEWAITUNTILPAGEISCLOSED2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PLEASEWAITUNTILPAGEISCLOSED3() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PLEASEWAITUNTILPAGEISCLOSED3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PLEASEWAITUNTILPAGEISCLOSED4() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PLEASEWAITUNTILPAGEISCLOSED4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PLEASEWAITUNTILPAGEISCLOSED5() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PLEASEWAITUNTILPAGEISCLOSED5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PLEASEWAITUNTILPAGEISCLOSED6() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PLEASEWAITUNTILPAGEISCLOSED6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PLEASEWAITUNTILPAGEISCLOSED7() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PLEASEWAITUNTILPAGEISCLOSED7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PLEASEWAITUNTILPAGEISCLOSED8() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PLEASEWAITUNTILPAGEISCLOSED8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PLEASEWAITUNTILPAGEISCLOSED9() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PLEASEWAITUNTILPAGEISCLOSED9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PRESSOKANDWAIT() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PRESSOKANDWAIT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGINPROGRESS___PRESSOKANDWAIT1() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGINPROGRESS...PRESSOKANDWAIT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSSENDINGPROCESSFINALIZED_REPORTWILLBEPOPULATEDSHORTLY() As String
            Get
                Return ResourceManager.GetString("SMSSENDINGPROCESSFINALIZED,REPORTWILLBEPOPULATEDSHORTLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSTEMPLATE() As String
            Get
                Return ResourceManager.GetString("SMSTEMPLATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSTYPE() As String
            Get
                Return ResourceManager.GetString("SMSTYPE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSTYPEALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("SMSTYPEALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SMSTYPECANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("SMSTYPECANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOLDATBRANCH() As String
            Get
                Return ResourceManager.GetString("SOLDATBRANCH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOLDITEMS() As String
            Get
                Return ResourceManager.GetString("SOLDITEMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOLDPRICE() As String
            Get
                Return ResourceManager.GetString("SOLDPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCE() As String
            Get
                Return ResourceManager.GetString("SOURCE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCE1() As String
            Get
                Return ResourceManager.GetString("SOURCE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCE2() As String
            Get
                Return ResourceManager.GetString("SOURCE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCE3() As String
            Get
                Return ResourceManager.GetString("SOURCE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCE4() As String
            Get
                Return ResourceManager.GetString("SOURCE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCE5() As String
            Get
                Return ResourceManager.GetString("SOURCE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCEALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("SOURCEALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCECANNOTBEEMPTY() As String
            Get
                Return ResourceManager.GetString("SOURCECANNOTBEEMPTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCEDIRECTORY() As String
            Get
                Return ResourceManager.GetString("SOURCEDIRECTORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCENAME() As String
            Get
                Return ResourceManager.GetString("SOURCENAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCESELECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SOURCESELECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SOURCEWAREHOUSE() As String
            Get
                Return ResourceManager.GetString("SOURCEWAREHOUSE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPECIALNOTE() As String
            Get
                Return ResourceManager.GetString("SPECIALNOTE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPONSORNAME() As String
            Get
                Return ResourceManager.GetString("SPONSORNAME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPONSORNAME1() As String
            Get
                Return ResourceManager.GetString("SPONSORNAME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPONSORNAME2() As String
            Get
                Return ResourceManager.GetString("SPONSORNAME2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SPONSORNAME3() As String
            Get
                Return ResourceManager.GetString("SPONSORNAME3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property START() As String
            Get
                Return ResourceManager.GetString("START", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property START1() As String
            Get
                Return ResourceManager.GetString("START1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STARTDATE() As String
            Get
                Return ResourceManager.GetString("STARTDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STARTDATE1() As String
            Get
                Return ResourceManager.GetString("STARTDATE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STARTDATE2() As String
            Get
                Return ResourceManager.GetString("STARTDATE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STARTDATE3() As String
            Get
                Return ResourceManager.GetString("STARTDATE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STARTDAY() As String
            Get
                Return ResourceManager.GetString("STARTDAY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STARTDAYISNOTEXECUTEDYET() As String
            Get
                Return ResourceManager.GetString("STARTDAYISNOTEXECUTEDYET", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STARTDAYSUCCESSFULLYDONE_() As String
            Get
                Return ResourceManager.GetString("STARTDAYSUCCESSFULLYDONE!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STARTTIME() As String
            Get
                Return ResourceManager.GetString("STARTTIME", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STARTTIME1() As String
            Get
                Return ResourceManager.GetString("STARTTIME1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STARTTIMEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("STARTTIMEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STARTTIMEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("STARTTIMEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATEMENTREPORT() As String
            Get
                Return ResourceManager.GetString("STATEMENTREPORT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATETAX() As String
            Get
                Return ResourceManager.GetString("STATETAX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATETAX_ISMANDATORY() As String
            Get
                Return ResourceManager.GetString("STATETAX%ISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS() As String
            Get
                Return ResourceManager.GetString("STATUS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS1() As String
            Get
                Return ResourceManager.GetString("STATUS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS10() As String
            Get
                Return ResourceManager.GetString("STATUS10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS11() As String
            Get
                Return ResourceManager.GetString("STATUS11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS12() As String
            Get
                Return ResourceManager.GetString("STATUS12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS2() As String
            Get
                Return ResourceManager.GetString("STATUS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS3() As String
            Get
                Return ResourceManager.GetString("STATUS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS4() As String
            Get
                Return ResourceManager.GetString("STATUS4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS5() As String
            Get
                Return ResourceManager.GetString("STATUS5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS6() As String
            Get
                Return ResourceManager.GetString("STATUS6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS7() As String
            Get
                Return ResourceManager.GetString("STATUS7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS8() As String
            Get
                Return ResourceManager.GetString("STATUS8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUS9() As String
            Get
                Return ResourceManager.GetString("STATUS9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUSISMANDATORY() As String
            Get
                Return ResourceManager.GetString("STATUSISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUSISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("STATUSISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUSISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("STATUSISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STATUSUPDATE() As String
            Get
                Return ResourceManager.GetString("STATUSUPDATE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP1() As String
            Get
                Return ResourceManager.GetString("STEP1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP1_SELECTYOURTARGETCELL() As String
            Get
                Return ResourceManager.GetString("STEP1:SELECTYOURTARGETCELL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP1_SELECTYOURTARGETCELL1() As String
            Get
                Return ResourceManager.GetString("STEP1:SELECTYOURTARGETCELL1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP11() As String
            Get
                Return ResourceManager.GetString("STEP11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP12() As String
            Get
                Return ResourceManager.GetString("STEP12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP13() As String
            Get
                Return ResourceManager.GetString("STEP13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP2() As String
            Get
                Return ResourceManager.GetString("STEP2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP2_FILTERANDSELECTYOURITEM() As String
            Get
                Return ResourceManager.GetString("STEP2:FILTERANDSELECTYOURITEM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP21() As String
            Get
                Return ResourceManager.GetString("STEP21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP22() As String
            Get
                Return ResourceManager.GetString("STEP22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP23() As String
            Get
                Return ResourceManager.GetString("STEP23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STEP3_SAVE_UPDATETHESELECTEDITEM() As String
            Get
                Return ResourceManager.GetString("STEP3:SAVE/UPDATETHESELECTEDITEM", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK() As String
            Get
                Return ResourceManager.GetString("STOCK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK__SERVICES() As String
            Get
                Return ResourceManager.GetString("STOCK&&SERVICES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK__SERVICES1() As String
            Get
                Return ResourceManager.GetString("STOCK&&SERVICES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK__SERVICES2() As String
            Get
                Return ResourceManager.GetString("STOCK&&SERVICES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK__SERVICES3() As String
            Get
                Return ResourceManager.GetString("STOCK&&SERVICES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK1() As String
            Get
                Return ResourceManager.GetString("STOCK1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK2() As String
            Get
                Return ResourceManager.GetString("STOCK2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK3() As String
            Get
                Return ResourceManager.GetString("STOCK3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK4() As String
            Get
                Return ResourceManager.GetString("STOCK4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK5() As String
            Get
                Return ResourceManager.GetString("STOCK5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK6() As String
            Get
                Return ResourceManager.GetString("STOCK6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCK7() As String
            Get
                Return ResourceManager.GetString("STOCK7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKDIRECTORY() As String
            Get
                Return ResourceManager.GetString("STOCKDIRECTORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKDIRECTORY1() As String
            Get
                Return ResourceManager.GetString("STOCKDIRECTORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKFEATURES() As String
            Get
                Return ResourceManager.GetString("STOCKFEATURES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKFEATURES1() As String
            Get
                Return ResourceManager.GetString("STOCKFEATURES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKFIDELITYDISCOUNT() As String
            Get
                Return ResourceManager.GetString("STOCKFIDELITYDISCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKFIDELITYDISCOUNT1() As String
            Get
                Return ResourceManager.GetString("STOCKFIDELITYDISCOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKIMPORTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("STOCKIMPORTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKIMPORTISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("STOCKIMPORTISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKIMPORTISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("STOCKIMPORTISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKITEMDELETEDSUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("STOCKITEMDELETEDSUCCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKITEMS() As String
            Get
                Return ResourceManager.GetString("STOCKITEMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKITEMS1() As String
            Get
                Return ResourceManager.GetString("STOCKITEMS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKITEMS2() As String
            Get
                Return ResourceManager.GetString("STOCKITEMS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKITEMS3() As String
            Get
                Return ResourceManager.GetString("STOCKITEMS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKITEMUPDATEDSUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("STOCKITEMUPDATEDSUCCESSFULLY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKPREFIX() As String
            Get
                Return ResourceManager.GetString("STOCKPREFIX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKPREFIX1() As String
            Get
                Return ResourceManager.GetString("STOCKPREFIX1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKPRIORITY() As String
            Get
                Return ResourceManager.GetString("STOCKPRIORITY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKPRIORITY1() As String
            Get
                Return ResourceManager.GetString("STOCKPRIORITY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKQTYCHECKIS_STOCKQTY() As String
            Get
                Return ResourceManager.GetString("STOCKQTYCHECKIS>STOCKQTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKSEARCH() As String
            Get
                Return ResourceManager.GetString("STOCKSEARCH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKSUCCESSFULLYSAVED() As String
            Get
                Return ResourceManager.GetString("STOCKSUCCESSFULLYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKSUCCESSFULLYSAVED1() As String
            Get
                Return ResourceManager.GetString("STOCKSUCCESSFULLYSAVED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKSUCCESSFULLYSAVED2() As String
            Get
                Return ResourceManager.GetString("STOCKSUCCESSFULLYSAVED2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property STOCKSUMMARY() As String
            Get
                Return ResourceManager.GetString("STOCKSUMMARY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMIT() As String
            Get
                Return ResourceManager.GetString("SUBMIT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMIT1() As String
            Get
                Return ResourceManager.GetString("SUBMIT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMITADJUSTMENT() As String
            Get
                Return ResourceManager.GetString("SUBMITADJUSTMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMITADJUSTMENT1() As String
            Get
                Return ResourceManager.GetString("SUBMITADJUSTMENT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMITMOVE() As String
            Get
                Return ResourceManager.GetString("SUBMITMOVE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMITORDER() As String
            Get
                Return ResourceManager.GetString("SUBMITORDER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMITORDER1() As String
            Get
                Return ResourceManager.GetString("SUBMITORDER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMITORDER2() As String
            Get
                Return ResourceManager.GetString("SUBMITORDER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMITTRANSFER() As String
            Get
                Return ResourceManager.GetString("SUBMITTRANSFER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMITTRANSFER1() As String
            Get
                Return ResourceManager.GetString("SUBMITTRANSFER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMITTRANSFER2() As String
            Get
                Return ResourceManager.GetString("SUBMITTRANSFER2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMITTRANSFER3() As String
            Get
                Return ResourceManager.GetString("SUBMITTRANSFER3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBMITTRANSFER4() As String
            Get
                Return ResourceManager.GetString("SUBMITTRANSFER4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBTOTAL() As String
            Get
                Return ResourceManager.GetString("SUBTOTAL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBTOTAL1() As String
            Get
                Return ResourceManager.GetString("SUBTOTAL1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBTOTAL2() As String
            Get
                Return ResourceManager.GetString("SUBTOTAL2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUBTOTAL3() As String
            Get
                Return ResourceManager.GetString("SUBTOTAL3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUCCESSFULLYADDED() As String
            Get
                Return ResourceManager.GetString("SUCCESSFULLYADDED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUCCESSFULLYADDED1() As String
            Get
                Return ResourceManager.GetString("SUCCESSFULLYADDED1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUCCESSFULLYADDED2() As String
            Get
                Return ResourceManager.GetString("SUCCESSFULLYADDED2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUCCESSFULLYDELETED() As String
            Get
                Return ResourceManager.GetString("SUCCESSFULLYDELETED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUCCESSFULLYSAVED() As String
            Get
                Return ResourceManager.GetString("SUCCESSFULLYSAVED", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUMMARY() As String
            Get
                Return ResourceManager.GetString("SUMMARY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUMMARY1() As String
            Get
                Return ResourceManager.GetString("SUMMARY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUMMARY2() As String
            Get
                Return ResourceManager.GetString("SUMMARY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUMMARY3() As String
            Get
                Return ResourceManager.GetString("SUMMARY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUMMARY4() As String
            Get
                Return ResourceManager.GetString("SUMMARY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUMMARY5() As String
            Get
                Return ResourceManager.GetString("SUMMARY5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIER() As String
            Get
                Return ResourceManager.GetString("SUPPLIER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIER1() As String
            Get
                Return ResourceManager.GetString("SUPPLIER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SUPPLIER2() As String
            Get
                Return ResourceManager.GetString("SUPPLIER2", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

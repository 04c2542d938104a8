Namespace My.Resources
    
    Partial Friend Class RS_SwitchLanguage
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHEPAYMENTENTRY_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHEPAYMENTENTRY?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHEPAYMENTENTRY_2() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHEPAYMENTENTRY?2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHEPRODUCTALONGWITHITSDETAILS_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHEPRODUCTALONGWITHITSDETAILS?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHEPRODUCTENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHEPRODUCTENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESCHEDULEENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESCHEDULEENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESCHEDULEENTRY_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESCHEDULEENTRY?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_10() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_11() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?11", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_12() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?12", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_13() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?13", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_14() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?14", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_15() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?15", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_16() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?16", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_17() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?17", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_18() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?18", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_19() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?19", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_2() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_20() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?20", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_21() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?21", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_22() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?22", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_3() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_4() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_5() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_6() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_7() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_8() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY_9() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDENTRY?9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDLICENSE_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDLICENSE?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDTASK_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDTASK?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESELECTEDTRANSACTION_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESELECTEDTRANSACTION?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESIZEENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESIZEENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHESTOCKITEM_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHESTOCKITEM?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHETYPEENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHETYPEENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHEWAREHOUSEENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHEWAREHOUSEENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHISCLIENT_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHISCLIENT?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHISCLIENT_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHISCLIENT?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHISCONSULTATIONALONGWITHITSDETAILS_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHISCONSULTATIONALONGWITHITSDETAILS?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHISENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHISENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHISENTRY_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHISENTRY?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHISSUPPLIER_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHISSUPPLIER?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTODELETETHISUSER_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTODELETETHISUSER?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOPROCEEDWITHCHECKIN_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOPROCEEDWITHCHECKIN?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOPROCEEDWITHCHECKOUT_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOPROCEEDWITHCHECKOUT?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOPROCEEDWITHCHECKOUT_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOPROCEEDWITHCHECKOUT?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOPROCEEDWITHDATAIMPORT_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOPROCEEDWITHDATAIMPORT?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOPROCEEDWITHSENDINGTHEPENDINGSMS_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOPROCEEDWITHSENDINGTHEPENDINGSMS?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOPROCEEDWITHTHEADJUSTMENT_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOPROCEEDWITHTHEADJUSTMENT?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOPROCEEDWITHTHETRANSFER_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOPROCEEDWITHTHETRANSFER?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOPROCESSTHESELECTEDLICENSE_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOPROCESSTHESELECTEDLICENSE?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTORESETTHECLIENTCOUNTER_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTORESETTHECLIENTCOUNTER?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTORETURNALLITEMSTOSTOCK_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTORETURNALLITEMSTOSTOCK?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTORETURNTOSTOCKTHESELECTEDENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTORETURNTOSTOCKTHESELECTEDENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOSAVETHEORDER_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOSAVETHEORDER?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOSELLALLSELECTEDITEMS_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOSELLALLSELECTEDITEMS?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOSELLTHESELECTEDENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOSELLTHESELECTEDENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOSUBMITTHERETURN_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOSUBMITTHERETURN?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOSUBMITTHERETURN_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOSUBMITTHERETURN?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATE_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATE?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATE_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATE?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATE_2() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATE?2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATE_3() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATE?3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATE_4() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATE?4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATE_5() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATE?5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATE_6() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATE?6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATE_7() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATE?7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATE_8() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATE?8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN10ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN10ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN11ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN11ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN12ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN12ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN13ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN13ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN14ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN14ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN1ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN1ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN2ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN2ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN3ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN3ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN4ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN4ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN5ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN5ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN6ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN6ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN7ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN7ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN8ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN8ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATECOLUMN9ENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATECOLUMN9ENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATELICENSEEXPIRYDATE_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATELICENSEEXPIRYDATE?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEBANKENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEBANKENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEBARCODEPREFIX_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEBARCODEPREFIX?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEBRANDENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEBRANDENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHECARDENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHECARDENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHECATEGORYENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHECATEGORYENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHECATEGORYENTRY_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHECATEGORYENTRY?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHECHOICEENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHECHOICEENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHECOLORENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHECOLORENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHECUSTOMIZED_DESCRIPTIONENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHECUSTOMIZED_DESCRIPTIONENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEDESCRIPTIONENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEDESCRIPTIONENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEDISPLAY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEDISPLAY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEENTRY_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEENTRY?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEENTRY_2() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEENTRY?2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEENTRY_3() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEENTRY?3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEENTRY_4() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEENTRY?4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEENTRY_5() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEENTRY?5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEENTRY_6() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEENTRY?6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEENTRY_7() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEENTRY?7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEEXCHANGERATE_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEEXCHANGERATE?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEEXPENSEENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEEXPENSEENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEEXPENSEENTRY_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEEXPENSEENTRY?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEGROUPENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEGROUPENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHELOCKERENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHELOCKERENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEPRINTERSCONFIGURATION_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEPRINTERSCONFIGURATION?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEPRODUCTENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEPRODUCTENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY_2() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY?2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY_3() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY?3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY_4() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY?4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY_5() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHESELECTEDENTRY?5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHESIZEENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHESIZEENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHESIZEENTRY_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHESIZEENTRY?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHESIZEENTRY_2() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHESIZEENTRY?2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHESOURCEENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHESOURCEENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHESTOCKITEM_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHESTOCKITEM?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHETYPEENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHETYPEENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHETYPEENTRY_1() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHETYPEENTRY?1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHEWAREHOUSEENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHEWAREHOUSEENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHISCLIENT_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHISCLIENT?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOUPDATETHISSUPPLIER_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOUPDATETHISSUPPLIER?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AREYOUSUREYOUWANTTOVOIDTHESELECTEDENTRY_() As String
            Get
                Return ResourceManager.GetString("AREYOUSUREYOUWANTTOVOIDTHESELECTEDENTRY?", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ARRIVALDATE() As String
            Get
                Return ResourceManager.GetString("ARRIVALDATE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ARRIVALDATE1() As String
            Get
                Return ResourceManager.GetString("ARRIVALDATE1", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

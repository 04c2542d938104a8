Namespace My.Resources

    Partial Friend Class RS_SwitchLanguage

        Friend Shared ReadOnly Property TOTAL18() As String
            Get
                Return ResourceManager.GetString("TOTAL18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL19() As String
            Get
                Return ResourceManager.GetString("TOTAL19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL2() As String
            Get
                Return ResourceManager.GetString("TOTAL2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL20() As String
            Get
                Return ResourceManager.GetString("TOTAL20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL3() As String
            Get
                Return ResourceManager.GetString("TOTAL3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL4() As String
            Get
                Return ResourceManager.GetString("TOTAL4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL5() As String
            Get
                Return ResourceManager.GetString("TOTAL5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL6() As String
            Get
                Return ResourceManager.GetString("TOTAL6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL7() As String
            Get
                Return ResourceManager.GetString("TOTAL7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL8() As String
            Get
                Return ResourceManager.GetString("TOTAL8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTAL9() As String
            Get
                Return ResourceManager.GetString("TOTAL9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALACTS() As String
            Get
                Return ResourceManager.GetString("TOTALACTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALADDITIONALEXPENSES() As String
            Get
                Return ResourceManager.GetString("TOTALADDITIONALEXPENSES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALAMOUNT() As String
            Get
                Return ResourceManager.GetString("TOTALAMOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALAMOUNT1() As String
            Get
                Return ResourceManager.GetString("TOTALAMOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALBEFOREDISCOUNT() As String
            Get
                Return ResourceManager.GetString("TOTALBEFOREDISCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCASH() As String
            Get
                Return ResourceManager.GetString("TOTALCASH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCASH__VISA() As String
            Get
                Return ResourceManager.GetString("TOTALCASH&&VISA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCASH1() As String
            Get
                Return ResourceManager.GetString("TOTALCASH1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCASH2() As String
            Get
                Return ResourceManager.GetString("TOTALCASH2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCASHLBP() As String
            Get
                Return ResourceManager.GetString("TOTALCASHLBP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCHARGE_() As String
            Get
                Return ResourceManager.GetString("TOTALCHARGE:", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCHARGES() As String
            Get
                Return ResourceManager.GetString("TOTALCHARGES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCHARGES1() As String
            Get
                Return ResourceManager.GetString("TOTALCHARGES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCHARGES2() As String
            Get
                Return ResourceManager.GetString("TOTALCHARGES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCHARGES3() As String
            Get
                Return ResourceManager.GetString("TOTALCHARGES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCHEQUES() As String
            Get
                Return ResourceManager.GetString("TOTALCHEQUES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCHEQUES1() As String
            Get
                Return ResourceManager.GetString("TOTALCHEQUES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCHEQUES2() As String
            Get
                Return ResourceManager.GetString("TOTALCHEQUES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCLIENTS() As String
            Get
                Return ResourceManager.GetString("TOTALCLIENTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCLIENTS1() As String
            Get
                Return ResourceManager.GetString("TOTALCLIENTS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCLIENTS2() As String
            Get
                Return ResourceManager.GetString("TOTALCLIENTS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCLIENTS3() As String
            Get
                Return ResourceManager.GetString("TOTALCLIENTS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCLIENTS4() As String
            Get
                Return ResourceManager.GetString("TOTALCLIENTS4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOST() As String
            Get
                Return ResourceManager.GetString("TOTALCOST", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOST1() As String
            Get
                Return ResourceManager.GetString("TOTALCOST1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOST2() As String
            Get
                Return ResourceManager.GetString("TOTALCOST2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOST3() As String
            Get
                Return ResourceManager.GetString("TOTALCOST3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOST4() As String
            Get
                Return ResourceManager.GetString("TOTALCOST4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOST5() As String
            Get
                Return ResourceManager.GetString("TOTALCOST5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOST6() As String
            Get
                Return ResourceManager.GetString("TOTALCOST6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOSTPRICE() As String
            Get
                Return ResourceManager.GetString("TOTALCOSTPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOSTPRICE1() As String
            Get
                Return ResourceManager.GetString("TOTALCOSTPRICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOSTPRICE10() As String
            Get
                Return ResourceManager.GetString("TOTALCOSTPRICE10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOSTPRICE2() As String
            Get
                Return ResourceManager.GetString("TOTALCOSTPRICE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOSTPRICE3() As String
            Get
                Return ResourceManager.GetString("TOTALCOSTPRICE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOSTPRICE4() As String
            Get
                Return ResourceManager.GetString("TOTALCOSTPRICE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOSTPRICE5() As String
            Get
                Return ResourceManager.GetString("TOTALCOSTPRICE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOSTPRICE6() As String
            Get
                Return ResourceManager.GetString("TOTALCOSTPRICE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOSTPRICE7() As String
            Get
                Return ResourceManager.GetString("TOTALCOSTPRICE7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOSTPRICE8() As String
            Get
                Return ResourceManager.GetString("TOTALCOSTPRICE8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOSTPRICE9() As String
            Get
                Return ResourceManager.GetString("TOTALCOSTPRICE9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCOUNT() As String
            Get
                Return ResourceManager.GetString("TOTALCOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCR() As String
            Get
                Return ResourceManager.GetString("TOTALCR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCR1() As String
            Get
                Return ResourceManager.GetString("TOTALCR1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCR2() As String
            Get
                Return ResourceManager.GetString("TOTALCR2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCR3() As String
            Get
                Return ResourceManager.GetString("TOTALCR3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCR4() As String
            Get
                Return ResourceManager.GetString("TOTALCR4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCR5() As String
            Get
                Return ResourceManager.GetString("TOTALCR5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALCREDITCARD() As String
            Get
                Return ResourceManager.GetString("TOTALCREDITCARD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALDISCOUNTS() As String
            Get
                Return ResourceManager.GetString("TOTALDISCOUNTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALDISCOUNTS1() As String
            Get
                Return ResourceManager.GetString("TOTALDISCOUNTS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALDISCOUNTS2() As String
            Get
                Return ResourceManager.GetString("TOTALDISCOUNTS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALDISCOUNTS3() As String
            Get
                Return ResourceManager.GetString("TOTALDISCOUNTS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALDISCOUNTS4() As String
            Get
                Return ResourceManager.GetString("TOTALDISCOUNTS4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALDR() As String
            Get
                Return ResourceManager.GetString("TOTALDR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALDR1() As String
            Get
                Return ResourceManager.GetString("TOTALDR1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALDR2() As String
            Get
                Return ResourceManager.GetString("TOTALDR2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALDR3() As String
            Get
                Return ResourceManager.GetString("TOTALDR3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALDR4() As String
            Get
                Return ResourceManager.GetString("TOTALDR4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALDR5() As String
            Get
                Return ResourceManager.GetString("TOTALDR5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALEXPENSES() As String
            Get
                Return ResourceManager.GetString("TOTALEXPENSES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALEXPENSES1() As String
            Get
                Return ResourceManager.GetString("TOTALEXPENSES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALEXPENSES2() As String
            Get
                Return ResourceManager.GetString("TOTALEXPENSES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALEXPENSES3() As String
            Get
                Return ResourceManager.GetString("TOTALEXPENSES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALEXPENSES4() As String
            Get
                Return ResourceManager.GetString("TOTALEXPENSES4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALEXPENSES5() As String
            Get
                Return ResourceManager.GetString("TOTALEXPENSES5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALHOURS() As String
            Get
                Return ResourceManager.GetString("TOTALHOURS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALITEMS() As String
            Get
                Return ResourceManager.GetString("TOTALITEMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP() As String
            Get
                Return ResourceManager.GetString("TOTALLBP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP1() As String
            Get
                Return ResourceManager.GetString("TOTALLBP1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP10() As String
            Get
                Return ResourceManager.GetString("TOTALLBP10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP11() As String
            Get
                Return ResourceManager.GetString("TOTALLBP11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP12() As String
            Get
                Return ResourceManager.GetString("TOTALLBP12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP13() As String
            Get
                Return ResourceManager.GetString("TOTALLBP13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP14() As String
            Get
                Return ResourceManager.GetString("TOTALLBP14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP15() As String
            Get
                Return ResourceManager.GetString("TOTALLBP15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP16() As String
            Get
                Return ResourceManager.GetString("TOTALLBP16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP17() As String
            Get
                Return ResourceManager.GetString("TOTALLBP17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP18() As String
            Get
                Return ResourceManager.GetString("TOTALLBP18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP19() As String
            Get
                Return ResourceManager.GetString("TOTALLBP19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP2() As String
            Get
                Return ResourceManager.GetString("TOTALLBP2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP20() As String
            Get
                Return ResourceManager.GetString("TOTALLBP20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP3() As String
            Get
                Return ResourceManager.GetString("TOTALLBP3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP4() As String
            Get
                Return ResourceManager.GetString("TOTALLBP4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP5() As String
            Get
                Return ResourceManager.GetString("TOTALLBP5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP6() As String
            Get
                Return ResourceManager.GetString("TOTALLBP6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP7() As String
            Get
                Return ResourceManager.GetString("TOTALLBP7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP8() As String
            Get
                Return ResourceManager.GetString("TOTALLBP8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALLBP9() As String
            Get
                Return ResourceManager.GetString("TOTALLBP9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALPRICE() As String
            Get
                Return ResourceManager.GetString("TOTALPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALQTY() As String
            Get
                Return ResourceManager.GetString("TOTALQTY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALQTY1() As String
            Get
                Return ResourceManager.GetString("TOTALQTY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALQTY2() As String
            Get
                Return ResourceManager.GetString("TOTALQTY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALQTY3() As String
            Get
                Return ResourceManager.GetString("TOTALQTY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALQTY4() As String
            Get
                Return ResourceManager.GetString("TOTALQTY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALRECEIPT() As String
            Get
                Return ResourceManager.GetString("TOTALRECEIPT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALRETURNAMOUNT() As String
            Get
                Return ResourceManager.GetString("TOTALRETURNAMOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALRETURNS() As String
            Get
                Return ResourceManager.GetString("TOTALRETURNS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALREVENUE() As String
            Get
                Return ResourceManager.GetString("TOTALREVENUE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALREVENUE1() As String
            Get
                Return ResourceManager.GetString("TOTALREVENUE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALREVENUE2() As String
            Get
                Return ResourceManager.GetString("TOTALREVENUE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALREVENUE3() As String
            Get
                Return ResourceManager.GetString("TOTALREVENUE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALREVENUE4() As String
            Get
                Return ResourceManager.GetString("TOTALREVENUE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALREVENUE5() As String
            Get
                Return ResourceManager.GetString("TOTALREVENUE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALREVENUES() As String
            Get
                Return ResourceManager.GetString("TOTALREVENUES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALREVENUES1() As String
            Get
                Return ResourceManager.GetString("TOTALREVENUES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALREVENUES2() As String
            Get
                Return ResourceManager.GetString("TOTALREVENUES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALREVENUES3() As String
            Get
                Return ResourceManager.GetString("TOTALREVENUES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSALES() As String
            Get
                Return ResourceManager.GetString("TOTALSALES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSALES1() As String
            Get
                Return ResourceManager.GetString("TOTALSALES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSALES2() As String
            Get
                Return ResourceManager.GetString("TOTALSALES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSALES3() As String
            Get
                Return ResourceManager.GetString("TOTALSALES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSALESAMOUNT() As String
            Get
                Return ResourceManager.GetString("TOTALSALESAMOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSELLING() As String
            Get
                Return ResourceManager.GetString("TOTALSELLING", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSELLINGPRICE() As String
            Get
                Return ResourceManager.GetString("TOTALSELLINGPRICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSELLINGPRICE1() As String
            Get
                Return ResourceManager.GetString("TOTALSELLINGPRICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSELLINGPRICE2() As String
            Get
                Return ResourceManager.GetString("TOTALSELLINGPRICE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSELLINGPRICE3() As String
            Get
                Return ResourceManager.GetString("TOTALSELLINGPRICE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSELLINGPRICE4() As String
            Get
                Return ResourceManager.GetString("TOTALSELLINGPRICE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSHIFTCOLLECTION() As String
            Get
                Return ResourceManager.GetString("TOTALSHIFTCOLLECTION", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSHIFTCOLLECTIONAFTERTAX() As String
            Get
                Return ResourceManager.GetString("TOTALSHIFTCOLLECTIONAFTERTAX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALSMS() As String
            Get
                Return ResourceManager.GetString("TOTALSMS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALTAX() As String
            Get
                Return ResourceManager.GetString("TOTALTAX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALTAX1() As String
            Get
                Return ResourceManager.GetString("TOTALTAX1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALTAX2() As String
            Get
                Return ResourceManager.GetString("TOTALTAX2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALTAX3() As String
            Get
                Return ResourceManager.GetString("TOTALTAX3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALTRANSACTIONS() As String
            Get
                Return ResourceManager.GetString("TOTALTRANSACTIONS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALTTC() As String
            Get
                Return ResourceManager.GetString("TOTALTTC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALTTC1() As String
            Get
                Return ResourceManager.GetString("TOTALTTC1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD() As String
            Get
                Return ResourceManager.GetString("TOTALUSD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD1() As String
            Get
                Return ResourceManager.GetString("TOTALUSD1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD10() As String
            Get
                Return ResourceManager.GetString("TOTALUSD10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD11() As String
            Get
                Return ResourceManager.GetString("TOTALUSD11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD2() As String
            Get
                Return ResourceManager.GetString("TOTALUSD2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD3() As String
            Get
                Return ResourceManager.GetString("TOTALUSD3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD4() As String
            Get
                Return ResourceManager.GetString("TOTALUSD4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD5() As String
            Get
                Return ResourceManager.GetString("TOTALUSD5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD6() As String
            Get
                Return ResourceManager.GetString("TOTALUSD6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD7() As String
            Get
                Return ResourceManager.GetString("TOTALUSD7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD8() As String
            Get
                Return ResourceManager.GetString("TOTALUSD8", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALUSD9() As String
            Get
                Return ResourceManager.GetString("TOTALUSD9", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALVAT() As String
            Get
                Return ResourceManager.GetString("TOTALVAT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALVAT1() As String
            Get
                Return ResourceManager.GetString("TOTALVAT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALVATAMOUNT() As String
            Get
                Return ResourceManager.GetString("TOTALVATAMOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALVISA() As String
            Get
                Return ResourceManager.GetString("TOTALVISA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALWORKDAYS() As String
            Get
                Return ResourceManager.GetString("TOTALWORKDAYS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALWORKDAYS1() As String
            Get
                Return ResourceManager.GetString("TOTALWORKDAYS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALWORKDAYS2() As String
            Get
                Return ResourceManager.GetString("TOTALWORKDAYS2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TOTALWORKDAYS3() As String
            Get
                Return ResourceManager.GetString("TOTALWORKDAYS3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERAMOUNTISMANDATORY() As String
            Get
                Return ResourceManager.GetString("TRANSFERAMOUNTISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERAMOUNTS() As String
            Get
                Return ResourceManager.GetString("TRANSFERAMOUNTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERAMOUNTS1() As String
            Get
                Return ResourceManager.GetString("TRANSFERAMOUNTS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERBETWEENACCOUNTS() As String
            Get
                Return ResourceManager.GetString("TRANSFERBETWEENACCOUNTS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERBETWEENACCOUNTS1() As String
            Get
                Return ResourceManager.GetString("TRANSFERBETWEENACCOUNTS1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCASHMONEYFROMCASHIERBACKTOSAFE() As String
            Get
                Return ResourceManager.GetString("TRANSFERCASHMONEYFROMCASHIERBACKTOSAFE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCASHMONEYFROMCASHIERBACKTOSAFE1() As String
            Get
                Return ResourceManager.GetString("TRANSFERCASHMONEYFROMCASHIERBACKTOSAFE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCASHMONEYFROMSAFETOCASHIER() As String
            Get
                Return ResourceManager.GetString("TRANSFERCASHMONEYFROMSAFETOCASHIER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCASHMONEYFROMSAFETOCASHIER1() As String
            Get
                Return ResourceManager.GetString("TRANSFERCASHMONEYFROMSAFETOCASHIER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCASHTOBANK() As String
            Get
                Return ResourceManager.GetString("TRANSFERCASHTOBANK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCASHTOBANK1() As String
            Get
                Return ResourceManager.GetString("TRANSFERCASHTOBANK1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCHEQUEMONEYFROMCASHIERBACKTOSAFE() As String
            Get
                Return ResourceManager.GetString("TRANSFERCHEQUEMONEYFROMCASHIERBACKTOSAFE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCHEQUEMONEYFROMCASHIERBACKTOSAFE1() As String
            Get
                Return ResourceManager.GetString("TRANSFERCHEQUEMONEYFROMCASHIERBACKTOSAFE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCHEQUEMONEYFROMSAFETOCASHIER() As String
            Get
                Return ResourceManager.GetString("TRANSFERCHEQUEMONEYFROMSAFETOCASHIER", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCHEQUEMONEYFROMSAFETOCASHIER1() As String
            Get
                Return ResourceManager.GetString("TRANSFERCHEQUEMONEYFROMSAFETOCASHIER1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCHEQUESTOBANK() As String
            Get
                Return ResourceManager.GetString("TRANSFERCHEQUESTOBANK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERCHEQUESTOBANK1() As String
            Get
                Return ResourceManager.GetString("TRANSFERCHEQUESTOBANK1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFEREDAMOUNT() As String
            Get
                Return ResourceManager.GetString("TRANSFEREDAMOUNT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFEREDAMOUNT1() As String
            Get
                Return ResourceManager.GetString("TRANSFEREDAMOUNT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERMONEY() As String
            Get
                Return ResourceManager.GetString("TRANSFERMONEY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERMONEY1() As String
            Get
                Return ResourceManager.GetString("TRANSFERMONEY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERNOTES() As String
            Get
                Return ResourceManager.GetString("TRANSFERNOTES", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERNOTES1() As String
            Get
                Return ResourceManager.GetString("TRANSFERNOTES1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERNOTES2() As String
            Get
                Return ResourceManager.GetString("TRANSFERNOTES2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFERNOTES3() As String
            Get
                Return ResourceManager.GetString("TRANSFERNOTES3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRANSFEROPTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("TRANSFEROPTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TREATMENT() As String
            Get
                Return ResourceManager.GetString("TREATMENT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TREATMENT1() As String
            Get
                Return ResourceManager.GetString("TREATMENT1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRIAL() As String
            Get
                Return ResourceManager.GetString("TRIAL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRIAL1() As String
            Get
                Return ResourceManager.GetString("TRIAL1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRIAL2() As String
            Get
                Return ResourceManager.GetString("TRIAL2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TRIAL3() As String
            Get
                Return ResourceManager.GetString("TRIAL3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property [TYPE]() As String
            Get
                Return ResourceManager.GetString("TYPE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPE1() As String
            Get
                Return ResourceManager.GetString("TYPE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPE2() As String
            Get
                Return ResourceManager.GetString("TYPE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPE3() As String
            Get
                Return ResourceManager.GetString("TYPE3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPE4() As String
            Get
                Return ResourceManager.GetString("TYPE4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPE5() As String
            Get
                Return ResourceManager.GetString("TYPE5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPE6() As String
            Get
                Return ResourceManager.GetString("TYPE6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPE7() As String
            Get
                Return ResourceManager.GetString("TYPE7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("TYPEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("TYPEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("TYPEISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("TYPEISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("TYPEISMANDATORY4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEOFSERVICE() As String
            Get
                Return ResourceManager.GetString("TYPEOFSERVICE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEOFSERVICE1() As String
            Get
                Return ResourceManager.GetString("TYPEOFSERVICE1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEOFSERVICE2() As String
            Get
                Return ResourceManager.GetString("TYPEOFSERVICE2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEOFSERVICEALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("TYPEOFSERVICEALREADYEXISTS!", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEOFSERVICEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("TYPEOFSERVICEISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEOFSERVICEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("TYPEOFSERVICEISMANDATORY1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEOFSERVICEISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("TYPEOFSERVICEISMANDATORY2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPEOFSERVICEISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("TYPEOFSERVICEISMANDATORY3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPESELECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("TYPESELECTIONISMANDATORY", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TYPESELECTIONISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("TYPESELECTIONISMANDATORY1", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Class RS_SwitchLanguage
        
        '''<summary>
        '''  Looks up a localized string similar to REPORT.
        '''</summary>
        Friend Shared ReadOnly Property REPORT() As String
            Get
                Return ResourceManager.GetString("REPORT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REPORTS.
        '''</summary>
        Friend Shared ReadOnly Property REPORTS() As String
            Get
                Return ResourceManager.GetString("REPORTS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REPORTS.
        '''</summary>
        Friend Shared ReadOnly Property REPORTS1() As String
            Get
                Return ResourceManager.GetString("REPORTS1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REPROCESS_X0020_PENDING_X0020_SMS.
        '''</summary>
        Friend Shared ReadOnly Property REPROCESSPENDINGSMS() As String
            Get
                Return ResourceManager.GetString("REPROCESSPENDINGSMS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REQUESTED_X0020_QTY_X0020_CAN_X0027_T_X0020_BE_X0020_REFUNDED_X002C__X0020_CHECK_X0020_IF_X0020_THE_X0020_QTY_X0020_IS_X0020_GREATER_X0020_THAN_X0020_THE_X0020_QTY_X0020_SOLD.
        '''</summary>
        Friend Shared ReadOnly Property REQUESTEDQTYCAN_TBEREFUNDED_CHECKIFTHEQTYISGREATERTHANTHEQTYSOLD() As String
            Get
                Return ResourceManager.GetString("REQUESTEDQTYCAN'TBEREFUNDED,CHECKIFTHEQTYISGREATERTHANTHEQTYSOLD", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REQUESTED_X0020_THERAPIST.
        '''</summary>
        Friend Shared ReadOnly Property REQUESTEDTHERAPIST() As String
            Get
                Return ResourceManager.GetString("REQUESTEDTHERAPIST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REQUESTED_X0020_THERAPIST.
        '''</summary>
        Friend Shared ReadOnly Property REQUESTEDTHERAPIST1() As String
            Get
                Return ResourceManager.GetString("REQUESTEDTHERAPIST1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RESEND_X0020_EMAIL.
        '''</summary>
        Friend Shared ReadOnly Property RESENDEMAIL() As String
            Get
                Return ResourceManager.GetString("RESENDEMAIL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RESEND_X0020_SMS.
        '''</summary>
        Friend Shared ReadOnly Property RESENDSMS() As String
            Get
                Return ResourceManager.GetString("RESENDSMS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RESERVATION_X0020_CATEGORY.
        '''</summary>
        Friend Shared ReadOnly Property RESERVATIONCATEGORY() As String
            Get
                Return ResourceManager.GetString("RESERVATIONCATEGORY", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RESERVATIONS.
        '''</summary>
        Friend Shared ReadOnly Property RESERVATIONS() As String
            Get
                Return ResourceManager.GetString("RESERVATIONS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RESERVATIONS.
        '''</summary>
        Friend Shared ReadOnly Property RESERVATIONS1() As String
            Get
                Return ResourceManager.GetString("RESERVATIONS1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RESERVATIONS_X0020_MANAGEMENT.
        '''</summary>
        Friend Shared ReadOnly Property RESERVATIONSMANAGEMENT() As String
            Get
                Return ResourceManager.GetString("RESERVATIONSMANAGEMENT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RESERVED.
        '''</summary>
        Friend Shared ReadOnly Property RESERVED() As String
            Get
                Return ResourceManager.GetString("RESERVED", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RESET_X0020_COUNTER_X0020_DATE.
        '''</summary>
        Friend Shared ReadOnly Property RESETCOUNTERDATE() As String
            Get
                Return ResourceManager.GetString("RESETCOUNTERDATE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RESULTS.
        '''</summary>
        Friend Shared ReadOnly Property RESULTS() As String
            Get
                Return ResourceManager.GetString("RESULTS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RESULTS.
        '''</summary>
        Friend Shared ReadOnly Property RESULTS1() As String
            Get
                Return ResourceManager.GetString("RESULTS1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETRIEVE.
        '''</summary>
        Friend Shared ReadOnly Property RETRIEVE() As String
            Get
                Return ResourceManager.GetString("RETRIEVE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETRIEVE_X0020_BALANCE.
        '''</summary>
        Friend Shared ReadOnly Property RETRIEVEBALANCE() As String
            Get
                Return ResourceManager.GetString("RETRIEVEBALANCE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETRIEVE_X0020_DELETED_X0020_ORDERS.
        '''</summary>
        Friend Shared ReadOnly Property RETRIEVEDELETEDORDERS() As String
            Get
                Return ResourceManager.GetString("RETRIEVEDELETEDORDERS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN#.
        '''</summary>
        Friend Shared ReadOnly Property RETURN_() As String
            Get
                Return ResourceManager.GetString("RETURN#", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_x0026__x0026_CLOSE.
        '''</summary>
        Friend Shared ReadOnly Property RETURN__CLOSE() As String
            Get
                Return ResourceManager.GetString("RETURN&&CLOSE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_x0026__x0026_SALES_X0020_ORDER.
        '''</summary>
        Friend Shared ReadOnly Property RETURN__SALESORDER() As String
            Get
                Return ResourceManager.GetString("RETURN&&SALESORDER", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN.
        '''</summary>
        Friend Shared ReadOnly Property RETURN1() As String
            Get
                Return ResourceManager.GetString("RETURN1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_X0020_ALL_X0020_ITEMS_X0020_TO_X0020_STOCK.
        '''</summary>
        Friend Shared ReadOnly Property RETURNALLITEMSTOSTOCK() As String
            Get
                Return ResourceManager.GetString("RETURNALLITEMSTOSTOCK", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_X0020_CANCELLATION_X0020_SUCCESSFULLY_X0020_DONE..
        '''</summary>
        Friend Shared ReadOnly Property RETURNCANCELLATIONSUCCESSFULLYDONE_() As String
            Get
                Return ResourceManager.GetString("RETURNCANCELLATIONSUCCESSFULLYDONE.", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURNED.
        '''</summary>
        Friend Shared ReadOnly Property RETURNED() As String
            Get
                Return ResourceManager.GetString("RETURNED", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURNED.
        '''</summary>
        Friend Shared ReadOnly Property RETURNED1() As String
            Get
                Return ResourceManager.GetString("RETURNED1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURNED.
        '''</summary>
        Friend Shared ReadOnly Property RETURNED2() As String
            Get
                Return ResourceManager.GetString("RETURNED2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURNED.
        '''</summary>
        Friend Shared ReadOnly Property RETURNED3() As String
            Get
                Return ResourceManager.GetString("RETURNED3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_X0020_FROM_X0020_BRANCH.
        '''</summary>
        Friend Shared ReadOnly Property RETURNFROMBRANCH() As String
            Get
                Return ResourceManager.GetString("RETURNFROMBRANCH", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_X0020_ITEM.
        '''</summary>
        Friend Shared ReadOnly Property RETURNITEM() As String
            Get
                Return ResourceManager.GetString("RETURNITEM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_X0020_QTY_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property RETURNQTYISMANDATORY() As String
            Get
                Return ResourceManager.GetString("RETURNQTYISMANDATORY", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURNS.
        '''</summary>
        Friend Shared ReadOnly Property RETURNS() As String
            Get
                Return ResourceManager.GetString("RETURNS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURNS.
        '''</summary>
        Friend Shared ReadOnly Property RETURNS1() As String
            Get
                Return ResourceManager.GetString("RETURNS1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURNS.
        '''</summary>
        Friend Shared ReadOnly Property RETURNS2() As String
            Get
                Return ResourceManager.GetString("RETURNS2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURNS.
        '''</summary>
        Friend Shared ReadOnly Property RETURNS3() As String
            Get
                Return ResourceManager.GetString("RETURNS3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_X0020_SUCCESSFULLY_X0020_COMPLETED.
        '''</summary>
        Friend Shared ReadOnly Property RETURNSUCCESSFULLYCOMPLETED() As String
            Get
                Return ResourceManager.GetString("RETURNSUCCESSFULLYCOMPLETED", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_X0020_SUCCESSFULLY_X0020_COMPLETED.
        '''</summary>
        Friend Shared ReadOnly Property RETURNSUCCESSFULLYCOMPLETED1() As String
            Get
                Return ResourceManager.GetString("RETURNSUCCESSFULLYCOMPLETED1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_X0020_TO_X0020_ANOTHER_X0020_CLIENT.
        '''</summary>
        Friend Shared ReadOnly Property RETURNTOANOTHERCLIENT() As String
            Get
                Return ResourceManager.GetString("RETURNTOANOTHERCLIENT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_X0020_TO_X0020_CLIENT.
        '''</summary>
        Friend Shared ReadOnly Property RETURNTOCLIENT() As String
            Get
                Return ResourceManager.GetString("RETURNTOCLIENT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to RETURN_X0020_TO_X0020_STOCK.
        '''</summary>
        Friend Shared ReadOnly Property RETURNTOSTOCK() As String
            Get
                Return ResourceManager.GetString("RETURNTOSTOCK", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REVENUE.
        '''</summary>
        Friend Shared ReadOnly Property REVENUE() As String
            Get
                Return ResourceManager.GetString("REVENUE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REVENUE_X0025_.
        '''</summary>
        Friend Shared ReadOnly Property REVENUE_() As String
            Get
                Return ResourceManager.GetString("REVENUE%", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REVENUE_X0025_.
        '''</summary>
        Friend Shared ReadOnly Property REVENUE_1() As String
            Get
                Return ResourceManager.GetString("REVENUE%1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REVENUE_X0025_.
        '''</summary>
        Friend Shared ReadOnly Property REVENUE_2() As String
            Get
                Return ResourceManager.GetString("REVENUE%2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REVENUE.
        '''</summary>
        Friend Shared ReadOnly Property REVENUE1() As String
            Get
                Return ResourceManager.GetString("REVENUE1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REVENUE.
        '''</summary>
        Friend Shared ReadOnly Property REVENUE2() As String
            Get
                Return ResourceManager.GetString("REVENUE2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REVENUE.
        '''</summary>
        Friend Shared ReadOnly Property REVENUE3() As String
            Get
                Return ResourceManager.GetString("REVENUE3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REVENUE.
        '''</summary>
        Friend Shared ReadOnly Property REVENUE4() As String
            Get
                Return ResourceManager.GetString("REVENUE4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REVENUE_X0020_FORECAST.
        '''</summary>
        Friend Shared ReadOnly Property REVENUEFORECAST() As String
            Get
                Return ResourceManager.GetString("REVENUEFORECAST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM.
        '''</summary>
        Friend Shared ReadOnly Property ROOM() As String
            Get
                Return ResourceManager.GetString("ROOM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM.
        '''</summary>
        Friend Shared ReadOnly Property ROOM1() As String
            Get
                Return ResourceManager.GetString("ROOM1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM.
        '''</summary>
        Friend Shared ReadOnly Property ROOM2() As String
            Get
                Return ResourceManager.GetString("ROOM2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM.
        '''</summary>
        Friend Shared ReadOnly Property ROOM3() As String
            Get
                Return ResourceManager.GetString("ROOM3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_ALREADY_X0020_EXISTS_X0021_.
        '''</summary>
        Friend Shared ReadOnly Property ROOMALREADYEXISTS_() As String
            Get
                Return ResourceManager.GetString("ROOMALREADYEXISTS!", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_BALANCE.
        '''</summary>
        Friend Shared ReadOnly Property ROOMBALANCE() As String
            Get
                Return ResourceManager.GetString("ROOMBALANCE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_CREDIT_X0020_NOT_X0020_DONE_X0021__X0021_.
        '''</summary>
        Friend Shared ReadOnly Property ROOMCREDITNOTDONE__() As String
            Get
                Return ResourceManager.GetString("ROOMCREDITNOTDONE!!", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_CREDIT_X0020_SUCCESSFULLY_X0020_DONE.
        '''</summary>
        Friend Shared ReadOnly Property ROOMCREDITSUCCESSFULLYDONE() As String
            Get
                Return ResourceManager.GetString("ROOMCREDITSUCCESSFULLYDONE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_IS_X0020_ALREADY_X0020_OCCUPIED_X0020_AT_X0020_THIS_X0020_TIME_X0020_RANGE.
        '''</summary>
        Friend Shared ReadOnly Property ROOMISALREADYOCCUPIEDATTHISTIMERANGE() As String
            Get
                Return ResourceManager.GetString("ROOMISALREADYOCCUPIEDATTHISTIMERANGE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_IS_X0020_ALREADY_X0020_OCCUPIED_X0020_AT_X0020_THIS_X0020_TIME_X0020_RANGE.
        '''</summary>
        Friend Shared ReadOnly Property ROOMISALREADYOCCUPIEDATTHISTIMERANGE1() As String
            Get
                Return ResourceManager.GetString("ROOMISALREADYOCCUPIEDATTHISTIMERANGE1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_NAME.
        '''</summary>
        Friend Shared ReadOnly Property ROOMNAME() As String
            Get
                Return ResourceManager.GetString("ROOMNAME", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_NAME_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMNAMEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("ROOMNAMEISMANDATORY", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_NAME_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMNAMEISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("ROOMNAMEISMANDATORY1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOMS.
        '''</summary>
        Friend Shared ReadOnly Property ROOMS() As String
            Get
                Return ResourceManager.GetString("ROOMS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOMS.
        '''</summary>
        Friend Shared ReadOnly Property ROOMS1() As String
            Get
                Return ResourceManager.GetString("ROOMS1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY1() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY10() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY10", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY11() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY11", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY2() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY3() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY4() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY5() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY6() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY7() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY8() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ROOM_X0020_SELECTION_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property ROOMSELECTIONISMANDATORY9() As String
            Get
                Return ResourceManager.GetString("ROOMSELECTIONISMANDATORY9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAFE.
        '''</summary>
        Friend Shared ReadOnly Property SAFE() As String
            Get
                Return ResourceManager.GetString("SAFE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAFE.
        '''</summary>
        Friend Shared ReadOnly Property SAFE1() As String
            Get
                Return ResourceManager.GetString("SAFE1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAFE_X0020_BALANCE_X0020_ADJUSTMENTS.
        '''</summary>
        Friend Shared ReadOnly Property SAFEBALANCEADJUSTMENTS() As String
            Get
                Return ResourceManager.GetString("SAFEBALANCEADJUSTMENTS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAFE_X0020_BALANCE_X0020_ADJUSTMENTS.
        '''</summary>
        Friend Shared ReadOnly Property SAFEBALANCEADJUSTMENTS1() As String
            Get
                Return ResourceManager.GetString("SAFEBALANCEADJUSTMENTS1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAFE_X0020_BALANCE_X0020_ADJUSTMENTS.
        '''</summary>
        Friend Shared ReadOnly Property SAFEBALANCEADJUSTMENTS2() As String
            Get
                Return ResourceManager.GetString("SAFEBALANCEADJUSTMENTS2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAFE_X0020_BALANCE_X0020_ADJUSTMENTS.
        '''</summary>
        Friend Shared ReadOnly Property SAFEBALANCEADJUSTMENTS3() As String
            Get
                Return ResourceManager.GetString("SAFEBALANCEADJUSTMENTS3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAFE_X0020_CHEQUE_X0020_BALANCE.
        '''</summary>
        Friend Shared ReadOnly Property SAFECHEQUEBALANCE() As String
            Get
                Return ResourceManager.GetString("SAFECHEQUEBALANCE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAFE_X0020_CHEQUE_X0020_BALANCE.
        '''</summary>
        Friend Shared ReadOnly Property SAFECHEQUEBALANCE1() As String
            Get
                Return ResourceManager.GetString("SAFECHEQUEBALANCE1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALE_X0020_DISCOUNT_X0025_.
        '''</summary>
        Friend Shared ReadOnly Property SALEDISCOUNT_() As String
            Get
                Return ResourceManager.GetString("SALEDISCOUNT%", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALE_X0020_DISCOUNT_X0020_SUCCESSFULLY_X0020_APPLIED_X0021_.
        '''</summary>
        Friend Shared ReadOnly Property SALEDISCOUNTSUCCESSFULLYAPPLIED_() As String
            Get
                Return ResourceManager.GetString("SALEDISCOUNTSUCCESSFULLYAPPLIED!", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES.
        '''</summary>
        Friend Shared ReadOnly Property SALES() As String
            Get
                Return ResourceManager.GetString("SALES", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES.
        '''</summary>
        Friend Shared ReadOnly Property SALES1() As String
            Get
                Return ResourceManager.GetString("SALES1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES.
        '''</summary>
        Friend Shared ReadOnly Property SALES2() As String
            Get
                Return ResourceManager.GetString("SALES2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES.
        '''</summary>
        Friend Shared ReadOnly Property SALES3() As String
            Get
                Return ResourceManager.GetString("SALES3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_AFTER_X0020_RETURNS.
        '''</summary>
        Friend Shared ReadOnly Property SALESAFTERRETURNS() As String
            Get
                Return ResourceManager.GetString("SALESAFTERRETURNS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_AFTER_X0020_RETURNS.
        '''</summary>
        Friend Shared ReadOnly Property SALESAFTERRETURNS1() As String
            Get
                Return ResourceManager.GetString("SALESAFTERRETURNS1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_AFTER_X0020_RETURNS.
        '''</summary>
        Friend Shared ReadOnly Property SALESAFTERRETURNS2() As String
            Get
                Return ResourceManager.GetString("SALESAFTERRETURNS2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_AFTER_X0020_RETURNS.
        '''</summary>
        Friend Shared ReadOnly Property SALESAFTERRETURNS3() As String
            Get
                Return ResourceManager.GetString("SALESAFTERRETURNS3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_AFTER_X0020_RETURNS.
        '''</summary>
        Friend Shared ReadOnly Property SALESAFTERRETURNS4() As String
            Get
                Return ResourceManager.GetString("SALESAFTERRETURNS4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_AFTER_X0020_RETURNS.
        '''</summary>
        Friend Shared ReadOnly Property SALESAFTERRETURNS5() As String
            Get
                Return ResourceManager.GetString("SALESAFTERRETURNS5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_DATE.
        '''</summary>
        Friend Shared ReadOnly Property SALESDATE() As String
            Get
                Return ResourceManager.GetString("SALESDATE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_DISCOUNT_X0025_.
        '''</summary>
        Friend Shared ReadOnly Property SALESDISCOUNT_() As String
            Get
                Return ResourceManager.GetString("SALESDISCOUNT%", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_DISCOUNT_X0025_.
        '''</summary>
        Friend Shared ReadOnly Property SALESDISCOUNT_1() As String
            Get
                Return ResourceManager.GetString("SALESDISCOUNT%1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_FORECAST.
        '''</summary>
        Friend Shared ReadOnly Property SALESFORECAST() As String
            Get
                Return ResourceManager.GetString("SALESFORECAST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_NEW.
        '''</summary>
        Friend Shared ReadOnly Property SALESNEW() As String
            Get
                Return ResourceManager.GetString("SALESNEW", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_NEW.
        '''</summary>
        Friend Shared ReadOnly Property SALESNEW1() As String
            Get
                Return ResourceManager.GetString("SALESNEW1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_OPEN_X0020_ORDER.
        '''</summary>
        Friend Shared ReadOnly Property SALESOPENORDER() As String
            Get
                Return ResourceManager.GetString("SALESOPENORDER", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_OPEN_X0020_ORDER.
        '''</summary>
        Friend Shared ReadOnly Property SALESOPENORDER1() As String
            Get
                Return ResourceManager.GetString("SALESOPENORDER1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_ORDER.
        '''</summary>
        Friend Shared ReadOnly Property SALESORDER() As String
            Get
                Return ResourceManager.GetString("SALESORDER", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_PER_X0020_MONTH.
        '''</summary>
        Friend Shared ReadOnly Property SALESPERMONTH() As String
            Get
                Return ResourceManager.GetString("SALESPERMONTH", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_PER_X0020_MONTH.
        '''</summary>
        Friend Shared ReadOnly Property SALESPERMONTH1() As String
            Get
                Return ResourceManager.GetString("SALESPERMONTH1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_RETURN.
        '''</summary>
        Friend Shared ReadOnly Property SALESRETURN() As String
            Get
                Return ResourceManager.GetString("SALESRETURN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_RETURN.
        '''</summary>
        Friend Shared ReadOnly Property SALESRETURN1() As String
            Get
                Return ResourceManager.GetString("SALESRETURN1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SALES_X0020_SOURCE.
        '''</summary>
        Friend Shared ReadOnly Property SALESSOURCE() As String
            Get
                Return ResourceManager.GetString("SALESSOURCE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAMPLE_X0020_ICON.
        '''</summary>
        Friend Shared ReadOnly Property SAMPLEICON() As String
            Get
                Return ResourceManager.GetString("SAMPLEICON", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAMPLE_X0020_ICON.
        '''</summary>
        Friend Shared ReadOnly Property SAMPLEICON1() As String
            Get
                Return ResourceManager.GetString("SAMPLEICON1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE() As String
            Get
                Return ResourceManager.GetString("SAVE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_CLOSE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__CLOSE() As String
            Get
                Return ResourceManager.GetString("SAVE&&CLOSE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_CLOSE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__CLOSE1() As String
            Get
                Return ResourceManager.GetString("SAVE&&CLOSE1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_CLOSE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__CLOSE2() As String
            Get
                Return ResourceManager.GetString("SAVE&&CLOSE2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_CLOSE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__CLOSE3() As String
            Get
                Return ResourceManager.GetString("SAVE&&CLOSE3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_CLOSE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__CLOSE4() As String
            Get
                Return ResourceManager.GetString("SAVE&&CLOSE4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_NEW.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__NEW() As String
            Get
                Return ResourceManager.GetString("SAVE&&NEW", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_PRINT.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__PRINT() As String
            Get
                Return ResourceManager.GetString("SAVE&&PRINT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_PRINT.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__PRINT1() As String
            Get
                Return ResourceManager.GetString("SAVE&&PRINT1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_PRINT.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__PRINT2() As String
            Get
                Return ResourceManager.GetString("SAVE&&PRINT2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_PRINT.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__PRINT3() As String
            Get
                Return ResourceManager.GetString("SAVE&&PRINT3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_PRINT.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__PRINT4() As String
            Get
                Return ResourceManager.GetString("SAVE&&PRINT4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_PRINT.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__PRINT5() As String
            Get
                Return ResourceManager.GetString("SAVE&&PRINT5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_x0026__x0026_REFUND_X0020_MONEY.
        '''</summary>
        Friend Shared ReadOnly Property SAVE__REFUNDMONEY() As String
            Get
                Return ResourceManager.GetString("SAVE&&REFUNDMONEY", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE1() As String
            Get
                Return ResourceManager.GetString("SAVE1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE10() As String
            Get
                Return ResourceManager.GetString("SAVE10", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE11() As String
            Get
                Return ResourceManager.GetString("SAVE11", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE12() As String
            Get
                Return ResourceManager.GetString("SAVE12", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE13() As String
            Get
                Return ResourceManager.GetString("SAVE13", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE14() As String
            Get
                Return ResourceManager.GetString("SAVE14", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE15() As String
            Get
                Return ResourceManager.GetString("SAVE15", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE2() As String
            Get
                Return ResourceManager.GetString("SAVE2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE3() As String
            Get
                Return ResourceManager.GetString("SAVE3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE4() As String
            Get
                Return ResourceManager.GetString("SAVE4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE5() As String
            Get
                Return ResourceManager.GetString("SAVE5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE6() As String
            Get
                Return ResourceManager.GetString("SAVE6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE7() As String
            Get
                Return ResourceManager.GetString("SAVE7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE8() As String
            Get
                Return ResourceManager.GetString("SAVE8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE.
        '''</summary>
        Friend Shared ReadOnly Property SAVE9() As String
            Get
                Return ResourceManager.GetString("SAVE9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_APPOINTMENT.
        '''</summary>
        Friend Shared ReadOnly Property SAVEAPPOINTMENT() As String
            Get
                Return ResourceManager.GetString("SAVEAPPOINTMENT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_EXPENSE.
        '''</summary>
        Friend Shared ReadOnly Property SAVEEXPENSE() As String
            Get
                Return ResourceManager.GetString("SAVEEXPENSE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_ITEM.
        '''</summary>
        Friend Shared ReadOnly Property SAVEITEM() As String
            Get
                Return ResourceManager.GetString("SAVEITEM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_ITEM.
        '''</summary>
        Friend Shared ReadOnly Property SAVEITEM1() As String
            Get
                Return ResourceManager.GetString("SAVEITEM1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_ORDER.
        '''</summary>
        Friend Shared ReadOnly Property SAVEORDER() As String
            Get
                Return ResourceManager.GetString("SAVEORDER", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_ORDER.
        '''</summary>
        Friend Shared ReadOnly Property SAVEORDER1() As String
            Get
                Return ResourceManager.GetString("SAVEORDER1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_QUOTATION.
        '''</summary>
        Friend Shared ReadOnly Property SAVEQUOTATION() As String
            Get
                Return ResourceManager.GetString("SAVEQUOTATION", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_SCHEDULE.
        '''</summary>
        Friend Shared ReadOnly Property SAVESCHEDULE() As String
            Get
                Return ResourceManager.GetString("SAVESCHEDULE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_TO_X0020_CLIENTS.
        '''</summary>
        Friend Shared ReadOnly Property SAVETOCLIENTS() As String
            Get
                Return ResourceManager.GetString("SAVETOCLIENTS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_TO_X0020_CONTACTS.
        '''</summary>
        Friend Shared ReadOnly Property SAVETOCONTACTS() As String
            Get
                Return ResourceManager.GetString("SAVETOCONTACTS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_TO_X0020_SALES_X0020_ORDER.
        '''</summary>
        Friend Shared ReadOnly Property SAVETOSALESORDER() As String
            Get
                Return ResourceManager.GetString("SAVETOSALESORDER", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_TO_X0020_STOCK_X0020_TEMPLATE.
        '''</summary>
        Friend Shared ReadOnly Property SAVETOSTOCKTEMPLATE1() As String
            Get
                Return ResourceManager.GetString("SAVETOSTOCKTEMPLATE1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SAVE_X0020_TO_X0020_STOCK_X0020_TEMPLATE.
        '''</summary>
        Friend Shared ReadOnly Property SAVETOSTOCKTEMPLATE2() As String
            Get
                Return ResourceManager.GetString("SAVETOSTOCKTEMPLATE2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCALE_X0020_CONNECTION.
        '''</summary>
        Friend Shared ReadOnly Property SCALECONNECTION() As String
            Get
                Return ResourceManager.GetString("SCALECONNECTION", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCALE_X0020_CONNECTION.
        '''</summary>
        Friend Shared ReadOnly Property SCALECONNECTION1() As String
            Get
                Return ResourceManager.GetString("SCALECONNECTION1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCALED_X0020_ITEM.
        '''</summary>
        Friend Shared ReadOnly Property SCALEDITEM() As String
            Get
                Return ResourceManager.GetString("SCALEDITEM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCALP.
        '''</summary>
        Friend Shared ReadOnly Property SCALP() As String
            Get
                Return ResourceManager.GetString("SCALP", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCALP.
        '''</summary>
        Friend Shared ReadOnly Property SCALP1() As String
            Get
                Return ResourceManager.GetString("SCALP1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCHEDULE_X0020_COMPLETED_X0020_SUCCESSFULLY.
        '''</summary>
        Friend Shared ReadOnly Property SCHEDULECOMPLETEDSUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("SCHEDULECOMPLETEDSUCCESSFULLY", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCHEDULE_X0020_DELETE_X0020_SUCCESSFULLY.
        '''</summary>
        Friend Shared ReadOnly Property SCHEDULEDELETESUCCESSFULLY() As String
            Get
                Return ResourceManager.GetString("SCHEDULEDELETESUCCESSFULLY", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCHEDULED_X0020_TASKS.
        '''</summary>
        Friend Shared ReadOnly Property SCHEDULEDTASKS() As String
            Get
                Return ResourceManager.GetString("SCHEDULEDTASKS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCHEDULER_X0020_CONTROL.
        '''</summary>
        Friend Shared ReadOnly Property SCHEDULERCONTROL1() As String
            Get
                Return ResourceManager.GetString("SCHEDULERCONTROL1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCHEDULE_X0020_START_X0020_DATE.
        '''</summary>
        Friend Shared ReadOnly Property SCHEDULESTARTDATE() As String
            Get
                Return ResourceManager.GetString("SCHEDULESTARTDATE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCHEDULE_X0020_SUCCESSFULLY_X0020_DELETED_X0021_.
        '''</summary>
        Friend Shared ReadOnly Property SCHEDULESUCCESSFULLYDELETED_() As String
            Get
                Return ResourceManager.GetString("SCHEDULESUCCESSFULLYDELETED!", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCHEDULE_X0020_SUCCESSFULLY_X0020_DELETED_X0021_.
        '''</summary>
        Friend Shared ReadOnly Property SCHEDULESUCCESSFULLYDELETED_1() As String
            Get
                Return ResourceManager.GetString("SCHEDULESUCCESSFULLYDELETED!1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCHEDULE_X0020_TYPE.
        '''</summary>
        Friend Shared ReadOnly Property SCHEDULETYPE() As String
            Get
                Return ResourceManager.GetString("SCHEDULETYPE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCHEDULE_X0020_TYPE.
        '''</summary>
        Friend Shared ReadOnly Property SCHEDULETYPE1() As String
            Get
                Return ResourceManager.GetString("SCHEDULETYPE1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SCHEDULE_X0020_TYPE_X0020_IS_X0020_MANDATORY.
        '''</summary>
        Friend Shared ReadOnly Property SCHEDULETYPEISMANDATORY() As String
            Get
                Return ResourceManager.GetString("SCHEDULETYPEISMANDATORY", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEA_X0020_FREIGHT_X002B_EXW.
        '''</summary>
        Friend Shared ReadOnly Property SEAFREIGHT_EXW() As String
            Get
                Return ResourceManager.GetString("SEAFREIGHT+EXW", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH() As String
            Get
                Return ResourceManager.GetString("SEARCH", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH1() As String
            Get
                Return ResourceManager.GetString("SEARCH1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH10() As String
            Get
                Return ResourceManager.GetString("SEARCH10", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH11() As String
            Get
                Return ResourceManager.GetString("SEARCH11", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH12() As String
            Get
                Return ResourceManager.GetString("SEARCH12", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH13() As String
            Get
                Return ResourceManager.GetString("SEARCH13", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH14() As String
            Get
                Return ResourceManager.GetString("SEARCH14", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH15() As String
            Get
                Return ResourceManager.GetString("SEARCH15", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH16() As String
            Get
                Return ResourceManager.GetString("SEARCH16", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH17() As String
            Get
                Return ResourceManager.GetString("SEARCH17", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH18() As String
            Get
                Return ResourceManager.GetString("SEARCH18", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH19() As String
            Get
                Return ResourceManager.GetString("SEARCH19", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH2() As String
            Get
                Return ResourceManager.GetString("SEARCH2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH20() As String
            Get
                Return ResourceManager.GetString("SEARCH20", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH21() As String
            Get
                Return ResourceManager.GetString("SEARCH21", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH22() As String
            Get
                Return ResourceManager.GetString("SEARCH22", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH23() As String
            Get
                Return ResourceManager.GetString("SEARCH23", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH24() As String
            Get
                Return ResourceManager.GetString("SEARCH24", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH25() As String
            Get
                Return ResourceManager.GetString("SEARCH25", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH26() As String
            Get
                Return ResourceManager.GetString("SEARCH26", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH27() As String
            Get
                Return ResourceManager.GetString("SEARCH27", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH28() As String
            Get
                Return ResourceManager.GetString("SEARCH28", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH29() As String
            Get
                Return ResourceManager.GetString("SEARCH29", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH3() As String
            Get
                Return ResourceManager.GetString("SEARCH3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH30() As String
            Get
                Return ResourceManager.GetString("SEARCH30", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH31() As String
            Get
                Return ResourceManager.GetString("SEARCH31", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH32() As String
            Get
                Return ResourceManager.GetString("SEARCH32", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH33() As String
            Get
                Return ResourceManager.GetString("SEARCH33", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH34() As String
            Get
                Return ResourceManager.GetString("SEARCH34", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH35() As String
            Get
                Return ResourceManager.GetString("SEARCH35", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH36() As String
            Get
                Return ResourceManager.GetString("SEARCH36", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH37() As String
            Get
                Return ResourceManager.GetString("SEARCH37", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH38() As String
            Get
                Return ResourceManager.GetString("SEARCH38", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH39() As String
            Get
                Return ResourceManager.GetString("SEARCH39", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH4() As String
            Get
                Return ResourceManager.GetString("SEARCH4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH40() As String
            Get
                Return ResourceManager.GetString("SEARCH40", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH41() As String
            Get
                Return ResourceManager.GetString("SEARCH41", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH42() As String
            Get
                Return ResourceManager.GetString("SEARCH42", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH43() As String
            Get
                Return ResourceManager.GetString("SEARCH43", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH44() As String
            Get
                Return ResourceManager.GetString("SEARCH44", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH45() As String
            Get
                Return ResourceManager.GetString("SEARCH45", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH46() As String
            Get
                Return ResourceManager.GetString("SEARCH46", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH47() As String
            Get
                Return ResourceManager.GetString("SEARCH47", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH48() As String
            Get
                Return ResourceManager.GetString("SEARCH48", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH49() As String
            Get
                Return ResourceManager.GetString("SEARCH49", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH5() As String
            Get
                Return ResourceManager.GetString("SEARCH5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH6() As String
            Get
                Return ResourceManager.GetString("SEARCH6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH7() As String
            Get
                Return ResourceManager.GetString("SEARCH7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to SEARCH.
        '''</summary>
        Friend Shared ReadOnly Property SEARCH8() As String
            Get
                Return ResourceManager.GetString("SEARCH8", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

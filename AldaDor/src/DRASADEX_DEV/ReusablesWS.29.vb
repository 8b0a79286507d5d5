' Client-side SOAP calls to a remote service. Each operation has a blocking method that calls
' Invoke, plus a Begin/End pair that runs the same operation through BeginInvoke and EndInvoke.
' Arguments are packed into an object array in parameter order and sent as wrapped, literal
' document-style messages, as the SoapDocumentMethod attributes request. The reply is an object
' array whose first slot holds the return value (or, for a Sub, the first ByRef value), followed
' by the remaining ByRef values in declaration order. Each operation takes an access code first,
' takes module, page and user name strings, and reports back through strMessage. A Begin call must
' be matched by its End call, which receives the IAsyncResult that Begin returned and unpacks the
' same reply slots as the blocking method.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function BeginCompanySettingsSave(ByVal strAccessCode As String, ByVal bolHasHelpIcon As Boolean, ByVal bolHasOrderCart As Boolean, ByVal bolHasRightSidePanel As Boolean, ByVal bolHasBulkLocations As Boolean, ByVal intBarcodeLength As System.Nullable(Of Integer), ByVal intRushOrderDays As System.Nullable(Of Integer), ByVal intShortNameLength As System.Nullable(Of Integer), ByVal strShortNamePrefix As String, ByVal bolContracts1to1WithLocations As Boolean, ByVal strContractExpirationDate As String, ByVal intPOServiceID As System.Nullable(Of Integer), ByVal bolHideHumanReadable As Boolean, ByVal bolUseSKURulesForOrdering As Boolean, ByVal strSupplyPlanning As String, ByVal strS3BucketName As String, ByVal strS3BucketPrivateKey As String, ByVal strS3BucketRegion As String, ByVal bolShowSKUAssociatedLoop As Boolean, ByVal intCHRobinsonFileID As System.Nullable(Of Integer), ByVal bolSendTicketNotifications As Boolean, ByVal intCheckDockDoorHeartbeatMinutes As Integer, ByVal intReceiveWindowHours As Integer, ByVal bolCheckStatusLastLocation As Boolean, ByVal bolCheckStatusAfterReceive As Boolean, ByVal bolShowAllWaveTickets As Boolean, ByVal bolShowTicketResources As Boolean, ByVal intInventoryAdjustmentLocationID As Integer, ByVal bolNonSerializedDefault As Boolean, ByVal intLostLocationID As Integer, ByVal strNSMethod As String, ByVal intBOLLimit As Integer, ByVal strBarcodePrefix As String, ByVal strBarcodeSuffix As String, ByVal strContactEmail As String, ByVal bolShowLocationPerformance As Boolean, ByVal strNSRTIPrefix As String, ByVal bolUseDockDoorShipLogic As Boolean, ByVal strCartInfoMessage As String, ByVal strCartWarningMessage As String, ByVal bolUseDevLogo As Boolean, ByVal bolAuditWithSKUID As Boolean, ByVal intInvoiceDueDays As Integer, ByVal intArchiveDays As Integer, ByVal intFrozenShipmentWindowHours As Integer, ByVal intDefaultFreightTermID As Integer, ByVal intSessionTimeout As Integer, ByVal bolAutoReceiveDefault As Boolean, ByVal intAutoReceiveDays As Integer, ByVal intHistoricalTransactionSaveWindow As Integer, ByVal intFutureTransactionSaveWindow As Integer, ByVal bolConfirmDehireShipment As Boolean, ByVal bolHideScannerOfflineMode As Boolean, ByVal bolDisableRFIDAlerts As Boolean, ByVal strRushOrderWarningMessage As String, ByVal bolIsRealTimeWirePasOn As Boolean, ByVal strSKUOnlyHelpMessage As String, ByVal strSpotAuditHelpMessage As String, ByVal intAssetsMileDistance As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the CompanySettingsSave operation without blocking and returns at once with
            ' an IAsyncResult. The callback, if given, runs when the reply arrives, and asyncState
            ' is handed back through the result. The name string must match the proxy method whose
            ' attributes describe the operation, because BeginInvoke looks up the request format
            ' by that name. Argument order in the array must follow that method's parameter order,
            ' since a swapped pair of same-typed values (two Integers, for example) would still
            ' serialize but land in the wrong elements. Nullable integers may be passed as
            ' Nothing; the Boolean and plain Integer parameters always carry a value.
            Return Me.BeginInvoke("CompanySettingsSave", New Object() {strAccessCode, bolHasHelpIcon, bolHasOrderCart, bolHasRightSidePanel, bolHasBulkLocations, intBarcodeLength, intRushOrderDays, intShortNameLength, strShortNamePrefix, bolContracts1to1WithLocations, strContractExpirationDate, intPOServiceID, bolHideHumanReadable, bolUseSKURulesForOrdering, strSupplyPlanning, strS3BucketName, strS3BucketPrivateKey, strS3BucketRegion, bolShowSKUAssociatedLoop, intCHRobinsonFileID, bolSendTicketNotifications, intCheckDockDoorHeartbeatMinutes, intReceiveWindowHours, bolCheckStatusLastLocation, bolCheckStatusAfterReceive, bolShowAllWaveTickets, bolShowTicketResources, intInventoryAdjustmentLocationID, bolNonSerializedDefault, intLostLocationID, strNSMethod, intBOLLimit, strBarcodePrefix, strBarcodeSuffix, strContactEmail, bolShowLocationPerformance, strNSRTIPrefix, bolUseDockDoorShipLogic, strCartInfoMessage, strCartWarningMessage, bolUseDevLogo, bolAuditWithSKUID, intInvoiceDueDays, intArchiveDays, intFrozenShipmentWindowHours, intDefaultFreightTermID, intSessionTimeout, bolAutoReceiveDefault, intAutoReceiveDays, intHistoricalTransactionSaveWindow, intFutureTransactionSaveWindow, bolConfirmDehireShipment, bolHideScannerOfflineMode, bolDisableRFIDAlerts, strRushOrderWarningMessage, bolIsRealTimeWirePasOn, strSKUOnlyHelpMessage, strSpotAuditHelpMessage, intAssetsMileDistance, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndCompanySettingsSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke waits until the call begun by BeginCompanySettingsSave completes. It
            ' rethrows any transport or SOAP fault here rather than in the callback, so callers
            ' must catch errors around this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation has no return value, so slot 0 holds the server's strMessage. With
            ' Option Strict Off, CType turns a missing element (Nothing) into Nothing rather than
            ' failing.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveClientSetUpDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub SaveClientSetUpDetails(ByVal strAccessCode As String, ByVal intClientSetupID As Integer, ByVal strClientName As String, ByVal strEnvironMent As String, ByVal strURL As String, ByVal strServerName As String, ByVal strDBName As String, ByVal strDBuserName As String, ByVal strClientAccessCode As String, ByVal strPwd As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Blocking call: the current thread waits for the HTTP round trip, and faults surface
            ' as exceptions from Invoke. strMessage is ByRef, so whatever the caller put in it is
            ' sent as well. strPwd and strClientAccessCode travel in the request body just like
            ' the other strings.
            Dim results() As Object = Me.Invoke("SaveClientSetUpDetails", New Object() {strAccessCode, intClientSetupID, strClientName, strEnvironMent, strURL, strServerName, strDBName, strDBuserName, strClientAccessCode, strPwd, strMessage, strModuleName, strPageName, strUsername})
            ' The single ByRef parameter comes back in slot 0 because this Sub has no return
            ' value. The server's text replaces the caller's strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveClientSetUpDetails(ByVal strAccessCode As String, ByVal intClientSetupID As Integer, ByVal strClientName As String, ByVal strEnvironMent As String, ByVal strURL As String, ByVal strServerName As String, ByVal strDBName As String, ByVal strDBuserName As String, ByVal strClientAccessCode As String, ByVal strPwd As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument array as the blocking SaveClientSetUpDetails. strMessage is ByVal here
            ' because it is only sent; the reply value is read later by EndSaveClientSetUpDetails.
            Return Me.BeginInvoke("SaveClientSetUpDetails", New Object() {strAccessCode, intClientSetupID, strClientName, strEnvironMent, strURL, strServerName, strDBName, strDBuserName, strClientAccessCode, strPwd, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndSaveClientSetUpDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Must receive the IAsyncResult from BeginSaveClientSetUpDetails on this same proxy
            ' instance. Any fault from the call is raised at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot layout as the blocking call: slot 0 is strMessage, because there is no
            ' return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateHotShuttleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub AssociateHotShuttleSave(ByVal strAccessCode As String, ByVal strShuttle As String, ByVal strPartNumber As String, ByVal intQuantity As Integer, ByVal strDepartment As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Nine values are sent in declared order, with intQuantity as an Integer and
            ' strMessage passed in as well as out. Invoke blocks until the reply or a fault
            ' arrives.
            Dim results() As Object = Me.Invoke("AssociateHotShuttleSave", New Object() {strAccessCode, strShuttle, strPartNumber, intQuantity, strDepartment, strMessage, strModuleName, strPageName, strUsername})
            ' Copies the reply's strMessage back to the caller. This is the only result of
            ' AssociateHotShuttleSave.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAssociateHotShuttleSave(ByVal strAccessCode As String, ByVal strShuttle As String, ByVal strPartNumber As String, ByVal intQuantity As Integer, ByVal strDepartment As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of AssociateHotShuttleSave. The array must stay identical in order
            ' to the blocking call's array, or the request elements would not match.
            Return Me.BeginInvoke("AssociateHotShuttleSave", New Object() {strAccessCode, strShuttle, strPartNumber, intQuantity, strDepartment, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndAssociateHotShuttleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Completes the call started by BeginAssociateHotShuttleSave, blocking if it has not
            ' finished and rethrowing its fault if it failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is the returned strMessage, as in the blocking form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateHotShuttleComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub AssociateHotShuttleComplete(ByVal strAccessCode As String, ByVal strPartNumber As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Sends the access code and part number with the logging strings; strMessage goes out
            ' and comes back in place.
            Dim results() As Object = Me.Invoke("AssociateHotShuttleComplete", New Object() {strAccessCode, strPartNumber, strMessage, strModuleName, strPageName, strUsername})
            ' No return value, so slot 0 is the only out value, strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAssociateHotShuttleComplete(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of AssociateHotShuttleComplete. The result is collected by
            ' EndAssociateHotShuttleComplete.
            Return Me.BeginInvoke("AssociateHotShuttleComplete", New Object() {strAccessCode, strPartNumber, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndAssociateHotShuttleComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Must be paired with the IAsyncResult from BeginAssociateHotShuttleComplete. Errors
            ' from the remote call appear here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same mapping as the blocking form: slot 0 is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateHotShuttleRemovePartNumber", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub AssociateHotShuttleRemovePartNumber(ByVal strAccessCode As String, ByVal strPartNumber As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Same parameter shape as AssociateHotShuttleComplete, but under a different operation
            ' name, so only the name string decides which server action runs.
            Dim results() As Object = Me.Invoke("AssociateHotShuttleRemovePartNumber", New Object() {strAccessCode, strPartNumber, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage comes back in slot 0 because the Sub returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAssociateHotShuttleRemovePartNumber(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of AssociateHotShuttleRemovePartNumber. The name string must not
            ' be confused with the similar Complete operation, since the arrays have identical
            ' shape.
            Return Me.BeginInvoke("AssociateHotShuttleRemovePartNumber", New Object() {strAccessCode, strPartNumber, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndAssociateHotShuttleRemovePartNumber(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for and finishes the call begun by BeginAssociateHotShuttleRemovePartNumber,
            ' rethrowing any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads strMessage from slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ECrateUpdateBilling", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub ECrateUpdateBilling(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strCURRENT_STATUS As String, ByVal dtLAST_MEMO_DATE As Date, ByVal strLAST_MEMO_STATUS As String, ByVal strINVOICE_NUMBER As String, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' intID is a Long and dtLAST_MEMO_DATE a Date, so both serialize as their XML types. A
            ' Date has no null, so an unset value is sent as its default rather than omitted.
            ' strMessage is included as an in/out value.
            Dim results() As Object = Me.Invoke("ECrateUpdateBilling", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strCURRENT_STATUS, dtLAST_MEMO_DATE, strLAST_MEMO_STATUS, strINVOICE_NUMBER, strPALLET_DISPOSITION, strSYSTEM_TYPE, strMessage, strModuleName, strPageName, strUsername})
            ' Only strMessage comes back, in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginECrateUpdateBilling(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strCURRENT_STATUS As String, ByVal dtLAST_MEMO_DATE As Date, ByVal strLAST_MEMO_STATUS As String, ByVal strINVOICE_NUMBER As String, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of ECrateUpdateBilling with the same thirteen values in the same
            ' order.
            Return Me.BeginInvoke("ECrateUpdateBilling", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strCURRENT_STATUS, dtLAST_MEMO_DATE, strLAST_MEMO_STATUS, strINVOICE_NUMBER, strPALLET_DISPOSITION, strSYSTEM_TYPE, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndECrateUpdateBilling(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Completes the call from BeginECrateUpdateBilling. The caller's thread blocks here if
            ' the reply has not yet arrived.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is strMessage, matching the blocking form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiresUpdateBilling", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub TiresUpdateBilling(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strCURRENT_STATUS As String, ByVal dtLAST_MEMO_DATE As Date, ByVal strLAST_MEMO_STATUS As String, ByVal strINVOICE_NUMBER As String, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Same thirteen-value layout as ECrateUpdateBilling, so the operation name string
            ' alone selects which server action runs.
            Dim results() As Object = Me.Invoke("TiresUpdateBilling", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strCURRENT_STATUS, dtLAST_MEMO_DATE, strLAST_MEMO_STATUS, strINVOICE_NUMBER, strPALLET_DISPOSITION, strSYSTEM_TYPE, strMessage, strModuleName, strPageName, strUsername})
            ' Returns the server's message through the ByRef strMessage in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTiresUpdateBilling(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strCURRENT_STATUS As String, ByVal dtLAST_MEMO_DATE As Date, ByVal strLAST_MEMO_STATUS As String, ByVal strINVOICE_NUMBER As String, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of TiresUpdateBilling. The array order must match the blocking
            ' call's order.
            Return Me.BeginInvoke("TiresUpdateBilling", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strCURRENT_STATUS, dtLAST_MEMO_DATE, strLAST_MEMO_STATUS, strINVOICE_NUMBER, strPALLET_DISPOSITION, strSYSTEM_TYPE, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndTiresUpdateBilling(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Finishes the call started by BeginTiresUpdateBilling and raises any fault it
            ' produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterShipSchedule", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function MasterShipSchedule(ByVal strAccessCode As String, ByVal strFromLocationIDs As String, ByVal strToLocationIDs As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStartRec and intEndRec bound the requested page, while filterDynamic, sortcolumn
            ' and sortdir are passed through as plain strings. intTotalRecCount and strMessage are
            ' both ByRef, so their current values are sent and the server's values come back.
            Dim results() As Object = Me.Invoke("MasterShipSchedule", New Object() {strAccessCode, strFromLocationIDs, strToLocationIDs, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply order is return value, then ByRef values as declared, so for {table,
            ' intTotalRecCount, strMessage} the count sits at index 1. If that element is missing,
            ' CType of Nothing to Integer gives 0.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is the second ByRef parameter, so it lands at index 2, after the count.
            strMessage = CType(results(2),String)
            ' Slot 0 is the function's DataTable. If the reply carries no table, CType yields
            ' Nothing, so callers should check before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginMasterShipSchedule(ByVal strAccessCode As String, ByVal strFromLocationIDs As String, ByVal strToLocationIDs As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts MasterShipSchedule asynchronously. intTotalRecCount and strMessage are ByVal
            ' here because only their outgoing values matter; the results are read by
            ' EndMasterShipSchedule.
            Return Me.BeginInvoke("MasterShipSchedule", New Object() {strAccessCode, strFromLocationIDs, strToLocationIDs, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndMasterShipSchedule(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the call from BeginMasterShipSchedule finishes; faults are rethrown
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same index layout as the blocking form, with the count at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0; this may be Nothing if the reply omitted it.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateExpenseListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function ContractTemplateExpenseListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngTemplateID is sent as a Long between the page bounds and the filter string,
            ' matching the declared order. Both ByRef values are also sent outward.
            Dim results() As Object = Me.Invoke("ContractTemplateExpenseListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply order is {table, intTotalRecCount, strMessage}, so the count is at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count at index 2.
            strMessage = CType(results(2),String)
            ' Returns the DataTable from slot 0, which may be Nothing when the reply has no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginContractTemplateExpenseListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of ContractTemplateExpenseListFetch; the outgoing values mirror
            ' the blocking call.
            Return Me.BeginInvoke("ContractTemplateExpenseListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndContractTemplateExpenseListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Completes the call begun by BeginContractTemplateExpenseListFetch and rethrows any
            ' fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count at index 1, as in the blocking form.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateExpenseDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function ContractTemplateExpenseDetail(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fetches by a single Long key. strMessage is the only ByRef parameter, so the reply
            ' is {table, strMessage}.
            Dim results() As Object = Me.Invoke("ContractTemplateExpenseDetail", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef value after the return value, the message is at index 1, not 2 as in
            ' the paged fetches.
            strMessage = CType(results(1),String)
            ' The DataTable from slot 0 is returned to the caller.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginContractTemplateExpenseDetail(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts ContractTemplateExpenseDetail without blocking. strMessage is sent as an
            ' ordinary value.
            Return Me.BeginInvoke("ContractTemplateExpenseDetail", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndContractTemplateExpenseDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Finishes the call from BeginContractTemplateExpenseDetail, waiting if needed and
            ' raising any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1, following the table.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateExpenseSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function ContractTemplateExpenseSave(ByVal strAccessCode As String, ByVal lngContractExpenseID As Long, ByVal lngTemplateID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngPurchaseOrderModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngLaneTypeID As Long, ByVal lngDaysInTransit As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Twenty-seven values are sent in declared order. dcPricingModelValue travels as a
            ' Decimal and the Long IDs as Longs, so a Long or Decimal value must not be shifted
            ' into a neighbouring slot. strUserName appears before strMessage here, unlike the
            ' other operations, and the array follows that order.
            Dim results() As Object = Me.Invoke("ContractTemplateExpenseSave", New Object() {strAccessCode, lngContractExpenseID, lngTemplateID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngPurchaseOrderModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngLaneTypeID, lngDaysInTransit, strUserName, strMessage, strModuleName, strPageName})
            ' The reply is {Boolean, strMessage}, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' Slot 0 holds the Boolean result. Under Option Strict Off, CType of a missing element
            ' (Nothing) gives False, which cannot be told apart from a server reply of False.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace

' Wraps remote SOAP operations on contracts, contract rules, pricing and purchase order model
' lists, security groups and shipment listings as methods of a partial SoapHttpClientProtocol
' class. Every method follows the same path: it packs its arguments into an object array in
' declaration order, hands the array to Invoke or BeginInvoke with the operation name, and unpacks
' the response array that comes back. In that response array the return value comes first,
' followed by each ByRef parameter in declaration order. Most operations also have a Begin/End
' pair, where Begin takes the would-be ByRef values by value and the matching End method hands the
' outputs back. No state is shared between calls beyond what the base protocol class holds.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRulesSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRulesSave(ByVal strAccessCode As String, ByVal intContractRuleID As Integer, ByVal intContractID As Integer, ByVal lngContractRuleConditionID As Long, ByVal lngFlagTypeID As Long, ByVal bolAutoReceive As Boolean, ByVal bolAllowPartSpecific As Boolean, ByVal bolAutoConfirm As Boolean, ByVal bolShowFlagList As Boolean, ByVal bolShipFlaggedRTIs As Boolean, ByVal bolExemptFromOrders As Boolean, ByVal bolAllowCMCToCMC As Boolean, ByVal bolAllowEverything As Boolean, ByVal bolCreateReceiveWhenShipping As Boolean, ByVal intCycleID As Integer, ByVal bolAlertWhenNoActivity As Boolean, ByVal strAlertDays As String, ByVal bolDemandGeneration As Boolean, ByVal bolSKUMinMult As Boolean, ByVal bolSendAltPackSKU As Boolean, ByVal bolLogiFlowIntegration As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Invoke blocks until the response arrives and matches array positions to this
            ' method's declared parameters by index, so the array must keep exactly the
            ' signature's order. strMessage is ByRef, so its current value is also sent in the
            ' request. A SOAP fault surfaces as a SoapException and a transport failure as a
            ' WebException, so nothing below runs in either case.
            Dim results() As Object = Me.Invoke("ContractRulesSave", New Object() {strAccessCode, intContractRuleID, intContractID, lngContractRuleConditionID, lngFlagTypeID, bolAutoReceive, bolAllowPartSpecific, bolAutoConfirm, bolShowFlagList, bolShipFlaggedRTIs, bolExemptFromOrders, bolAllowCMCToCMC, bolAllowEverything, bolCreateReceiveWhenShipping, intCycleID, bolAlertWhenNoActivity, strAlertDays, bolDemandGeneration, bolSKUMinMult, bolSendAltPackSKU, bolLogiFlowIntegration, strUserName, strMessage, strModuleName, strPageName})
            ' The response array holds the Boolean result at index 0, then each ByRef parameter in
            ' declaration order. strMessage is the only ByRef parameter here, so it sits at index
            ' 1.
            strMessage = CType(results(1),String)
            ' The save outcome is whatever Boolean the service returned. Callers read strMessage
            ' alongside it for any text the service attached.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginContractRulesSave(ByVal strAccessCode As String, ByVal intContractRuleID As Integer, ByVal intContractID As Integer, ByVal lngContractRuleConditionID As Long, ByVal lngFlagTypeID As Long, ByVal bolAutoReceive As Boolean, ByVal bolAllowPartSpecific As Boolean, ByVal bolAutoConfirm As Boolean, ByVal bolShowFlagList As Boolean, ByVal bolShipFlaggedRTIs As Boolean, ByVal bolExemptFromOrders As Boolean, ByVal bolAllowCMCToCMC As Boolean, ByVal bolAllowEverything As Boolean, ByVal bolCreateReceiveWhenShipping As Boolean, ByVal intCycleID As Integer, ByVal bolAlertWhenNoActivity As Boolean, ByVal strAlertDays As String, ByVal bolDemandGeneration As Boolean, ByVal bolSKUMinMult As Boolean, ByVal bolSendAltPackSKU As Boolean, ByVal bolLogiFlowIntegration As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. strMessage is passed by value because the
            ' text the service returns is only available through EndContractRulesSave. callback
            ' runs when the request completes, and asyncState travels with the returned
            ' IAsyncResult.
            Return Me.BeginInvoke("ContractRulesSave", New Object() {strAccessCode, intContractRuleID, intContractID, lngContractRuleConditionID, lngFlagTypeID, bolAutoReceive, bolAllowPartSpecific, bolAutoConfirm, bolShowFlagList, bolShipFlaggedRTIs, bolExemptFromOrders, bolAllowCMCToCMC, bolAllowEverything, bolCreateReceiveWhenShipping, intCycleID, bolAlertWhenNoActivity, strAlertDays, bolDemandGeneration, bolSKUMinMult, bolSendAltPackSKU, bolLogiFlowIntegration, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndContractRulesSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' EndInvoke waits for the request begun by BeginContractRulesSave and rethrows any
            ' fault it raised. The IAsyncResult must come from that Begin call, because the
            ' indexes below assume this operation's response layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout matches the synchronous call: the result is at 0 and the message is at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRulesDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractRulesDelete(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Being a Sub, this operation has no return slot in the response, so the array starts
            ' directly with the ByRef parameters.
            Dim results() As Object = Me.Invoke("ContractRulesDelete", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, strMessage, the single ByRef parameter, is at index 0 rather
            ' than 1. Reading index 1 here would run past the end of a one-element array.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginContractRulesDelete(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match ContractRulesDelete's signature, because the same
            ' operation name is used to find the parameter layout.
            Return Me.BeginInvoke("ContractRulesDelete", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndContractRulesDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This uses index 0 for the same reason as the synchronous delete: the response
            ' carries only the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractFreightLanesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractFreightLanesList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This has the same layout as the parameterless list calls, with the contract ID
            ' inserted as the second element. The current strMessage value is sent as well as
            ' received.
            Dim results() As Object = Me.Invoke("ContractFreightLanesList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName})
            ' Only strMessage is ByRef, so it comes back at index 1 behind the table.
            strMessage = CType(results(1),String)
            ' CType turns a Nothing result into a Nothing DataTable instead of throwing, so
            ' callers must check for Nothing before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginContractFreightLanesList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the freight lane request. The text the service returns reaches the caller
            ' only through EndContractFreightLanesList.
            Return Me.BeginInvoke("ContractFreightLanesList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndContractFreightLanesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at 1 and the table is at 0, the same as in the synchronous call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BusinessRulesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BusinessRulesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the access code and the module, page and user names travel with this request,
            ' along with the current message value.
            Dim results() As Object = Me.Invoke("BusinessRulesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef parameter, the message follows the returned table at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginBusinessRulesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is passed by value here. The service's reply text is read back through
            ' EndBusinessRulesList.
            Return Me.BeginInvoke("BusinessRulesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndBusinessRulesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as BusinessRulesList, so results from a different Begin call would
            ' not match these positions.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractPricingTimeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractPricingTimeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This has the same five-value request shape as BusinessRulesList; only the operation
            ' name differs.
            Dim results() As Object = Me.Invoke("ContractPricingTimeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' A Nothing response yields a Nothing table rather than an exception.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginContractPricingTimeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the pricing time request. Pair it with EndContractPricingTimeList to get both
            ' the table and the message.
            Return Me.BeginInvoke("ContractPricingTimeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndContractPricingTimeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at 1 and the table is at 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderModelList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderModelList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This uses the same five-value request shape as the other parameterless list
            ' operations.
            Dim results() As Object = Me.Invoke("PurchaseOrderModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The cast passes Nothing through unchanged, so an empty response gives a Nothing
            ' table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginPurchaseOrderModelList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the purchase order model request. The reply text comes only from
            ' EndPurchaseOrderModelList.
            Return Me.BeginInvoke("PurchaseOrderModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndPurchaseOrderModelList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The unpacking mirrors the synchronous call: the message is at 1 and the table at 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LanePricingModelList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LanePricingModelList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The request element names come from the parameter names, so strUsername, with a
            ' lowercase n, is the name sent here. Renaming it would change what the service
            ' receives.
            Dim results() As Object = Me.Invoke("LanePricingModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The message is at index 1 because strMessage is the only ByRef parameter.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLanePricingModelList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the strUsername spelling so the request matches LanePricingModelList.
            Return Me.BeginInvoke("LanePricingModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLanePricingModelList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at 1 and the table at 0, the same as in the synchronous call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractConditionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractConditionList(ByVal strAccessCode As String, ByVal intContractRuleCategoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The rule category ID goes second, after the access code. strUsername keeps its
            ' lowercase n, which is the element name sent.
            Dim results() As Object = Me.Invoke("ContractConditionList", New Object() {strAccessCode, intContractRuleCategoryID, strMessage, strModuleName, strPageName, strUsername})
            ' With a single ByRef parameter, the message is again at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginContractConditionList(ByVal strAccessCode As String, ByVal intContractRuleCategoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the condition list request. The message passed here is only sent, never
            ' updated.
            Return Me.BeginInvoke("ContractConditionList", New Object() {strAccessCode, intContractRuleCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndContractConditionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same positions apply as in ContractConditionList.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractDelete(ByVal strAccessCode As String, ByVal lngContractID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The contract ID is a Long here, while ContractRulesSave and ContractFreightLanesList
            ' take contract IDs as Integer. Each is serialized by its own declared type.
            Dim results() As Object = Me.Invoke("ContractDelete", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName})
            ' No return value, so the only ByRef parameter, strMessage, sits at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginContractDelete(ByVal strAccessCode As String, ByVal lngContractID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must stay aligned with ContractDelete's signature.
            Return Me.BeginInvoke("ContractDelete", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndContractDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0, since the operation returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This uses the same five-value request shape as the other parameterless list
            ' operations.
            Dim results() As Object = Me.Invoke("SecurityGroupList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1, behind the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSecurityGroupList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the security group request. The reply text is only available from
            ' EndSecurityGroupList.
            Return Me.BeginInvoke("SecurityGroupList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSecurityGroupList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at 1 and the table at 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupModulesGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupModulesGridView(ByVal strAccessCode As String, ByVal intSecurityGroupId As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The paging bounds, filter text and sort column and direction are passed through
            ' unchanged for the service to apply. intTotalRecCount is ByRef, so its incoming value
            ' is also sent.
            Dim results() As Object = Me.Invoke("SecurityGroupModulesGridView", New Object() {strAccessCode, intSecurityGroupId, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' This operation has two ByRef parameters. intTotalRecCount is declared before
            ' strMessage, so it returns at index 1 and the message at 2. Swapping those
            ' declarations would swap these indexes.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table holds the rows the service chose for the requested range. intTotalRecCount
            ' carries whatever count the service sent back.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSecurityGroupModulesGridView(ByVal strAccessCode As String, ByVal intSecurityGroupId As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both would-be outputs are passed by value. Their returned values come only from
            ' EndSecurityGroupModulesGridView.
            Return Me.BeginInvoke("SecurityGroupModulesGridView", New Object() {strAccessCode, intSecurityGroupId, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSecurityGroupModulesGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is at 1 and the message at 2, following their order in the synchronous
            ' signature.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAuditRTIList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal strNewRTIS As String, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
            ' Only ByRef parameters count toward the response positions, so DataExport and the
            ' name strings, though interleaved, do not shift them. The current TotalRecordCount
            ' and strMessage values are sent with the request.
            Dim results() As Object = Me.Invoke("ShipmentAuditRTIList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, strNewRTIS, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage})
            ' TotalRecordCount is the first ByRef parameter, so it is at index 1. strMessage,
            ' declared last, is the second and sits at index 2.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The returned rows are whatever the service selected for the given range and
            ' shipment.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentAuditRTIList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal strNewRTIS As String, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the same request. TotalRecordCount and strMessage are only sent here and are
            ' read back through EndShipmentAuditRTIList.
            Return Me.BeginInvoke("ShipmentAuditRTIList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, strNewRTIS, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentAuditRTIList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is at 1 and the message at 2, the same as in the synchronous call.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditRTINSList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAuditRTINSList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal strNewRTIS As String, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
            ' This has the same argument shape and order as ShipmentAuditRTIList; only the
            ' operation name differs.
            Dim results() As Object = Me.Invoke("ShipmentAuditRTINSList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, strNewRTIS, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage})
            ' The same index rule applies: the first ByRef parameter, TotalRecordCount, is at 1
            ' and strMessage is at 2.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentAuditRTINSList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal strNewRTIS As String, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the request. The count and message values passed here are only sent, never
            ' updated.
            Return Me.BeginInvoke("ShipmentAuditRTINSList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, strNewRTIS, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentAuditRTINSList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is at 1 and the message at 2, matching ShipmentAuditRTINSList.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentCombineShipmentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentCombineShipmentsList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal intShipFromID As Integer, ByVal intShipToID As Integer, ByVal intCarrierID As Integer, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
            ' The ship-from, ship-to and carrier IDs sit between the shipment ID and
            ' TotalRecordCount, and the array must keep that order. The current TotalRecordCount
            ' and strMessage values are sent too.
            Dim results() As Object = Me.Invoke("ShipmentCombineShipmentsList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, intShipFromID, intShipToID, intCarrierID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage})
            ' TotalRecordCount is still the first ByRef parameter, so the three added IDs do not
            ' move it from index 1. strMessage stays at 2.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' A Nothing table element comes back as Nothing rather than raising an error.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

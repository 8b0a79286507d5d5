' Wraps a SOAP web service for contract expense, income, rule, freight lane, business rule and
' pricing time records, inheriting HTTP transport and XML serialization from
' SoapHttpClientProtocol. Each blocking method carries a SOAP document attribute and calls Invoke,
' and a Begin/End pair runs the same operation asynchronously: Begin starts it and End later
' collects the outcome. Every call packs its arguments into an object array in declared order. The
' reply comes back as an object array: where an operation returns a value, slot 0 holds that value
' and slot 1 the updated message string; a Sub's reply holds only the message, in slot 0. The
' Begin methods pass the operation name as a string and carry no attribute, so they rely on the
' SOAP metadata registered under that exact name.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the ContractExpenseSave operation without blocking the caller. BeginInvoke finds
        ''' the operation's SOAP metadata through the name string, so that text must match the
        ''' attributed method's name exactly. callback runs once the response arrives, and
        ''' asyncState comes back unchanged through the returned IAsyncResult.
        ''' </summary>
        Public Function BeginContractExpenseSave(ByVal strAccessCode As String, ByVal lngContractExpenseID As Long, ByVal lngContractID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngPurchaseOrderModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngLaneTypeID As Long, ByVal lngDaysInTransit As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The 27 values are serialized by position into the wrapped request, so their order
            ' must mirror the operation's parameter list. strMessage is sent as an input here
            ' because an asynchronous start cannot write back into the caller's variable; End
            ' returns the updated value instead.
            Return Me.BeginInvoke("ContractExpenseSave", New Object() {strAccessCode, lngContractExpenseID, lngContractID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngPurchaseOrderModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngLaneTypeID, lngDaysInTransit, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call begun by BeginContractExpenseSave and needs that call's IAsyncResult. If
        ''' the response has not arrived yet it blocks until it does, and a fault from the service
        ''' is raised here as an exception, not in the Begin method.
        ''' </summary>
        Public Function EndContractExpenseSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply array has two slots. For a reply of True plus a message, index 1 goes to
            ' strMessage and index 0 becomes the result, so the message is still written back when
            ' the result is False.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Literal use with Wrapped style means the request is one element named after the
        ''' operation with each argument as a child element, and the response wraps the outputs the
        ''' same way. Invoke reads these settings from this attribute by the name it is given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractExpenseDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractExpenseDelete(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is ByRef here, so its current value travels in the request and the
            ' service's value replaces it when the reply is read.
            Dim results() As Object = Me.Invoke("ContractExpenseDelete", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return value, so the reply holds only the message and it sits at index
            ' 0. The value-returning methods read the message from index 1 instead; using 1 here
            ' would raise an index out-of-range error on the one-element array.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same six request values and order as ContractExpenseDelete, with strMessage taken ByVal
        ''' because it can only be sent, not returned, at this point.
        ''' </summary>
        Public Function BeginContractExpenseDelete(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractExpenseDelete", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single-slot reply of ContractExpenseDelete, so the message is again at index
        ''' 0. Calling this with an IAsyncResult from a different Begin method would pair the wrong
        ''' reply with this operation.
        ''' </summary>
        Public Sub EndContractExpenseDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The operation takes an Integer contract ID, unlike the Long IDs used by most other
        ''' operations here, so the request element is serialized with the Integer schema type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractIncomeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractIncomeList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six values go out: access code, contract ID, the current message, then module name,
            ' page name and user name. The list and delete operations put strMessage before the
            ' module name, while the save operations put it after the user name, and each order
            ' must be kept as declared.
            Dim results() As Object = Me.Invoke("ContractIncomeList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply carries the DataTable deserialized from the response in slot 0 and the
            ' message in slot 1.
            strMessage = CType(results(1),String)
            ' CType only casts the deserialized object. The table's columns and rows are whatever
            ' the service sent; nothing here checks them.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ContractIncomeList; the returned IAsyncResult must later be passed
        ''' to EndContractIncomeList to obtain the table.
        ''' </summary>
        Public Function BeginContractIncomeList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractIncomeList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the ContractIncomeList reply, blocking if it is still pending. Exceptions from
        ''' the transport or a service fault appear at this point.
        ''' </summary>
        Public Function EndContractIncomeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same two-slot layout as the synchronous list call: message from index 1, table from
            ' index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one income service record as a DataTable, addressed by a Long revenue service ID
        ''' rather than a contract ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractIncomeDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractIncomeDetail(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Values go out in the declared order, with the ID second and strMessage third,
            ' matching the request element's child order.
            Dim results() As Object = Me.Invoke("ContractIncomeDetail", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is copied out before the table is returned, so the caller's variable is
            ' updated even if the table slot holds no table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts ContractIncomeDetail asynchronously. strMessage is ByVal here, and its result
        ''' comes back only through EndContractIncomeDetail.
        ''' </summary>
        Public Function BeginContractIncomeDetail(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractIncomeDetail", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginContractIncomeDetail and unpacks the same two-slot reply as the blocking
        ''' version.
        ''' </summary>
        Public Function EndContractIncomeDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The longest operation here, with 43 request values. It sends the seven ship-day flags as
        ''' separate Boolean fields, Monday through Sunday, so none is combined into a mask.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractIncomeSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractIncomeSave(ByVal strAccessCode As String, ByVal lngContractIncomeID As Long, ByVal lngContractID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngInvoiceModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngOrderFulfillmentModelID As Long, ByVal lngDemandDays As Long, ByVal bolDemandUseInventory As Boolean, ByVal lngMinQuantity As Long, ByVal lngMaxQuantity As Long, ByVal lngOrderOverageID As Long, ByVal lngShipmentModelID As Long, ByVal lngApplicationTypeID As Long, ByVal lngWarehouseID As Long, ByVal bolShipMonday As Boolean, ByVal bolShipTuesday As Boolean, ByVal bolShipWednesday As Boolean, ByVal bolShipThursday As Boolean, ByVal bolShipFriday As Boolean, ByVal bolShipSaturday As Boolean, ByVal bolShipSunday As Boolean, ByVal lngSafetyStockID As Long, ByVal lngSafetyStockValue As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Order matters for all 43 values: lane and location fields first, then fulfillment,
            ' demand, quantity, shipment and warehouse fields, the seven day flags, safety stock,
            ' and finally user name, message, module name and page name. Moving any one value
            ' would shift every later field onto the wrong element.
            Dim results() As Object = Me.Invoke("ContractIncomeSave", New Object() {strAccessCode, lngContractIncomeID, lngContractID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngInvoiceModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngOrderFulfillmentModelID, lngDemandDays, bolDemandUseInventory, lngMinQuantity, lngMaxQuantity, lngOrderOverageID, lngShipmentModelID, lngApplicationTypeID, lngWarehouseID, bolShipMonday, bolShipTuesday, bolShipWednesday, bolShipThursday, bolShipFriday, bolShipSaturday, bolShipSunday, lngSafetyStockID, lngSafetyStockValue, strUserName, strMessage, strModuleName, strPageName})
            ' Reads the message from slot 1 and the Boolean outcome from slot 0, as in the other
            ' save operations.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ContractIncomeSave with the same 43 values. Any change to the
        ''' blocking method's parameter list has to be made here in the same position.
        ''' </summary>
        Public Function BeginContractIncomeSave(ByVal strAccessCode As String, ByVal lngContractIncomeID As Long, ByVal lngContractID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngInvoiceModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngOrderFulfillmentModelID As Long, ByVal lngDemandDays As Long, ByVal bolDemandUseInventory As Boolean, ByVal lngMinQuantity As Long, ByVal lngMaxQuantity As Long, ByVal lngOrderOverageID As Long, ByVal lngShipmentModelID As Long, ByVal lngApplicationTypeID As Long, ByVal lngWarehouseID As Long, ByVal bolShipMonday As Boolean, ByVal bolShipTuesday As Boolean, ByVal bolShipWednesday As Boolean, ByVal bolShipThursday As Boolean, ByVal bolShipFriday As Boolean, ByVal bolShipSaturday As Boolean, ByVal bolShipSunday As Boolean, ByVal lngSafetyStockID As Long, ByVal lngSafetyStockValue As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array literal repeats the synchronous call's order exactly; the only difference
            ' is that callback and asyncState are handed to BeginInvoke separately.
            Return Me.BeginInvoke("ContractIncomeSave", New Object() {strAccessCode, lngContractIncomeID, lngContractID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngInvoiceModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngOrderFulfillmentModelID, lngDemandDays, bolDemandUseInventory, lngMinQuantity, lngMaxQuantity, lngOrderOverageID, lngShipmentModelID, lngApplicationTypeID, lngWarehouseID, bolShipMonday, bolShipTuesday, bolShipWednesday, bolShipThursday, bolShipFriday, bolShipSaturday, bolShipSunday, lngSafetyStockID, lngSafetyStockValue, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes ContractIncomeSave, blocking until the reply is in, and returns its Boolean
        ''' with the message written back through strMessage.
        ''' </summary>
        Public Function EndContractIncomeSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Removes an income service entry identified by a Long revenue service ID, the same key
        ''' ContractIncomeDetail takes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractIncomeDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractIncomeDelete(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Six values are sent; there is no return value, so the service's reply carries only
            ' the message.
            Dim results() As Object = Me.Invoke("ContractIncomeDelete", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' Single-slot reply, so the message is read from index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts ContractIncomeDelete asynchronously, with the same value order as the blocking
        ''' call.
        ''' </summary>
        Public Function BeginContractIncomeDelete(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractIncomeDelete", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ContractIncomeDelete and exposes only the message; the operation has no other
        ''' result to return.
        ''' </summary>
        Public Sub EndContractIncomeDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches a contract rule as a DataTable keyed by a Long rule ID. ContractRulesSave takes
        ''' the rule ID as an Integer, so a value above Integer.MaxValue read from here cannot be
        ''' passed back there without overflow.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRulesDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRulesDetail(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Request values go out in declared order, with strMessage third.
            Dim results() As Object = Me.Invoke("ContractRulesDetail", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName})
            ' Message from slot 1, table from slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ContractRulesDetail with the same six values.
        ''' </summary>
        Public Function BeginContractRulesDetail(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractRulesDetail", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ContractRulesDetail and unpacks the two-slot reply.
        ''' </summary>
        Public Function EndContractRulesDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a contract rule from 25 values, mostly Boolean switches, plus Integer rule,
        ''' contract and cycle IDs and Long condition and flag type IDs. strAlertDays is passed
        ''' through as a string unchanged, so any parsing of it happens on the service side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRulesSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRulesSave(ByVal strAccessCode As String, ByVal intContractRuleID As Integer, ByVal intContractID As Integer, ByVal lngContractRuleConditionID As Long, ByVal lngFlagTypeID As Long, ByVal bolAutoReceive As Boolean, ByVal bolAllowPartSpecific As Boolean, ByVal bolAutoConfirm As Boolean, ByVal bolShowFlagList As Boolean, ByVal bolShipFlaggedRTIs As Boolean, ByVal bolExemptFromOrders As Boolean, ByVal bolAllowCMCToCMC As Boolean, ByVal bolAllowEverything As Boolean, ByVal bolCreateReceiveWhenShipping As Boolean, ByVal intCycleID As Integer, ByVal bolAlertWhenNoActivity As Boolean, ByVal strAlertDays As String, ByVal bolDemandGeneration As Boolean, ByVal bolSKUMinMult As Boolean, ByVal bolSendAltPackSKU As Boolean, ByVal bolLogiFlowIntegration As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The Boolean switches are positional like every other value, so swapping two of them
            ' would silently save each setting under the other's name.
            Dim results() As Object = Me.Invoke("ContractRulesSave", New Object() {strAccessCode, intContractRuleID, intContractID, lngContractRuleConditionID, lngFlagTypeID, bolAutoReceive, bolAllowPartSpecific, bolAutoConfirm, bolShowFlagList, bolShipFlaggedRTIs, bolExemptFromOrders, bolAllowCMCToCMC, bolAllowEverything, bolCreateReceiveWhenShipping, intCycleID, bolAlertWhenNoActivity, strAlertDays, bolDemandGeneration, bolSKUMinMult, bolSendAltPackSKU, bolLogiFlowIntegration, strUserName, strMessage, strModuleName, strPageName})
            ' Message from slot 1, save outcome from slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ContractRulesSave; its parameter order must stay identical to the
        ''' blocking method's.
        ''' </summary>
        Public Function BeginContractRulesSave(ByVal strAccessCode As String, ByVal intContractRuleID As Integer, ByVal intContractID As Integer, ByVal lngContractRuleConditionID As Long, ByVal lngFlagTypeID As Long, ByVal bolAutoReceive As Boolean, ByVal bolAllowPartSpecific As Boolean, ByVal bolAutoConfirm As Boolean, ByVal bolShowFlagList As Boolean, ByVal bolShipFlaggedRTIs As Boolean, ByVal bolExemptFromOrders As Boolean, ByVal bolAllowCMCToCMC As Boolean, ByVal bolAllowEverything As Boolean, ByVal bolCreateReceiveWhenShipping As Boolean, ByVal intCycleID As Integer, ByVal bolAlertWhenNoActivity As Boolean, ByVal strAlertDays As String, ByVal bolDemandGeneration As Boolean, ByVal bolSKUMinMult As Boolean, ByVal bolSendAltPackSKU As Boolean, ByVal bolLogiFlowIntegration As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractRulesSave", New Object() {strAccessCode, intContractRuleID, intContractID, lngContractRuleConditionID, lngFlagTypeID, bolAutoReceive, bolAllowPartSpecific, bolAutoConfirm, bolShowFlagList, bolShipFlaggedRTIs, bolExemptFromOrders, bolAllowCMCToCMC, bolAllowEverything, bolCreateReceiveWhenShipping, intCycleID, bolAlertWhenNoActivity, strAlertDays, bolDemandGeneration, bolSKUMinMult, bolSendAltPackSKU, bolLogiFlowIntegration, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ContractRulesSave, blocking if needed, and returns the outcome while writing
        ''' the message back.
        ''' </summary>
        Public Function EndContractRulesSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Deletes a rule by the same Long key ContractRulesDetail takes; the reply carries only
        ''' the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRulesDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractRulesDelete(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Six values are sent, with strMessage third as in the other delete operations.
            Dim results() As Object = Me.Invoke("ContractRulesDelete", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName})
            ' Single-slot reply, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts ContractRulesDelete asynchronously.
        ''' </summary>
        Public Function BeginContractRulesDelete(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractRulesDelete", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ContractRulesDelete; the only output is the message in slot 0.
        ''' </summary>
        Public Sub EndContractRulesDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns the freight lanes of one contract as a DataTable, keyed by the same Integer
        ''' contract ID that ContractIncomeList takes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractFreightLanesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractFreightLanesList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same six-value request shape as the other per-contract list.
            Dim results() As Object = Me.Invoke("ContractFreightLanesList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName})
            ' Message from slot 1, table from slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ContractFreightLanesList.
        ''' </summary>
        Public Function BeginContractFreightLanesList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractFreightLanesList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ContractFreightLanesList and unpacks the two-slot reply.
        ''' </summary>
        Public Function EndContractFreightLanesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no record key, only the access code, the message and the three name strings, so
        ''' the request has five values and the service decides which rows to return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BusinessRulesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BusinessRulesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' With no ID, strMessage moves up to the second position, directly after the access
            ' code.
            Dim results() As Object = Me.Invoke("BusinessRulesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The reply still has two slots even though the request is shorter: message at index
            ' 1, table at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of BusinessRulesList with the same five values.
        ''' </summary>
        Public Function BeginBusinessRulesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("BusinessRulesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BusinessRulesList and unpacks the two-slot reply.
        ''' </summary>
        Public Function EndBusinessRulesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no key, like BusinessRulesList: five request values, returning a DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractPricingTimeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractPricingTimeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is second in the array, matching the keyless request shape.
            Dim results() As Object = Me.Invoke("ContractPricingTimeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Message from slot 1, table from slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ContractPricingTimeList.
        ''' </summary>
        Public Function BeginContractPricingTimeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractPricingTimeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ContractPricingTimeList; the IAsyncResult must come from
        ''' BeginContractPricingTimeList.
        ''' </summary>
        Public Function EndContractPricingTimeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same two-slot unpacking: message first, then the cast table returned.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

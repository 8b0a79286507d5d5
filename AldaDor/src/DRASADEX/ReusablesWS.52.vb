' Client-side SOAP calls for contract locations, expenses, incomes and rules, built on the base
' SoapHttpClientProtocol's Invoke, BeginInvoke and EndInvoke. Most remote operations here appear
' as a blocking method and a Begin/End pair. Each method packs its arguments into an object array
' in the remote operation's parameter order, and the base class serializes that array into a
' wrapped literal SOAP body. Replies come back as an object array by position: a function's return
' value in slot 0 and the ByRef message in slot 1, or the message in slot 0 for subs that return
' nothing. A Begin call must be completed by its matching End call with the same IAsyncResult to
' collect the reply or the error.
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
        
        ''' <summary>
        ''' Starts the save and returns at once without waiting for the server. The 24 values must
        ''' stay in this order because the wrapped request matches them to the remote operation's
        ''' parameters, and the string "ContractLocationSave" ties the call to that operation's SOAP
        ''' metadata on this class. The Nullable(Of Integer) arguments let the caller pass Nothing
        ''' for auto-receive days, auto-receive hours and carrier override. Unlike the other Begin
        ''' methods, this one sends no message argument; a message only comes back through
        ''' EndContractLocationSave.
        ''' </summary>
        Public Function BeginContractLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intContractID As Integer, ByVal intLocationID As Integer, ByVal intContractLocationActionID As Integer, ByVal intApplicationTypeID As Integer, ByVal intLocationGroupID As Integer, ByVal bolAutoReceive As Boolean, ByVal intAutoReceiveDays As System.Nullable(Of Integer), ByVal intAutoReceiveHours As System.Nullable(Of Integer), ByVal bolShipSun As Boolean, ByVal bolShipMon As Boolean, ByVal bolShipTue As Boolean, ByVal bolShipWed As Boolean, ByVal bolShipThu As Boolean, ByVal bolShipFri As Boolean, ByVal bolShipSat As Boolean, ByVal intCarrierOverrideID As System.Nullable(Of Integer), ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strGridLocation As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractLocationSave", New Object() {strAccessCode, intContractLocationID, intContractID, intLocationID, intContractLocationActionID, intApplicationTypeID, intLocationGroupID, bolAutoReceive, intAutoReceiveDays, intAutoReceiveHours, bolShipSun, bolShipMon, bolShipTue, bolShipWed, bolShipThu, bolShipFri, bolShipSat, intCarrierOverrideID, strNotes, strMessage, strModuleName, strPageName, strUserName, strGridLocation}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginContractLocationSave call. EndInvoke waits if the reply has not arrived
        ''' yet, and any SOAP fault or transport error surfaces as an exception here rather than in
        ''' the Begin call.
        ''' </summary>
        Public Function EndContractLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds the message because slot 0 holds the Boolean return value. For example,
            ' a reply array of {True, msg} sets strMessage to msg and returns True.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Blocking delete of one contract location. The attribute fixes the SOAP action, the
        ''' request and response namespaces, literal use and the wrapped parameter style, and all of
        ''' these must agree with what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is sent in the request as well as read back, because it is ByRef in the
            ' signature and is placed in the argument array.
            Dim results() As Object = Me.Invoke("ContractLocationDelete", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the reply has no return slot, so the message is in slot 0.
            ' Reading slot 1, as the functions do, would throw IndexOutOfRangeException.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without blocking. strMessage is ByVal here because it is only sent;
        ''' the returned message is read later by EndContractLocationDelete.
        ''' </summary>
        Public Function BeginContractLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractLocationDelete", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply is read by position, so the IAsyncResult must be the one returned by
        ''' BeginContractLocationDelete.
        ''' </summary>
        Public Sub EndContractLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses slot 0 for the same reason as the blocking delete: no return value comes before
            ' the ByRef message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of a contract's expense rows as a DataTable. The columns come from the
        ''' server, so code that reads the table depends on the column names the service sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractExpenseList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractExpenseList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order is access code, contract ID, message, then module, page and user
            ' names. The message is third even though it is an in-out value, and it must stay
            ' there to match the remote parameter list.
            Dim results() As Object = Me.Invoke("ContractExpenseList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the message because slot 0 carries the table.
            strMessage = CType(results(1),String)
            ' If the reply holds no table, CType of Nothing gives Nothing, so callers should check
            ' the result before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of ContractExpenseList. If a callback is given, it runs when the reply
        ''' arrives. asyncState is handed back through the IAsyncResult's AsyncState, so one
        ''' callback can tell separate calls apart.
        ''' </summary>
        Public Function BeginContractExpenseList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractExpenseList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginContractExpenseList and reads the same slots as the blocking version: the
        ''' table in 0 and the message in 1.
        ''' </summary>
        Public Function EndContractExpenseList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking fetch of detail rows keyed by lngContractPaidServiceID. ContractExpenseDelete
        ''' takes the same Long key, and the result is returned as a DataTable with a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractExpenseDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractExpenseDetail(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ContractExpenseDetail", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is in slot 1, after the table in slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of ContractExpenseDetail, with the same argument order plus callback
        ''' and state.
        ''' </summary>
        Public Function BeginContractExpenseDetail(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractExpenseDetail", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginContractExpenseDetail and unpacks the table and message by the same
        ''' positions as the blocking call.
        ''' </summary>
        Public Function EndContractExpenseDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking save of one expense line. The ByRef message sits between strUserName and
        ''' strModuleName in both the signature and the array, so reordering either one breaks the
        ''' positional match with the remote operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractExpenseSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractExpenseSave(ByVal strAccessCode As String, ByVal lngContractExpenseID As Long, ByVal lngContractID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngPurchaseOrderModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngLaneTypeID As Long, ByVal lngDaysInTransit As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Each value is boxed into the array in signature order. A swapped pair of same-typed
            ' values, such as the origin and destination location IDs, would compile and be sent
            ' without error but would land in the wrong remote parameters.
            Dim results() As Object = Me.Invoke("ContractExpenseSave", New Object() {strAccessCode, lngContractExpenseID, lngContractID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngPurchaseOrderModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngLaneTypeID, lngDaysInTransit, strUserName, strMessage, strModuleName, strPageName})
            ' Slot 1 carries the message and slot 0 the Boolean outcome, whose meaning is set by
            ' the server.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Mirrors ContractExpenseSave plus callback and state. Keep the two parameter lists
        ''' identical whenever one changes, or the blocking and asynchronous saves will send
        ''' different requests.
        ''' </summary>
        Public Function BeginContractExpenseSave(ByVal strAccessCode As String, ByVal lngContractExpenseID As Long, ByVal lngContractID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngPurchaseOrderModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngLaneTypeID As Long, ByVal lngDaysInTransit As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractExpenseSave", New Object() {strAccessCode, lngContractExpenseID, lngContractID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngPurchaseOrderModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngLaneTypeID, lngDaysInTransit, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginContractExpenseSave and reads the message from slot 1 and the Boolean
        ''' from slot 0.
        ''' </summary>
        Public Function EndContractExpenseSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Blocking delete keyed by lngContractPaidServiceID, the same key that
        ''' ContractExpenseDetail accepts. Nothing is returned except the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractExpenseDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractExpenseDelete(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("ContractExpenseDelete", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' As in the other subs, the message is the only reply value and sits in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the expense delete without blocking. The message is sent ByVal and is returned
        ''' only through EndContractExpenseDelete.
        ''' </summary>
        Public Function BeginContractExpenseDelete(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractExpenseDelete", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginContractExpenseDelete. Errors from the remote call are raised here.
        ''' </summary>
        Public Sub EndContractExpenseDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0, because a sub has no return value ahead of the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of a contract's income rows. It has the same shape as ContractExpenseList
        ''' but targets a separate remote operation named by the string in Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractIncomeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractIncomeList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ContractIncomeList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is in slot 1 and the table in slot 0, the same as for the expense list.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of ContractIncomeList. Callback and asyncState behave as in
        ''' BeginContractExpenseList.
        ''' </summary>
        Public Function BeginContractIncomeList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractIncomeList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginContractIncomeList by reading the table and message by position.
        ''' </summary>
        Public Function EndContractIncomeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking fetch of detail rows keyed by lngContractRevenueServiceID, the same key
        ''' ContractIncomeDelete takes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractIncomeDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractIncomeDetail(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ContractIncomeDetail", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from slot 1 and the table from slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of ContractIncomeDetail with the same argument order.
        ''' </summary>
        Public Function BeginContractIncomeDetail(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractIncomeDetail", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginContractIncomeDetail using the same positions as the blocking call.
        ''' </summary>
        Public Function EndContractIncomeDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking save of one income line. Compared with ContractExpenseSave, it takes an invoice
        ''' model instead of a purchase order model and no lane type or days in transit. It adds
        ''' fulfillment, demand, minimum and maximum quantity, overage, shipment, application type,
        ''' warehouse, seven weekday flags and safety stock. Its ship flags run Monday to Sunday,
        ''' while BeginContractLocationSave takes Sunday first, so copying flags positionally
        ''' between the two would shift every day by one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractIncomeSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractIncomeSave(ByVal strAccessCode As String, ByVal lngContractIncomeID As Long, ByVal lngContractID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngInvoiceModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngOrderFulfillmentModelID As Long, ByVal lngDemandDays As Long, ByVal bolDemandUseInventory As Boolean, ByVal lngMinQuantity As Long, ByVal lngMaxQuantity As Long, ByVal lngOrderOverageID As Long, ByVal lngShipmentModelID As Long, ByVal lngApplicationTypeID As Long, ByVal lngWarehouseID As Long, ByVal bolShipMonday As Boolean, ByVal bolShipTuesday As Boolean, ByVal bolShipWednesday As Boolean, ByVal bolShipThursday As Boolean, ByVal bolShipFriday As Boolean, ByVal bolShipSaturday As Boolean, ByVal bolShipSunday As Boolean, ByVal lngSafetyStockID As Long, ByVal lngSafetyStockValue As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The array repeats the signature order exactly. Inserting a new value anywhere except
            ' in the same place in both the signature and this array would misalign every later
            ' argument, including the ByRef message.
            Dim results() As Object = Me.Invoke("ContractIncomeSave", New Object() {strAccessCode, lngContractIncomeID, lngContractID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngInvoiceModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngOrderFulfillmentModelID, lngDemandDays, bolDemandUseInventory, lngMinQuantity, lngMaxQuantity, lngOrderOverageID, lngShipmentModelID, lngApplicationTypeID, lngWarehouseID, bolShipMonday, bolShipTuesday, bolShipWednesday, bolShipThursday, bolShipFriday, bolShipSaturday, bolShipSunday, lngSafetyStockID, lngSafetyStockValue, strUserName, strMessage, strModuleName, strPageName})
            ' Slot 1 is the message and slot 0 the Boolean outcome.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Mirrors ContractIncomeSave plus callback and state. The two parameter lists must change
        ''' together.
        ''' </summary>
        Public Function BeginContractIncomeSave(ByVal strAccessCode As String, ByVal lngContractIncomeID As Long, ByVal lngContractID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngInvoiceModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngOrderFulfillmentModelID As Long, ByVal lngDemandDays As Long, ByVal bolDemandUseInventory As Boolean, ByVal lngMinQuantity As Long, ByVal lngMaxQuantity As Long, ByVal lngOrderOverageID As Long, ByVal lngShipmentModelID As Long, ByVal lngApplicationTypeID As Long, ByVal lngWarehouseID As Long, ByVal bolShipMonday As Boolean, ByVal bolShipTuesday As Boolean, ByVal bolShipWednesday As Boolean, ByVal bolShipThursday As Boolean, ByVal bolShipFriday As Boolean, ByVal bolShipSaturday As Boolean, ByVal bolShipSunday As Boolean, ByVal lngSafetyStockID As Long, ByVal lngSafetyStockValue As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractIncomeSave", New Object() {strAccessCode, lngContractIncomeID, lngContractID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngInvoiceModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngOrderFulfillmentModelID, lngDemandDays, bolDemandUseInventory, lngMinQuantity, lngMaxQuantity, lngOrderOverageID, lngShipmentModelID, lngApplicationTypeID, lngWarehouseID, bolShipMonday, bolShipTuesday, bolShipWednesday, bolShipThursday, bolShipFriday, bolShipSaturday, bolShipSunday, lngSafetyStockID, lngSafetyStockValue, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginContractIncomeSave and reads the Boolean from slot 0 and the message from
        ''' slot 1.
        ''' </summary>
        Public Function EndContractIncomeSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Blocking delete keyed by lngContractRevenueServiceID, the same key ContractIncomeDetail
        ''' accepts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractIncomeDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractIncomeDelete(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("ContractIncomeDelete", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the message occupies slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the income delete without blocking. The message is only sent here and is returned
        ''' through EndContractIncomeDelete.
        ''' </summary>
        Public Function BeginContractIncomeDelete(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractIncomeDelete", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginContractIncomeDelete. Any error from the remote call is raised here.
        ''' </summary>
        Public Sub EndContractIncomeDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the message, as in every sub in this class.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of one contract rule's rows by lngContractRuleID, returned as a DataTable
        ''' with a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRulesDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRulesDetail(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ContractRulesDetail", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is in slot 1 because the table takes slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of ContractRulesDetail. The string "ContractRulesDetail" must match
        ''' the blocking method's name for BeginInvoke to find its SOAP metadata.
        ''' </summary>
        Public Function BeginContractRulesDetail(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractRulesDetail", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginContractRulesDetail and reads the table and message by the same positions
        ''' as the blocking call.
        ''' </summary>
        Public Function EndContractRulesDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' Returns Nothing if the reply carries no table, so callers should check before use.
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

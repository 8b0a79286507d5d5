' Lets callers run remote SOAP operations as if they were local methods, with every call going
' through the inherited Invoke or BeginInvoke. Those base methods turn the argument array into a
' document-literal, wrapped request and hand back the response values as an object array. Each
' synchronous method packs its parameters into that array in declared order, then copies the ByRef
' values back out of the result. Each Begin and End pair splits the same call: Begin starts it and
' returns an IAsyncResult, and the matching End must later get that object to collect the results,
' waiting if the call is still running. Results come with the return value first, when there is
' one, followed by the ByRef parameters in declared order, so the indexes each method reads depend
' on that operation's signature.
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
        ''' Starts the ShipRTITransactionOnly operation without waiting. strMessage is sent here
        ''' only as an input value; the server's reply to it comes back only through
        ''' EndShipRTITransactionOnly. The operation name given to BeginInvoke has to match a method
        ''' of this class that carries the SOAP attribute, because the base class looks up the call
        ''' metadata by that name.
        ''' </summary>
        Public Function BeginShipRTITransactionOnly(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order is the wire order. Swapping two elements of the same type, such as
            ' lngLocationID and lngDeviceID, would still compile but would send each value under
            ' the other parameter's name.
            Return Me.BeginInvoke("ShipRTITransactionOnly", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginShipRTITransactionOnly. A fault raised
        ''' while the call ran surfaces here rather than in the Begin method.
        ''' </summary>
        Public Sub EndShipRTITransactionOnly(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation has no return value, so its only output, the updated message, is at
            ' index 0 of the result array.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches one page of rows for a SKU as a DataTable. The start and end record numbers, the
        ''' filter text and the sort column and direction are forwarded exactly as given, and this
        ''' method does no checking of them. The audit model travels with the request and is then
        ''' replaced by the copy in the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ActiveRTIsAgingByLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ActiveRTIsAgingByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The argument array has seven elements, and their order must follow the parameter
            ' list above, since the base class pairs them with parameters by position.
            Dim results() As Object = Me.Invoke("SKUs_ActiveRTIsAgingByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The DataTable return value takes index 0, so the audit model, the only ByRef
            ' parameter, sits at index 1. If the response carries no audit model, CType gives
            ' Nothing and the caller's variable loses the object it passed in.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the same request. The audit model is taken by value here because
        ''' only the End method can hand back the server's copy.
        ''' </summary>
        Public Function BeginSKUs_ActiveRTIsAgingByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ActiveRTIsAgingByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginSKUs_ActiveRTIsAgingByLocationGridView. It
        ''' overwrites the caller's audit model and returns the table, using the same index layout
        ''' as the synchronous version.
        ''' </summary>
        Public Function EndSKUs_ActiveRTIsAgingByLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same paging, filtering, sorting and audit-model exchange as the aging view above, with
        ''' one extra value, lngDisplayID, placed second in the request. That position matters
        ''' because values are matched to parameters by position, not by name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ActiveRTIsAgingByLocationNSGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ActiveRTIsAgingByLocationNSGridView(ByVal lngSKUID As Long, ByVal lngDisplayID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Eight elements go out. Moving lngDisplayID after the record bounds would shift every
            ' later value into the wrong slot without any compile error.
            Dim results() As Object = Me.Invoke("SKUs_ActiveRTIsAgingByLocationNSGridView", New Object() {lngSKUID, lngDisplayID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' As in the other grid views, index 1 is the returned audit model and index 0 the
            ' table, because the return value comes before ByRef outputs.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begins the same request asynchronously and takes the audit model by value; the returned
        ''' copy is read only by the End method.
        ''' </summary>
        Public Function BeginSKUs_ActiveRTIsAgingByLocationNSGridView(ByVal lngSKUID As Long, ByVal lngDisplayID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ActiveRTIsAgingByLocationNSGridView", New Object() {lngSKUID, lngDisplayID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginSKUs_ActiveRTIsAgingByLocationNSGridView. It
        ''' replaces the caller's audit model from index 1 and returns the table from index 0.
        ''' </summary>
        Public Function EndSKUs_ActiveRTIsAgingByLocationNSGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a page of transaction rows for a SKU, narrowed by lngDurationID. It uses the
        ''' same paging, filter, sort and audit-model layout as the grid views above, with
        ''' lngDurationID second in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_TransactionsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_TransactionsGridView(ByVal lngSKUID As Long, ByVal lngDurationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The element order here decides which value the server reads as the duration and
            ' which as the start record, so it must stay in step with the parameter list.
            Dim results() As Object = Me.Invoke("SKUs_TransactionsGridView", New Object() {lngSKUID, lngDurationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The audit model comes back at index 1 behind the DataTable at index 0. The value the
            ' caller passed in is replaced even when the server sends back an unchanged model.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the transactions request. The argument array is built the same way
        ''' as in the synchronous call, so both must change together.
        ''' </summary>
        Public Function BeginSKUs_TransactionsGridView(ByVal lngSKUID As Long, ByVal lngDurationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_TransactionsGridView", New Object() {lngSKUID, lngDurationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginSKUs_TransactionsGridView. It reads the results
        ''' with the same indexes as SKUs_TransactionsGridView.
        ''' </summary>
        Public Function EndSKUs_TransactionsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a page of rows for the SKU's contract-authorized locations. It takes the same
        ''' seven inputs, in the same order, as SKUs_ActiveRTIsAgingByLocationGridView; only the
        ''' operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ContractAuthorizedLocationsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ContractAuthorizedLocationsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Because the argument list matches the aging view exactly, a wrong operation name
            ' here would quietly call that other operation instead of failing.
            Dim results() As Object = Me.Invoke("SKUs_ContractAuthorizedLocationsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the contract-locations request asynchronously. The audit model is only sent here,
        ''' not returned.
        ''' </summary>
        Public Function BeginSKUs_ContractAuthorizedLocationsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ContractAuthorizedLocationsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginSKUs_ContractAuthorizedLocationsGridView. Index
        ''' 0 is the table and index 1 the replacement audit model.
        ''' </summary>
        Public Function EndSKUs_ContractAuthorizedLocationsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Looks up the email rules for one ticket. strMessage is sent with the request and then
        ''' replaced by the message the server returns. It sits between the ticket ID and the module
        ''' name, so its position must be kept.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRulesByTicketID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketEmailRulesByTicketID(ByVal strAccessCode As String, ByVal TicketID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six values go out, including the caller's current strMessage, because a ByRef
            ' parameter is also an input on the wire.
            Dim results() As Object = Me.Invoke("TicketEmailRulesByTicketID", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName})
            ' The table is the return value at index 0, so the message is at index 1. A missing
            ' message in the response leaves strMessage as Nothing, not as the value sent.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begins the ticket-rules lookup. strMessage is passed by value because its updated text
        ''' is only available from EndTicketEmailRulesByTicketID.
        ''' </summary>
        Public Function BeginTicketEmailRulesByTicketID(ByVal strAccessCode As String, ByVal TicketID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketEmailRulesByTicketID", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginTicketEmailRulesByTicketID. It fills strMessage
        ''' from index 1 and returns the table from index 0.
        ''' </summary>
        Public Function EndTicketEmailRulesByTicketID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a customer ticket with its location, reference, category, SKU, quantity and RMA
        ''' reason and cause. It has two ByRef values, lngTicketHistoryID and strMessage, both sent
        ''' and then overwritten by the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveCustomerTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSaveCustomerTicket(ByVal strAccessCode As String, ByRef lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngTicketCategoryID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngRMAReasonID As Long, ByVal lngRMACauseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Fourteen values go out in declared order. The caller's current lngTicketHistoryID is
            ' included, so whatever the caller holds before the call is what the server receives.
            Dim results() As Object = Me.Invoke("TicketSaveCustomerTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngTicketCategoryID, lngSKUID, lngQuantity, lngRMAReasonID, lngRMACauseID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the first ByRef parameter, lngTicketHistoryID, is at index 0
            ' and the second, strMessage, at index 1. If index 0 came back empty, CType would turn
            ' Nothing into 0 for the Long.
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Starts the ticket save asynchronously. Both ByRef values become plain inputs here, and
        ''' their updated values are read only by EndTicketSaveCustomerTicket.
        ''' </summary>
        Public Function BeginTicketSaveCustomerTicket(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngTicketCategoryID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngRMAReasonID As Long, ByVal lngRMACauseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSaveCustomerTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngTicketCategoryID, lngSKUID, lngQuantity, lngRMAReasonID, lngRMACauseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginTicketSaveCustomerTicket. It fills
        ''' lngTicketHistoryID from index 0 and strMessage from index 1, in the same order as the
        ''' synchronous save.
        ''' </summary>
        Public Sub EndTicketSaveCustomerTicket(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketHistoryID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Updates one order detail line with a SKU, quantity, ship date and shipment SKU. The IDs
        ''' here are Integer rather than Long, and strShipDate is sent as text in whatever format
        ''' the caller builds. strUserName comes before strMessage in this signature, unlike the
        ''' ticket methods.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strShipDate As String, ByVal intShipmentSKUID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Ten values go out in declared order. The three string parameters strShipDate,
            ' strUserName and strMessage are interleaved with Integers, so reordering them would
            ' not be caught at compile time.
            Dim results() As Object = Me.Invoke("UpdateOrder", New Object() {strAccessCode, intOrderDetailID, intSKUID, intQuantity, strShipDate, intShipmentSKUID, strUserName, strMessage, strModuleName, strPageName})
            ' The operation returns nothing, so the message, the only ByRef output, is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the order update asynchronously. strMessage is only an input here.
        ''' </summary>
        Public Function BeginUpdateOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strShipDate As String, ByVal intShipmentSKUID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateOrder", New Object() {strAccessCode, intOrderDetailID, intSKUID, intQuantity, strShipDate, intShipmentSKUID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginUpdateOrder. It reads the message from index 0.
        ''' </summary>
        Public Sub EndUpdateOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Checks inventory in against a shipment for a SKU. Here intFlagTypeID comes before
        ''' intQuantity, the reverse of ShipmentShipQuantity, so callers must not assume one order
        ''' for both.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentCheckInInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentCheckInInventory(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intFlagTypeID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Nine values go out. Because intFlagTypeID and intQuantity are both Integer, swapping
            ' them would still compile but would send the flag as the quantity.
            Dim results() As Object = Me.Invoke("ShipmentCheckInInventory", New Object() {strAccessCode, intShipmentID, intSKUID, intFlagTypeID, intQuantity, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the check-in asynchronously. The argument array must match the synchronous call
        ''' element for element.
        ''' </summary>
        Public Function BeginShipmentCheckInInventory(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intFlagTypeID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentCheckInInventory", New Object() {strAccessCode, intShipmentID, intSKUID, intFlagTypeID, intQuantity, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginShipmentCheckInInventory. The message is the
        ''' only output, at index 0.
        ''' </summary>
        Public Sub EndShipmentCheckInInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Adds a SKU and quantity to a shipment. Its parameter list is identical to
        ''' ShipmentEditQuantity's, so only the operation name tells the two apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAddSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentAddSKU(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' A typo in the operation name here could route the request to the edit operation
            ' without any error on the client.
            Dim results() As Object = Me.Invoke("ShipmentAddSKU", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts adding a SKU asynchronously. strMessage is only sent here.
        ''' </summary>
        Public Function BeginShipmentAddSKU(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentAddSKU", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginShipmentAddSKU. The message comes back at index
        ''' 0.
        ''' </summary>
        Public Sub EndShipmentAddSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Changes the quantity of a SKU on a shipment. It uses the same eight inputs, in the same
        ''' order, as ShipmentAddSKU.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentEditQuantity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentEditQuantity(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The single ByRef output lands at index 0, since there is no return value.
            Dim results() As Object = Me.Invoke("ShipmentEditQuantity", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the quantity edit asynchronously with the same argument layout as the synchronous
        ''' call.
        ''' </summary>
        Public Function BeginShipmentEditQuantity(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentEditQuantity", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginShipmentEditQuantity. The message comes back at
        ''' index 0.
        ''' </summary>
        Public Sub EndShipmentEditQuantity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Ships a quantity of a SKU on a shipment. Here intQuantity comes before intFlagTypeId,
        ''' the opposite order from ShipmentCheckInInventory.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentShipQuantity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentShipQuantity(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal intFlagTypeId As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Nine values go out in declared order. The message is at index 0 of the result, since
            ' this operation has no return value.
            Dim results() As Object = Me.Invoke("ShipmentShipQuantity", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, intFlagTypeId, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the ship request asynchronously. Quantity and flag type must stay in the same
        ''' order as in the synchronous call.
        ''' </summary>
        Public Function BeginShipmentShipQuantity(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal intFlagTypeId As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentShipQuantity", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, intFlagTypeId, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginShipmentShipQuantity. The message comes back at
        ''' index 0.
        ''' </summary>
        Public Sub EndShipmentShipQuantity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Replaces the second notes field of an order and returns a Boolean from the server along
        ''' with an updated message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateOrderNotes2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateOrderNotes2(ByVal strAccessCode As String, ByVal OrderID As Integer, ByVal Notes2 As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Seven values go out, with strMessage fourth as both input and output.
            Dim results() As Object = Me.Invoke("UpdateOrderNotes2", New Object() {strAccessCode, OrderID, Notes2, strMessage, strModuleName, strPageName, strUserName})
            ' The Boolean return value takes index 0, which pushes the message to index 1.
            strMessage = CType(results(1),String)
            ' If the response held no value at index 0, CType would turn Nothing into False, so an
            ' empty reply reads as a false result.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the notes update asynchronously. The Boolean result and the message are available
        ''' only from EndUpdateOrderNotes2.
        ''' </summary>
        Public Function BeginUpdateOrderNotes2(ByVal strAccessCode As String, ByVal OrderID As Integer, ByVal Notes2 As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateOrderNotes2", New Object() {strAccessCode, OrderID, Notes2, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginUpdateOrderNotes2. It reads the message from
        ''' index 1 and the Boolean from index 0.
        ''' </summary>
        Public Function EndUpdateOrderNotes2(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Returns a DataTable for one location ID, together with a message that replaces the one
        ''' the caller passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractFlagRTICondition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractFlagRTICondition(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six values go out. lngLocationID is the only Long, so changing the order would
            ' mismatch types rather than fail quietly.
            Dim results() As Object = Me.Invoke("ContractFlagRTICondition", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the location request asynchronously. strMessage is only an input here.
        ''' </summary>
        Public Function BeginContractFlagRTICondition(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractFlagRTICondition", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginContractFlagRTICondition. The message comes
        ''' from index 1 and the table from index 0.
        ''' </summary>
        Public Function EndContractFlagRTICondition(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataTable for one location ID. Unlike the other operations that take a module
        ''' name, it has no strPageName, so its request carries five values and strUserName comes
        ''' straight after strModuleName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationLocationEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationLocationEmail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Copying the longer argument layout of the other methods here would add an extra
            ' value that this operation's parameter list has no slot for.
            Dim results() As Object = Me.Invoke("LocationLocationEmail", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName})
            ' The table is the return value at index 0, so the updated message is read from index
            ' 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Client-side SOAP proxy methods that call a remote web service for audit record listings,
' purchase-order categories and their orders, PO services, service types, contract services and
' pricing models, with most of them returning a DataTable. Each operation comes in three forms: a
' blocking call built on Invoke, and a Begin/End pair built on BeginInvoke and EndInvoke for
' asynchronous use. All forms share the connection settings (Url, credentials, timeout) held on
' the inherited SoapHttpClientProtocol instance. Every method passes its arguments by position in
' an object array and reads the reply back by index, so each array's order must stay in step with
' the parameter list of its attributed synchronous method.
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
        
        ''' <summary>
        ''' The attribute makes this a document/literal SOAP request whose body is wrapped in an
        ''' element named after the operation, with the action and both namespaces fixed here; a
        ''' server expecting other names would not match the request. On return, Invoke yields the
        ''' function result first and then each ByRef parameter in signature order, which is why the
        ''' ByRef reads below start at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditRTIList(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal lngSKUID As Long, ByVal strType As String, ByVal strFilter As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_sku As String, ByVal filter_rti As String, ByVal filter_location As String, ByVal filter_activity As String, ByVal filter_activitydate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef TotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The ByRef values are sent as well as received, so whatever TotalRec and strMessage
            ' hold on entry goes into the request. If the call fails or the server answers with a
            ' SOAP fault, Invoke throws before the assignments below, and neither ByRef argument
            ' changes.
            Dim results() As Object = Me.Invoke("AuditRTIList", New Object() {strAccessCode, lngAuditID, lngSKUID, strType, strFilter, intStartRec, intEndRec, filter_sku, filter_rti, filter_location, filter_activity, filter_activitydate, sortcolumn, sortdir, TotalRec, strMessage, strModuleName, strUserName, strPageName})
            ' Worked case: a reply laid out as {table, 250, "ok"} sets TotalRec to 250 here and
            ' strMessage to "ok" on the next line; index 1 is the first ByRef parameter in the
            ' signature and index 2 the second.
            TotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' CType of Nothing to DataTable gives Nothing, so an empty result element reaches the
            ' caller as Nothing rather than as an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking. TotalRec and strMessage are taken ByVal
        ''' because their returned values can only be collected from EndAuditRTIList. The callback,
        ''' if supplied, runs once the reply arrives, and asyncState is handed back through the
        ''' returned IAsyncResult.
        ''' </summary>
        Public Function BeginAuditRTIList(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal lngSKUID As Long, ByVal strType As String, ByVal strFilter As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_sku As String, ByVal filter_rti As String, ByVal filter_location As String, ByVal filter_activity As String, ByVal filter_activitydate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal TotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must equal the synchronous method's name, because BeginInvoke uses
            ' that method's SOAP attribute and parameter list to serialize this array in the same
            ' order.
            Return Me.BeginInvoke("AuditRTIList", New Object() {strAccessCode, lngAuditID, lngSKUID, strType, strFilter, intStartRec, intEndRec, filter_sku, filter_rti, filter_location, filter_activity, filter_activitydate, sortcolumn, sortdir, TotalRec, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginAuditRTIList on this same proxy.
        ''' EndInvoke waits until the reply is in and rethrows any failure raised during the call,
        ''' in which case the ByRef arguments keep their values.
        ''' </summary>
        Public Function EndAuditRTIList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same reply layout as the blocking call: table at 0, record count at 1, message at 2.
            TotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid query whose only outputs besides the table are the ByRef count and message,
        ''' so the reply carries three entries, as in AuditRTIList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This array sends module, page, then user, whereas AuditRTIList sends module, user,
            ' then page; each array mirrors its own method's signature, and reordering one without
            ' the other would put values into the wrong SOAP elements.
            Dim results() As Object = Me.Invoke("POCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count at index 1 and the message at index 2 follow the ByRef order
            ' intTotalRecCount, strMessage in the signature.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef outputs become plain ByVal inputs here; their values are still sent, and the
        ''' results are read by EndPOCategoryGridView.
        ''' </summary>
        Public Function BeginPOCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only an IAsyncResult from BeginPOCategoryGridView; one from another operation would
        ''' be read with this method's index layout.
        ''' </summary>
        Public Function EndPOCategoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only one ByRef parameter, strMessage, so the reply holds two entries: the table at 0 and
        ''' the message at 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategoryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POCategoryDetail(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The category ID travels as a Long; the request element type follows this
            ' declaration.
            Dim results() As Object = Me.Invoke("POCategoryDetail", New Object() {strAccessCode, lngPOCategoryID, strMessage, strModuleName, strPageName, strUsername})
            ' If Invoke throws, this assignment is skipped and strMessage keeps what the caller
            ' passed in.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same six values as the blocking call, in the same order, followed by the callback and
        ''' state that BeginInvoke keeps for completion.
        ''' </summary>
        Public Function BeginPOCategoryDetail(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategoryDetail", New Object() {strAccessCode, lngPOCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 1 and the table at 0, matching POCategoryDetail.
        ''' </summary>
        Public Function EndPOCategoryDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' As a Sub this operation has no return value, so the reply starts directly with the ByRef
        ''' strMessage at index 0 rather than at 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategorySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POCategorySave(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByVal strPOCategory As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is both sent and returned; the caller's value goes out in the request and
            ' is replaced by the server's below.
            Dim results() As Object = Me.Invoke("POCategorySave", New Object() {strAccessCode, lngPOCategoryID, strPOCategory, strMessage, strModuleName, strPageName, strUsername})
            ' Worked case: a reply of {"done"} sets strMessage to "done"; no table is involved.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of POCategorySave; the message is taken ByVal here and is only
        ''' returned through EndPOCategorySave.
        ''' </summary>
        Public Function BeginPOCategorySave(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByVal strPOCategory As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategorySave", New Object() {strAccessCode, lngPOCategoryID, strPOCategory, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Index 0 holds the message because the matching operation has no return value.
        ''' </summary>
        Public Sub EndPOCategorySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Like POCategorySave, this Sub returns nothing itself, so the only reply entry is the
        ''' message at index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategoryDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POCategoryDelete(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The ID is sent as a Long, followed by the message and the three context strings in
            ' signature order.
            Dim results() As Object = Me.Invoke("POCategoryDelete", New Object() {strAccessCode, lngPOCategoryID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begins the delete without blocking; call EndPOCategoryDelete with the returned
        ''' IAsyncResult to collect the message.
        ''' </summary>
        Public Function BeginPOCategoryDelete(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategoryDelete", New Object() {strAccessCode, lngPOCategoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for completion, and a failure surfaces here as an exception instead of a
        ''' message.
        ''' </summary>
        Public Sub EndPOCategoryDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Nineteen values are sent; the two ByRef ones sit at positions 15 and 16 of the request
        ''' array (counting from 1), yet they come back at indexes 1 and 2 of the reply, because the
        ''' reply holds only the return value and ByRef parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategoryPurchaseOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POCategoryPurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPOCategoryID As Integer, ByVal filter_po As String, ByVal filter_date As String, ByVal filter_location As String, ByVal filter_shipto As String, ByVal filter_contact As String, ByVal filter_status As String, ByVal filter_total As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngPreferredLocationID is sent as the 14th value, after the sort direction and
            ' before the count; the category ID here is declared Integer and is serialized as one.
            Dim results() As Object = Me.Invoke("POCategoryPurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, intPOCategoryID, filter_po, filter_date, filter_location, filter_shipto, filter_contact, filter_status, filter_total, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is the server's figure returned in the reply, not a tally of the rows in
            ' the returned table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same nineteen values ByVal, plus callback and state; the count and message
        ''' come back only from EndPOCategoryPurchaseOrders.
        ''' </summary>
        Public Function BeginPOCategoryPurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPOCategoryID As Integer, ByVal filter_po As String, ByVal filter_date As String, ByVal filter_location As String, ByVal filter_shipto As String, ByVal filter_contact As String, ByVal filter_status As String, ByVal filter_total As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategoryPurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, intPOCategoryID, filter_po, filter_date, filter_location, filter_shipto, filter_contact, filter_status, filter_total, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Layout matches the blocking call: table 0, count 1, message 2.
        ''' </summary>
        Public Function EndPOCategoryPurchaseOrders(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lookup list that sends only the access code, the ByRef message and the three context
        ''' strings; POServiceTypeList and PricingModelList below use the same two-entry reply of
        ''' table and message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POCategoryList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Five values in signature order; the message is sent as well as returned.
            Dim results() As Object = Me.Invoke("POCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here because EndPOCategoryList is where the returned message is
        ''' read.
        ''' </summary>
        Public Function BeginPOCategoryList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table at index 0, message at index 1.
        ''' </summary>
        Public Function EndPOCategoryList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as POCategoryList, differing only in the operation name that selects the
        ''' server method and SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The operation name string must match the attributed method's name for Invoke to find
            ' its parameter layout.
            Dim results() As Object = Me.Invoke("POServiceTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of POServiceTypeList; complete it with EndPOServiceTypeList.
        ''' </summary>
        Public Function BeginPOServiceTypeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same index layout as POServiceTypeList.
        ''' </summary>
        Public Function EndPOServiceTypeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes a purchase order ID as a Long and returns a table plus the ByRef message, so the
        ''' reply has two entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractServices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractServices(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Request order is access code, order ID, message, module, page, user, as in the
            ' signature.
            Dim results() As Object = Me.Invoke("ContractServices", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of ContractServices; the message sent here is the ByVal copy, with the
        ''' server's message read in EndContractServices.
        ''' </summary>
        Public Function BeginContractServices(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractServices", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads index 1 for the message and index 0 for the table.
        ''' </summary>
        Public Function EndContractServices(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Another lookup with the same five-value request and two-entry reply as POCategoryList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PricingModelList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PricingModelList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' A failing call throws before strMessage is updated.
            Dim results() As Object = Me.Invoke("PricingModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts PricingModelList asynchronously; the state object comes back on the IAsyncResult.
        ''' </summary>
        Public Function BeginPricingModelList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PricingModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginPricingModelList.
        ''' </summary>
        Public Function EndPricingModelList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same parameter list and three-entry reply as POCategoryGridView, against a different
        ''' operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Module, page, then user, matching this method's own signature.
            Dim results() As Object = Me.Invoke("POServiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at 1 and message at 2, after the table at 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef count and message become ByVal inputs here; EndPOServiceGridView returns their
        ''' updated values.
        ''' </summary>
        Public Function BeginPOServiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same three-entry layout as POServiceGridView.
        ''' </summary>
        Public Function EndPOServiceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Single-record read by service ID, returning a table and the ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceDetail(ByVal strAccessCode As String, ByVal lngPOCategoryServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The service ID is sent as a Long in second position.
            Dim results() As Object = Me.Invoke("POServiceDetail", New Object() {strAccessCode, lngPOCategoryServiceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of POServiceDetail; collect the result with EndPOServiceDetail.
        ''' </summary>
        Public Function BeginPOServiceDetail(ByVal strAccessCode As String, ByVal lngPOCategoryServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceDetail", New Object() {strAccessCode, lngPOCategoryServiceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table at 0, message at 1.
        ''' </summary>
        Public Function EndPOServiceDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Two ByRef parameters and no return value: lngPOCategoryServiceID comes back at index 0
        ''' and strMessage at index 1. bolIsActive is the last value sent, after the three context
        ''' strings, because it is last in the signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POServiceSave(ByVal strAccessCode As String, ByRef lngPOCategoryServiceID As Long, ByVal lngPOCategoryID As Long, ByVal strService As String, ByVal intServiceTypeID As Integer, ByVal bolBulkSerial As Boolean, ByVal bolTime As Boolean, ByVal bolCost As Boolean, ByVal bolOccurrences As Boolean, ByVal bolRepairTicket As Boolean, ByVal intFlagTypeID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal bolIsActive As Boolean)
            ' Sixteen values in signature order; the service ID and message are sent with the
            ' caller's current values and then replaced from the reply.
            Dim results() As Object = Me.Invoke("POServiceSave", New Object() {strAccessCode, lngPOCategoryServiceID, lngPOCategoryID, strService, intServiceTypeID, bolBulkSerial, bolTime, bolCost, bolOccurrences, bolRepairTicket, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername, bolIsActive})
            ' Worked case: a reply of {42, "saved"} sets lngPOCategoryServiceID to 42 and
            ' strMessage to "saved", overwriting whatever ID the caller passed in.
            lngPOCategoryServiceID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' All sixteen values are taken ByVal; the returned ID and message are only available
        ''' through EndPOServiceSave.
        ''' </summary>
        Public Function BeginPOServiceSave(ByVal strAccessCode As String, ByVal lngPOCategoryServiceID As Long, ByVal lngPOCategoryID As Long, ByVal strService As String, ByVal intServiceTypeID As Integer, ByVal bolBulkSerial As Boolean, ByVal bolTime As Boolean, ByVal bolCost As Boolean, ByVal bolOccurrences As Boolean, ByVal bolRepairTicket As Boolean, ByVal intFlagTypeID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal bolIsActive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceSave", New Object() {strAccessCode, lngPOCategoryServiceID, lngPOCategoryID, strService, intServiceTypeID, bolBulkSerial, bolTime, bolCost, bolOccurrences, bolRepairTicket, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername, bolIsActive}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills both ByRef outputs from the reply in the same order as POServiceSave: the ID at
        ''' index 0, the message at index 1.
        ''' </summary>
        Public Sub EndPOServiceSave(ByVal asyncResult As System.IAsyncResult, ByRef lngPOCategoryServiceID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngPOCategoryServiceID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
    End Class
    
End Namespace

' Wraps order operations of a remote SOAP web service as typed methods on a partial client class
' that inherits SoapHttpClientProtocol. An operation is reached either through a blocking method
' that calls Invoke, or through a Begin/End pair where BeginInvoke starts the request and
' EndInvoke, given that same IAsyncResult, collects the reply. Every call packs its arguments into
' an object array in declared parameter order. It unpacks a reply array in which a function's
' return value sits at index 0 and each ByRef parameter follows in declaration order. The access
' code, module name and user name go with every request, and strMessage comes back as an output on
' every call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function BeginOrderRequestSKU(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without waiting and returns the IAsyncResult that
            ' EndOrderRequestSKU needs. strMessage is taken ByVal here because a Begin method
            ' cannot write back, so its current value is only sent as request input. The reply
            ' text reaches the caller only through the End method. The callback, if given, runs
            ' when the reply arrives, and asyncState is handed back unchanged on the IAsyncResult.
            Return Me.BeginInvoke("OrderRequestSKU", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndOrderRequestSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke blocks until the request started by BeginOrderRequestSKU has finished. It
            ' rethrows any failure of that call, such as a SOAP fault, so strMessage is left
            ' untouched in that case. The IAsyncResult must be the one returned by the matching
            ' Begin call on this same instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation has no return value, so the reply array starts with the first ByRef
            ' output and the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersCancelItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OrdersCancelItem(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Invoke blocks until the reply arrives and throws on a SOAP fault before strMessage
            ' is assigned. Because strMessage is ByRef, its current value is sent as a request
            ' element and then replaced from the reply. The array order must match the parameter
            ' list exactly, because the wrapped document style writes the elements in that order.
            Dim results() As Object = Me.Invoke("OrdersCancelItem", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName})
            ' OrdersCancelItem is a Sub, so there is no return slot and index 0 holds the only
            ' ByRef output, strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginOrdersCancelItem(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same six values as OrdersCancelItem but returns at once. strMessage is
            ' only an input here, and EndOrdersCancelItem delivers the reply value.
            Return Me.BeginInvoke("OrdersCancelItem", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndOrdersCancelItem(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the request from BeginOrdersCancelItem if it is still running, and
            ' rethrows its failure if the call failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, index 0 is the message because the operation returns
            ' nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OrdersComplete(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strActualShipDate As String, ByVal intShipQuantity As Integer, ByVal strShipBOL As String, ByVal strUsername As String, ByRef bolLocationMatch As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Both ByRef values, bolLocationMatch and strMessage, go out in the request with their
            ' current values, placed between strUsername and strModuleName as in the signature.
            ' Reordering this array would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("OrdersComplete", New Object() {strAccessCode, intOrderDetailID, strActualShipDate, intShipQuantity, strShipBOL, strUsername, bolLocationMatch, strMessage, strModuleName, strPageName})
            ' The ByRef outputs come back in declaration order. bolLocationMatch is declared
            ' first, so it is at index 0. A reply of {True, text} sets bolLocationMatch to True
            ' and strMessage to that text.
            bolLocationMatch = CType(results(0),Boolean)
            ' strMessage is the second ByRef parameter, so it sits at index 1 with no return value
            ' ahead of it.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginOrdersComplete(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strActualShipDate As String, ByVal intShipQuantity As Integer, ByVal strShipBOL As String, ByVal strUsername As String, ByVal bolLocationMatch As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Takes bolLocationMatch and strMessage ByVal, so they act only as request inputs.
            ' Their reply values are read in EndOrdersComplete, which must receive the
            ' IAsyncResult returned here.
            Return Me.BeginInvoke("OrdersComplete", New Object() {strAccessCode, intOrderDetailID, strActualShipDate, intShipQuantity, strShipBOL, strUsername, bolLocationMatch, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndOrdersComplete(ByVal asyncResult As System.IAsyncResult, ByRef bolLocationMatch As Boolean, ByRef strMessage As String)
            ' Blocks until the OrdersComplete request finishes, and rethrows its failure, leaving
            ' both ByRef outputs unchanged.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking form: the location-match flag is at index 0.
            bolLocationMatch = CType(results(0),Boolean)
            ' The message follows at index 1.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersHasMaxQuantityRule", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersHasMaxQuantityRule(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Invoke returns the Boolean result together with the ByRef message. strMessage's
            ' current value is also sent as a request element.
            Dim results() As Object = Me.Invoke("OrdersHasMaxQuantityRule", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Because this is a Function, index 0 is taken by the return value, so the single
            ' ByRef output strMessage moves to index 1.
            strMessage = CType(results(1),String)
            ' The Boolean result is read from index 0 after the message has been stored. A reply
            ' of {False, text} returns False and sets strMessage to that text.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginOrdersHasMaxQuantityRule(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts OrdersHasMaxQuantityRule without blocking. The Boolean answer and the message
            ' are both obtained only from EndOrdersHasMaxQuantityRule.
            Return Me.BeginInvoke("OrdersHasMaxQuantityRule", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrdersHasMaxQuantityRule(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Waits for the matching Begin call to finish, and rethrows any error it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, the return value occupies index 0, so the message is at
            ' index 1.
            strMessage = CType(results(1),String)
            ' The Boolean answer comes from index 0 of the reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersHistoryPaging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersHistoryPaging(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSearchText As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStartRec and intEndRec select the window of records to return. The two ByRef
            ' counts and strMessage are sent with their current values as well, in the positions
            ' given by the signature.
            Dim results() As Object = Me.Invoke("OrdersHistoryPaging", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, strSearchText, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName})
            ' Reply layout: the DataTable at 0, then the ByRef outputs in declaration order. A
            ' reply of {table, 250, 10, text} sets intTotalRecCount to 250.
            intTotalRecCount = CType(results(1),Integer)
            ' The page count is the second ByRef output, so it sits at index 2. In the example
            ' above it becomes 10.
            intTotalPageCount = CType(results(2),Integer)
            ' strMessage is the last ByRef output, so it is at index 3.
            strMessage = CType(results(3),String)
            ' Returns the table that the service sent for the requested record window.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrdersHistoryPaging(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSearchText As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The counts and message are passed ByVal and only go out as request values. The
            ' totals and table come back through EndOrdersHistoryPaging.
            Return Me.BeginInvoke("OrdersHistoryPaging", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, strSearchText, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrdersHistoryPaging(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the paging request finishes, and rethrows any failure before any output
            ' is assigned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: index 1 is the total record count.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 is the total page count.
            intTotalPageCount = CType(results(2),Integer)
            ' Index 3 is the message.
            strMessage = CType(results(3),String)
            ' The result table is at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderSKUSList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderSKUSList(ByVal strAccessCode As String, ByVal strUserName As String, ByVal intSKUCategoryID As Integer, ByVal strSKUIDS As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' strSKUIDS is passed through as one string and lngLocationID as a Long. Reordering
            ' this array would place values under the wrong request element names.
            Dim results() As Object = Me.Invoke("OrderSKUSList", New Object() {strAccessCode, strUserName, intSKUCategoryID, strSKUIDS, lngLocationID, strMessage, strModuleName, strPageName})
            ' The DataTable return occupies index 0, so the only ByRef output, strMessage, is at
            ' index 1.
            strMessage = CType(results(1),String)
            ' Returns the table from index 0 of the reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrderSKUSList(ByVal strAccessCode As String, ByVal strUserName As String, ByVal intSKUCategoryID As Integer, ByVal strSKUIDS As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of OrderSKUSList. The message value passed here is sent but not
            ' updated; use EndOrderSKUSList for the reply.
            Return Me.BeginInvoke("OrderSKUSList", New Object() {strAccessCode, strUserName, intSKUCategoryID, strSKUIDS, lngLocationID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrderSKUSList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the matching request, and rethrows any error it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1, behind the return value.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderSKUSListWithCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderSKUSListWithCategory(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strSKUCategoryIDs As String, ByVal strSKUIDS As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Differs from OrderSKUSList only in sending the categories as the string
            ' strSKUCategoryIDs instead of a single Integer. The call name must stay distinct
            ' because the service treats it as a separate operation.
            Dim results() As Object = Me.Invoke("OrderSKUSListWithCategory", New Object() {strAccessCode, strUserName, strSKUCategoryIDs, strSKUIDS, lngLocationID, strMessage, strModuleName, strPageName})
            ' Index 1 holds strMessage because index 0 is the returned table.
            strMessage = CType(results(1),String)
            ' The table is at index 0 of the reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrderSKUSListWithCategory(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strSKUCategoryIDs As String, ByVal strSKUIDS As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same eight values as the blocking call without waiting. The outputs are
            ' read in EndOrderSKUSListWithCategory.
            Return Me.BeginInvoke("OrderSKUSListWithCategory", New Object() {strAccessCode, strUserName, strSKUCategoryIDs, strSKUIDS, lngLocationID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrderSKUSListWithCategory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks on the IAsyncResult from the matching Begin call, and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same index layout as the blocking call.
            strMessage = CType(results(1),String)
            ' Returns the table from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersListWithPaging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersListWithPaging(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSearchText As String, ByVal strOrderNumber As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal strUserName As String, ByVal bolAllowViewUnassigned As Boolean, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal preferredlocationid As Integer) As System.Data.DataTable
            ' Eighteen values go out in signature order. preferredlocationid is last, after
            ' strPageName, and the ByRef counts and message sit between bolAllowViewUnassigned and
            ' strModuleName. A shift in any position sends a value under another element's name.
            Dim results() As Object = Me.Invoke("OrdersListWithPaging", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, strSearchText, strOrderNumber, daterangetype, startdate, enddate, strUserName, bolAllowViewUnassigned, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strPageName, preferredlocationid})
            ' As in OrdersHistoryPaging, the table is at 0, followed by the three ByRef outputs in
            ' declaration order, so the record total is at 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The page total is at index 2.
            intTotalPageCount = CType(results(2),Integer)
            ' The message is at index 3.
            strMessage = CType(results(3),String)
            ' Returns the page of rows as a DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrdersListWithPaging(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSearchText As String, ByVal strOrderNumber As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal strUserName As String, ByVal bolAllowViewUnassigned As Boolean, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal preferredlocationid As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All outputs are taken ByVal here and go out only as request values.
            ' EndOrdersListWithPaging must be called with the returned IAsyncResult to read them.
            Return Me.BeginInvoke("OrdersListWithPaging", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, strSearchText, strOrderNumber, daterangetype, startdate, enddate, strUserName, bolAllowViewUnassigned, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strPageName, preferredlocationid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrdersListWithPaging(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for completion, and rethrows a failed request before touching the ByRef
            ' outputs.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the total record count, matching the blocking form.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 is the total page count.
            intTotalPageCount = CType(results(2),Integer)
            ' Index 3 is the message.
            strMessage = CType(results(3),String)
            ' Index 0 is the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersPreview", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OrdersPreview(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal intDeliveryLocationID As Integer, ByVal strPurchaseOrder As String, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal intQuantity As Integer, ByVal strNotes As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Thirteen values go out, with strMessage between intLocationID and strModuleName.
            ' strMessage is sent with its current value and is the only thing that comes back.
            Dim results() As Object = Me.Invoke("OrdersPreview", New Object() {strAccessCode, intCompanyID, intDeliveryLocationID, strPurchaseOrder, intSKUID, strStartDate, intQuantity, strNotes, intLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' OrdersPreview is a Sub, so the lone ByRef output strMessage is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginOrdersPreview(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal intDeliveryLocationID As Integer, ByVal strPurchaseOrder As String, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal intQuantity As Integer, ByVal strNotes As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the preview without blocking. The reply message is available only from
            ' EndOrdersPreview.
            Return Me.BeginInvoke("OrdersPreview", New Object() {strAccessCode, intCompanyID, intDeliveryLocationID, strPurchaseOrder, intSKUID, strStartDate, intQuantity, strNotes, intLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndOrdersPreview(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the preview request completes, and rethrows its failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, there is no return value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersPreviewAndConfirm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersPreviewAndConfirm(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal intDeliveryLocationID As Integer, ByVal strPurchaseOrder As String, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal intTotalQuantity As Integer, ByVal intFrequency As Integer, ByVal intNumberOfTrucks As Integer, ByVal intQuantityPerTruck As Integer, ByVal strNotes As String, ByVal bolIsConfirm As Boolean, ByVal intLocationID As Integer, ByVal strTriggerNumbers As String, ByVal strDeliveryDates As String, ByVal strQuantities As String, ByVal UserDateFormat As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Twenty values are sent in signature order. The three list-like inputs
            ' strTriggerNumbers, strDeliveryDates and strQuantities are passed as plain strings,
            ' and bolIsConfirm and UserDateFormat are forwarded unchanged for the service to
            ' interpret.
            Dim results() As Object = Me.Invoke("OrdersPreviewAndConfirm", New Object() {strAccessCode, intCompanyID, intDeliveryLocationID, strPurchaseOrder, intSKUID, strStartDate, intTotalQuantity, intFrequency, intNumberOfTrucks, intQuantityPerTruck, strNotes, bolIsConfirm, intLocationID, strTriggerNumbers, strDeliveryDates, strQuantities, UserDateFormat, strMessage, strModuleName, strUsername})
            ' The DataTable return takes index 0, so the ByRef strMessage is at index 1.
            strMessage = CType(results(1),String)
            ' Returns the table the service sent back for this preview or confirm request.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrdersPreviewAndConfirm(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal intDeliveryLocationID As Integer, ByVal strPurchaseOrder As String, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal intTotalQuantity As Integer, ByVal intFrequency As Integer, ByVal intNumberOfTrucks As Integer, ByVal intQuantityPerTruck As Integer, ByVal strNotes As String, ByVal bolIsConfirm As Boolean, ByVal intLocationID As Integer, ByVal strTriggerNumbers As String, ByVal strDeliveryDates As String, ByVal strQuantities As String, ByVal UserDateFormat As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of OrdersPreviewAndConfirm. strMessage is only an input here, and
            ' the table and message come from EndOrdersPreviewAndConfirm.
            Return Me.BeginInvoke("OrdersPreviewAndConfirm", New Object() {strAccessCode, intCompanyID, intDeliveryLocationID, strPurchaseOrder, intSKUID, strStartDate, intTotalQuantity, intFrequency, intNumberOfTrucks, intQuantityPerTruck, strNotes, bolIsConfirm, intLocationID, strTriggerNumbers, strDeliveryDates, strQuantities, UserDateFormat, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrdersPreviewAndConfirm(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits on the matching IAsyncResult, and rethrows any error from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: the message is at index 1.
            strMessage = CType(results(1),String)
            ' The table is at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersRemoveAssignment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OrdersRemoveAssignment(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Same argument shape as OrdersCancelItem: the order detail ID identifies the target,
            ' and strMessage is sent and returned.
            Dim results() As Object = Me.Invoke("OrdersRemoveAssignment", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub with one ByRef output, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginOrdersRemoveAssignment(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the removal without waiting. The reply message comes from
            ' EndOrdersRemoveAssignment.
            Return Me.BeginInvoke("OrdersRemoveAssignment", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndOrdersRemoveAssignment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the matching request ends, and rethrows its failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0, since there is no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersSave(ByVal strAccessCode As String, ByRef intOrderID As Integer, ByVal strSKUS As String, ByVal strQtyS As String, ByVal strShipByDate As String, ByVal strOverrideReason As String, ByVal intShipByLocationID As Integer, ByVal strUserName As String, ByVal lngOnBehalfOfLocationID As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' intOrderID is ByRef, so its current value is sent in the request and then
            ' overwritten from the reply. strSKUS and strQtyS are passed as two separate strings.
            Dim results() As Object = Me.Invoke("OrdersSave", New Object() {strAccessCode, intOrderID, strSKUS, strQtyS, strShipByDate, strOverrideReason, intShipByLocationID, strUserName, lngOnBehalfOfLocationID, strNotes, strMessage, strModuleName, strPageName})
            ' With a Boolean return at index 0, the ByRef outputs follow in declaration order, and
            ' intOrderID is declared first. A reply of {True, 57, text} sets intOrderID to 57.
            intOrderID = CType(results(1),Integer)
            ' strMessage is the second ByRef parameter, so it is at index 2.
            strMessage = CType(results(2),String)
            ' Returns the Boolean at index 0, which is True in the example above.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginOrdersSave(ByVal strAccessCode As String, ByVal intOrderID As Integer, ByVal strSKUS As String, ByVal strQtyS As String, ByVal strShipByDate As String, ByVal strOverrideReason As String, ByVal intShipByLocationID As Integer, ByVal strUserName As String, ByVal lngOnBehalfOfLocationID As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intOrderID and strMessage are ByVal here and only go out as request values. The
            ' order ID the service returns is read in EndOrdersSave.
            Return Me.BeginInvoke("OrdersSave", New Object() {strAccessCode, intOrderID, strSKUS, strQtyS, strShipByDate, strOverrideReason, intShipByLocationID, strUserName, lngOnBehalfOfLocationID, strNotes, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrdersSave(ByVal asyncResult As System.IAsyncResult, ByRef intOrderID As Integer, ByRef strMessage As String) As Boolean
            ' Waits for the save request to finish, and rethrows any failure before intOrderID or
            ' strMessage is changed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the order ID, as in the blocking call.
            intOrderID = CType(results(1),Integer)
            ' Index 2 is the message.
            strMessage = CType(results(2),String)
            ' Index 0 is the Boolean result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderSummary(ByVal strAccessCode As String, ByVal intOrderID As Integer, ByVal intOrderStatus As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke blocks and throws on a SOAP fault. strMessage's current value goes out as a
            ' request element, between intOrderStatus and strModuleName.
            Dim results() As Object = Me.Invoke("OrderSummary", New Object() {strAccessCode, intOrderID, intOrderStatus, strMessage, strModuleName, strUserName})
            ' The table return is at index 0, so the ByRef message is at index 1.
            strMessage = CType(results(1),String)
            ' Returns the summary table from index 0 of the reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

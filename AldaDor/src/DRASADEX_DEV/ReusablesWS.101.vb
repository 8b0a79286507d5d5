' Client-side proxy calls to remote SOAP operations for shipment, invoice, picking,
' bill-of-lading, SKU and color data, returned as DataTable or DataSet objects. Each synchronous
' method packs its arguments into an object array in declared order and hands it, with the
' operation name, to SoapHttpClientProtocol.Invoke. Invoke serializes a document/literal wrapped
' request, waits for the reply and returns the response values as an array: the return value
' first, then ByRef values in parameter order. Begin/End pairs split the same exchange across
' BeginInvoke and EndInvoke, so the IAsyncResult from a Begin call must be passed to the End
' method of the same operation. Every request carries an access code and a module and user name
' next to the operation's own arguments, and most also carry a page name.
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
        ''' Starts the ShipmentDelete operation without blocking and returns at once. The reply is
        ''' read by passing the returned IAsyncResult to EndShipmentDelete. strMessage is ByVal here
        ''' because it is only sent as input; its updated value comes back through
        ''' EndShipmentDelete.
        ''' </summary>
        Public Function BeginShipmentDelete(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must match the SOAP method declared with
            ' SoapDocumentMethodAttribute on this class, because the framework looks up that
            ' declaration to learn how to serialize the array. The array order must match that
            ' method's parameter order.
            Return Me.BeginInvoke("ShipmentDelete", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginShipmentDelete completes, then copies the returned
        ''' message into the caller's variable. A fault raised by the service, or a transport
        ''' failure, surfaces here as an exception rather than in the Begin call.
        ''' </summary>
        Public Sub EndShipmentDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke accepts only an IAsyncResult produced by BeginInvoke on this proxy
            ' instance. Calling it twice for the same result, or with a result from another proxy,
            ' is not supported.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation has no return value, so slot 0 holds the first ByRef value, the
            ' message. If the response leaves it out, CType of Nothing gives Nothing for a String,
            ' so callers should allow a null message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style wraps the parameters in an element named after the
        ''' operation, in the given request namespace. The response is read from the matching
        ''' response namespace, so changing either namespace breaks the link to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentDeleteReceipt", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentDeleteReceipt(ByVal strAccessCode As String, ByVal lngShipmentInventoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage goes out with the request as well as coming back, because it is ByRef.
            ' The server therefore receives whatever text the caller placed in it beforehand.
            Dim results() As Object = Me.Invoke("ShipmentDeleteReceipt", New Object() {strAccessCode, lngShipmentInventoryID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return slot, so the message is at index 0 rather than 1. Example: a
            ' response holding only the message "OK" yields results = {"OK"} and strMessage
            ' becomes "OK".
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of ShipmentDeleteReceipt. It takes the same inputs as the synchronous
        ''' form, with strMessage passed by value, plus the completion callback and a caller-defined
        ''' state object that is handed back through the IAsyncResult.
        ''' </summary>
        Public Function BeginShipmentDeleteReceipt(ByVal strAccessCode As String, ByVal lngShipmentInventoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentDeleteReceipt", New Object() {strAccessCode, lngShipmentInventoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginShipmentDeleteReceipt call. It unpacks index 0 in the same way as the
        ''' synchronous version because there is no return value.
        ''' </summary>
        Public Sub EndShipmentDeleteReceipt(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged listing of orders linked to one shipment. It returns both the rows and a total
        ''' count, so callers can size a pager independently of the rows returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentRelatedOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentRelatedOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngShipmentID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are in the request because they are ByRef. The start
            ' and end record numbers, filter text, sort column and sort direction are sent
            ' unchanged; how they are applied is decided on the server.
            Dim results() As Object = Me.Invoke("ShipmentRelatedOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngShipmentID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Results layout here is {DataTable, total count, message}, because ByRef values
            ' follow the return value in parameter order. If the count element is absent,
            ' CType(Nothing, Integer) yields 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is the second ByRef parameter, so it sits at index 2. Moving it before
            ' intTotalRecCount in the signature would swap these indexes.
            strMessage = CType(results(2),String)
            ' The DataTable is cast last but is always at slot 0. A null result reaches the caller
            ' as Nothing, not as an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin form takes intTotalRecCount and strMessage by value. Their returned values are
        ''' only available from EndShipmentRelatedOrders.
        ''' </summary>
        Public Function BeginShipmentRelatedOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngShipmentID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentRelatedOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngShipmentID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginShipmentRelatedOrders. It fills both ByRef
        ''' outputs before returning the table, using the same index layout as the synchronous
        ''' method.
        ''' </summary>
        Public Function EndShipmentRelatedOrders(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the synchronous call: count at index 1 and message at index 2.
            ' Keep both methods in step if the signature changes.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches shipments tied to one invoice ID, returning a table plus a message through the
        ''' ByRef parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceRelatedShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceRelatedShipments(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' There is only one ByRef parameter, so the response array has two elements: the
            ' table, then the message.
            Dim results() As Object = Me.Invoke("InvoiceRelatedShipments", New Object() {strAccessCode, lngInvoiceID, strMessage, strModuleName, strPageName, strUserName})
            ' Message at index 1 because the return value occupies index 0. Example: results =
            ' {table, ""} gives strMessage = "" and returns table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of InvoiceRelatedShipments. The caller must later call
        ''' EndInvoiceRelatedShipments with the returned IAsyncResult to obtain the table.
        ''' </summary>
        Public Function BeginInvoiceRelatedShipments(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceRelatedShipments", New Object() {strAccessCode, lngInvoiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes InvoiceRelatedShipments, taking the table from index 0 and the message from
        ''' index 1, and rethrows any failure from the remote call.
        ''' </summary>
        Public Function EndInvoiceRelatedShipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a whole DataSet rather than a single table, so the reply can carry several
        ''' related tables. strFrom and strType are sent as plain strings and interpreted by the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsPrintBOL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsPrintBOL(ByVal strAccessCode As String, ByVal strFrom As String, ByVal lngTrailerShipmentID As Long, ByVal strType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The eight arguments are listed in the same order as the signature. Reordering any of
            ' them would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("WaveLogisticsPrintBOL", New Object() {strAccessCode, strFrom, lngTrailerShipmentID, strType, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of WaveLogisticsPrintBOL. It sends the same eight inputs, with strMessage by
        ''' value, and returns immediately.
        ''' </summary>
        Public Function BeginWaveLogisticsPrintBOL(ByVal strAccessCode As String, ByVal strFrom As String, ByVal lngTrailerShipmentID As Long, ByVal strType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsPrintBOL", New Object() {strAccessCode, strFrom, lngTrailerShipmentID, strType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes WaveLogisticsPrintBOL, casting index 0 to DataSet. If the server's reply does
        ''' not deserialize to that type, the cast throws InvalidCastException.
        ''' </summary>
        Public Function EndWaveLogisticsPrintBOL(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same inputs as WaveLogisticsPrintBOL minus strFrom, but the result is a single
        ''' DataTable, not a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsPrintPickList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsPrintPickList(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Seven values go out. Because strMessage is the only ByRef parameter, the reply array
            ' is {table, message}.
            Dim results() As Object = Me.Invoke("WaveLogisticsPrintPickList", New Object() {strAccessCode, lngTrailerShipmentID, strType, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the pick-list request. Completion is read through
        ''' EndWaveLogisticsPrintPickList.
        ''' </summary>
        Public Function BeginWaveLogisticsPrintPickList(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsPrintPickList", New Object() {strAccessCode, lngTrailerShipmentID, strType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataTable at index 0 after storing the message from index 1 in the caller's
        ''' variable.
        ''' </summary>
        Public Function EndWaveLogisticsPrintPickList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Per-shipment counterpart of the BOL request. It is keyed by a shipment ID alone and
        ''' returns a DataTable rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentPrintBOL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentPrintBOL(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke blocks the calling thread until the HTTP response arrives or the proxy's
            ' timeout elapses, so calling this from a UI thread stalls the UI for the whole round
            ' trip.
            Dim results() As Object = Me.Invoke("ShipmentPrintBOL", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of ShipmentPrintBOL. The callback, if given, runs when the response is
        ''' ready, and it should call EndShipmentPrintBOL to collect the result.
        ''' </summary>
        Public Function BeginShipmentPrintBOL(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentPrintBOL", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ShipmentPrintBOL, returning the table and message from indexes 0 and 1.
        ''' </summary>
        Public Function EndShipmentPrintBOL(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Per-shipment pick list request, returning one table and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentPrintPickList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentPrintPickList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments go out in signature order. strMessage is both sent and returned.
            Dim results() As Object = Me.Invoke("ShipmentPrintPickList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts ShipmentPrintPickList asynchronously. Pair it with EndShipmentPrintPickList.
        ''' </summary>
        Public Function BeginShipmentPrintPickList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentPrintPickList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a ShipmentPrintPickList call. Like the other End methods, it does the unpacking the
        ''' synchronous version does inline.
        ''' </summary>
        Public Function EndShipmentPrintPickList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the neighbouring list calls, this operation takes no page name. Its request
        ''' therefore has five parameters, and adding one would require the service to accept it
        ''' too.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The five-element array mirrors the reduced signature, with strUserName directly
            ' after strModuleName.
            Dim results() As Object = Me.Invoke("ShipmentList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of ShipmentList, with the same five inputs and no page name.
        ''' </summary>
        Public Function BeginShipmentList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ShipmentList, reading the message at index 1 and the table at index 0.
        ''' </summary>
        Public Function EndShipmentList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' List call keyed by a location ID. It includes a page name, unlike ShipmentList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InboundShipmentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InboundShipmentList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Reply layout {table, message}, as for the other single-ByRef calls.
            Dim results() As Object = Me.Invoke("InboundShipmentList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of InboundShipmentList. Results come through EndInboundShipmentList.
        ''' </summary>
        Public Function BeginInboundShipmentList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InboundShipmentList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes InboundShipmentList, unpacking the same two slots as the synchronous method.
        ''' </summary>
        Public Function EndInboundShipmentList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes two location IDs, an origin and a ship-to location, which are sent as separate
        ''' elements in signature order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentOpenList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentOpenList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipToLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngLocationID is placed before lngShipToLocationID, matching the signature. Swapping
            ' them would send each value under the other's element name.
            Dim results() As Object = Me.Invoke("ShipmentOpenList", New Object() {strAccessCode, lngLocationID, lngShipToLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of ShipmentOpenList, carrying both location IDs.
        ''' </summary>
        Public Function BeginShipmentOpenList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipToLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentOpenList", New Object() {strAccessCode, lngLocationID, lngShipToLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ShipmentOpenList, returning the table and message.
        ''' </summary>
        Public Function EndShipmentOpenList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no filter or key beyond the access code and the caller-context strings. The
        ''' parameter here is spelled strUsername, and the wrapped request uses parameter names as
        ''' element names, so the spelling matters to the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUListSerializedDescription", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUListSerializedDescription(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' With no ID argument, strMessage is the second element sent. The reply is still
            ' {table, message}.
            Dim results() As Object = Me.Invoke("SKUListSerializedDescription", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts SKUListSerializedDescription asynchronously, with the same four strings plus
        ''' callback and state.
        ''' </summary>
        Public Function BeginSKUListSerializedDescription(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUListSerializedDescription", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes SKUListSerializedDescription, taking the message from index 1.
        ''' </summary>
        Public Function EndSKUListSerializedDescription(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Four-parameter call with no page name, returning a table and message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUListNonSerializedDescription", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUListNonSerializedDescription(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Four values go out. strMessage is the second, both in the request and as the only
            ' ByRef output.
            Dim results() As Object = Me.Invoke("SKUListNonSerializedDescription", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUListNonSerializedDescription.
        ''' </summary>
        Public Function BeginSKUListNonSerializedDescription(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUListNonSerializedDescription", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends SKUListNonSerializedDescription, unpacking index 1 then index 0.
        ''' </summary>
        Public Function EndSKUListNonSerializedDescription(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same signature shape as SKUListNonSerializedDescription but a separate operation name,
        ''' so the server can return a different table for the same inputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUListNonSerializedDescriptionCompliance", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUListNonSerializedDescriptionCompliance(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The operation name here is the only difference from the plain non-serialized call.
            ' Both the SOAP action and the wrapper element follow from it.
            Dim results() As Object = Me.Invoke("SKUListNonSerializedDescriptionCompliance", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the compliance variant. Pair it with
        ''' EndSKUListNonSerializedDescriptionCompliance.
        ''' </summary>
        Public Function BeginSKUListNonSerializedDescriptionCompliance(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUListNonSerializedDescriptionCompliance", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the compliance variant, with the same index layout as its synchronous form.
        ''' </summary>
        Public Function EndSKUListNonSerializedDescriptionCompliance(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged and filtered grid query with the same shape as ShipmentRelatedOrders, except that
        ''' an integer status filter replaces the shipment ID. It returns the rows plus a total
        ''' count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ColorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStatusFilterID is sent fourth, where ShipmentRelatedOrders sends its shipment ID.
            ' The remaining elements keep the same order.
            Dim results() As Object = Me.Invoke("ColorGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is taken from index 1 and the message from index 2. Example: results =
            ' {table, 42, ""} sets intTotalRecCount = 42 and strMessage = "" and returns table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of ColorGridView. intTotalRecCount and strMessage are by value, so their
        ''' outputs come only from EndColorGridView.
        ''' </summary>
        Public Function BeginColorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ColorGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ColorGridView, filling the count and the message before returning the table.
        ''' </summary>
        Public Function EndColorGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the synchronous form: the count at index 1 and the message at index
            ' 2. A missing count becomes 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Single-record lookup keyed by a color ID, returned as a DataTable with a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ColorDetail(ByVal strAccessCode As String, ByVal lngColorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Six arguments in signature order. The parameter spelling strUsername differs from
            ' strUserName used elsewhere, and that name becomes the element name in the request.
            Dim results() As Object = Me.Invoke("ColorDetail", New Object() {strAccessCode, lngColorID, strMessage, strModuleName, strPageName, strUsername})
            ' Index 1 holds the message because index 0 is the returned table. A null message is
            ' passed back as Nothing.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

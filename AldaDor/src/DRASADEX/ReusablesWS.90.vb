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
        ''' Wrapped literal style turns each parameter name into an XML element name inside a
        ''' ShipmentDetail wrapper. Renaming a parameter here changes the request the service
        ''' receives. The SOAP action and both namespaces must match the service's contract exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentDetail(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds this method's metadata by the string, so the string must equal the VB
            ' method name. The object array is matched to the declared parameters by position, so
            ' its order must follow the signature. The ByRef strMessage is sent with whatever
            ' value the caller holds.
            Dim results() As Object = Me.Invoke("ShipmentDetail", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' The results array holds the return value first, then each ByRef parameter in
            ' declaration order. Here index 0 is the table and index 1 the message. If the service
            ' raises a SOAP fault, Invoke throws before this line and strMessage keeps the
            ' caller's value.
            strMessage = CType(results(1),String)
            ' A missing table comes back as Nothing, so callers must check before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef parameters of the synchronous form are ByVal here because they are only sent.
        ''' Their returned values arrive through EndShipmentDetail. The callback may run on a worker
        ''' thread rather than the thread that owns the form.
        ''' </summary>
        Public Function BeginShipmentDetail(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name passed to BeginInvoke is the synchronous operation's name, not
            ' BeginShipmentDetail. The SOAP action, namespaces and parameter layout are read from
            ' the attributed ShipmentDetail method. The returned IAsyncResult is the handle
            ' EndShipmentDetail needs to collect the table and message.
            Return Me.BeginInvoke("ShipmentDetail", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once for each result from BeginShipmentDetail. A fault or transport error from
        ''' the call is raised here, not in the Begin call.
        ''' </summary>
        Public Function EndShipmentDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the call to finish if it has not completed yet. Called from the
            ' callback it returns at once, but called straight after the Begin call it blocks the
            ' thread. The asyncResult must be the one BeginShipmentDetail returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message because the table returned by the operation takes index 0,
            ' the same layout as the synchronous ShipmentDetail.
            strMessage = CType(results(1),String)
            ' CType from Object to DataTable is a reference conversion here. A Nothing result
            ' passes through as Nothing, and an object of any other type raises
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' ShipmentSave is a Sub, so the response carries no return element and the proxy reads
        ''' back only the two ByRef values, lngShipmentID and strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentSave(ByVal strAccessCode As String, ByRef lngShipmentID As Long, ByVal strShipDate As String, ByVal lngShipFromID As Long, ByVal lngShipToID As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' ShipmentSave returns no value, so results(0) is the shipment ID written back by the
            ' service and results(1) is the message. The ID sent is whatever the caller passed in.
            Dim results() As Object = Me.Invoke("ShipmentSave", New Object() {strAccessCode, lngShipmentID, strShipDate, lngShipFromID, lngShipToID, strNotes, strMessage, strModuleName, strPageName, strUserName})
            ' With Option Strict Off, CType turns a Nothing ID into 0 instead of throwing.
            lngShipmentID = CType(results(0),Long)
            ' The indices follow the order of the ByRef parameters in the signature. Moving
            ' strMessage ahead of lngShipmentID would swap the index each value is read from.
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' asyncState is not sent to the service. It is handed back as the AsyncState of the
        ''' IAsyncResult, so a callback can tell this save apart from other calls in flight.
        ''' </summary>
        Public Function BeginShipmentSave(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strShipDate As String, ByVal lngShipFromID As Long, ByVal lngShipToID As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngShipmentID and strMessage are sent as given. The ID the service hands back can be
            ' read only through EndShipmentSave.
            Return Me.BeginInvoke("ShipmentSave", New Object() {strAccessCode, lngShipmentID, strShipDate, lngShipFromID, lngShipToID, strNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This uses the same layout as ShipmentSave: the ID is at index 0 and the message at index
        ''' 1. The caller's variables change only if EndInvoke does not throw.
        ''' </summary>
        Public Sub EndShipmentSave(ByVal asyncResult As System.IAsyncResult, ByRef lngShipmentID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngShipmentID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' ShipmentSKUList takes the same six parameters in the same order as ShipmentDetail, so
        ''' the two requests differ only in the SOAP action and the wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentSKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentSKUList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ShipmentSKUList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The table is returned as the service built it, and the proxy does no filtering or
            ' reshaping of its rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginShipmentSKUList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentSKUList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once for each BeginShipmentSKUList result. A fault from the service surfaces
        ''' here as an exception rather than as text in strMessage.
        ''' </summary>
        Public Function EndShipmentSKUList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' ShipmentDelete is a Sub whose only ByRef parameter is strMessage, so the response
        ''' wrapper carries a single value for the proxy to read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentDelete(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' With no return value, the message is the only output, so it sits at index 0 rather
            ' than 1 as in the methods that return a table.
            Dim results() As Object = Me.Invoke("ShipmentDelete", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' A Nothing at index 0 sets strMessage to Nothing, replacing whatever text the caller
            ' sent in.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This only starts the request. Whether the service accepted it, and the message it
        ''' returns, are known only when EndShipmentDelete is called.
        ''' </summary>
        Public Function BeginShipmentDelete(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentDelete", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndShipmentDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This reads index 0, as in ShipmentDelete. The results array has one element here, so
            ' reading index 1 would throw IndexOutOfRangeException.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Apart from the operation name, this request differs from ShipmentDelete only in the
        ''' element name of its second parameter, lngShipmentInventoryID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentDeleteReceipt", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentDeleteReceipt(ByVal strAccessCode As String, ByVal lngShipmentInventoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The ID sent here is a shipment inventory ID, not a shipment ID. As with
            ' ShipmentDelete, the message comes back at index 0.
            Dim results() As Object = Me.Invoke("ShipmentDeleteReceipt", New Object() {strAccessCode, lngShipmentInventoryID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginShipmentDeleteReceipt(ByVal strAccessCode As String, ByVal lngShipmentInventoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The inventory ID goes in the second position, matching the synchronous signature,
            ' and the message result is collected by EndShipmentDeleteReceipt.
            Return Me.BeginInvoke("ShipmentDeleteReceipt", New Object() {strAccessCode, lngShipmentInventoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndShipmentDeleteReceipt(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This is index 0 again, because ShipmentDeleteReceipt returns nothing besides the
            ' message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The proxy does no paging itself. intStartRec and intEndRec, say 21 and 40, are sent as
        ''' given. The returned table holds whatever rows the service chose for that range, with the
        ''' total in intTotalRecCount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentRelatedOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentRelatedOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngShipmentID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent as well as returned. After the table at index 0, results(1)
            ' holds the count and results(2) the message. The start and end record numbers, filter
            ' and sort strings pass through unchanged.
            Dim results() As Object = Me.Invoke("ShipmentRelatedOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngShipmentID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' CType of a Nothing count gives 0 rather than throwing, so a missing count cannot be
            ' told apart from a zero count.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is read last, after both ByRef values are set. If the cast of index 0
            ' throws, the caller's count and message have already been updated.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are sent as given. The returned count can be read only
        ''' through EndShipmentRelatedOrders.
        ''' </summary>
        Public Function BeginShipmentRelatedOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngShipmentID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The twelve values go out in the same order as the synchronous signature. Any
            ' reordering would send the filter or sort strings under the wrong element names.
            Return Me.BeginInvoke("ShipmentRelatedOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngShipmentID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This uses the same layout as the synchronous form: the count is at index 1 and the
        ''' message at index 2.
        ''' </summary>
        Public Function EndShipmentRelatedOrders(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' As in the synchronous form, the count and message are assigned before the table is
            ' cast.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' InvoiceRelatedShipments sends lngInvoiceID in the position where the shipment operations
        ''' send a shipment ID. The element name follows the parameter name, so the service receives
        ''' an invoice ID element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceRelatedShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceRelatedShipments(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("InvoiceRelatedShipments", New Object() {strAccessCode, lngInvoiceID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginInvoiceRelatedShipments(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceRelatedShipments", New Object() {strAccessCode, lngInvoiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This uses the same layout as the synchronous InvoiceRelatedShipments: index 1 holds the
        ''' message and index 0 the table, which may be Nothing.
        ''' </summary>
        Public Function EndInvoiceRelatedShipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' ShipmentPrintBOL returns a DataTable just like the listing operations, and nothing in
        ''' this class formats or prints it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentPrintBOL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentPrintBOL(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ShipmentPrintBOL", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginShipmentPrintBOL(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentPrintBOL", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentPrintBOL(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' ShipmentPrintPickList has the same parameters, order and result layout as
        ''' ShipmentPrintBOL. Only the operation name and SOAP action differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentPrintPickList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentPrintPickList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ShipmentPrintPickList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginShipmentPrintPickList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentPrintPickList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentPrintPickList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' ShipmentList is keyed by lngLocationID rather than a shipment ID. Its results follow the
        ''' usual layout, with the table at 0 and the message at 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This operation takes no strPageName, so the array has five entries to match the
            ' signature. Adding one here without a matching change to the service contract alters
            ' the request.
            Dim results() As Object = Me.Invoke("ShipmentList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This must keep the same five-value array as ShipmentList, because BeginInvoke serializes
        ''' against that method's parameter list.
        ''' </summary>
        Public Function BeginShipmentList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' InboundShipmentList is also keyed by lngLocationID but, unlike ShipmentList, it includes
        ''' strPageName, which gives six request elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InboundShipmentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InboundShipmentList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("InboundShipmentList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginInboundShipmentList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InboundShipmentList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndInboundShipmentList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' There are seven parameters, with two location IDs before strMessage. The message still
        ''' comes back at index 1, because only the return value and ByRef parameters appear in
        ''' results.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentOpenList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentOpenList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipToLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array matches values to elements by position. Swapping lngLocationID and
            ' lngShipToLocationID would still serialize, but each value would be sent under the
            ' other element name.
            Dim results() As Object = Me.Invoke("ShipmentOpenList", New Object() {strAccessCode, lngLocationID, lngShipToLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' lngLocationID stays before lngShipToLocationID, the same order as the synchronous
        ''' signature that BeginInvoke serializes against.
        ''' </summary>
        Public Function BeginShipmentOpenList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipToLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentOpenList", New Object() {strAccessCode, lngLocationID, lngShipToLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentOpenList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The last parameter is spelled strUsername, not strUserName as in the shipment methods.
        ''' XML element names are case-sensitive, so this casing must stay as it is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUListSerializedDescription", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUListSerializedDescription(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' No ID is sent. The array starts with the access code followed directly by the
            ' message, so strMessage is second in the request rather than third.
            Dim results() As Object = Me.Invoke("SKUListSerializedDescription", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The parameter's name here has no effect on the request, because BeginInvoke takes
        ''' element names from the synchronous method. Only each value's position in the array
        ''' counts.
        ''' </summary>
        Public Function BeginSKUListSerializedDescription(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUListSerializedDescription", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndSKUListSerializedDescription(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' SKUListNonSerializedDescription sends only the access code, message, module name and
        ''' user name, and like the serialized variant it uses the strUsername casing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUListNonSerializedDescription", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUListNonSerializedDescription(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Unlike the serialized variant, this operation takes no strPageName, so the array has
            ' four entries.
            Dim results() As Object = Me.Invoke("SKUListNonSerializedDescription", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKUListNonSerializedDescription(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUListNonSerializedDescription", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndSKUListNonSerializedDescription(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The parameters are the same as SKUListNonSerializedDescription; only the operation name
        ''' and SOAP action differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUListNonSerializedDescriptionCompliance", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUListNonSerializedDescriptionCompliance(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The array is identical to SKUListNonSerializedDescription's. Only the operation name
            ' string changes the request, because it selects this method's SOAP action.
            Dim results() As Object = Me.Invoke("SKUListNonSerializedDescriptionCompliance", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Passing SKUListNonSerializedDescription here instead would still serialize, since the
        ''' two operations share a signature, but the request would go to the other operation.
        ''' </summary>
        Public Function BeginSKUListNonSerializedDescriptionCompliance(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUListNonSerializedDescriptionCompliance", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results follow the same layout as the other SKU lists that return a table: the table
        ''' at index 0 and the message at 1.
        ''' </summary>
        Public Function EndSKUListNonSerializedDescriptionCompliance(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' A Nothing table passes through to the caller, so callers must check it before
            ' reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

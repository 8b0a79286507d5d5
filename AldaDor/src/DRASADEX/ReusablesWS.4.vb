' Client-side methods that send SOAP requests to a remote web service for trailer shipments, audit
' history, tag management and a tag type lookup, returning DataTables and status messages. Each
' operation has the same shape. A synchronous method marked with SoapDocumentMethodAttribute packs
' its arguments into an object array and calls the inherited Invoke, and a Begin/End pair calls
' BeginInvoke and EndInvoke for the asynchronous form. The reply comes back as an object array:
' the return value first when there is one, then every ByRef parameter in declaration order, and
' each method copies those slots back to its caller. Every call carries an access code and module,
' page and user names, and every call writes a message back into strMessage.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts RRPRejectSuggested asynchronously. BeginInvoke resolves the operation's SOAP
        ''' action, namespaces and parameter layout from the method name string, so that string must
        ''' stay identical to the name of the matching synchronous method on this class. strMessage
        ''' is ByVal here because its value is only sent; the reply value is read in
        ''' EndRRPRejectSuggested.
        ''' </summary>
        Public Function BeginRRPRejectSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match the parameter order of the synchronous method, because
            ' the wrapped literal request writes its child elements by position from that
            ' signature.
            Return Me.BeginInvoke("RRPRejectSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginRRPRejectSuggested on this same client
        ''' instance; if the reply has not arrived yet, the call blocks until it does.
        ''' </summary>
        Public Sub EndRRPRejectSuggested(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any SOAP fault or transport error raised during the call, so the
            ' assignment below never runs on failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation has no return value, so slot 0 holds the first and only ByRef
            ' parameter, which is the message written by the server.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Document style with literal use and wrapped parameters: the request body is one element
        ''' named after the operation in the request namespace, with one child per parameter, and
        ''' the response is read from the response namespace. The action URI is sent as the
        ''' SOAPAction header and has to match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAssignToCMC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPAssignToCMC(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is included with the inputs because a ByRef parameter is both sent and
            ' returned.
            Dim results() As Object = Me.Invoke("RRPAssignToCMC", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            ' As with the reject operation, a Sub returns only its ByRef values, so results(0) is
            ' the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of RRPAssignToCMC. The message argument is only sent, and the server's
        ''' message is delivered through EndRRPAssignToCMC.
        ''' </summary>
        Public Function BeginRRPAssignToCMC(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAssignToCMC", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with the IAsyncResult from BeginRRPAssignToCMC; a fault from the service surfaces
        ''' here as an exception from EndInvoke.
        ''' </summary>
        Public Sub EndRRPAssignToCMC(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable for a location and shipment identifier pair, with the service's
        ''' message written back into strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerListByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerListByLocation(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TrailerListByLocation", New Object() {strAccessCode, lngLocationID, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' For a Function the return value occupies slot 0, which pushes the first ByRef
            ' parameter to slot 1; the reply array here is {table, message}.
            strMessage = CType(results(1),String)
            ' A nil or absent table element arrives as Nothing, and the cast passes Nothing
            ' through unchanged, so callers should check before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start of TrailerListByLocation; the arguments are boxed in the same order as in
        ''' the synchronous method's signature.
        ''' </summary>
        Public Function BeginTrailerListByLocation(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerListByLocation", New Object() {strAccessCode, lngLocationID, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot layout as the synchronous call: the table in slot 0 and the message
        ''' in slot 1.
        ''' </summary>
        Public Function EndTrailerListByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid query. intStartRec and intEndRec select a window of rows, and filterDynamic,
        ''' sortcolumn and sortdir are sent as text for the service to interpret. intTotalRecCount
        ''' comes back with the count the service reports, so the caller can size its pager.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are ByRef, so their incoming values are sent too and
            ' are then overwritten from the reply.
            Dim results() As Object = Me.Invoke("TrailerShipmentGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout is {table, total count, message}. For example, a reply of {table of
            ' 20 rows, 134, message} sets intTotalRecCount to 134 while the returned table holds
            ' 20 rows.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is in the third slot because both ByRef parameters come back in
            ' declaration order after the return value.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' In the Begin form, intTotalRecCount and strMessage become ByVal inputs; their returned
        ''' values are available only from EndTrailerShipmentGridView.
        ''' </summary>
        Public Function BeginTrailerShipmentGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three-slot reply as the synchronous method. Swapping the two indexes
        ''' would cast the message to Integer, which throws unless the text is numeric.
        ''' </summary>
        Public Function EndTrailerShipmentGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same paging contract as TrailerShipmentGridView (start and end record window,
        ''' filter and sort text passed through, total count returned) under a distinct operation
        ''' name and SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerWorkloadGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerWorkloadGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The parameter array mirrors the signature exactly, with the location before the
            ' record window.
            Dim results() As Object = Me.Invoke("TrailerWorkloadGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the count written by the service into intTotalRecCount, not the number of
            ' rows in the returned table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start; the ByRef outputs of the synchronous form are sent here only as input
        ''' values.
        ''' </summary>
        Public Function BeginTrailerWorkloadGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerWorkloadGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginTrailerWorkloadGridView; it unpacks {table,
        ''' count, message} exactly like the synchronous form.
        ''' </summary>
        Public Function EndTrailerWorkloadGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one trailer shipment's details as a DataTable keyed by lngTrailerShipmentID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentDetail(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TrailerShipmentDetail", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' There is one ByRef parameter after a return value, so the message sits in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start of the detail lookup; the arguments are boxed in synchronous parameter
        ''' order.
        ''' </summary>
        Public Function BeginTrailerShipmentDetail(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentDetail", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with BeginTrailerShipmentDetail; the reply layout is {table, message}.
        ''' </summary>
        Public Function EndTrailerShipmentDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged line items for a single trailer shipment. The identifier scopes the request, and
        ''' the window, filter and sort arguments are passed as in the other grid views.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentLineItemGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentLineItemGridView(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TrailerShipmentLineItemGridView", New Object() {strAccessCode, lngTrailerShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 carries the count the service writes for intTotalRecCount, which is
            ' independent of how many rows the table holds.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start; the argument order is the same as in the synchronous method.
        ''' </summary>
        Public Function BeginTrailerShipmentLineItemGridView(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentLineItemGridView", New Object() {strAccessCode, lngTrailerShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same three-slot unpacking as the synchronous method: table, then count, then message.
        ''' </summary>
        Public Function EndTrailerShipmentLineItemGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataTable from the TrailerShipmentNextSKU operation for one trailer shipment;
        ''' the service decides the columns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentNextSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentNextSKU(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TrailerShipmentNextSKU", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the returned table, in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start; strMessage is sent as an input only.
        ''' </summary>
        Public Function BeginTrailerShipmentNextSKU(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentNextSKU", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with BeginTrailerShipmentNextSKU; the reply layout is {table, message}.
        ''' </summary>
        Public Function EndTrailerShipmentNextSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged audit history scoped to lngAuditID, using the same window, filter, sort and
        ''' total-count arguments as the trailer grid views.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditsHistoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditsHistoryList(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngAuditID sits second, right after the access code, matching its position in the
            ' signature.
            Dim results() As Object = Me.Invoke("AuditsHistoryList", New Object() {strAccessCode, lngAuditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the total count returned into intTotalRecCount.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start; the ByRef count and message of the synchronous form are sent here as plain
        ''' inputs.
        ''' </summary>
        Public Function BeginAuditsHistoryList(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditsHistoryList", New Object() {strAccessCode, lngAuditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with BeginAuditsHistoryList; it unpacks {table, count, message}.
        ''' </summary>
        Public Function EndAuditsHistoryList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged tag list. Unlike the trailer grids, the preferred location comes after the start
        ''' and end record arguments and is an Integer rather than a Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TagManagementGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagManagementGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPreferredLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array places intPreferredLocationID fourth to mirror that order; moving it would
            ' send the values under the wrong element names.
            Dim results() As Object = Me.Invoke("TagManagementGridView", New Object() {strAccessCode, intStartRec, intEndRec, intPreferredLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the total count and slot 2 the message, after the table in slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin form keeps the same order: start, end, then location.
        ''' </summary>
        Public Function BeginTagManagementGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPreferredLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TagManagementGridView", New Object() {strAccessCode, intStartRec, intEndRec, intPreferredLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with BeginTagManagementGridView; it unpacks {table, count, message}.
        ''' </summary>
        Public Function EndTagManagementGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Loads one tag management record as a DataTable by its Long identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TagManagementDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagManagementDetail(ByVal strAccessCode As String, ByVal lngTagManagementID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TagManagementDetail", New Object() {strAccessCode, lngTagManagementID, strMessage, strModuleName, strPageName, strUsername})
            ' The message sits in slot 1, after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start of the detail lookup; strMessage is sent only as input.
        ''' </summary>
        Public Function BeginTagManagementDetail(ByVal strAccessCode As String, ByVal lngTagManagementID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TagManagementDetail", New Object() {strAccessCode, lngTagManagementID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with BeginTagManagementDetail; the reply layout is {table, message}.
        ''' </summary>
        Public Function EndTagManagementDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a tag management record and returns only a message; here the identifier is an
        ''' Integer, while the detail and delete operations take a Long. The two dates are Nullable
        ''' and marked IsNullable, so a date with no value is written as an element flagged xsi:nil
        ''' rather than being left out of the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TagManagementSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TagManagementSave(ByVal strAccessCode As String, ByVal intTagManagementID As Integer, ByVal intPreferredLocationID As Integer, ByVal strStartingNumber As String, ByVal strEndingNumber As String, ByVal strPONumber As String, ByVal intTagTypeID As Integer, ByVal intColorID As Integer, ByVal intOwnerID As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal dtOrderDate As System.Nullable(Of Date), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal dtDeliveryDate As System.Nullable(Of Date), ByVal intTagsPerSet As Integer, ByVal intSets As Integer, ByVal strNotes As String, ByVal strColorName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Nineteen values go in signature order; a Nullable date with no value is boxed as
            ' Nothing in the array.
            Dim results() As Object = Me.Invoke("TagManagementSave", New Object() {strAccessCode, intTagManagementID, intPreferredLocationID, strStartingNumber, strEndingNumber, strPONumber, intTagTypeID, intColorID, intOwnerID, dtOrderDate, dtDeliveryDate, intTagsPerSet, intSets, strNotes, strColorName, strMessage, strModuleName, strPageName, strUsername})
            ' There is no return value, so slot 0 is the message even though strMessage is the
            ' sixteenth argument.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The async form takes the same nineteen values. Serialization settings such as the
        ''' nullable dates come from the synchronous method resolved by name, not from this
        ''' signature.
        ''' </summary>
        Public Function BeginTagManagementSave(ByVal strAccessCode As String, ByVal intTagManagementID As Integer, ByVal intPreferredLocationID As Integer, ByVal strStartingNumber As String, ByVal strEndingNumber As String, ByVal strPONumber As String, ByVal intTagTypeID As Integer, ByVal intColorID As Integer, ByVal intOwnerID As Integer, ByVal dtOrderDate As System.Nullable(Of Date), ByVal dtDeliveryDate As System.Nullable(Of Date), ByVal intTagsPerSet As Integer, ByVal intSets As Integer, ByVal strNotes As String, ByVal strColorName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TagManagementSave", New Object() {strAccessCode, intTagManagementID, intPreferredLocationID, strStartingNumber, strEndingNumber, strPONumber, intTagTypeID, intColorID, intOwnerID, dtOrderDate, dtDeliveryDate, intTagsPerSet, intSets, strNotes, strColorName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with BeginTagManagementSave; the only value returned is the message in slot 0.
        ''' </summary>
        Public Sub EndTagManagementSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes a tag management record by its Long identifier and reports the outcome only
        ''' through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TagManagementDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TagManagementDelete(ByVal strAccessCode As String, ByVal lngTagManagementID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("TagManagementDelete", New Object() {strAccessCode, lngTagManagementID, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub's reply holds only ByRef values, so the message is slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start of the delete; strMessage is sent as input only.
        ''' </summary>
        Public Function BeginTagManagementDelete(ByVal strAccessCode As String, ByVal lngTagManagementID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TagManagementDelete", New Object() {strAccessCode, lngTagManagementID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with BeginTagManagementDelete; a fault is rethrown by EndInvoke before the message
        ''' is read.
        ''' </summary>
        Public Sub EndTagManagementDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Lookup list of tag types; it takes no arguments beyond the access code and the module,
        ''' page and user names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TagTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' With only one ByRef parameter, the reply is {table, message}.
            Dim results() As Object = Me.Invoke("TagTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the table, in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

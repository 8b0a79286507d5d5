' Client-side proxy methods that send SOAP requests to a remote service and unpack the replies.
' Each call packs its arguments into an object array in the exact order of the operation's
' parameters. It hands that array to the inherited Invoke or BeginInvoke, which builds a wrapped,
' literal document message in the tempuri.org namespace. A reply comes back as an object array:
' the first slot holds the return value when there is one, and each ByRef parameter follows in
' declaration order, to be copied back into the caller's variables. Begin methods only start a
' request, and the matching End method must receive the IAsyncResult that Begin returned to
' collect outputs or surface a failure. Every operation carries strMessage as an in/out text
' value, and the reply's value overwrites the caller's variable.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the request without blocking and returns at once. The operation name string must
        ''' match a method on this class that carries SoapDocumentMethodAttribute, because the proxy
        ''' looks up the message layout by that name. strMessage is ByVal here because only its
        ''' outgoing value matters at this point; the reply value is read in
        ''' EndRRPDBQRequestFromLogiFlow.
        ''' </summary>
        Public Function BeginRRPDBQRequestFromLogiFlow(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal strRequestedFor As String, ByVal lngArrivalTimeID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Values are matched to the operation's parameters by position, not by name, so
            ' reordering this array sends each value under the wrong element name.
            Return Me.BeginInvoke("RRPDBQRequestFromLogiFlow", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, strRequestedFor, lngArrivalTimeID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginRRPDBQRequestFromLogiFlow and must receive the
        ''' IAsyncResult that Begin returned. If the reply has not arrived yet, this blocks until it
        ''' does.
        ''' </summary>
        Public Sub EndRRPDBQRequestFromLogiFlow(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any SOAP fault or transport error raised during the call, so
            ' failures appear here rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' With no return value, the only output slot is index 0, which holds the service's
            ' strMessage reply.
            strMessage = CType(results(0),String)
            Return
        End Sub
        
        ''' <summary>
        ''' Blocking form of the LTL request, which sends lngCarrierID as well. The attribute fixes
        ''' the SOAPAction and the wrapped literal layout, so the request element is named after the
        ''' operation and each parameter becomes a child element in the tempuri.org namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQRequestFromLTL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQRequestFromLTL(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal strRequestedFor As String, ByVal lngArrivalTimeID As Long, ByVal lngCarrierID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is sent with its current value as well as received, because ByRef
            ' parameters travel both ways in the message. The thread waits here until the reply or
            ' a fault arrives, and a fault is raised as an exception.
            Dim results() As Object = Me.Invoke("RRPDBQRequestFromLTL", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, strRequestedFor, lngArrivalTimeID, lngCarrierID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply replaces the caller's variable, so whatever was passed in strMessage is
            ' gone after the call.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of the LTL request. If a callback is supplied, it runs when the reply
        ''' is ready, and asyncState is carried through on the returned IAsyncResult for the
        ''' caller's own bookkeeping.
        ''' </summary>
        Public Function BeginRRPDBQRequestFromLTL(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal strRequestedFor As String, ByVal lngArrivalTimeID As Long, ByVal lngCarrierID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQRequestFromLTL", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, strRequestedFor, lngArrivalTimeID, lngCarrierID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the LTL reply, either inside the callback given to Begin or later by code
        ''' holding the IAsyncResult. It blocks if the reply has not yet arrived.
        ''' </summary>
        Public Sub EndRRPDBQRequestFromLTL(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is strMessage, the same slot the blocking RRPDBQRequestFromLTL reads.
            strMessage = CType(results(0),String)
            Return
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends carrier, arrival time and confirmation number for one trailer
        ''' shipment. Apart from a thrown fault, its only output is the text returned in strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQUpdateCarrier", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQUpdateCarrier(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal lngCarrierID As Long, ByVal lngArrivalTimeID As Long, ByVal strConfirmationNumber As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Here lngCarrierID comes before lngArrivalTimeID, the reverse of the LTL request,
            ' where lngArrivalTimeID is first. Each array follows its own operation's signature,
            ' so copying an array from one method to another would put values in the wrong
            ' parameters.
            Dim results() As Object = Me.Invoke("RRPDBQUpdateCarrier", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, lngCarrierID, lngArrivalTimeID, strConfirmationNumber, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the carrier update. The arguments mirror the blocking call, except
        ''' that strMessage is ByVal and callback and asyncState are appended.
        ''' </summary>
        Public Function BeginRRPDBQUpdateCarrier(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal lngCarrierID As Long, ByVal lngArrivalTimeID As Long, ByVal strConfirmationNumber As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQUpdateCarrier", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, lngCarrierID, lngArrivalTimeID, strConfirmationNumber, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the carrier update begun by BeginRRPDBQUpdateCarrier, blocking until it finishes,
        ''' then copies strMessage from slot 0.
        ''' </summary>
        Public Sub EndRRPDBQUpdateCarrier(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
            Return
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends an assignee id for a trailer shipment. Like the other Sub
        ''' operations, its reply carries only strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAssignTo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQAssignTo(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal lngAssignToID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Seven values with strMessage fourth; the position in the array, not the variable
            ' name, decides which parameter each value fills.
            Dim results() As Object = Me.Invoke("RRPDBQAssignTo", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, lngAssignToID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the assignment asynchronously. The reply's strMessage can only be read through
        ''' EndRRPDBQAssignTo.
        ''' </summary>
        Public Function BeginRRPDBQAssignTo(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal lngAssignToID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQAssignTo", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, lngAssignToID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginRRPDBQAssignTo; any fault from the service is rethrown by EndInvoke
        ''' here.
        ''' </summary>
        Public Sub EndRRPDBQAssignTo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
            Return
        End Sub
        
        ''' <summary>
        ''' Function operation: the reply holds a DataTable as its return value plus strMessage, so
        ''' each output slot sits one place later than in the Sub operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQRejectReasons", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQRejectReasons(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Only five values are sent, with no shipment id, so the same request is made
            ' regardless of which shipment the caller is handling.
            Dim results() As Object = Me.Invoke("RRPDBQRejectReasons", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' Worked layout: results = {DataTable, strMessage}, so strMessage is at index 1 rather
            ' than 0. Reading index 0 here would try to cast the DataTable to String and throw an
            ' InvalidCastException.
            strMessage = CType(results(1),String)
            ' CType passes a Nothing slot through unchanged, so callers should check the table
            ' before reading its rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the reject-reasons query. The table and message are only available
        ''' once EndRRPDBQRejectReasons is called.
        ''' </summary>
        Public Function BeginRRPDBQRejectReasons(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQRejectReasons", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndRRPDBQRejectReasons(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same {DataTable, strMessage} layout as the blocking call, so the message is at index
            ' 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends a reject reason id alongside the shipment id. As with the other Sub operations,
        ''' only strMessage comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQReject", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQReject(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal lngRejectReasonID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' lngRejectReasonID sits third, before strMessage; the order must match the service
            ' operation's parameter list.
            Dim results() As Object = Me.Invoke("RRPDBQReject", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, lngRejectReasonID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the reject call, with the same argument order plus callback and
        ''' asyncState.
        ''' </summary>
        Public Function BeginRRPDBQReject(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal lngRejectReasonID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQReject", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, lngRejectReasonID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the reject call begun by BeginRRPDBQReject and reads strMessage from slot 0.
        ''' </summary>
        Public Sub EndRRPDBQReject(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
            Return
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so the reply can hold several related tables.
        ''' The slot layout is still {return value, strMessage}.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQCombineTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQCombineTrailerLoads(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("RRPDBQCombineTrailerLoads", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is at index 1 because index 0 is taken by the DataSet return value.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the DataSet query asynchronously; the result is cast to DataSet only in
        ''' EndRRPDBQCombineTrailerLoads.
        ''' </summary>
        Public Function BeginRRPDBQCombineTrailerLoads(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQCombineTrailerLoads", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same two-slot reply as the blocking method: DataSet at 0, message at 1.
        ''' </summary>
        Public Function EndRRPDBQCombineTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Paged, filtered and sorted query. filterDynamic, sortcolumn and sortdir are sent as
        ''' plain strings exactly as given, with no checks on this side, so their format is whatever
        ''' the service accepts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQSuggestedGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQSuggestedGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is ByRef, so its incoming value is also sent in the request, not
            ' just received.
            Dim results() As Object = Me.Invoke("RRPDBQSuggestedGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Worked layout: results = {DataTable, intTotalRecCount, strMessage}. For example, a
            ' reply reporting 250 records gives results(1) = 250, with the message in results(2).
            ' Slot order follows the order in which the ByRef parameters are declared, so swapping
            ' them in the signature would change these indexes.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here. Their reply values come back only
        ''' through the ByRef parameters of EndRRPDBQSuggestedGridView.
        ''' </summary>
        Public Function BeginRRPDBQSuggestedGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQSuggestedGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginRRPDBQSuggestedGridView. It fills both ByRef
        ''' outputs before returning the table.
        ''' </summary>
        Public Function EndRRPDBQSuggestedGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same three-slot layout as the blocking method: count at 1, message at 2, table at 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes intMRPID as an Integer rather than a Long. The value is serialized with its
        ''' declared type, so changing the type changes what the request declares for that element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQRejectSuggested", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQRejectSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Six values; strMessage is third, after intMRPID.
            Dim results() As Object = Me.Invoke("RRPDBQRejectSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the reject-suggested call; only its End method exposes the reply
        ''' message.
        ''' </summary>
        Public Function BeginRRPDBQRejectSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQRejectSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndRRPDBQRejectSuggested(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
            Return
        End Sub
        
        ''' <summary>
        ''' Same argument shape as RRPDBQRejectSuggested. The only difference is the operation name
        ''' in the attribute and the Invoke string, which is what routes the call to a different
        ''' service operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQApproveSuggested", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQApproveSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Getting the name string wrong here would send the request to whichever operation
            ' matches that name, because the arguments are interchangeable with the reject call.
            Dim results() As Object = Me.Invoke("RRPDBQApproveSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous approval, paired with EndRRPDBQApproveSuggested.
        ''' </summary>
        Public Function BeginRRPDBQApproveSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQApproveSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndRRPDBQApproveSuggested(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
            Return
        End Sub
        
        ''' <summary>
        ''' Carries no shipment or trailer id, only the access code, strMessage and the module, page
        ''' and user context values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAssignTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQAssignTrailer(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' With a single ByRef and no return value, results(0) is strMessage.
            Dim results() As Object = Me.Invoke("RRPDBQAssignTrailer", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginRRPDBQAssignTrailer(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQAssignTrailer", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndRRPDBQAssignTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
            Return
        End Sub
        
        ''' <summary>
        ''' The largest request, fourteen values. strMRPTrailerIDs is sent as a single string, and
        ''' the Double and Long measurements are sent as given, with no rounding or validation on
        ''' this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQSuggestedTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQSuggestedTrailerLoads(ByVal strAccessCode As String, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is eleventh in the array, after strReportLink, but results(0) still
            ' refers to it because it is the only output.
            Dim results() As Object = Me.Invoke("RRPDBQSuggestedTrailerLoads", New Object() {strAccessCode, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form with the same fourteen values in the same order, followed by callback
        ''' and asyncState.
        ''' </summary>
        Public Function BeginRRPDBQSuggestedTrailerLoads(ByVal strAccessCode As String, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQSuggestedTrailerLoads", New Object() {strAccessCode, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndRRPDBQSuggestedTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
            Return
        End Sub
        
        ''' <summary>
        ''' Same paging shape as RRPDBQSuggestedGridView, but lngPreferredLocationID is sent right
        ''' after the access code, which moves every later argument one position along in the array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQCheckShipmentGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQCheckShipmentGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Input positions shift, but output slots do not, because outputs are counted only
            ' among the return value and ByRef parameters.
            Dim results() As Object = Me.Invoke("RRPDBQCheckShipmentGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Same {DataTable, count, message} layout as RRPDBQSuggestedGridView.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the location-scoped grid query. The count and message it sends as ByVal are only
        ''' request values.
        ''' </summary>
        Public Function BeginRRPDBQCheckShipmentGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQCheckShipmentGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the count from slot 1 and the message from slot 2, then returns the table from
        ''' slot 0.
        ''' </summary>
        Public Function EndRRPDBQCheckShipmentGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the table for a single lngTrailerShipmentID. The reply layout is {DataTable,
        ''' strMessage}.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQTrailerShipmentDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQTrailerShipmentDetail(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RRPDBQTrailerShipmentDetail", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 because the DataTable return value occupies index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the detail query, with the same argument order plus callback and
        ''' asyncState.
        ''' </summary>
        Public Function BeginRRPDBQTrailerShipmentDetail(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQTrailerShipmentDetail", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the detail query; a Nothing table slot is passed through unchanged by CType.
        ''' </summary>
        Public Function EndRRPDBQTrailerShipmentDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

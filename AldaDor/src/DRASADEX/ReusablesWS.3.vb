' A SOAP web-service client that sends tire grid and lookup requests, device messages and status
' updates, file-upload completions and trailer-load planning calls to a remote service, and
' returns the replies to the caller. Each operation has a blocking method built on Invoke, and
' most also have a Begin/End pair built on BeginInvoke and EndInvoke. A Begin call must be
' finished by the End method of the same operation, using the IAsyncResult it returned. Every call
' sends an access code, module, page and user names and the current strMessage, and strMessage is
' replaced with the reply's value. Request arguments go in an object array in parameter order, and
' the reply array holds any return value first, then the ByRef values in order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Marks TiresGridView as a document/literal, wrapped SOAP operation, so the request and
        ''' the reply are each wrapped in an element named after the operation. The action and the
        ''' namespaces set here must match what the service expects. XmlSerializer takes each child
        ''' element's name from the parameter name, so renaming a parameter changes the XML that is
        ''' sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiresGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiresGridView(ByVal strAccessCode As String, ByVal strType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke blocks until the reply arrives and throws if the service returns a fault. The
            ' array must list values in the method's parameter order, because Invoke matches
            ' entries to parameters by position. The ByRef values intTotalRecCount and strMessage
            ' are sent as inputs in their own slots.
            Dim results() As Object = Me.Invoke("TiresGridView", New Object() {strAccessCode, strType, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Index 0 holds the return value and the ByRef values follow in declaration order, so
            ' 1 is the count and 2 is the message. For example, a reply of a table, 250 and ""
            ' sets intTotalRecCount to 250. A Nothing entry converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' CType throws InvalidCastException if the entry is not a DataTable. A Nothing entry
            ' returns Nothing, not an empty table. Both ByRef values are written before this line
            ' runs.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts TiresGridView without blocking. BeginInvoke looks up the operation by name, so it
        ''' uses the SOAP attribute on the synchronous TiresGridView above. The ByRef inputs become
        ''' ByVal here because their reply values can only be read in EndTiresGridView. callback
        ''' runs when the call completes, and asyncState comes back through the IAsyncResult.
        ''' </summary>
        Public Function BeginTiresGridView(ByVal strAccessCode As String, ByVal strType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TiresGridView", New Object() {strAccessCode, strType, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by BeginTiresGridView and needs the IAsyncResult that call
        ''' returned. EndInvoke waits if the reply has not arrived yet and rethrows any fault or
        ''' transport error. The reply is then unpacked with the same indexes as the synchronous
        ''' method.
        ''' </summary>
        Public Function EndTiresGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataTable and has only strMessage as a ByRef value, so the reply array has the
        ''' table at 0 and the message at 1. intId and intType are sent as given, with no range
        ''' check in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTiresById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTiresById(ByVal strAccessCode As String, ByVal intId As Integer, ByVal intType As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent in the fourth slot, between intType and strModuleName, to match
            ' the parameter order; moving it would shift every later value.
            Dim results() As Object = Me.Invoke("GetTiresById", New Object() {strAccessCode, intId, intType, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start for GetTiresById. strMessage is passed by value because its new value is
        ''' only available from EndGetTiresById.
        ''' </summary>
        Public Function BeginGetTiresById(ByVal strAccessCode As String, ByVal intId As Integer, ByVal intType As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTiresById", New Object() {strAccessCode, intId, intType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called with the IAsyncResult from BeginGetTiresById. It rethrows any error from
        ''' the call, then sets strMessage from index 1 and casts index 0 to the table, as the
        ''' synchronous version does.
        ''' </summary>
        Public Function EndGetTiresById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This operation has no return value, so the reply array starts with the first ByRef
        ''' value. strMessage is read from index 0 here, not index 1 as in the functions above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceSendMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeviceSendMessage(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strSendMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strSendMessage is input only and is never written back; only strMessage is replaced
            ' from the reply. lngDeviceID is boxed as a Long and serialized as a 64-bit integer.
            Dim results() As Object = Me.Invoke("DeviceSendMessage", New Object() {strAccessCode, lngDeviceID, strSendMessage, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the same array as DeviceSendMessage without blocking. The operation is found by
        ''' name, so the SOAP attribute on the synchronous method also applies here.
        ''' </summary>
        Public Function BeginDeviceSendMessage(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strSendMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceSendMessage", New Object() {strAccessCode, lngDeviceID, strSendMessage, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginDeviceSendMessage call. Because the operation has no return value, index
        ''' 0 is the message, as in the synchronous version.
        ''' </summary>
        Public Sub EndDeviceSendMessage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends a device ID, an address string and an integer status. strMessage is the only value
        ''' returned, at index 0 because there is no return value. The status number is passed
        ''' through unchanged; no values are checked in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDeviceStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateDeviceStatus(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strIpAddress As String, ByVal intDeviceStatus As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The order strAccessCode, lngDeviceID, strIpAddress, intDeviceStatus, strMessage,
            ' then the three naming strings must match the parameter list, or values land in the
            ' wrong elements.
            Dim results() As Object = Me.Invoke("UpdateDeviceStatus", New Object() {strAccessCode, lngDeviceID, strIpAddress, intDeviceStatus, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start for UpdateDeviceStatus. It takes strMessage by value; the updated message
        ''' comes back through EndUpdateDeviceStatus.
        ''' </summary>
        Public Function BeginUpdateDeviceStatus(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strIpAddress As String, ByVal intDeviceStatus As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateDeviceStatus", New Object() {strAccessCode, lngDeviceID, strIpAddress, intDeviceStatus, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginUpdateDeviceStatus. EndInvoke rethrows any failure of
        ''' the call before strMessage is read from index 0.
        ''' </summary>
        Public Sub EndUpdateDeviceStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends filePathOnS3 and strError as ordinary input strings, which this class does not
        ''' read or change. The reply carries only strMessage, at index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompleteFileUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CompleteFileUpload(ByVal strAccessCode As String, ByVal filePathOnS3 As String, ByVal strError As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' An empty or Nothing strError is sent like any other value; this class does no
            ' checking before Invoke.
            Dim results() As Object = Me.Invoke("CompleteFileUpload", New Object() {strAccessCode, filePathOnS3, strError, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start for CompleteFileUpload. The argument array matches the synchronous call slot
        ''' for slot, with strMessage passed by value.
        ''' </summary>
        Public Function BeginCompleteFileUpload(ByVal strAccessCode As String, ByVal filePathOnS3 As String, ByVal strError As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompleteFileUpload", New Object() {strAccessCode, filePathOnS3, strError, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginCompleteFileUpload call and copies the reply's message, index 0, into
        ''' strMessage.
        ''' </summary>
        Public Sub EndCompleteFileUpload(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends no operation-specific data, only the access code, the current strMessage and the
        ''' module, page and user names. The user parameter is spelled strUsername, not strUserName
        ''' as in the methods above, and the serialized element name follows that spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPAssignTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MRPAssignTrailer(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' With five slots and no return value, the reply array holds only the updated message
            ' at index 0.
            Dim results() As Object = Me.Invoke("MRPAssignTrailer", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start for MRPAssignTrailer. It uses the same five-slot array, with strMessage
        ''' passed by value.
        ''' </summary>
        Public Function BeginMRPAssignTrailer(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPAssignTrailer", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginMRPAssignTrailer call. EndInvoke rethrows any error from the call, so
        ''' strMessage is set only when the call succeeded.
        ''' </summary>
        Public Sub EndMRPAssignTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Uses the same five-parameter shape as MRPAssignTrailer; only the operation name and the
        ''' SOAP action differ, so the service tells the two apart by those alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPLoadOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPLoadOrders(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The message is the only data returned, so a caller learns the outcome from
            ' strMessage or from an exception thrown by Invoke.
            Dim results() As Object = Me.Invoke("RRPLoadOrders", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start for RRPLoadOrders. callback and asyncState go straight to BeginInvoke.
        ''' </summary>
        Public Function BeginRRPLoadOrders(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPLoadOrders", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginRRPLoadOrders and reads the message from index 0 of the reply.
        ''' </summary>
        Public Sub EndRRPLoadOrders(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Another five-parameter call with no inputs beyond the access code, the naming strings
        ''' and strMessage. Invoke blocks until the service replies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPRunWaveAlgorithm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPRunWaveAlgorithm(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' With no return value, results(0) is the only entry and carries the updated
            ' strMessage.
            Dim results() As Object = Me.Invoke("RRPRunWaveAlgorithm", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts RRPRunWaveAlgorithm without blocking; the calling thread is free until the
        ''' callback fires or EndRRPRunWaveAlgorithm is called.
        ''' </summary>
        Public Function BeginRRPRunWaveAlgorithm(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPRunWaveAlgorithm", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the reply if it has not arrived yet, then strMessage is set from
        ''' index 0.
        ''' </summary>
        Public Sub EndRRPRunWaveAlgorithm(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' lngMRPID is a Long but lngLinearFeet is a Double, so a fractional value such as 12.5 is
        ''' sent intact, not rounded. The reply has no return value, so the message is at index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPUpdateLinearFeet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPUpdateLinearFeet(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngLinearFeet As Double, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The MRP ID comes before the linear-feet value in both the array and the parameter
            ' list; swapping them would put a Long in the Double slot and fail or misreport on
            ' serialization.
            Dim results() As Object = Me.Invoke("RRPUpdateLinearFeet", New Object() {strAccessCode, lngMRPID, lngLinearFeet, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start for RRPUpdateLinearFeet. It uses the same argument order as the synchronous
        ''' call, including the Double in the third slot.
        ''' </summary>
        Public Function BeginRRPUpdateLinearFeet(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngLinearFeet As Double, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPUpdateLinearFeet", New Object() {strAccessCode, lngMRPID, lngLinearFeet, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRRPUpdateLinearFeet call and copies the reply's message into
        ''' strMessage.
        ''' </summary>
        Public Sub EndRRPUpdateLinearFeet(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same five-parameter shape as the other RRP calls; the service is told what to do only by
        ''' the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAcceptSuggested", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPAcceptSuggested(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The reply array has one entry, the updated message.
            Dim results() As Object = Me.Invoke("RRPAcceptSuggested", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start for RRPAcceptSuggested; strMessage is sent by value.
        ''' </summary>
        Public Function BeginRRPAcceptSuggested(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAcceptSuggested", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginRRPAcceptSuggested call, setting strMessage from index 0 after any error
        ''' has been rethrown.
        ''' </summary>
        Public Sub EndRRPAcceptSuggested(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends a full trailer-load record: ID string, warehouse ID, trailer name, volume,
        ''' quantity, net weight, utilization, linear feet and a report link. strMRPTrailerIDs is
        ''' sent as one string and is not split or checked here. Only strMessage comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPSuggestedTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPSuggestedTrailerLoads(ByVal strAccessCode As String, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Fourteen values in parameter order, with strMessage in the eleventh slot, after
            ' strReportLink. A Sub has no return value, so results(0) is that message.
            Dim results() As Object = Me.Invoke("RRPSuggestedTrailerLoads", New Object() {strAccessCode, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start for RRPSuggestedTrailerLoads. callback and asyncState follow the fourteen
        ''' operation arguments and are not part of the SOAP body.
        ''' </summary>
        Public Function BeginRRPSuggestedTrailerLoads(ByVal strAccessCode As String, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPSuggestedTrailerLoads", New Object() {strAccessCode, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRRPSuggestedTrailerLoads call; as in the synchronous form, the message
        ''' is the only value read back.
        ''' </summary>
        Public Sub EndRRPSuggestedTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Has the same argument list as RRPSuggestedTrailerLoads, with the Boolean bolToday added
        ''' second. The array must keep that slot, or every later value shifts into the wrong
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAcceptedTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPAcceptedTrailerLoads(ByVal strAccessCode As String, ByVal bolToday As Boolean, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Fifteen values; strMessage moves to the twelfth slot because of bolToday, but in the
            ' reply it is still at index 0.
            Dim results() As Object = Me.Invoke("RRPAcceptedTrailerLoads", New Object() {strAccessCode, bolToday, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start for RRPAcceptedTrailerLoads, keeping bolToday in the second slot as the
        ''' synchronous call does.
        ''' </summary>
        Public Function BeginRRPAcceptedTrailerLoads(ByVal strAccessCode As String, ByVal bolToday As Boolean, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAcceptedTrailerLoads", New Object() {strAccessCode, bolToday, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginRRPAcceptedTrailerLoads call and copies the message from index 0.
        ''' </summary>
        Public Sub EndRRPAcceptedTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Adds lngMRPID and lngTrailerID ahead of the trailer-load fields used by
        ''' RRPSuggestedTrailerLoads, making sixteen arguments. The reply still carries only
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddedTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPAddedTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngTrailerID As Long, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage sits in the thirteenth slot here. Keeping the array aligned with the
            ' parameter list matters more as the list grows, since a single misplaced value shifts
            ' all that follow.
            Dim results() As Object = Me.Invoke("RRPAddedTrailerLoads", New Object() {strAccessCode, lngMRPID, lngTrailerID, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start for RRPAddedTrailerLoads, with the same sixteen values in the same order.
        ''' </summary>
        Public Function BeginRRPAddedTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngTrailerID As Long, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAddedTrailerLoads", New Object() {strAccessCode, lngMRPID, lngTrailerID, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginRRPAddedTrailerLoads, reading strMessage from index 0 of the reply.
        ''' </summary>
        Public Sub EndRRPAddedTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Has exactly the same parameters as RRPAddedTrailerLoads; only the operation name and the
        ''' SOAP action differ, so the two calls reach separate service operations with identically
        ''' shaped requests.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddedCMCTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPAddedCMCTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngTrailerID As Long, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Invoke blocks until the service replies and throws on a fault, leaving strMessage
            ' unchanged in that case; on success, index 0 holds the new message.
            Dim results() As Object = Me.Invoke("RRPAddedCMCTrailerLoads", New Object() {strAccessCode, lngMRPID, lngTrailerID, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

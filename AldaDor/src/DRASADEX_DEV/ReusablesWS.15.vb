' Wraps a set of remote SOAP operations behind ordinary method calls, each offered as a blocking
' call plus a Begin/End pair for the asynchronous pattern. Every call packs its arguments into an
' object array in declaration order and passes it, with the operation name, to the base SOAP
' client, which serializes the request and parses the reply into a result array. The blocking
' methods and the End methods then copy entries from that array into the caller's ByRef strMessage
' and, for GetTiresById, return a DataTable. A Begin call has to be followed by the End call of
' the same operation, given the IAsyncResult that Begin returned, before any reply value can be
' read.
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
        ''' Starts GetTiresById without blocking. The name string selects the web method whose
        ''' serialization settings the base client applies, so it must match that method's name
        ''' exactly, and the array must list values in that method's parameter order. callback runs
        ''' when the reply arrives, and asyncState is carried on the returned IAsyncResult for the
        ''' callback to read.
        ''' </summary>
        Public Function BeginGetTiresById(ByVal strAccessCode As String, ByVal intId As Integer, ByVal intType As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage goes out here only as an input value; whatever message the server sends
            ' back reaches the caller only through EndGetTiresById.
            Return Me.BeginInvoke("GetTiresById", New Object() {strAccessCode, intId, intType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by BeginGetTiresById. It waits if the call has not
        ''' finished yet, and it rethrows any fault or transport error the call raised.
        ''' </summary>
        Public Function EndGetTiresById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The reply array puts the return value first, then each ByRef parameter in
            ' declaration order.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This operation has a return value, so the message sits at index 1 rather than 0: a
            ' reply carrying table T and message M arrives as results = {T, M}.
            strMessage = CType(results(1),String)
            ' CType only casts here and does not convert, so a reply with no table element yields
            ' Nothing, not an empty DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Document/literal with wrapped parameters: the request body is a single element named
        ''' after the operation, with one child per argument in order, and the reply wrapper holds
        ''' the ByRef values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceSendMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub DeviceSendMessage(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strSendMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is sent in the request as well as read back, because a ByRef parameter
            ' travels both ways in the SOAP message.
            Dim results() As Object = Me.Invoke("DeviceSendMessage", New Object() {strAccessCode, lngDeviceID, strSendMessage, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, results(0) is the first and only ByRef parameter. If Invoke
            ' throws on a SOAP fault or network error, this line never runs and the caller's
            ' strMessage keeps the value it had before the call.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of DeviceSendMessage. The name string ties it to the attribute on the
        ''' blocking method, so renaming that method without changing this string breaks the lookup.
        ''' </summary>
        Public Function BeginDeviceSendMessage(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strSendMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order has to match DeviceSendMessage exactly: access code, device id,
            ' text to send, message, then the three context strings.
            Return Me.BeginInvoke("DeviceSendMessage", New Object() {strAccessCode, lngDeviceID, strSendMessage, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once per BeginDeviceSendMessage, passing its IAsyncResult; the caller's
        ''' variable is overwritten only here.
        ''' </summary>
        Public Sub EndDeviceSendMessage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the returned strMessage, as in the blocking form, because the
            ' operation returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends a device id, an IP address string and a status code. No range or format check
        ''' happens on this side, so the server alone decides which values it accepts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDeviceStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub UpdateDeviceStatus(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strIpAddress As String, ByVal intDeviceStatus As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intDeviceStatus is sent as a 32-bit integer and lngDeviceID as a 64-bit one,
            ' following their declared types.
            Dim results() As Object = Me.Invoke("UpdateDeviceStatus", New Object() {strAccessCode, lngDeviceID, strIpAddress, intDeviceStatus, strMessage, strModuleName, strPageName, strUserName})
            ' Assigned only after Invoke returns normally; an exception leaves the caller's
            ' strMessage untouched.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of UpdateDeviceStatus. The reply message is available only through
        ''' EndUpdateDeviceStatus.
        ''' </summary>
        Public Function BeginUpdateDeviceStatus(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strIpAddress As String, ByVal intDeviceStatus As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateDeviceStatus", New Object() {strAccessCode, lngDeviceID, strIpAddress, intDeviceStatus, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Passing an IAsyncResult that came from a Begin call for a different operation makes the
        ''' result array mismatch this method, so each End must receive its own Begin's result.
        ''' </summary>
        Public Sub EndUpdateDeviceStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Single ByRef, no return value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Reports completion of an upload identified by filePathOnS3. strError is a plain input;
        ''' strMessage is the only value that comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompleteFileUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub CompleteFileUpload(ByVal strAccessCode As String, ByVal filePathOnS3 As String, ByVal strError As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Seven arguments in declaration order, with strMessage at index 3 of the request
            ' array.
            Dim results() As Object = Me.Invoke("CompleteFileUpload", New Object() {strAccessCode, filePathOnS3, strError, strMessage, strModuleName, strPageName, strUserName})
            ' Even though strMessage is at index 3 of the request, it is at index 0 of the reply,
            ' because the reply carries only ByRef values.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of CompleteFileUpload, with the same argument order.
        ''' </summary>
        Public Function BeginCompleteFileUpload(ByVal strAccessCode As String, ByVal filePathOnS3 As String, ByVal strError As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompleteFileUpload", New Object() {strAccessCode, filePathOnS3, strError, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginCompleteFileUpload call and copies the server's message into the
        ''' caller's variable.
        ''' </summary>
        Public Sub EndCompleteFileUpload(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes no business data, only the access code and the module, page and user strings.
        ''' Every operation in this class takes the access code first and ends with those three
        ''' strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPAssignTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub MRPAssignTrailer(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is at index 1 of the request, right after the access code.
            Dim results() As Object = Me.Invoke("MRPAssignTrailer", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The caller reads the outcome only from strMessage, since this operation returns
            ' nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of MRPAssignTrailer. strUsername keeps the casing used by this
        ''' method's declaration.
        ''' </summary>
        Public Function BeginMRPAssignTrailer(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPAssignTrailer", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginMRPAssignTrailer call; the result array holds a single entry.
        ''' </summary>
        Public Sub EndMRPAssignTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same shape as MRPAssignTrailer: access code, message, and the three context strings,
        ''' with no other input.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPLoadOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RRPLoadOrders(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Argument order matches the declaration, and the operation name selects the
            ' RRPLoadOrders attribute for the SOAP action.
            Dim results() As Object = Me.Invoke("RRPLoadOrders", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The server's message replaces the caller's value only when the call returns
            ' normally.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of RRPLoadOrders.
        ''' </summary>
        Public Function BeginRRPLoadOrders(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPLoadOrders", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRRPLoadOrders call and reads the message from index 0.
        ''' </summary>
        Public Sub EndRRPLoadOrders(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same parameter shape as RRPLoadOrders, but the name string routes the call to a
        ''' different operation, so the two names must not be swapped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPRunWaveAlgorithm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RRPRunWaveAlgorithm(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The request array mirrors the declaration order, with strMessage at index 1.
            Dim results() As Object = Me.Invoke("RRPRunWaveAlgorithm", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' Index 0 holds the only ByRef value, the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of RRPRunWaveAlgorithm; the callback fires when the reply has arrived.
        ''' </summary>
        Public Function BeginRRPRunWaveAlgorithm(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPRunWaveAlgorithm", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRRPRunWaveAlgorithm call and waits if the reply has not arrived yet.
        ''' </summary>
        Public Sub EndRRPRunWaveAlgorithm(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends a new linear-feet value for one record, identified by lngMRPID. lngLinearFeet is
        ''' declared Double, so a value such as 42.5 is sent with its fraction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPUpdateLinearFeet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RRPUpdateLinearFeet(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngLinearFeet As Double, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' lngMRPID goes out as a 64-bit integer and lngLinearFeet as a double, at indexes 1
            ' and 2.
            Dim results() As Object = Me.Invoke("RRPUpdateLinearFeet", New Object() {strAccessCode, lngMRPID, lngLinearFeet, strMessage, strModuleName, strPageName, strUsername})
            ' Reply index 0 is the message, even though it was at request index 3.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of RRPUpdateLinearFeet, with identical argument types.
        ''' </summary>
        Public Function BeginRRPUpdateLinearFeet(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngLinearFeet As Double, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPUpdateLinearFeet", New Object() {strAccessCode, lngMRPID, lngLinearFeet, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRRPUpdateLinearFeet call and copies the reply message into the caller's
        ''' variable.
        ''' </summary>
        Public Sub EndRRPUpdateLinearFeet(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Another operation that takes only the access code, the message and the context strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAcceptSuggested", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RRPAcceptSuggested(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The request array has five elements, matching the five declared parameters.
            Dim results() As Object = Me.Invoke("RRPAcceptSuggested", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' An exception from Invoke skips this assignment, leaving strMessage as the caller set
            ' it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of RRPAcceptSuggested.
        ''' </summary>
        Public Function BeginRRPAcceptSuggested(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAcceptSuggested", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRRPAcceptSuggested call; the reply holds only the message.
        ''' </summary>
        Public Sub EndRRPAcceptSuggested(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends one suggested trailer load: trailer ids as a single string, warehouse, trailer
        ''' name, volume, quantity, weight, utilization, linear feet and a report link. The string
        ''' is passed through unparsed, so its format is whatever the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPSuggestedTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RRPSuggestedTrailerLoads(ByVal strAccessCode As String, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Fourteen values in declaration order. strMessage sits at request index 10, after
            ' strReportLink, and any reordering would pair values with the wrong elements.
            Dim results() As Object = Me.Invoke("RRPSuggestedTrailerLoads", New Object() {strAccessCode, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            ' The reply carries only ByRef values, so the message moves from request index 10 to
            ' reply index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of RRPSuggestedTrailerLoads. The array must stay in the same order as
        ''' in the blocking method, because both are serialized with that method's parameter list.
        ''' </summary>
        Public Function BeginRRPSuggestedTrailerLoads(ByVal strAccessCode As String, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPSuggestedTrailerLoads", New Object() {strAccessCode, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRRPSuggestedTrailerLoads call and reads the message at index 0.
        ''' </summary>
        Public Sub EndRRPSuggestedTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same load fields as RRPSuggestedTrailerLoads, with bolToday added at request index 1,
        ''' which shifts strMessage to index 11.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAcceptedTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RRPAcceptedTrailerLoads(ByVal strAccessCode As String, ByVal bolToday As Boolean, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' bolToday is sent as a boolean element between the access code and the trailer ids.
            Dim results() As Object = Me.Invoke("RRPAcceptedTrailerLoads", New Object() {strAccessCode, bolToday, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            ' The reply index stays at 0 whatever the request position, because strMessage is the
            ' only ByRef parameter.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of RRPAcceptedTrailerLoads, with bolToday in the same second position.
        ''' </summary>
        Public Function BeginRRPAcceptedTrailerLoads(ByVal strAccessCode As String, ByVal bolToday As Boolean, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAcceptedTrailerLoads", New Object() {strAccessCode, bolToday, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRRPAcceptedTrailerLoads call and copies the server message into the
        ''' caller's variable.
        ''' </summary>
        Public Sub EndRRPAcceptedTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Adds lngMRPID and lngTrailerID ahead of the load fields, which places strMessage at
        ''' request index 12 of sixteen.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddedTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RRPAddedTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngTrailerID As Long, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Both ids go out as 64-bit integers at indexes 1 and 2. After them, the order matches
            ' RRPSuggestedTrailerLoads shifted by two.
            Dim results() As Object = Me.Invoke("RRPAddedTrailerLoads", New Object() {strAccessCode, lngMRPID, lngTrailerID, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            ' Reply index 0 holds the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of RRPAddedTrailerLoads.
        ''' </summary>
        Public Function BeginRRPAddedTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngTrailerID As Long, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAddedTrailerLoads", New Object() {strAccessCode, lngMRPID, lngTrailerID, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRRPAddedTrailerLoads call.
        ''' </summary>
        Public Sub EndRRPAddedTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same signature as RRPAddedTrailerLoads; only the operation name differs. Putting the
        ''' wrong name here would send identical data to the other operation without any error on
        ''' this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddedCMCTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RRPAddedCMCTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngTrailerID As Long, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The name string must match this method's attribute; the argument layout is identical
            ' to RRPAddedTrailerLoads.
            Dim results() As Object = Me.Invoke("RRPAddedCMCTrailerLoads", New Object() {strAccessCode, lngMRPID, lngTrailerID, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            ' The message comes back at index 0 and replaces the caller's value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of RRPAddedCMCTrailerLoads; the name string keeps it separate from the
        ''' non-CMC variant.
        ''' </summary>
        Public Function BeginRRPAddedCMCTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngTrailerID As Long, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAddedCMCTrailerLoads", New Object() {strAccessCode, lngMRPID, lngTrailerID, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRRPAddedCMCTrailerLoads call.
        ''' </summary>
        Public Sub EndRRPAddedCMCTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Unlike the other trailer-load operations, this one takes no trailer-id string and no
        ''' trailer id. It sends lngLocationID after the warehouse and lngSequence after the trailer
        ''' name, putting strMessage at request index 12: access code 0, MRP id 1, warehouse 2,
        ''' location 3, trailer name 4, sequence 5, then the load figures up to report link 11.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPGroupFullTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RRPGroupFullTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngWarehouseID As Long, ByVal lngLocationID As Long, ByVal strTrailerName As String, ByVal lngSequence As Long, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The positions listed for the signature apply here, and lngSequence is sent as a
            ' 64-bit integer.
            Dim results() As Object = Me.Invoke("RRPGroupFullTrailerLoads", New Object() {strAccessCode, lngMRPID, lngWarehouseID, lngLocationID, strTrailerName, lngSequence, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            ' Reply index 0 is the message, copied only when Invoke completes without throwing.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of RRPGroupFullTrailerLoads, with the same sixteen values in the same
        ''' order.
        ''' </summary>
        Public Function BeginRRPGroupFullTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngWarehouseID As Long, ByVal lngLocationID As Long, ByVal strTrailerName As String, ByVal lngSequence As Long, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPGroupFullTrailerLoads", New Object() {strAccessCode, lngMRPID, lngWarehouseID, lngLocationID, strTrailerName, lngSequence, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRRPGroupFullTrailerLoads call. It must receive that call's
        ''' IAsyncResult, and it rethrows any fault the call raised.
        ''' </summary>
        Public Sub EndRRPGroupFullTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in every End method of this class that has no return value, the message is the
            ' sole entry at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

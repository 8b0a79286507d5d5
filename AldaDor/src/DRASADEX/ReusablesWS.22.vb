' Client-side proxy for a remote SOAP web service. Each remote operation is reached by a blocking
' call, or by a Begin/End pair that splits the same round trip in two. Every method packs its
' arguments into a positional Object array for the inherited Invoke or BeginInvoke. The base class
' serializes that array into a wrapped, literal SOAP request and returns the response parts as
' another array, which the method unpacks by index into its return value and ByRef outputs. A
' caller keeps the IAsyncResult from Begin and hands it to the matching End to get the outputs or
' any fault. Option Strict Off lets the Object-to-typed conversions below compile without explicit
' narrowing checks.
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
        ''' Starts the save-coordinates call without blocking and returns at once; the callback
        ''' fires when the response arrives. The argument array must follow the service's parameter
        ''' order exactly, because it is serialized by position. intMovements and strMessage go out
        ''' by value here; their updated values come back only through
        ''' EndTrailerMovementSaveCoordinates.
        ''' </summary>
        Public Function BeginTrailerMovementSaveCoordinates(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal intMovements As Integer, ByVal bolSkip As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementSaveCoordinates", New Object() {strAccessCode, intTrailerID, strXCoordinate, strYCoordinate, intMovements, bolSkip, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginTrailerMovementSaveCoordinates and must get that call's
        ''' IAsyncResult. EndInvoke blocks until the response is in if it has not arrived, and
        ''' rethrows any SOAP fault or transport error raised during the call.
        ''' </summary>
        Public Sub EndTrailerMovementSaveCoordinates(ByVal asyncResult As System.IAsyncResult, ByRef intMovements As Integer, ByRef strMessage As String)
            ' The operation returns no value, so the response array holds only the out parameters,
            ' in declared order: intMovements first, then strMessage.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the response leaves this element empty, CType turns Nothing into 0, so a missing
            ' count looks the same as a real zero.
            intMovements = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The attribute supplies the SOAPAction and the request and response namespaces. Wrapped
        ''' style puts the parameters inside one element named after the operation, and the server
        ''' side must use the same shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserFullLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserFullLocationList(ByVal strAccessCode As String, ByVal intUserID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is sent to the server with its current value and is also read back, so
            ' whatever the caller had in it is overwritten.
            Dim results() As Object = Me.Invoke("UserFullLocationList", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strPageName, strUserName})
            ' Because this is a Sub with no return value, the first ByRef parameter, strMessage,
            ' lands at index 0 rather than 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous form takes strMessage by value. The server's reply text reaches the
        ''' caller only through EndUserFullLocationList.
        ''' </summary>
        Public Function BeginUserFullLocationList(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserFullLocationList", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginUserFullLocationList. Any fault from the call
        ''' is thrown here rather than in Begin.
        ''' </summary>
        Public Sub EndUserFullLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Filters locations by the search text. The table comes back as the SOAP return value, and
        ''' the message comes back as an out parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsFiltered(ByVal strAccessCode As String, ByVal strSearchText As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke blocks the calling thread for the whole HTTP round trip. A SOAP fault from
            ' the server is raised here as an exception, so strMessage is then left unchanged.
            Dim results() As Object = Me.Invoke("LocationsFiltered", New Object() {strAccessCode, strSearchText, strMessage, strModuleName, strPageName, strUserName})
            ' When the operation has a return value, it sits at index 0 and the ByRef outputs
            ' follow it, so strMessage is read from index 1.
            strMessage = CType(results(1),String)
            ' The cast gives Nothing if the response carries no table, so callers should test for
            ' Nothing before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same request as LocationsFiltered, sent without blocking. The caller keeps the returned
        ''' IAsyncResult for EndLocationsFiltered.
        ''' </summary>
        Public Function BeginLocationsFiltered(ByVal strAccessCode As String, ByVal strSearchText As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsFiltered", New Object() {strAccessCode, strSearchText, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the table and message from a BeginLocationsFiltered call, using the same index
        ''' layout as the blocking form: the table at index 0 and the message at index 1.
        ''' </summary>
        Public Function EndLocationsFiltered(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as LocationsFiltered, but the search text filters companies instead. The
        ''' table and the message are returned the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompaniesFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompaniesFiltered(ByVal strAccessCode As String, ByVal strSearchText As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array must keep strAccessCode first and strSearchText second, because the
            ' serializer matches array slots to service parameters by position.
            Dim results() As Object = Me.Invoke("CompaniesFiltered", New Object() {strAccessCode, strSearchText, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of CompaniesFiltered. The result is read with EndCompaniesFiltered.
        ''' </summary>
        Public Function BeginCompaniesFiltered(ByVal strAccessCode As String, ByVal strSearchText As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompaniesFiltered", New Object() {strAccessCode, strSearchText, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is at index 0 and the message at index 1. Calling this with an IAsyncResult
        ''' from a different operation's Begin would unpack the wrong response.
        ''' </summary>
        Public Function EndCompaniesFiltered(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Like LocationsFiltered, with lngCompanyID added as the third parameter to narrow the
        ''' search to one company.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsFilteredByCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsFilteredByCompany(ByVal strAccessCode As String, ByVal strSearchText As String, ByVal lngCompanyID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngCompanyID is a Long and is serialized as a 64-bit integer. Changing its type here
            ' would change the request schema the server expects.
            Dim results() As Object = Me.Invoke("LocationsFilteredByCompany", New Object() {strAccessCode, strSearchText, lngCompanyID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of LocationsFilteredByCompany, with the same parameter order plus the
        ''' callback and state objects.
        ''' </summary>
        Public Function BeginLocationsFilteredByCompany(ByVal strAccessCode As String, ByVal strSearchText As String, ByVal lngCompanyID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsFilteredByCompany", New Object() {strAccessCode, strSearchText, lngCompanyID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is at index 0 and strMessage at index 1, as in the blocking call.
        ''' </summary>
        Public Function EndLocationsFilteredByCompany(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches map data for one trailer. intFirstTIme and bolFullMap are passed through to the
        ''' server unchanged; their meaning is decided there.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementMapData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementMapData(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal intFirstTIme As Integer, ByVal bolFullMap As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The trailer ID is sent as a Long here, while the save-coordinates operation takes
            ' the trailer ID as an Integer, so the two operations declare different types for it.
            Dim results() As Object = Me.Invoke("TrailerMovementMapData", New Object() {strAccessCode, lngTrailerID, intFirstTIme, bolFullMap, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of TrailerMovementMapData. The caller's strMessage is sent but not
        ''' updated until EndTrailerMovementMapData runs.
        ''' </summary>
        Public Function BeginTrailerMovementMapData(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal intFirstTIme As Integer, ByVal bolFullMap As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementMapData", New Object() {strAccessCode, lngTrailerID, intFirstTIme, bolFullMap, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the map table and message from the completed call, rethrowing any fault it
        ''' raised.
        ''' </summary>
        Public Function EndTrailerMovementMapData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Inventory analysis request. The SKU and location IDs travel as single strings, so any
        ''' list format inside them is left for the server to parse. The interval and timeframe IDs
        ''' are sent as Longs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnalysisInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AnalysisInventory(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngIntervalID As Long, ByVal lngTimeframeID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Nine arguments, in the exact order of the service signature, with strMessage in
            ' sixth place.
            Dim results() As Object = Me.Invoke("AnalysisInventory", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngIntervalID, lngTimeframeID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of AnalysisInventory, taking the same nine service arguments before
        ''' the callback and state.
        ''' </summary>
        Public Function BeginAnalysisInventory(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngIntervalID As Long, ByVal lngTimeframeID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AnalysisInventory", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngIntervalID, lngTimeframeID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks a completed AnalysisInventory call: the table from index 0 and the message from
        ''' index 1.
        ''' </summary>
        Public Function EndAnalysisInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no filter input besides the common access and logging fields, and returns the list
        ''' of analysis intervals as a table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnalysisIntervals", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AnalysisIntervals(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five arguments, with strMessage second, because this operation has no search
            ' parameters before it.
            Dim results() As Object = Me.Invoke("AnalysisIntervals", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of AnalysisIntervals.
        ''' </summary>
        Public Function BeginAnalysisIntervals(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AnalysisIntervals", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes AnalysisIntervals. The table is at index 0 and the message at index 1.
        ''' </summary>
        Public Function EndAnalysisIntervals(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same pattern as AnalysisIntervals, but it returns the timeframe list instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnalysisTimeframes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AnalysisTimeframes(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("AnalysisTimeframes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of AnalysisTimeframes.
        ''' </summary>
        Public Function BeginAnalysisTimeframes(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AnalysisTimeframes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes AnalysisTimeframes with the usual table-then-message order.
        ''' </summary>
        Public Function EndAnalysisTimeframes(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns location details for the IDs packed into strLocationIDs, plus the server
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnalysisLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AnalysisLocationList(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strLocationIDs is sent as a single string value, not as an array element per ID.
            Dim results() As Object = Me.Invoke("AnalysisLocationList", New Object() {strAccessCode, strLocationIDs, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of AnalysisLocationList.
        ''' </summary>
        Public Function BeginAnalysisLocationList(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AnalysisLocationList", New Object() {strAccessCode, strLocationIDs, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes AnalysisLocationList. The table is at index 0 and the message at index 1.
        ''' </summary>
        Public Function EndAnalysisLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged and sorted grid query. intStartRec and intEndRec bound the page; filterDynamic,
        ''' sortcolumn and sortdir go to the server as plain strings. The two ByRef outputs are the
        ''' total record count and the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnalysisGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AnalysisGridView(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngIntervalID As Long, ByVal lngTimeframeID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent as input as well, even though only its returned value is
            ' used afterwards.
            Dim results() As Object = Me.Invoke("AnalysisGridView", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngIntervalID, lngTimeframeID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two out parameters, the response array runs as table, then intTotalRecCount,
            ' then strMessage. For a page of rows 1 to 20 out of 135 matches, index 1 would hold
            ' 135 while the table holds 20 rows.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage moves to index 2 here, because intTotalRecCount comes before it in the
            ' signature.
            strMessage = CType(results(2),String)
            ' The table holds only the requested page, so the caller uses intTotalRecCount, not
            ' the row count, to work out how many pages there are.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of AnalysisGridView. Both ByRef values become ByVal here and come back
        ''' only through EndAnalysisGridView.
        ''' </summary>
        Public Function BeginAnalysisGridView(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngIntervalID As Long, ByVal lngTimeframeID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AnalysisGridView", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngIntervalID, lngTimeframeID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must unpack with the same layout as the blocking call: the count at index 1 and the
        ''' message at index 2. Swapping them would make CType try to turn the message text into an
        ''' Integer.
        ''' </summary>
        Public Function EndAnalysisGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The casing of the operation name must match the service exactly, because it is used both
        ''' in the SOAPAction and as the wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSTatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketSTatus(ByVal strAccessCode As String, ByVal strTicket As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Sends the ticket text and device ID. The returned table holds the status rows and
            ' strMessage holds the server's text.
            Dim results() As Object = Me.Invoke("TicketSTatus", New Object() {strAccessCode, strTicket, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of TicketSTatus, using the same operation name casing.
        ''' </summary>
        Public Function BeginTicketSTatus(ByVal strAccessCode As String, ByVal strTicket As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSTatus", New Object() {strAccessCode, strTicket, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes TicketSTatus. The table is at index 0 and the message at index 1.
        ''' </summary>
        Public Function EndTicketSTatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Stores strRTI against a ticket and device. It returns no table; only strMessage comes
        ''' back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSaveRTI(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal strRTI As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' lngTicketID and lngDeviceID are both Longs; keeping them in these positions stops
            ' the ticket and device IDs from being swapped on the server.
            Dim results() As Object = Me.Invoke("TicketSaveRTI", New Object() {strAccessCode, lngTicketID, strRTI, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, strMessage is the only response part and sits at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of TicketSaveRTI.
        ''' </summary>
        Public Function BeginTicketSaveRTI(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal strRTI As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSaveRTI", New Object() {strAccessCode, lngTicketID, strRTI, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes TicketSaveRTI. A fault raised by the save is thrown here, and a successful
        ''' call simply updates strMessage.
        ''' </summary>
        Public Sub EndTicketSaveRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Dashboard query. The start and end dates and the SKU and sub-owner IDs are all sent as
        ''' strings, so their format is left for the server to interpret. lngDurationID is a numeric
        ''' selector.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardFactory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardFactory(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strSubOwnerID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Ten arguments, with strMessage seventh. It has the same parameter list as
            ' DashboardFactorySnapshot, but the operation name decides which server method runs.
            Dim results() As Object = Me.Invoke("DashboardFactory", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strSubOwnerID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of DashboardFactory.
        ''' </summary>
        Public Function BeginDashboardFactory(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strSubOwnerID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardFactory", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strSubOwnerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes DashboardFactory. The table is at index 0 and the message at index 1.
        ''' </summary>
        Public Function EndDashboardFactory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same inputs and outputs as DashboardFactory, but it calls the snapshot operation on the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardFactorySnapshot", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardFactorySnapshot(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strSubOwnerID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the operation name differs from DashboardFactory. A copy-paste edit that left
            ' the wrong name would quietly call the other endpoint.
            Dim results() As Object = Me.Invoke("DashboardFactorySnapshot", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strSubOwnerID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of DashboardFactorySnapshot.
        ''' </summary>
        Public Function BeginDashboardFactorySnapshot(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strSubOwnerID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardFactorySnapshot", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strSubOwnerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginDashboardFactorySnapshot. Passing it an IAsyncResult
        ''' from BeginDashboardFactory would still unpack, because the response shapes match, but it
        ''' would return the other operation's data.
        ''' </summary>
        Public Function EndDashboardFactorySnapshot(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' strMessage is at index 1, after the table at index 0, as in every operation here
            ' that returns a table with a single out parameter.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Calls a remote SOAP service over HTTP to fetch location, trailer map, inventory analysis, ticket
' and dashboard data as DataTables, and to save a ticket value. Each remote operation appears
' three times: a blocking method that calls Invoke, a Begin method that starts the same request
' through BeginInvoke and returns an IAsyncResult, and an End method that takes that IAsyncResult,
' waits through EndInvoke and unpacks the reply. Both paths receive an object array whose slot 0
' holds the return value and whose later slots hold the ByRef outputs in signature order, so the
' unpacking indices depend on the parameter list. Every operation sends the access code first,
' ends with the module, page and user names, and hands back a server message through strMessage.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsFilteredByCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsFilteredByCompany(ByVal strAccessCode As String, ByVal strSearchText As String, ByVal lngCompanyID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds the SOAP metadata for the method named by the string and maps array
            ' positions onto this method's parameters, so the values must be listed in exactly the
            ' signature's order. Because strMessage is ByRef, its current value is also sent as an
            ' in/out element of the request. A SOAP fault surfaces here as a SoapException and a
            ' transport failure as a WebException, thrown before any output below is assigned.
            Dim results() As Object = Me.Invoke("LocationsFilteredByCompany", New Object() {strAccessCode, strSearchText, lngCompanyID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the message because slot 0 is reserved for the return value and
            ' strMessage is the only ByRef parameter; a reply without a message leaves strMessage
            ' as Nothing.
            strMessage = CType(results(1),String)
            ' The deserialized table is returned without checks; if the reply carries no table,
            ' CType of Nothing yields Nothing, so callers must test before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationsFilteredByCompany(ByVal strAccessCode As String, ByVal strSearchText As String, ByVal lngCompanyID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is ByVal here, so its value is only sent and the caller's variable is
            ' never updated by this call; the server's message can be read only through
            ' EndLocationsFilteredByCompany. The callback fires when the reply arrives, and
            ' asyncState rides along on the returned IAsyncResult for the caller's own use.
            Return Me.BeginInvoke("LocationsFilteredByCompany", New Object() {strAccessCode, strSearchText, lngCompanyID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationsFilteredByCompany(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the request started by BeginLocationsFilteredByCompany
            ' completes and rethrows any fault from that request. The IAsyncResult must come from
            ' that Begin method, because the indices below assume this operation's reply layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: slot 0 is the table, slot 1 the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementMapData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementMapData(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal intFirstTIme As Integer, ByVal bolFullMap As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The trailer id, intFirstTIme and bolFullMap are boxed into the object array as Long,
            ' Integer and Boolean; their positions between the access code and strMessage must
            ' match the signature, or values would be serialized under the wrong element names.
            Dim results() As Object = Me.Invoke("TrailerMovementMapData", New Object() {strAccessCode, lngTrailerID, intFirstTIme, bolFullMap, strMessage, strModuleName, strPageName, strUserName})
            ' Only strMessage is ByRef, so it is the sole output after the return value in slot 0.
            strMessage = CType(results(1),String)
            ' Returns Nothing when the reply holds no table, so callers must test before use.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerMovementMapData(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal intFirstTIme As Integer, ByVal bolFullMap As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant sends the same eight values in the same order as
            ' TrailerMovementMapData; strMessage goes out as a plain input, and the reply's copy
            ' comes back only through EndTrailerMovementMapData.
            Return Me.BeginInvoke("TrailerMovementMapData", New Object() {strAccessCode, lngTrailerID, intFirstTIme, bolFullMap, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerMovementMapData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the pending call and rethrows any failure it produced; an IAsyncResult
            ' from another operation's Begin method would break the casts below.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Copies the reply message into the caller's ByRef variable before the table is
            ' returned, so it is set even if the caller ignores the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnalysisInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AnalysisInventory(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngIntervalID As Long, ByVal lngTimeframeID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' SKU ids and location ids travel as single strings, not arrays, and are sent exactly
            ' as given with no splitting or checking on the client; the interval and timeframe ids
            ' are Long values.
            Dim results() As Object = Me.Invoke("AnalysisInventory", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngIntervalID, lngTimeframeID, strMessage, strModuleName, strPageName, strUserName})
            ' With strMessage the only ByRef parameter, the reply array is {table, message}.
            strMessage = CType(results(1),String)
            ' Nothing is returned when the server sends no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAnalysisInventory(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngIntervalID As Long, ByVal lngTimeframeID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Matches AnalysisInventory's nine arguments in order; strMessage is only an input
            ' here.
            Return Me.BeginInvoke("AnalysisInventory", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngIntervalID, lngTimeframeID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAnalysisInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the request completes and rethrows any failure from it; needs the
            ' IAsyncResult returned by BeginAnalysisInventory.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the message from slot 1, mirroring the synchronous method.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnalysisIntervals", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AnalysisIntervals(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Takes no filter besides the access code, so the request array holds just the access
            ' code, the outgoing message and the three caller-identifying names.
            Dim results() As Object = Me.Invoke("AnalysisIntervals", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the message; slot 0 is the table read below.
            strMessage = CType(results(1),String)
            ' Nothing results when the reply lacks a table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAnalysisIntervals(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five request values keep the same order as AnalysisIntervals so the async
            ' request is identical to the blocking one.
            Return Me.BeginInvoke("AnalysisIntervals", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAnalysisIntervals(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The IAsyncResult must come from BeginAnalysisIntervals; EndInvoke waits for it and
            ' rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Writes the returned message back through the ByRef argument.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnalysisTimeframes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AnalysisTimeframes(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same parameter shape as AnalysisIntervals; only the operation name string differs,
            ' so changing that string is all it takes to send this request to the other operation.
            Dim results() As Object = Me.Invoke("AnalysisTimeframes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message comes from slot 1, following the table in slot 0.
            strMessage = CType(results(1),String)
            ' Nothing is returned when the reply contains no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAnalysisTimeframes(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the AnalysisTimeframes request without blocking; strMessage is sent but not
            ' updated here.
            Return Me.BeginInvoke("AnalysisTimeframes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAnalysisTimeframes(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for completion of a BeginAnalysisTimeframes call and rethrows any error raised
            ' during it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 again holds the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnalysisLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AnalysisLocationList(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The location ids are one string sent unchanged, positioned right after the access
            ' code.
            Dim results() As Object = Me.Invoke("AnalysisLocationList", New Object() {strAccessCode, strLocationIDs, strMessage, strModuleName, strPageName, strUserName})
            ' Only one ByRef output, so the reply array has the table at 0 and the message at 1.
            strMessage = CType(results(1),String)
            ' Returns Nothing if the server sends back no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAnalysisLocationList(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same six values as AnalysisLocationList; the reply message arrives only
            ' through EndAnalysisLocationList.
            Return Me.BeginInvoke("AnalysisLocationList", New Object() {strAccessCode, strLocationIDs, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAnalysisLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks on the pending request from BeginAnalysisLocationList and rethrows any fault
            ' it hit.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Assigns the returned message to the caller's variable.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AnalysisGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AnalysisGridView(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngIntervalID As Long, ByVal lngTimeframeID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Two ByRef parameters, intTotalRecCount and strMessage, are sent with their current
            ' values and returned by the server, alongside the paging bounds intStartRec and
            ' intEndRec and the filter and sort strings, all passed through unchanged.
            Dim results() As Object = Me.Invoke("AnalysisGridView", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngIntervalID, lngTimeframeID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' ByRef outputs follow the return value in signature order: intTotalRecCount is the
            ' 11th parameter and strMessage the 12th, so the reply array is {table, count,
            ' message}. A missing count becomes 0, since CType of Nothing to Integer yields 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message sits in slot 2, not 1, because the count comes first; reordering the
            ' ByRef parameters would require swapping these indices.
            strMessage = CType(results(2),String)
            ' Nothing is returned when the reply has no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAnalysisGridView(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngIntervalID As Long, ByVal lngTimeframeID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are ByVal here, so their values are sent but the
            ' caller's variables stay unchanged until EndAnalysisGridView is called.
            Return Me.BeginInvoke("AnalysisGridView", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngIntervalID, lngTimeframeID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAnalysisGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the request started by BeginAnalysisGridView and rethrows any failure; an
            ' IAsyncResult from an operation with one output would fail at slot 2.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking call, slot 1 holds the total record count, and Nothing converts
            ' to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 holds the message because the count comes before it in signature order.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSTatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketSTatus(ByVal strAccessCode As String, ByVal strTicket As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The operation name string must keep this method's exact spelling, including its
            ' unusual capitalization, because Invoke uses it to find this method's SOAP metadata.
            ' The ticket is passed as a string and the device id as a Long.
            Dim results() As Object = Me.Invoke("TicketSTatus", New Object() {strAccessCode, strTicket, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the only ByRef output, so it occupies slot 1.
            strMessage = CType(results(1),String)
            ' Returns Nothing when the server sends no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTicketSTatus(ByVal strAccessCode As String, ByVal strTicket As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same seven values as TicketSTatus, with the same capitalized operation
            ' name.
            Return Me.BeginInvoke("TicketSTatus", New Object() {strAccessCode, strTicket, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTicketSTatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the BeginTicketSTatus request finishes and rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Copies the returned message into the caller's ByRef argument.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSaveRTI(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal strRTI As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Because this is a Sub with no return value, the reply array has no table slot, and
            ' strMessage, the only output, sits at index 0.
            Dim results() As Object = Me.Invoke("TicketSaveRTI", New Object() {strAccessCode, lngTicketID, strRTI, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' Index 0 here, not 1; turning this into a Function would shift the message to slot 1.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketSaveRTI(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal strRTI As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the save without waiting; any error or message from the server appears only
            ' when EndTicketSaveRTI is called.
            Return Me.BeginInvoke("TicketSaveRTI", New Object() {strAccessCode, lngTicketID, strRTI, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketSaveRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The save's outcome, including any fault, is known only once EndInvoke returns;
            ' passing an IAsyncResult from a table-returning operation would put a DataTable in
            ' slot 0 and make the cast below throw.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the message because the operation returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardFactory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardFactory(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strSubOwnerID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Start and end dates, the SKU id and the sub-owner id all travel as strings sent
            ' without parsing or validation on the client, so their format is whatever the caller
            ' supplies.
            Dim results() As Object = Me.Invoke("DashboardFactory", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strSubOwnerID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the sole ByRef output, read from slot 1.
            strMessage = CType(results(1),String)
            ' Returns Nothing when no table is in the reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardFactory(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strSubOwnerID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same ten values as DashboardFactory in the same order.
            Return Me.BeginInvoke("DashboardFactory", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strSubOwnerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardFactory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the request started by BeginDashboardFactory and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Assigns the returned message to the caller's ByRef argument.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardFactorySnapshot", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardFactorySnapshot(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strSubOwnerID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Shares DashboardFactory's exact parameter list; only the operation name string
            ' decides which remote operation receives the identical data.
            Dim results() As Object = Me.Invoke("DashboardFactorySnapshot", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strSubOwnerID, strMessage, strModuleName, strPageName, strUserName})
            ' Same reply layout as DashboardFactory: table in slot 0, message in slot 1.
            strMessage = CType(results(1),String)
            ' Nothing is returned when the reply holds no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardFactorySnapshot(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strSubOwnerID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors DashboardFactorySnapshot's arguments; strMessage is sent as input only.
            Return Me.BeginInvoke("DashboardFactorySnapshot", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strSubOwnerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardFactorySnapshot(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Needs the IAsyncResult from BeginDashboardFactorySnapshot; blocks until it completes
            ' and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the message from slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardDealer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardDealer(ByVal strAccessCode As String, ByVal strSKUID As String, ByVal strLocationID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The SKU and location ids go out as strings, after the access code and before the
            ' outgoing message.
            Dim results() As Object = Me.Invoke("DashboardDealer", New Object() {strAccessCode, strSKUID, strLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Single ByRef output, so the message is in slot 1.
            strMessage = CType(results(1),String)
            ' Returns Nothing if the server sends no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardDealer(ByVal strAccessCode As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts DashboardDealer asynchronously with the same seven values.
            Return Me.BeginInvoke("DashboardDealer", New Object() {strAccessCode, strSKUID, strLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardDealer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks on the pending BeginDashboardDealer request and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Hands the returned message back through the ByRef argument.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardDealerPercentage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardDealerPercentage(ByVal strAccessCode As String, ByVal strSKUID As String, ByVal strLocationID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same parameters as DashboardDealer; only the operation name differs.
            Dim results() As Object = Me.Invoke("DashboardDealerPercentage", New Object() {strAccessCode, strSKUID, strLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Message in slot 1, after the table.
            strMessage = CType(results(1),String)
            ' Nothing results when the reply has no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardDealerPercentage(ByVal strAccessCode As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends DashboardDealerPercentage's values in signature order; the reply message comes
            ' back only through the End method.
            Return Me.BeginInvoke("DashboardDealerPercentage", New Object() {strAccessCode, strSKUID, strLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardDealerPercentage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the BeginDashboardDealerPercentage request and rethrows any error raised
            ' during it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Copies the server message to the caller.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardDealerGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardDealerGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strName As String, ByVal strCategory As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Paging bounds, filter and sort strings come before the SKU, location, name and
            ' category filters, and the two ByRef values, intTotalRecCount then strMessage, follow
            ' them; this order must match the signature exactly.
            Dim results() As Object = Me.Invoke("DashboardDealerGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strSKUID, strLocationID, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' As in AnalysisGridView, the reply array is {table, count, message}: the count is the
            ' first ByRef parameter, so it takes slot 1, and an absent value converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 holds the message; swapping the order of the two ByRef parameters would
            ' require swapping these indices.
            strMessage = CType(results(2),String)
            ' Returns Nothing when no table comes back.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardDealerGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strName As String, ByVal strCategory As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The count and message are sent as ByVal inputs; their updated values reach the
            ' caller only through EndDashboardDealerGrid.
            Return Me.BeginInvoke("DashboardDealerGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strSKUID, strLocationID, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardDealerGrid(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the BeginDashboardDealerGrid request completes and rethrows any fault;
            ' an IAsyncResult from a one-output operation would fail on slot 2.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the total record count, which becomes 0 if the reply omits it.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 is the message, following the count.
            strMessage = CType(results(2),String)
            ' Returns the page's table, or Nothing if none was sent.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

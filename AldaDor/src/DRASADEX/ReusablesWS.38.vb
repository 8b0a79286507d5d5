' Calls remote SOAP operations that return location, scan, production and shipping data as
' DataTables, and that save or delete SKU contract-location links. Each operation comes in three
' forms. The synchronous method packs its arguments into an object array, passes it to the
' inherited Invoke, and unpacks the returned array: the return value at index 0, then each ByRef
' parameter in declared order. The Begin method sends the same array through BeginInvoke and
' returns at once. The matching End method must later receive that IAsyncResult to collect the
' return value and outputs. Every call uses the endpoint, timeout and credentials held in the
' inherited SoapHttpClientProtocol properties.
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
        ''' The attribute binds this method to its SOAP action and its request and response
        ''' namespaces. Wrapped literal style means the request body is one element named after the
        ''' operation, with one child element per parameter, built from this method's declared
        ''' signature. Renaming or reordering parameters here changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActionByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActionByLocation(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationID As String, ByVal strAction As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' Invoke matches this array to the declared parameters by position, so its order must
            ' follow the signature exactly. The ByRef intTotalRows and strMessage are sent with
            ' their current values, because SOAP treats them as in/out. A SOAP fault or transport
            ' error surfaces as an exception here, and the caller's ByRef arguments then stay
            ' unchanged.
            Dim results() As Object = Me.Invoke("ActionByLocation", New Object() {strAccessCode, intStartRec, intEndRec, strLocationID, strAction, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            ' The response array holds the DataTable at index 0 and the outputs after it in
            ' parameter order. For example, a response of {table, 120, "OK"} sets intTotalRows to
            ' 120 and strMessage to "OK". A Nothing element converts to 0 here.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' CType throws InvalidCastException if index 0 holds something other than a DataTable.
            ' A Nothing element simply returns Nothing, so callers should check before reading
            ' rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' In the async form, intTotalRows and strMessage are ByVal because nothing can be written
        ''' back before the call completes. Their values are only sent; read the outputs through
        ''' EndActionByLocation.
        ''' </summary>
        Public Function BeginActionByLocation(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationID As String, ByVal strAction As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke reuses the metadata of the attributed ActionByLocation, so this array
            ' must keep that method's parameter order. The callback runs on completion, and
            ' asyncState comes back through IAsyncResult.AsyncState.
            Return Me.BeginInvoke("ActionByLocation", New Object() {strAccessCode, intStartRec, intEndRec, strLocationID, strAction, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult returned by BeginActionByLocation. The outputs and return value
        ''' unpack at the same indexes as in the synchronous call.
        ''' </summary>
        Public Function EndActionByLocation(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the response arrives if it has not yet, and rethrows any
            ' fault or transport error raised by the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same binding pattern as ActionByLocation, but location and SKU are Integers and
        ''' filterDynamic comes before the ByRef outputs rather than at the end.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScanSummaryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScanSummaryDetail(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' The positional order differs from ActionByLocation because filterDynamic sits before
            ' intTotalRows. Copying an argument list between these two wrappers would misalign
            ' every later parameter without a compile error.
            Dim results() As Object = Me.Invoke("ScanSummaryDetail", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, intSKUID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strUsername, strPageName})
            ' Index 1 is the total row count and index 2 the message, as in ActionByLocation; a
            ' Nothing count converts to 0.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This array must mirror ScanSummaryDetail's parameter order, including filterDynamic
        ''' before intTotalRows. The output parameters are only sent here.
        ''' </summary>
        Public Function BeginScanSummaryDetail(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ScanSummaryDetail", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, intSKUID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the result started by BeginScanSummaryDetail. It blocks until the response
        ''' arrives and writes the count and message back through the ByRef parameters.
        ''' </summary>
        Public Function EndScanSummaryDetail(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes strLocationIDs as one string and an Integer presentation type. The outputs are
        ''' intTotalRows and strMessage at indexes 1 and 2, as in the other paged calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductionSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductionSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationIDs As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal intPresentationTypeID As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' intPresentationTypeID sits between the dates and the sort arguments, and
            ' filterDynamic is last, matching the declared signature.
            Dim results() As Object = Me.Invoke("ProductionSummary", New Object() {strAccessCode, intStartRec, intEndRec, strLocationIDs, strStartDate, strEndDate, intPresentationTypeID, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The async form sends the same fifteen values in the same order. intTotalRows and
        ''' strMessage go out by value and come back only through EndProductionSummary.
        ''' </summary>
        Public Function BeginProductionSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationIDs As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal intPresentationTypeID As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ProductionSummary", New Object() {strAccessCode, intStartRec, intEndRec, strLocationIDs, strStartDate, strEndDate, intPresentationTypeID, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the count at index 1 and the message at index 2, then returns the table at index
        ''' 0.
        ''' </summary>
        Public Function EndProductionSummary(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Differs from the other paged calls in three ways: the count output is named
        ''' intTotalRecCount, the location IDs are Long, and strPageName comes before strUserName,
        ''' the reverse of the earlier calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductionSummaryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductionSummaryDetail(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal lngLocationID As Long, ByVal strTimeFrame As String, ByVal strPresentationTypeID As String, ByVal lngAtLocation As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Both trailing strings are positional, so swapping the page and user name values at a
            ' call site would put each in the other's element without any compile error.
            Dim results() As Object = Me.Invoke("ProductionSummaryDetail", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, lngLocationID, strTimeFrame, strPresentationTypeID, lngAtLocation, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This array must keep the sync method's order, with strPageName before strUserName. The
        ''' count and message are only sent here.
        ''' </summary>
        Public Function BeginProductionSummaryDetail(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal lngLocationID As Long, ByVal strTimeFrame As String, ByVal strPresentationTypeID As String, ByVal lngAtLocation As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ProductionSummaryDetail", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, lngLocationID, strTimeFrame, strPresentationTypeID, lngAtLocation, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the count to intTotalRecCount and the message to strMessage, then returns the
        ''' table.
        ''' </summary>
        Public Function EndProductionSummaryDetail(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is a lookup with no paging, sorting or filtering. Only strMessage is an output, so
        ''' the response array has two elements. GetServiceMethod and GetShipMethod share this exact
        ''' shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReceiveMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReceiveMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent as an input as well as received, because it is ByRef on the
            ' signature.
            Dim results() As Object = Me.Invoke("GetReceiveMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the message. For example, {table, "OK"} sets strMessage to "OK" and
            ' returns the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The async form sends strMessage by value and returns immediately; the message comes back
        ''' only through EndGetReceiveMethod.
        ''' </summary>
        Public Function BeginGetReceiveMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetReceiveMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 1 and returns the table at index 0.
        ''' </summary>
        Public Function EndGetReceiveMethod(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same request and response shape as GetReceiveMethod, differing only in the
        ''' operation. The Invoke name string must equal this method's name, because Invoke finds
        ''' the attributed method by that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetServiceMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServiceMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetServiceMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors GetServiceMethod's parameter order, and the message is only sent.
        ''' </summary>
        Public Function BeginGetServiceMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetServiceMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 1 and returns the table at index 0.
        ''' </summary>
        Public Function EndGetServiceMethod(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same shape as GetReceiveMethod: location ID in, a DataTable out, and the message
        ''' as the only ByRef output.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetShipMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShipMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetShipMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginGetShipMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetShipMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndGetShipMethod(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean rather than a table. Index 0 holds that flag and index 1 the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUContractLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' The identifier types are mixed: three Integers and a Long warehouse ID, each
            ' serialized with its declared type, so changing a type here changes the request.
            Dim results() As Object = Me.Invoke("SKUContractLocationSave", New Object() {strAccessCode, intContractLocationID, intSKUID, intLocationID, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' CType on a Nothing element yields False, so a missing flag reads the same as a false
            ' result.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The async form keeps the sync parameter order; strMessage is sent by value and read back
        ''' through EndSKUContractLocationSave.
        ''' </summary>
        Public Function BeginSKUContractLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUContractLocationSave", New Object() {strAccessCode, intContractLocationID, intSKUID, intLocationID, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 1 before returning the flag at index 0.
        ''' </summary>
        Public Function EndSKUContractLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This variant takes no access code or module, page and user strings. objSystemAuditModel
        ''' is its only in/out argument, and it travels in the request and the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationSave_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUContractLocationSave_WithLog(ByVal intContractLocationID As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal lngWarehouseID As Long, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            ' objSystemAuditModel is serialized into the request, and a newly deserialized
            ' instance comes back at index 1.
            Dim results() As Object = Me.Invoke("SKUContractLocationSave_WithLog", New Object() {intContractLocationID, intSKUID, intLocationID, lngWarehouseID, objSystemAuditModel})
            ' This replaces the caller's reference. Other variables still pointing at the original
            ' object do not see the values returned by the server.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The audit model is sent by value here; the returned instance is available only through
        ''' EndSKUContractLocationSave_WithLog.
        ''' </summary>
        Public Function BeginSKUContractLocationSave_WithLog(ByVal intContractLocationID As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal lngWarehouseID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUContractLocationSave_WithLog", New Object() {intContractLocationID, intSKUID, intLocationID, lngWarehouseID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Assigns the deserialized audit model at index 1 to the caller's variable, then returns
        ''' the flag at index 0.
        ''' </summary>
        Public Function EndSKUContractLocationSave_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This is a Sub, so there is no return value, and the response array starts with the
        ''' output parameter. The IDs are Long here, while the save call uses Integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUContractLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage goes out with its current value along with the two IDs and the three
            ' logging strings.
            Dim results() As Object = Me.Invoke("SKUContractLocationDelete", New Object() {strAccessCode, lngContractLocationID, lngSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 0, not 1, because the operation returns nothing. For
            ' example, a response of {"Deleted"} sets strMessage to "Deleted".
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The async form keeps the sync order; the message is only sent, and its reply comes back
        ''' through EndSKUContractLocationDelete.
        ''' </summary>
        Public Function BeginSKUContractLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUContractLocationDelete", New Object() {strAccessCode, lngContractLocationID, lngSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until completion, then reads the message at index 0, since the operation has no
        ''' return value.
        ''' </summary>
        Public Sub EndSKUContractLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Works like SKUContractLocationDelete without the strings; the audit model is the only
        ''' in/out value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUContractLocationDelete_WithLog(ByVal lngContractLocationID As Long, ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel)
            ' The audit model is the last element, after both Long IDs, matching the declared
            ' order.
            Dim results() As Object = Me.Invoke("SKUContractLocationDelete_WithLog", New Object() {lngContractLocationID, lngSKUID, objSystemAuditModel})
            ' Index 0 holds the returned audit model because the Sub has no return value. The
            ' caller's reference is replaced with the deserialized instance.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The audit model is sent by value, so the server's version is seen only after
        ''' EndSKUContractLocationDelete_WithLog.
        ''' </summary>
        Public Function BeginSKUContractLocationDelete_WithLog(ByVal lngContractLocationID As Long, ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUContractLocationDelete_WithLog", New Object() {lngContractLocationID, lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the returned audit model at index 0 into the caller's variable.
        ''' </summary>
        Public Sub EndSKUContractLocationDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' A device-scoped lookup that takes location and device IDs. It has no page name
        ''' parameter, and its message comes back at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsOnContract", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsOnContract(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six values in declared order; unlike LocationsAllowedShip, strPageName is absent.
            Dim results() As Object = Me.Invoke("SKUsOnContract", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The message is sent by value; read the reply through EndSKUsOnContract.
        ''' </summary>
        Public Function BeginSKUsOnContract(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsOnContract", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 1 and returns the table at index 0.
        ''' </summary>
        Public Function EndSKUsOnContract(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same leading arguments as SKUsOnContract, with strPageName added at the end
        ''' after strUserName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsAllowedShip", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsAllowedShip(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' strPageName is the last element, so the array order must match the signature's
            ' user-then-page sequence.
            Dim results() As Object = Me.Invoke("LocationsAllowedShip", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Keeps the sync order, including the trailing strPageName; strMessage is only sent.
        ''' </summary>
        Public Function BeginLocationsAllowedShip(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsAllowedShip", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from BeginLocationsAllowedShip; the call blocks until the response
        ''' is available.
        ''' </summary>
        Public Function EndLocationsAllowedShip(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message sits at index 1, after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

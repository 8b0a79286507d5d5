' Makes client-side SOAP calls, built on SoapHttpClientProtocol, to a remote service for
' production summaries, receive, service and ship methods, SKU contract locations and allowed
' locations. Each operation appears in three forms. The synchronous method packs its arguments
' into an object array, calls Invoke and unpacks the reply. The Begin method starts the same call
' through BeginInvoke, and the End method collects the reply with EndInvoke. Every reply array
' puts the operation's return value first, when there is one, then the ByRef values in declaration
' order, and all the unpacking code relies on that layout.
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
        ''' Document/literal, wrapped style: the arguments travel as child elements of one wrapper
        ''' element named after the operation, and each element takes its name from the parameter
        ''' name, so renaming a parameter here changes the request the service receives. The Begin
        ''' and End pair below carries no attribute of its own; BeginInvoke finds this method by the
        ''' operation name passed to it and reuses these settings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductionSummaryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductionSummaryDetail(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal lngLocationID As Long, ByVal strTimeFrame As String, ByVal strPresentationTypeID As String, ByVal lngAtLocation As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order must match the declared parameter order, because Invoke pairs
            ' elements with parameters by position. The ByRef intTotalRecCount and strMessage are
            ' sent with their current values as well as read back from the reply.
            Dim results() As Object = Me.Invoke("ProductionSummaryDetail", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, lngLocationID, strTimeFrame, strPresentationTypeID, lngAtLocation, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With a return value plus two ByRef parameters, the reply array is {table, total
            ' count, message}: the return value sits at index 0 and the ByRef values follow at 1
            ' and 2. For example, if the reply carries 250 at index 1, intTotalRecCount becomes
            ' 250 no matter how many rows the table at index 0 holds; a Nothing element casts to
            ' 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' CType here is only a cast, so if the element at index 0 is Nothing the caller
            ' receives Nothing rather than an empty table and must test for it before reading
            ' rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking the caller. intTotalRecCount and strMessage
        ''' are ByVal here because they are only sent; their reply values arrive through
        ''' EndProductionSummaryDetail. callback runs when the reply is ready, and asyncState is
        ''' handed back on the IAsyncResult.
        ''' </summary>
        Public Function BeginProductionSummaryDetail(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal lngLocationID As Long, ByVal strTimeFrame As String, ByVal strPresentationTypeID As String, ByVal lngAtLocation As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ProductionSummaryDetail", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, lngLocationID, strTimeFrame, strPresentationTypeID, lngAtLocation, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult that BeginProductionSummaryDetail returned on this same
        ''' instance. EndInvoke waits if the call is still running and rethrows any failure raised
        ''' by the call. The unpacking mirrors the synchronous method: table at 0, total count at 1,
        ''' message at 2.
        ''' </summary>
        Public Function EndProductionSummaryDetail(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same wire settings as above. The request holds six elements in declared order, and only
        ''' strMessage comes back alongside the table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReceiveMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReceiveMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' With only one ByRef value, the reply array is {table, message}, so the message is
            ' read from index 1 and the table from 0.
            Dim results() As Object = Me.Invoke("GetReceiveMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here because it is only sent; read its reply value through
        ''' EndGetReceiveMethod.
        ''' </summary>
        Public Function BeginGetReceiveMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetReceiveMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginGetReceiveMethod and unpacks the same two-element layout as
        ''' GetReceiveMethod.
        ''' </summary>
        Public Function EndGetReceiveMethod(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Matches GetReceiveMethod in parameters and reply layout. Only the operation name
        ''' differs, so the name string passed to Invoke is the sole thing that tells the two calls
        ''' apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetServiceMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServiceMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetServiceMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of GetServiceMethod; finish it with EndGetServiceMethod to get the
        ''' table and message.
        ''' </summary>
        Public Function BeginGetServiceMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetServiceMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndGetServiceMethod(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same parameters and {table, message} reply layout as GetReceiveMethod and
        ''' GetServiceMethod, sent under its own operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetShipMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShipMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetShipMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only sends strMessage; EndGetShipMethod returns the reply value.
        ''' </summary>
        Public Function BeginGetShipMethod(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetShipMethod", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndGetShipMethod(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean instead of a table, so the reply array is {Boolean, message}.
        ''' intLocationID is Integer while lngWarehouseID is Long, and these types decide how the
        ''' values are written into the request, so they must keep matching the service's
        ''' declaration.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUContractLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            Dim results() As Object = Me.Invoke("SKUContractLocationSave", New Object() {strAccessCode, intContractLocationID, intSKUID, intLocationID, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' If the element at index 0 is Nothing, CType yields False, so a missing result cannot
            ' be told apart from an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' strMessage is only sent from here; EndSKUContractLocationSave delivers its reply value.
        ''' </summary>
        Public Function BeginSKUContractLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUContractLocationSave", New Object() {strAccessCode, intContractLocationID, intSKUID, intLocationID, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSKUContractLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The logged variant sends no access code or module, page and user strings. It sends a
        ''' SystemAuditModel instead, which travels in both directions as a serialized object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationSave_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUContractLocationSave_WithLog(ByVal intContractLocationID As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal lngWarehouseID As Long, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            ' The audit model goes last in the array, matching its place as the fifth parameter.
            Dim results() As Object = Me.Invoke("SKUContractLocationSave_WithLog", New Object() {intContractLocationID, intSKUID, intLocationID, lngWarehouseID, objSystemAuditModel})
            ' The caller's variable is reassigned to the object at index 1 of the reply, so read
            ' audit results from that variable after the call.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The audit model is ByVal here because it is only sent; the object the service returns is
        ''' delivered by EndSKUContractLocationSave_WithLog.
        ''' </summary>
        Public Function BeginSKUContractLocationSave_WithLog(ByVal intContractLocationID As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal lngWarehouseID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUContractLocationSave_WithLog", New Object() {intContractLocationID, intSKUID, intLocationID, lngWarehouseID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks {Boolean, audit model} the same way as the synchronous call.
        ''' </summary>
        Public Function EndSKUContractLocationSave_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' A Sub, so the operation returns no value and the reply reserves no slot for one. The IDs
        ''' here are Long, while SKUContractLocationSave takes Integer ones, and each type shapes
        ''' its own request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUContractLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("SKUContractLocationDelete", New Object() {strAccessCode, lngContractLocationID, lngSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the only ByRef parameter, strMessage, is at index 0 rather
            ' than 1. Reading index 1, as the functions above do, would run past the end of a
            ' one-element array.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is only sent; EndSKUContractLocationDelete reads its reply value.
        ''' </summary>
        Public Function BeginSKUContractLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUContractLocationDelete", New Object() {strAccessCode, lngContractLocationID, lngSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads strMessage from index 0 for the same reason as the synchronous Sub.
        ''' </summary>
        Public Sub EndSKUContractLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Combines the two patterns above: no return value, plus an audit model in place of the
        ''' access and naming strings. The reply therefore holds only the audit model.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUContractLocationDelete_WithLog(ByVal lngContractLocationID As Long, ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.Invoke("SKUContractLocationDelete_WithLog", New Object() {lngContractLocationID, lngSKUID, objSystemAuditModel})
            ' Index 0 because no return value comes ahead of the audit model.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        Public Function BeginSKUContractLocationDelete_WithLog(ByVal lngContractLocationID As Long, ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUContractLocationDelete_WithLog", New Object() {lngContractLocationID, lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginSKUContractLocationDelete_WithLog and reads the returned audit model
        ''' from index 0.
        ''' </summary>
        Public Sub EndSKUContractLocationDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Takes a device ID besides the location and, unlike most calls here, no page name. The
        ''' request therefore has six elements, and the reply is {table, message}.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsOnContract", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsOnContract(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUsOnContract", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only sends strMessage; EndSKUsOnContract returns the table and the reply message.
        ''' </summary>
        Public Function BeginSKUsOnContract(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsOnContract", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSKUsOnContract(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strUserName comes before strPageName here, the reverse of the GetReceiveMethod family.
        ''' Callers passing arguments by position must follow this order, or the user and page
        ''' strings are swapped in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsAllowedShip", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsAllowedShip(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LocationsAllowedShip", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same argument order as LocationsAllowedShip, user name before page name.
        ''' </summary>
        Public Function BeginLocationsAllowedShip(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsAllowedShip", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndLocationsAllowedShip(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors LocationsAllowedShip in parameters, order and {table, message} reply layout,
        ''' under the receive operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsAllowedReceive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsAllowedReceive(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LocationsAllowedReceive", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same seven values in the same order as LocationsAllowedReceive; finish it with
        ''' EndLocationsAllowedReceive.
        ''' </summary>
        Public Function BeginLocationsAllowedReceive(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsAllowedReceive", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndLocationsAllowedReceive(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same as LocationsAllowedReceive without the page name, giving six request elements; the
        ''' reply is still {table, message}.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsAllowedReceiveToteGroupingOnly", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsAllowedReceiveToteGroupingOnly(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LocationsAllowedReceiveToteGroupingOnly", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginLocationsAllowedReceiveToteGroupingOnly(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsAllowedReceiveToteGroupingOnly", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndLocationsAllowedReceiveToteGroupingOnly(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ship counterpart of LocationsAllowedReceiveToteGroupingOnly, with identical
        ''' parameters and reply layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsAllowedShipToteGroupingOnly", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsAllowedShipToteGroupingOnly(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LocationsAllowedShipToteGroupingOnly", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only sends strMessage; EndLocationsAllowedShipToteGroupingOnly returns the table and the
        ''' reply message.
        ''' </summary>
        Public Function BeginLocationsAllowedShipToteGroupingOnly(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsAllowedShipToteGroupingOnly", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndLocationsAllowedShipToteGroupingOnly(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A paged query like ProductionSummaryDetail, but the count comes back as intTotalRows.
        ''' strUsername has a lower-case n, and since parameter names become element names in the
        ''' request, that spelling is part of what the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRTIsByInventorySKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRTIsByInventorySKU(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' intTotalRows and strMessage are sent ninth and tenth, between the sort direction and
            ' the module name, following declaration order.
            Dim results() As Object = Me.Invoke("LocationRTIsByInventorySKU", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, intLocationID, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName})
            ' The reply layout is {table, total rows, message}, the same as
            ' ProductionSummaryDetail.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRows and strMessage are only sent; EndLocationRTIsByInventorySKU returns their
        ''' reply values.
        ''' </summary>
        Public Function BeginLocationRTIsByInventorySKU(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRTIsByInventorySKU", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, intLocationID, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks table at 0, total rows at 1 and message at 2, as the synchronous call does.
        ''' </summary>
        Public Function EndLocationRTIsByInventorySKU(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

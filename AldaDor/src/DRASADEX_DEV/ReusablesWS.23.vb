' Exposes a SOAP client for chart, statistics, dashboard and project operations, with most
' operations offered both as a blocking call and as a Begin/End asynchronous pair. Each method
' puts its arguments into an object array in parameter order and passes it to the inherited
' Invoke, BeginInvoke or EndInvoke. Those methods send a document/literal wrapped request and
' return the reply as an array: element 0 is the return value and the following elements are the
' ByRef values, in the order they are declared. Two calling styles appear. One style sends a
' SystemAuditModel by reference and gets it back. The other sends an access code with module, page
' and user names, and gets a message string back. To collect the results of a Begin call, pass its
' IAsyncResult to the matching End method on the same proxy instance.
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
        ''' The SOAP action URI and both namespaces must match the service's contract exactly. With
        ''' the Wrapped style, the arguments become child elements of a single element named after
        ''' the operation. With Literal use, they are serialized by their XML schema types rather
        ''' than by SOAP encoding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_StatsChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_StatsChart(ByVal lngDurationID As Long, ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Invoke finds this method's serialization metadata by the name string, so the string
            ' must stay identical to the VB method name. The array must follow the parameter
            ' order, because that order decides which request element each value fills. The audit
            ' model is sent as input and is also read back. A SOAP fault from the service surfaces
            ' here as an exception.
            Dim results() As Object = Me.Invoke("SKUs_StatsChart", New Object() {lngDurationID, lngSKUID, objSystemAuditModel})
            ' Element 1 is the audit model as the service returned it. Assigning it to the ByRef
            ' parameter replaces the caller's reference with the deserialized reply object, so the
            ' service's changes reach the caller through this variable.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' Element 0 is the operation's return value. CType on a null element yields Nothing,
            ' so an empty result reaches the caller as Nothing rather than as an exception.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The audit model is taken ByVal here because no reply exists yet; the updated model can
        ''' only be obtained through EndSKUs_StatsChart. If a callback is given, it runs when the
        ''' call completes, and asyncState travels on the returned IAsyncResult for the callback to
        ''' read.
        ''' </summary>
        Public Function BeginSKUs_StatsChart(ByVal lngDurationID As Long, ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must have the same order and count as in SKUs_StatsChart, because
            ' both calls use the same operation metadata.
            Return Me.BeginInvoke("SKUs_StatsChart", New Object() {lngDurationID, lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult returned by BeginSKUs_StatsChart on this same proxy. EndInvoke
        ''' blocks until that call finishes and rethrows any fault raised during it.
        ''' </summary>
        Public Function EndSKUs_StatsChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The returned array has the same layout as the synchronous reply, with the table
            ' first and the audit model second.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This assignment is the only way the asynchronous caller receives the service's
            ' version of the audit model.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same exchange shape as SKUs_StatsChart, but with a single SKU id and no duration.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ActiveRTIByLocationChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ActiveRTIByLocationChart(ByVal intSKUID As Integer, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Two input elements go out; the reply brings back two elements, the table and the
            ' audit model.
            Dim results() As Object = Me.Invoke("SKUs_ActiveRTIByLocationChart", New Object() {intSKUID, objSystemAuditModel})
            ' Overwrites the caller's reference with the audit model returned by the service.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same call without blocking. The updated audit model comes back only through
        ''' EndSKUs_ActiveRTIByLocationChart.
        ''' </summary>
        Public Function BeginSKUs_ActiveRTIByLocationChart(ByVal intSKUID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ActiveRTIByLocationChart", New Object() {intSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Requires the IAsyncResult from BeginSKUs_ActiveRTIByLocationChart; any fault from the
        ''' call is rethrown here.
        ''' </summary>
        Public Function EndSKUs_ActiveRTIByLocationChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same request and reply layout as SKUs_ActiveRTIByLocationChart: an Integer SKU id plus a
        ''' round-tripped audit model.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsAgingChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsAgingChart(ByVal intSKUID As Integer, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The operation name string and the method name must stay identical for Invoke to find
            ' the metadata.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsAgingChart", New Object() {intSKUID, objSystemAuditModel})
            ' Index 1 holds the audit model because it is the only ByRef parameter; index 0 is
            ' always the return value.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of SKUs_AllRTIsAgingChart. The audit model is sent as it stands when
        ''' this call is made.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsAgingChart(ByVal intSKUID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsAgingChart", New Object() {intSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the table and the returned audit model; pass the result object from
        ''' BeginSKUs_AllRTIsAgingChart.
        ''' </summary>
        Public Function EndSKUs_AllRTIsAgingChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same two-argument contract as the other Integer SKU chart calls, with the audit model
        ''' sent and returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsByWorldLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsByWorldLocation(ByVal intSKUID As Integer, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The request array order (id, then model) matches the signature order that Invoke
            ' relies on.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsByWorldLocation", New Object() {intSKUID, objSystemAuditModel})
            ' The caller's audit model variable now points to the object the service sent back.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; completion is observed through the callback or by calling
        ''' EndSKUs_AllRTIsByWorldLocation.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsByWorldLocation(ByVal intSKUID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsByWorldLocation", New Object() {intSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the world-location call completes, then unpacks the table and the audit
        ''' model.
        ''' </summary>
        Public Function EndSKUs_AllRTIsByWorldLocation(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Integer SKU id plus a round-tripped audit model, in the same layout as the other per-SKU
        ''' chart operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsByFlagTypeChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsByFlagTypeChart(ByVal intSKUID As Integer, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Invoke raises an exception on a SOAP fault, so the assignments below run only after
            ' a successful reply.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsByFlagTypeChart", New Object() {intSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin variant; the audit model is passed ByVal and its updated form is returned only by
        ''' the End method.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsByFlagTypeChart(ByVal intSKUID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsByFlagTypeChart", New Object() {intSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from BeginSKUs_AllRTIsByFlagTypeChart to this method.
        ''' </summary>
        Public Function EndSKUs_AllRTIsByFlagTypeChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The SKU id is Long here, serialized as a schema long, unlike the Integer ids of the
        ''' neighbouring chart calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsLostAndFoundChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsLostAndFoundChart(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Sends the Long id and the audit model in signature order.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsLostAndFoundChart", New Object() {lngSKUID, objSystemAuditModel})
            ' Replaces the caller's audit model with the service's returned copy.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start with the same Long id and audit model as the blocking call.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsLostAndFoundChart(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsLostAndFoundChart", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks element 0 as the table and element 1 as the audit model, exactly as the blocking
        ''' call does.
        ''' </summary>
        Public Function EndSKUs_AllRTIsLostAndFoundChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Long SKU id with a round-tripped audit model; the reply is a single DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_CyclesChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_CyclesChart(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The request array order (id, then model) must match the method's parameter order.
            Dim results() As Object = Me.Invoke("SKUs_CyclesChart", New Object() {lngSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin variant of SKUs_CyclesChart; completion goes through the callback or
        ''' EndSKUs_CyclesChart.
        ''' </summary>
        Public Function BeginSKUs_CyclesChart(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_CyclesChart", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the result object from BeginSKUs_CyclesChart on this same proxy.
        ''' </summary>
        Public Function EndSKUs_CyclesChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This operation uses the access-code style. The SKU and location ids are passed as plain
        ''' strings, and this code neither splits nor validates them. strMessage is ByRef: it is
        ''' sent in its position and replaced by the service's value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reports_Inventory_AllRTIsAgingChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Inventory_AllRTIsAgingChart(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage sits fourth in the array, between the location ids and the module name,
            ' because that is its position in the signature. Moving it in only one place would
            ' send values in the wrong elements.
            Dim results() As Object = Me.Invoke("Reports_Inventory_AllRTIsAgingChart", New Object() {strAccessCode, strSKUIDs, strLocationIDs, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the only ByRef parameter, so the reply has two elements: the table at
            ' 0 and the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Here strMessage is ByVal: the caller's current value is sent, and the returned message
        ''' is only available through EndReports_Inventory_AllRTIsAgingChart.
        ''' </summary>
        Public Function BeginReports_Inventory_AllRTIsAgingChart(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_Inventory_AllRTIsAgingChart", New Object() {strAccessCode, strSKUIDs, strLocationIDs, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only the ByRef message is recovered here. The other string arguments were input only and
        ''' are not returned.
        ''' </summary>
        Public Function EndReports_Inventory_AllRTIsAgingChart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the report call completes and rethrows any fault raised during it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no entity id: only the access code, the message and the module, page and user
        ''' names are sent, and a table is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Common_StatsDurations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Common_StatsDurations(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The five values go out in signature order, with strMessage second.
            Dim results() As Object = Me.Invoke("Common_StatsDurations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message returned at index 1 overwrites the caller's strMessage, even if the
            ' caller had put a value in it before the call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form. The message passed here is input only, and the returned message comes
        ''' from EndCommon_StatsDurations.
        ''' </summary>
        Public Function BeginCommon_StatsDurations(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Common_StatsDurations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from BeginCommon_StatsDurations; the message returned at index 1
        ''' is written to strMessage.
        ''' </summary>
        Public Function EndCommon_StatsDurations(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The audit model is the only argument, so the request element holds just that model, and
        ''' the reply carries the table plus the model.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Common_StatsDurations_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Common_StatsDurations_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The array holds one element, since this operation has a single parameter.
            Dim results() As Object = Me.Invoke("Common_StatsDurations_WithLog", New Object() {objSystemAuditModel})
            ' The audit model returned by the service replaces the caller's reference.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin variant that sends only the audit model and the asynchronous plumbing.
        ''' </summary>
        Public Function BeginCommon_StatsDurations_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Common_StatsDurations_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Recovers the table and the updated audit model from the finished call.
        ''' </summary>
        Public Function EndCommon_StatsDurations_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Access-code style with one string of SKU ids. The ids are sent as given, and strMessage
        ''' comes back by reference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dashboard_SKUStatsGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Dashboard_SKUStatsGrid(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six elements go out, with strMessage third, matching its position in the signature.
            Dim results() As Object = Me.Invoke("Dashboard_SKUStatsGrid", New Object() {strAccessCode, strSKUIDs, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the message because it is the only ByRef parameter.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin variant; the message sent is the caller's current value, and the service's reply
        ''' message arrives through EndDashboard_SKUStatsGrid.
        ''' </summary>
        Public Function BeginDashboard_SKUStatsGrid(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Dashboard_SKUStatsGrid", New Object() {strAccessCode, strSKUIDs, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the result object from BeginDashboard_SKUStatsGrid; the grid table and the message
        ''' are unpacked from the reply.
        ''' </summary>
        Public Function EndDashboard_SKUStatsGrid(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so the reply can carry several tables in one
        ''' response. The SKU id is a Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_StatsPopup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_StatsPopup(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The Long SKU id sits second, before the ByRef message, in signature order.
            Dim results() As Object = Me.Invoke("SKUs_StatsPopup", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' The message returned at index 1 is copied back to the caller.
            strMessage = CType(results(1),String)
            ' A null return element converts to Nothing, so callers must handle the case where no
            ' DataSet is returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of SKUs_StatsPopup, with the same argument order as the blocking
        ''' call.
        ''' </summary>
        Public Function BeginSKUs_StatsPopup(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_StatsPopup", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts element 0 to DataSet, matching the blocking call's return type.
        ''' </summary>
        Public Function EndSKUs_StatsPopup(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Audit-model variant of SKUs_StatsPopup: a Long SKU id plus a round-tripped audit model,
        ''' with a DataSet returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_StatsPopup_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_StatsPopup_WithLog(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            ' Sends the id and the audit model; the reply brings back the DataSet and the model.
            Dim results() As Object = Me.Invoke("SKUs_StatsPopup_WithLog", New Object() {lngSKUID, objSystemAuditModel})
            ' The caller's audit model is replaced by the service's returned copy.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin variant; the updated audit model is available only through
        ''' EndSKUs_StatsPopup_WithLog.
        ''' </summary>
        Public Function BeginSKUs_StatsPopup_WithLog(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_StatsPopup_WithLog", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the DataSet at index 0 and the audit model at index 1.
        ''' </summary>
        Public Function EndSKUs_StatsPopup_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same argument list and reply layout as Dashboard_SKUStatsGrid, sent under a different
        ''' operation name and SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dashboard_SKUStatsChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Dashboard_SKUStatsChart(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Keep this name string distinct from the grid operation's, or the request goes to the
            ' wrong operation.
            Dim results() As Object = Me.Invoke("Dashboard_SKUStatsChart", New Object() {strAccessCode, strSKUIDs, strMessage, strModuleName, strPageName, strUserName})
            ' The returned message overwrites the caller's strMessage.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin variant; the message is sent ByVal and its reply value is read in
        ''' EndDashboard_SKUStatsChart.
        ''' </summary>
        Public Function BeginDashboard_SKUStatsChart(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Dashboard_SKUStatsChart", New Object() {strAccessCode, strSKUIDs, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from BeginDashboard_SKUStatsChart to this method.
        ''' </summary>
        Public Function EndDashboard_SKUStatsChart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged and sorted grid query. The start and end record numbers, the status filter, the
        ''' filter string and the sort column and direction are sent as given. intTotalRecCount and
        ''' strMessage are both ByRef, so both are sent with the caller's values and then
        ''' overwritten.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProjectGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProjectGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve elements go out, in exactly the signature order; intTotalRecCount and
            ' strMessage occupy the eighth and ninth positions.
            Dim results() As Object = Me.Invoke("ProjectGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef parameters the reply has three elements, and their indices follow
            ' declaration order, so the count is at 1 and the message at 2. For example, a reply
            ' of {table, 57, message} sets intTotalRecCount to 57. A null count element converts
            ' to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Reading the message from index 2 depends on strMessage being declared after
            ' intTotalRecCount. Swapping their order in the signature would also require swapping
            ' these indices.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both out values are taken ByVal here and sent only as input; the returned count and
        ''' message are obtained through EndProjectGridView.
        ''' </summary>
        Public Function BeginProjectGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ProjectGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef order here (count, then message) must match the index order used below.
        ''' </summary>
        Public Function EndProjectGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2, after the total record count at index 1.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one project by its Long id and returns a DataSet; strMessage comes back by
        ''' reference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProjectDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProjectDetail(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' The project id sits second and strMessage third, in signature order.
            Dim results() As Object = Me.Invoke("ProjectDetail", New Object() {strAccessCode, lngProjectID, strMessage, strModuleName, strPageName, strUsername})
            ' The message returned at index 1 replaces the caller's strMessage.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin variant of ProjectDetail, with the same six request values in the same order.
        ''' </summary>
        Public Function BeginProjectDetail(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ProjectDetail", New Object() {strAccessCode, lngProjectID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the DataSet and the message from the completed call; pass the IAsyncResult from
        ''' BeginProjectDetail.
        ''' </summary>
        Public Function EndProjectDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends one project's fields to the service and returns no value; the only output is
        ''' strMessage. The project and location ids are Longs, and the two flags are sent as schema
        ''' booleans.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProjectSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ProjectSave(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal lngLocationID As Long, ByVal strProjectName As String, ByVal strProjectDescription As String, ByVal strNotes As String, ByVal bolIsComplete As Boolean, ByVal bolIsBillable As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The array follows the twelve-parameter signature order, with strMessage ninth.
            Dim results() As Object = Me.Invoke("ProjectSave", New Object() {strAccessCode, lngProjectID, lngLocationID, strProjectName, strProjectDescription, strNotes, bolIsComplete, bolIsBillable, strMessage, strModuleName, strPageName, strUsername})
            ' Because this operation has no return value, the reply's first element is the ByRef
            ' message, so it is read from index 0 instead of 1.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

' Client-side SOAP calls for a set of SKU grid-view and chart queries and one inventory report,
' each offered in three forms that share one remote operation name. The synchronous method sends
' its arguments through Invoke and blocks for the reply, while the Begin method starts the same
' request through BeginInvoke and the matching End method collects the reply through EndInvoke.
' Every operation returns a DataTable in slot 0 of the reply array and one in/out value in slot 1,
' which is written back to the caller's ByRef argument: a SystemAuditModel for the SKU calls and a
' message string for the report. Shared state is only what the SoapHttpClientProtocol base holds,
' such as Url and Timeout, so those apply to every call made on an instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts SKUs_VirtualInventoryByLocationGridView without blocking. The returned
        ''' IAsyncResult must later be handed to EndSKUs_VirtualInventoryByLocationGridView on this
        ''' same instance, both to get the table and to surface any fault. The audit model is ByVal
        ''' here, so nothing flows back to the caller's variable until End runs.
        ''' </summary>
        Public Function BeginSKUs_VirtualInventoryByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke finds the operation's SOAP action and namespaces through the method
            ' whose name is given as the string, so the string must match the synchronous method's
            ' name exactly. The array must list arguments in that method's declared parameter
            ' order, because they are matched by position; asyncState comes back as
            ' IAsyncResult.AsyncState.
            Return Me.BeginInvoke("SKUs_VirtualInventoryByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request started by the Begin call has finished, then unpacks the reply
        ''' the same way the synchronous call does. A SOAP fault or transport error from the request
        ''' is thrown here, not from Begin.
        ''' </summary>
        Public Function EndSKUs_VirtualInventoryByLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' EndInvoke returns the reply as an object array: the return value first, then each
            ' ByRef parameter of the named operation in declared order.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the audit model as the service sent it back; assigning it replaces the
            ' caller's reference instead of relying on the object that went out in the request.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' With Option Strict Off, CType does the conversion at run time; a reply holding
            ' something other than a DataTable raises InvalidCastException here, while an empty
            ' slot simply yields Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Document style, literal use and wrapped parameters make the request body one element
        ''' named after the operation, holding one child element per parameter named after the VB
        ''' parameter. Renaming a parameter therefore changes the XML the service receives. The
        ''' Begin and End methods for this operation carry no attribute and borrow these settings by
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsByWorldLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsByWorldLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Invoke serializes the seven values, posts them and waits up to the instance's
            ' Timeout. The audit model is sent in the request as well as returned, because it is
            ' ByRef. Positions run lngSKUID 0, intStartRec 1, intEndRec 2, filterDynamic 3,
            ' sortcolumn 4, sortdir 5, objSystemAuditModel 6.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsByWorldLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' Only ByRef parameters come back, so slot 1 is the audit model even though it sat at
            ' index 6 in the request array.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The record range, filter and sort strings are passed through unchanged; no checking
            ' is done on this side, so whatever the service does with odd values decides the rows
            ' returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of SKUs_AllRTIsByWorldLocationGridView. The seven query values go out
        ''' exactly as in the synchronous call, and the callback, if not Nothing, runs when the
        ''' reply is ready.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsByWorldLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsByWorldLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginSKUs_AllRTIsByWorldLocationGridView; passing an IAsyncResult from
        ''' another object's Begin call is rejected by EndInvoke.
        ''' </summary>
        Public Function EndSKUs_AllRTIsByWorldLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same wrapped, literal layout as the other grid-view operations. The action string is
        ''' what the service uses to pick the operation, so it must stay aligned with the name the
        ''' service publishes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ActiveRTIsByLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ActiveRTIsByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Arguments in the same seven-slot order as the other grid-view calls. The array order
            ' must follow the parameter list above, not any order the service might prefer.
            Dim results() As Object = Me.Invoke("SKUs_ActiveRTIsByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' A failure such as a WebException for a network error, or a SoapException for a
            ' server fault, leaves before this line, and the caller's audit model is then left as
            ' it was.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_ActiveRTIsByLocationGridView. Each Begin call creates a separate
        ''' request, so two outstanding Begin calls on one instance each need their own End call
        ''' with their own IAsyncResult.
        ''' </summary>
        Public Function BeginSKUs_ActiveRTIsByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ActiveRTIsByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply of the matching Begin call. Calling it before the request completes
        ''' simply waits.
        ''' </summary>
        Public Function EndSKUs_ActiveRTIsByLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Operation with the same seven parameters as the other grid views; its wrapper element is
        ''' named SKUs_AllRTIsAgingGridView.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsAgingGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsAgingGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocking request; lngSKUID is serialized as a 64-bit integer element, matching the
            ' Long parameter type declared here.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsAgingGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' Returns the table as deserialized from the reply; the shape of its columns comes
            ' from the service, not from this code.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_AllRTIsAgingGridView. The audit model is sent as it is at call time;
        ''' changes the caller makes to it afterward are not part of a request already started.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsAgingGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsAgingGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the aging grid request; slot ordering is the same as in the synchronous call.
        ''' </summary>
        Public Function EndSKUs_AllRTIsAgingGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Flag-type grid operation, laid out like the other grid views.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsByFlagTypeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsByFlagTypeGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Same positional layout as the other grid calls; swapping filterDynamic with
            ' sortcolumn still compiles, since both are strings, but sends each value under the
            ' other's element.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsByFlagTypeGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_AllRTIsByFlagTypeGridView; returns as soon as the request is started.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsByFlagTypeGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsByFlagTypeGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the flag-type grid request and writes the returned audit model back through the
        ''' ByRef parameter.
        ''' </summary>
        Public Function EndSKUs_AllRTIsByFlagTypeGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lost-and-found grid operation, with the same seven parameters and wrapped, literal
        ''' layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsLostAndFoundGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsLostAndFoundGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocking request for the lost-and-found grid.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsLostAndFoundGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' Table from reply slot 0; Nothing if the service sent no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_AllRTIsLostAndFoundGridView.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsLostAndFoundGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsLostAndFoundGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the lost-and-found grid request. A second End call with the same IAsyncResult
        ''' is not meant to be made.
        ''' </summary>
        Public Function EndSKUs_AllRTIsLostAndFoundGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Cycles grid operation, the last of the paged grid views in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_CyclesGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_CyclesGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocking request with the shared seven-argument layout.
            Dim results() As Object = Me.Invoke("SKUs_CyclesGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_CyclesGridView.
        ''' </summary>
        Public Function BeginSKUs_CyclesGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_CyclesGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the cycles grid request; slot 1 is written to the ByRef audit model before the
        ''' table is returned.
        ''' </summary>
        Public Function EndSKUs_CyclesGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Chart operations drop the paging, filter and sort arguments, so the wrapper element
        ''' holds only the SKU identifier and the audit model.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_VirtualInventoryByLocationChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_VirtualInventoryByLocationChart(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Two-slot request: lngSKUID at 0 and the audit model at 1. The reply also has two
            ' slots, but there slot 0 is the returned table.
            Dim results() As Object = Me.Invoke("SKUs_VirtualInventoryByLocationChart", New Object() {lngSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_VirtualInventoryByLocationChart, with the shorter argument list.
        ''' </summary>
        Public Function BeginSKUs_VirtualInventoryByLocationChart(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_VirtualInventoryByLocationChart", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the virtual inventory chart request.
        ''' </summary>
        Public Function EndSKUs_VirtualInventoryByLocationChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The stats chart takes a duration identifier ahead of the SKU identifier; both are Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_StatsChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_StatsChart(ByVal lngDurationID As Long, ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' lngDurationID and lngSKUID share a type, so swapping them in this array still
            ' compiles but sends each value under the other's element name. For example, duration
            ' 3 and SKU 42 must go out as {3, 42, model}.
            Dim results() As Object = Me.Invoke("SKUs_StatsChart", New Object() {lngDurationID, lngSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The stats table is returned the same way as every other operation in this class.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_StatsChart; its array must keep the same duration-then-SKU order as
        ''' the synchronous call.
        ''' </summary>
        Public Function BeginSKUs_StatsChart(ByVal lngDurationID As Long, ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_StatsChart", New Object() {lngDurationID, lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the stats chart request; the duration is not echoed back, only the table and
        ''' audit model.
        ''' </summary>
        Public Function EndSKUs_StatsChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This chart takes the SKU identifier as Integer, not Long, so the element sent is a
        ''' 32-bit integer. A Long passed in by a caller is narrowed under Option Strict Off, and a
        ''' value such as 3000000000 throws OverflowException before any request is made.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ActiveRTIByLocationChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ActiveRTIByLocationChart(ByVal intSKUID As Integer, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Request array with the Integer identifier at slot 0.
            Dim results() As Object = Me.Invoke("SKUs_ActiveRTIByLocationChart", New Object() {intSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form with the same Integer identifier; the narrowing rule applies at this call
        ''' too.
        ''' </summary>
        Public Function BeginSKUs_ActiveRTIByLocationChart(ByVal intSKUID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ActiveRTIByLocationChart", New Object() {intSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the active-by-location chart request.
        ''' </summary>
        Public Function EndSKUs_ActiveRTIByLocationChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Aging chart, also keyed by an Integer SKU identifier, unlike the aging grid view, which
        ''' uses Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsAgingChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsAgingChart(ByVal intSKUID As Integer, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocking request with the two-slot layout.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsAgingChart", New Object() {intSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_AllRTIsAgingChart.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsAgingChart(ByVal intSKUID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsAgingChart", New Object() {intSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the aging chart request.
        ''' </summary>
        Public Function EndSKUs_AllRTIsAgingChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' World-location operation keyed by an Integer SKU identifier; its name lacks the Chart
        ''' suffix but it has the same two-argument shape as the chart calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsByWorldLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsByWorldLocation(ByVal intSKUID As Integer, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocking request; the audit model goes out and comes back as in the other calls.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsByWorldLocation", New Object() {intSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_AllRTIsByWorldLocation.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsByWorldLocation(ByVal intSKUID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsByWorldLocation", New Object() {intSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the world-location request.
        ''' </summary>
        Public Function EndSKUs_AllRTIsByWorldLocation(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Flag-type chart, keyed by an Integer SKU identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsByFlagTypeChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsByFlagTypeChart(ByVal intSKUID As Integer, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocking request with the two-slot layout.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsByFlagTypeChart", New Object() {intSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_AllRTIsByFlagTypeChart.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsByFlagTypeChart(ByVal intSKUID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsByFlagTypeChart", New Object() {intSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the flag-type chart request.
        ''' </summary>
        Public Function EndSKUs_AllRTIsByFlagTypeChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lost-and-found chart; back to a Long SKU identifier, matching the lost-and-found grid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsLostAndFoundChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsLostAndFoundChart(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocking request; the identifier is serialized as a 64-bit integer.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsLostAndFoundChart", New Object() {lngSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_AllRTIsLostAndFoundChart.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsLostAndFoundChart(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsLostAndFoundChart", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the lost-and-found chart request.
        ''' </summary>
        Public Function EndSKUs_AllRTIsLostAndFoundChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Cycles chart, keyed by a Long SKU identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_CyclesChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_CyclesChart(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocking request with the two-slot layout.
            Dim results() As Object = Me.Invoke("SKUs_CyclesChart", New Object() {lngSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SKUs_CyclesChart.
        ''' </summary>
        Public Function BeginSKUs_CyclesChart(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_CyclesChart", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the cycles chart request.
        ''' </summary>
        Public Function EndSKUs_CyclesChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Report operation with a different contract from the SKU calls: identifiers travel as
        ''' strings, and the in/out value is a message string rather than an audit model, alongside
        ''' separate module, page and user name strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reports_Inventory_AllRTIsAgingChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_Inventory_AllRTIsAgingChart(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage sits at index 3 of this seven-value request, but only ByRef values
            ' return, so the reply has two slots: the table at 0 and the message at 1. The message
            ' is sent as well as received.
            Dim results() As Object = Me.Invoke("Reports_Inventory_AllRTIsAgingChart", New Object() {strAccessCode, strSKUIDs, strLocationIDs, strMessage, strModuleName, strPageName, strUserName})
            ' The returned message replaces whatever string the caller passed in, including when
            ' the service sends back Nothing.
            strMessage = CType(results(1),String)
            ' The report table; callers that also need the message should read strMessage after
            ' this method returns.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here, so its value is only sent; the service's message reaches the
        ''' caller through EndReports_Inventory_AllRTIsAgingChart.
        ''' </summary>
        Public Function BeginReports_Inventory_AllRTIsAgingChart(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven-value order as the synchronous report call, which supplies this
            ' operation's SOAP settings by name.
            Return Me.BeginInvoke("Reports_Inventory_AllRTIsAgingChart", New Object() {strAccessCode, strSKUIDs, strLocationIDs, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the report request. strMessage is filled from slot 1 of the reply before the
        ''' table from slot 0 is returned.
        ''' </summary>
        Public Function EndReports_Inventory_AllRTIsAgingChart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

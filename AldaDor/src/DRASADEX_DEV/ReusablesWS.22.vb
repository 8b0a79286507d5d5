' Forwards SKU-related grid and chart queries to a remote SOAP web service and returns each answer
' as a DataTable. Every operation has three forms: a blocking call through Invoke, and a Begin/End
' pair through BeginInvoke and EndInvoke for asynchronous use. Arguments are packed into an object
' array in the same order as the attributed method's parameters and sent as document/literal
' wrapped SOAP in the tempuri.org namespace. The response array holds the DataTable at index 0 and
' the server's copy of the SystemAuditModel at index 1. The audit model travels both ways, but
' only the blocking and End forms write it back to the caller's ByRef variable.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first argument is sent as the SOAPAction header. Wrapped style puts all parameters
        ''' inside one element named after the operation, and each parameter name becomes a child
        ''' element name, so renaming a parameter here changes the XML on the wire and it must still
        ''' match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_StatsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_StatsGridView(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Invoke finds the attributed method by this name and serializes the array against its
            ' parameters by position. It blocks until the response arrives, waiting at most the
            ' instance's Timeout; a SOAP fault surfaces as a SoapException and the lines below do
            ' not run.
            Dim results() As Object = Me.Invoke("SKUs_StatsGridView", New Object() {lngSKUID, objSystemAuditModel})
            ' The response array lists the return value first, then ByRef parameters in
            ' declaration order, so the only ByRef parameter lands at index 1. A missing audit
            ' element leaves the caller's variable as Nothing.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' A Nothing result passes through as Nothing; the cast throws InvalidCastException
            ' only if the deserialized element is not a DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The audit model is ByVal here because the reply's copy cannot exist yet; it can only be
        ''' collected later through EndSKUs_StatsGridView.
        ''' </summary>
        Public Function BeginSKUs_StatsGridView(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs when the response is ready. asyncState is not sent to the server;
            ' it comes back through the returned IAsyncResult's AsyncState property.
            Return Me.BeginInvoke("SKUs_StatsGridView", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult that BeginSKUs_StatsGridView returned. If the call has not
        ''' finished, this blocks until it does, then unpacks the reply the same way as the blocking
        ''' form.
        ''' </summary>
        Public Function EndSKUs_StatsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' EndInvoke rethrows any failure of the background request. Errors therefore surface
            ' when this method is called, including when it is called from inside the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the other operations, the SKU ID here is Integer, so it is serialized as a 32-bit
        ''' value. A caller holding a Long needs a narrowing conversion, which throws
        ''' OverflowException above Integer.MaxValue.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_Common_RTIPopUpGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_Common_RTIPopUpGrid(ByVal intSKUID As Integer, ByVal strYear As String, ByVal intLocationID As Integer, ByVal intFlagTypeId As Integer, ByVal strType As String, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' There are twelve positional elements, with objSystemAuditModel last. strYear,
            ' strType, strAgingType and the flag type, location, paging, filter and sort values
            ' are forwarded exactly as given; nothing on this side validates them.
            Dim results() As Object = Me.Invoke("SKUs_Common_RTIPopUpGrid", New Object() {intSKUID, strYear, intLocationID, intFlagTypeId, strType, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' Twelve values go out, but the reply array has only two entries, the table and the
            ' audit model, because no other parameter is ByRef.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same twelve request values plus callback and asyncState, which stay local to
        ''' this process.
        ''' </summary>
        Public Function BeginSKUs_Common_RTIPopUpGrid(ByVal intSKUID As Integer, ByVal strYear As String, ByVal intLocationID As Integer, ByVal intFlagTypeId As Integer, ByVal strType As String, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_Common_RTIPopUpGrid", New Object() {intSKUID, strYear, intLocationID, intFlagTypeId, strType, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginSKUs_Common_RTIPopUpGrid. The caller's audit model variable is
        ''' overwritten only here, never at the time the Begin call was made.
        ''' </summary>
        Public Function EndSKUs_Common_RTIPopUpGrid(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes both a SKU ID and a location ID as Long, plus an aging type string and the usual
        ''' paging, filter and sort values. The long operation name must match the server's exactly,
        ''' because it forms both the SOAPAction and the wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ActiveRTIAgingByLocationRTINSPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ActiveRTIAgingByLocationRTINSPopupGridView(ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Nine elements in this order: the two IDs, the aging type, the start and end record,
            ' the filter, the sort column, the sort direction, and the audit model.
            Dim results() As Object = Me.Invoke("SKUs_ActiveRTIAgingByLocationRTINSPopupGridView", New Object() {lngSKUID, lngLocationID, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same nine values in the background. The returned IAsyncResult is the only
        ''' handle for collecting the reply.
        ''' </summary>
        Public Function BeginSKUs_ActiveRTIAgingByLocationRTINSPopupGridView(ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ActiveRTIAgingByLocationRTINSPopupGridView", New Object() {lngSKUID, lngLocationID, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from the finished aging-by-location call and replaces the caller's
        ''' audit model with the one the server sent back.
        ''' </summary>
        Public Function EndSKUs_ActiveRTIAgingByLocationRTINSPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' From here on, most grid operations share one shape: a Long SKU ID, intStartRec and
        ''' intEndRec, then filterDynamic, sortcolumn and sortdir. Counting the audit model, that
        ''' makes seven request elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_RelatedOrdersGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_RelatedOrdersGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The record bounds go out unchecked. If intStartRec is past intEndRec, or the range
            ' is empty, the service alone decides what comes back.
            Dim results() As Object = Me.Invoke("SKUs_RelatedOrdersGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Background form of the related-orders query. It only sends the audit model; it never
        ''' updates it.
        ''' </summary>
        Public Function BeginSKUs_RelatedOrdersGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_RelatedOrdersGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the related-orders call. If that request failed, the exception is thrown from
        ''' here.
        ''' </summary>
        Public Function EndSKUs_RelatedOrdersGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same seven-value request as SKUs_RelatedOrdersGridView. Only the operation name
        ''' differs, so the service alone decides which rows this returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_RelatedRTIsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_RelatedRTIsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Each blocking call uses this instance's Url and Timeout. A timeout ends the wait
            ' with a WebException instead of a DataTable.
            Dim results() As Object = Me.Invoke("SKUs_RelatedRTIsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Several Begin calls may be outstanding on one proxy at once, each tracked by its own
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginSKUs_RelatedRTIsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_RelatedRTIsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks index 0 as the table and index 1 as the audit model, the same layout as the
        ''' blocking form.
        ''' </summary>
        Public Function EndSKUs_RelatedRTIsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The DataTable's columns come from the schema carried in the response, so column names
        ''' are whatever the service sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_RelatedShipmentsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_RelatedShipmentsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' A null filterDynamic, sortcolumn or sortdir is left out of the request rather than
            ' sent as an empty element.
            Dim results() As Object = Me.Invoke("SKUs_RelatedShipmentsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Keep the return value and pass it to EndSKUs_RelatedShipmentsGridView; otherwise the
        ''' reply and the updated audit model are never retrieved.
        ''' </summary>
        Public Function BeginSKUs_RelatedShipmentsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_RelatedShipmentsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the shipments reply has arrived, if it has not yet, then returns the table.
        ''' </summary>
        Public Function EndSKUs_RelatedShipmentsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is the paged grid form of the virtual-inventory data. Its chart counterpart,
        ''' SKUs_VirtualInventoryByLocationChart, takes only the SKU ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_VirtualInventoryByLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_VirtualInventoryByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Both bounds are Integer, so swapping intStartRec and intEndRec still compiles but
            ' sends the range reversed.
            Dim results() As Object = Me.Invoke("SKUs_VirtualInventoryByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the virtual-inventory grid query with the same seven values. callback may be
        ''' Nothing if the caller plans to wait on the IAsyncResult instead.
        ''' </summary>
        Public Function BeginSKUs_VirtualInventoryByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_VirtualInventoryByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Besides returning the table, this assigns the caller's audit model variable, which
        ''' BeginSKUs_VirtualInventoryByLocationGridView could not do.
        ''' </summary>
        Public Function EndSKUs_VirtualInventoryByLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no location argument even though the name mentions one. Any grouping by location
        ''' comes only from the service's reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsByWorldLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsByWorldLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Seven positional values. The sort direction string is passed through untouched, so
            ' accepted values are defined by the service.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsByWorldLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Background form of the world-location query; arguments and callback behave as in the
        ''' other Begin methods.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsByWorldLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsByWorldLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the world-location query. A SoapException raised by the service is rethrown
        ''' here.
        ''' </summary>
        Public Function EndSKUs_AllRTIsByWorldLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares its parameter list with the other single-SKU grids. The active-only selection is
        ''' implied by the operation name alone, not by any argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ActiveRTIsByLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ActiveRTIsByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Seven values go out; the reply carries the page of rows at index 0 and the echoed
            ' audit model at index 1.
            Dim results() As Object = Me.Invoke("SKUs_ActiveRTIsByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asyncState object is passed back to the callback through the IAsyncResult and never
        ''' serialized.
        ''' </summary>
        Public Function BeginSKUs_ActiveRTIsByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ActiveRTIsByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call once per Begin call. The unpacking mirrors SKUs_ActiveRTIsByLocationGridView.
        ''' </summary>
        Public Function EndSKUs_ActiveRTIsByLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike SKUs_ActiveRTIAgingByLocationRTINSPopupGridView, this takes no location ID or
        ''' aging type, only the SKU and the shared paging, filter and sort values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsAgingGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsAgingGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The empty-range and null-string behaviour described for the related-item grids
            ' applies the same way here.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsAgingGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Background start of the aging query.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsAgingGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsAgingGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing if the service sent no table element, so callers should check before
        ''' binding it.
        ''' </summary>
        Public Function EndSKUs_AllRTIsAgingGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no flag type argument, unlike SKUs_Common_RTIPopUpGrid, which sends intFlagTypeId.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsByFlagTypeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsByFlagTypeGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Seven positional values. filterDynamic goes out as free text, with no escaping or
            ' parsing on this side beyond XML serialization.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsByFlagTypeGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Background form of the flag-type query.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsByFlagTypeGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsByFlagTypeGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the flag-type call is still running, then rethrows its failure or returns its
        ''' table.
        ''' </summary>
        Public Function EndSKUs_AllRTIsByFlagTypeGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same seven-value shape as the other SKU grids. The lost-and-found selection comes only
        ''' from the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AllRTIsLostAndFoundGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_AllRTIsLostAndFoundGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The audit model goes out as the seventh element and comes back as the second.
            Dim results() As Object = Me.Invoke("SKUs_AllRTIsLostAndFoundGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the lost-and-found query without waiting for the reply.
        ''' </summary>
        Public Function BeginSKUs_AllRTIsLostAndFoundGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AllRTIsLostAndFoundGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the lost-and-found query and writes the returned audit model to the caller's
        ''' variable.
        ''' </summary>
        Public Function EndSKUs_AllRTIsLostAndFoundGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Seven-value grid request for the cycles data, built like the other paged operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_CyclesGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_CyclesGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Reordering these elements without also reordering the method's parameters would send
            ' values under the wrong element names.
            Dim results() As Object = Me.Invoke("SKUs_CyclesGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Background form of the cycles query.
        ''' </summary>
        Public Function BeginSKUs_CyclesGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_CyclesGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the cycles query, unpacking the reply as in SKUs_CyclesGridView.
        ''' </summary>
        Public Function EndSKUs_CyclesGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only this chart operation and SKUs_StatsGridView send no record range, filter or sort
        ''' values, so the service receives nothing that limits rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_VirtualInventoryByLocationChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_VirtualInventoryByLocationChart(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Two request elements, the SKU ID and the audit model, and the reply likewise holds
            ' two.
            Dim results() As Object = Me.Invoke("SKUs_VirtualInventoryByLocationChart", New Object() {lngSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the chart query. Like every Begin method here, it sends the audit model but
        ''' cannot return the server's copy.
        ''' </summary>
        Public Function BeginSKUs_VirtualInventoryByLocationChart(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_VirtualInventoryByLocationChart", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginSKUs_VirtualInventoryByLocationChart and is the only place the chart
        ''' call's audit model is written back.
        ''' </summary>
        Public Function EndSKUs_VirtualInventoryByLocationChart(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The chart data arrives as a plain DataTable, the same return type as the grid
            ' operations.
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

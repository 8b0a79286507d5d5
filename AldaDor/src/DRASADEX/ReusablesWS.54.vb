' Wraps a set of remote planning and shipment operations as typed SOAP calls, all routed through
' the Invoke, BeginInvoke and EndInvoke methods inherited from SoapHttpClientProtocol. Each
' operation packs its arguments into an object array in declared order. The reply comes back as an
' object array whose slot 0 holds the return value and whose later slots hold the ByRef outputs in
' declaration order; the method casts each slot back to its type. The asynchronous Begin and End
' pairs share no state except the IAsyncResult passed from Begin to End, so every Begin must be
' finished by its own End to collect the result or the fault. strMessage is both sent and received
' by every operation, and the grid-view and combine-shipments calls also return a total record
' count beside their DataTable.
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
        ''' Starts ShipmentCombineShipmentsList without blocking and returns the handle that
        ''' EndShipmentCombineShipmentsList needs. TotalRecordCount and strMessage are ByVal here
        ''' because this step only sends their current values. Their updated values reach the caller
        ''' through the End method's ByRef parameters.
        ''' </summary>
        Public Function BeginShipmentCombineShipmentsList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal intShipFromID As Integer, ByVal intShipToID As Integer, ByVal intCarrierID As Integer, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match the operation's parameter order, because the proxy
            ' serializes the values by position. callback runs when the response arrives, and
            ' asyncState comes back unchanged as the IAsyncResult's AsyncState.
            Return Me.BeginInvoke("ShipmentCombineShipmentsList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, intShipFromID, intShipToID, intCarrierID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call begun by BeginShipmentCombineShipmentsList and must receive that call's
        ''' IAsyncResult. If the request is still running, EndInvoke waits for it. A SOAP fault or
        ''' transport error from the call surfaces here as an exception, not at Begin.
        ''' </summary>
        Public Function EndShipmentCombineShipmentsList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The response puts the DataTable first and the ByRef outputs after it in declaration
            ' order, so index 1 is the count and index 2 is the message. Converting a Nothing slot
            ' to Integer gives 0 rather than an error.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Both ByRef outputs are assigned before the table is cast and returned. A Nothing
            ' slot is returned as Nothing rather than as an empty table, so callers should check
            ' before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The attribute fixes the SOAPAction value and serializes the request as literal XML
        ''' wrapped in an element named after the operation. Renaming a parameter therefore changes
        ''' the element name the service receives. This synchronous form blocks the calling thread
        ''' until the reply has been read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandPlanningGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DemandPlanningGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are ByRef, so their incoming values are sent too and
            ' then overwritten from the reply. The other ten arguments travel one way only.
            Dim results() As Object = Me.Invoke("DemandPlanningGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' For example, a reply array of {table, 250, "OK"} sets intTotalRecCount to 250 and
            ' strMessage to "OK", then returns the table. The count is the service's own figure,
            ' not a count of the returned table's rows.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of DemandPlanningGridView. Unlike the synchronous form,
        ''' intTotalRecCount and strMessage are ByVal here: whatever is passed is only sent, and the
        ''' caller reads the results through EndDemandPlanningGridView.
        ''' </summary>
        Public Function BeginDemandPlanningGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order here must stay identical to the synchronous Invoke call, because
            ' both are serialized against the same operation definition.
            Return Me.BeginInvoke("DemandPlanningGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginDemandPlanningGridView. It unpacks the same three-slot
        ''' reply as the synchronous method, and any failure of the remote call is thrown from here.
        ''' </summary>
        Public Function EndDemandPlanningGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a single table, so the reply can hold several tables.
        ''' strMessage is the only ByRef output, which places it at index 1 of the reply array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandPlanningDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DemandPlanningDetail(ByVal strAccessCode As String, ByVal lngDemandPlanningID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' lngDemandPlanningID is a Long and is serialized as a 64-bit integer. Nothing here
            ' checks for 0 or an unknown ID; the value is sent as given.
            Dim results() As Object = Me.Invoke("DemandPlanningDetail", New Object() {strAccessCode, lngDemandPlanningID, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef output the reply layout is {DataSet, message}, so reading index 2
            ' here would raise IndexOutOfRangeException.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of DemandPlanningDetail. strMessage is only sent, and the reply message is
        ''' read through EndDemandPlanningDetail.
        ''' </summary>
        Public Function BeginDemandPlanningDetail(ByVal strAccessCode As String, ByVal lngDemandPlanningID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandPlanningDetail", New Object() {strAccessCode, lngDemandPlanningID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits until the matching Begin call finishes, then unpacks {DataSet, message} exactly as
        ''' the synchronous form does.
        ''' </summary>
        Public Function EndDemandPlanningDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' A Sub because the operation returns no value. The only data that comes back is
        ''' strMessage, so a caller learns the outcome from that message or from the exception
        ''' raised on a fault.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandPlanningSaveSKUPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DemandPlanningSaveSKUPlanning(ByVal strAccessCode As String, ByVal lngDemandPlanningID As Long, ByVal intSKUID As Integer, ByVal values As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' values is sent as a single string, unchanged. This proxy neither validates nor
            ' splits it; its layout is whatever the service parses.
            Dim results() As Object = Me.Invoke("DemandPlanningSaveSKUPlanning", New Object() {strAccessCode, lngDemandPlanningID, intSKUID, values, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value there is no slot reserved for one, so the first ByRef output,
            ' strMessage, sits at index 0 rather than 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of the demand save. strMessage goes out by value, and the returned message is
        ''' read in EndDemandPlanningSaveSKUPlanning.
        ''' </summary>
        Public Function BeginDemandPlanningSaveSKUPlanning(ByVal strAccessCode As String, ByVal lngDemandPlanningID As Long, ByVal intSKUID As Integer, ByVal values As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandPlanningSaveSKUPlanning", New Object() {strAccessCode, lngDemandPlanningID, intSKUID, values, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the save started by the matching Begin call. Like the synchronous Sub, it takes
        ''' the message from index 0.
        ''' </summary>
        Public Sub EndDemandPlanningSaveSKUPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes the same inputs as DemandPlanningDetail but returns a single DataTable, so the
        ''' reply layout is {table, message}.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandPlanningSKUPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DemandPlanningSKUPlanning(ByVal strAccessCode As String, ByVal lngDemandPlanningID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Because strMessage is ByRef, its current value is included in the request alongside
            ' the planning ID and the module, page and user names.
            Dim results() As Object = Me.Invoke("DemandPlanningSKUPlanning", New Object() {strAccessCode, lngDemandPlanningID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of DemandPlanningSKUPlanning; pass the returned IAsyncResult to
        ''' EndDemandPlanningSKUPlanning.
        ''' </summary>
        Public Function BeginDemandPlanningSKUPlanning(ByVal strAccessCode As String, ByVal lngDemandPlanningID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandPlanningSKUPlanning", New Object() {strAccessCode, lngDemandPlanningID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks {table, message}; a Nothing table slot is returned as Nothing.
        ''' </summary>
        Public Function EndDemandPlanningSKUPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same parameter list and reply layout as DemandPlanningGridView; only the operation name
        ''' and SOAPAction differ. A change to one grid view's signature is not carried over to the
        ''' other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The paging bounds, status filter, filter text and sort settings are sent as given.
            ' Nothing here checks that intStartRec is no greater than intEndRec, or what sortdir
            ' holds.
            Dim results() As Object = Me.Invoke("SupplyPlanningGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' For example, a reply of {table, 0, "No data"} sets intTotalRecCount to 0 and
            ' strMessage to that text, and the table is returned as received.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SupplyPlanningGridView. The count and message go out by value only and
        ''' come back through EndSupplyPlanningGridView.
        ''' </summary>
        Public Function BeginSupplyPlanningGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyPlanningGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginSupplyPlanningGridView and unpacks the same three slots
        ''' as the synchronous form.
        ''' </summary>
        Public Function EndSupplyPlanningGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A separate operation with the same signature as SupplyPlanningGridView, so a caller can
        ''' switch between the two by changing only the method called.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningDailyGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningDailyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Request order is: access code, paging bounds, status filter, filter text, sort
            ' column and direction, the two ByRef values, then module, page and user name.
            Dim results() As Object = Me.Invoke("SupplyPlanningDailyGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the count and index 2 the message, following the order in which
            ' intTotalRecCount and strMessage are declared.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the daily grid view; the count and message passed here are only sent.
        ''' </summary>
        Public Function BeginSupplyPlanningDailyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyPlanningDailyGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three slots once the call begun by BeginSupplyPlanningDailyGridView has
        ''' finished; remote faults are thrown here.
        ''' </summary>
        Public Function EndSupplyPlanningDailyGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet for one supply-planning ID, with strMessage as the only output at
        ''' index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningDetail(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' lngSupplyPlanningID goes out as a 64-bit integer with no range check before sending.
            Dim results() As Object = Me.Invoke("SupplyPlanningDetail", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of SupplyPlanningDetail; match it with EndSupplyPlanningDetail.
        ''' </summary>
        Public Function BeginSupplyPlanningDetail(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyPlanningDetail", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks {DataSet, message} after the matching Begin call completes.
        ''' </summary>
        Public Function EndSupplyPlanningDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same inputs and DataSet result as SupplyPlanningDetail, but sent as a distinct operation
        ''' with its own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningDetailDaily", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningDetailDaily(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The current value of strMessage is sent along with the ID and caller context, then
            ' replaced from the reply.
            Dim results() As Object = Me.Invoke("SupplyPlanningDetailDaily", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of SupplyPlanningDetailDaily; the message passed here is only sent.
        ''' </summary>
        Public Function BeginSupplyPlanningDetailDaily(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyPlanningDetailDaily", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion, then reads the DataSet from index 0 and the message from index 1.
        ''' </summary>
        Public Function EndSupplyPlanningDetailDaily(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns a single DataTable for one supply-planning ID, using the {table, message} reply
        ''' layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningSKUPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same argument order as the other single-ID supply calls: access code, ID, message,
            ' then module, page and user name.
            Dim results() As Object = Me.Invoke("SupplyPlanningSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of SupplyPlanningSKUPlanning; pair it with EndSupplyPlanningSKUPlanning.
        ''' </summary>
        Public Function BeginSupplyPlanningSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyPlanningSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks {table, message}; a Nothing table comes back as Nothing.
        ''' </summary>
        Public Function EndSupplyPlanningSKUPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Daily counterpart of SupplyPlanningSKUPlanning, with identical parameters and a {table,
        ''' message} reply, but a different operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningDailySKUPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningDailySKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent with its incoming value because the parameter is ByRef.
            Dim results() As Object = Me.Invoke("SupplyPlanningDailySKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the daily SKU planning call; only sends the message.
        ''' </summary>
        Public Function BeginSupplyPlanningDailySKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyPlanningDailySKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the daily SKU planning call and reads the table from index 0 and the message
        ''' from index 1.
        ''' </summary>
        Public Function EndSupplyPlanningDailySKUPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub with no return value. A single Integer SKU ID and the values text are sent, and
        ''' only strMessage returns, at index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningSaveSKUPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SupplyPlanningSaveSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal intSKUID As Integer, ByVal values As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' values is passed through unchanged; its format is up to the service.
            Dim results() As Object = Me.Invoke("SupplyPlanningSaveSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, intSKUID, values, strMessage, strModuleName, strPageName, strUserName})
            ' No return slot exists, so the message is the first and only entry read from the
            ' reply.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of the supply save; the message argument is only sent.
        ''' </summary>
        Public Function BeginSupplyPlanningSaveSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal intSKUID As Integer, ByVal values As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyPlanningSaveSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, intSKUID, values, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the supply save and reads the message from index 0; faults from the call are
        ''' raised here.
        ''' </summary>
        Public Sub EndSupplyPlanningSaveSKUPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Unlike SupplyPlanningSaveSKUPlanning, the SKUs travel as the string skuids instead of a
        ''' single Integer. The proxy parses and validates neither skuids nor values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningDailySaveSKUPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SupplyPlanningDailySaveSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal skuids As String, ByVal values As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' skuids and values are sent side by side as text. Any pairing between them is
            ' interpreted by the service, not checked here.
            Dim results() As Object = Me.Invoke("SupplyPlanningDailySaveSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, skuids, values, strMessage, strModuleName, strPageName, strUserName})
            ' As in the other save Subs, the message is at index 0 because there is no return
            ' value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of the daily save; pass the returned handle to
        ''' EndSupplyPlanningDailySaveSKUPlanning.
        ''' </summary>
        Public Function BeginSupplyPlanningDailySaveSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal skuids As String, ByVal values As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyPlanningDailySaveSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, skuids, values, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the daily save and reads only the message from index 0.
        ''' </summary>
        Public Sub EndSupplyPlanningDailySaveSKUPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the strShipment text and a location ID and returns a DataTable plus a message.
        ''' strShipment is sent unchanged; any parsing happens in the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentConfirmImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentConfirmImport(ByVal strAccessCode As String, ByVal strShipment As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngLocationID is serialized as a 64-bit integer; strMessage's incoming value is sent
            ' as well.
            Dim results() As Object = Me.Invoke("ShipmentConfirmImport", New Object() {strAccessCode, strShipment, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef output, the reply is {table, message}, so the message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of ShipmentConfirmImport; the message argument is only sent.
        ''' </summary>
        Public Function BeginShipmentConfirmImport(ByVal strAccessCode As String, ByVal strShipment As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentConfirmImport", New Object() {strAccessCode, strShipment, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the import call and unpacks {table, message} the same way as the synchronous
        ''' form.
        ''' </summary>
        Public Function EndShipmentConfirmImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

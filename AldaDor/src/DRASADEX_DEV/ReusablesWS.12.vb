' Client-side proxy for a SOAP web service: each remote operation gets a blocking method built on
' Invoke and, for most, a Begin/End pair built on BeginInvoke/EndInvoke. Every call packs its
' arguments into an object array in the method's own parameter order, and the service's reply
' comes back as an object array. Element 0 of the reply is the DataTable result, and the later
' elements are the ByRef values, in declaration order, which are copied back into the caller's
' variables. The Begin methods need no shared state beyond the protocol base class; the caller
' must pass the IAsyncResult from a Begin call to the End method of the same operation.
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
        ''' Starts the loss-detail grid request without blocking and returns at once with an
        ''' IAsyncResult. The total count and message travel as plain input values here, because a
        ''' ByRef argument cannot be written back to an asynchronous caller. Their server-side
        ''' values are only read out later, in EndReports_LossDetailGridView.
        ''' </summary>
        Public Function BeginReports_LossDetailGridView(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strSKUIDs As String, ByVal strOwnerIDs As String, ByVal strSubOwnerIDs As String, ByVal strSKUCategoryIDs As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string must match an operation known to this proxy, because
            ' BeginInvoke finds the SOAP metadata by that name. The array must list the arguments
            ' in exactly the parameter order of that operation, because values are serialized by
            ' position. Swapping two strings here would silently send each value under the wrong
            ' element.
            Return Me.BeginInvoke("Reports_LossDetailGridView", New Object() {strAccessCode, strLocationIDs, strSKUIDs, strOwnerIDs, strSubOwnerIDs, strSKUCategoryIDs, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by BeginReports_LossDetailGridView. Pass the exact IAsyncResult
        ''' that Begin returned; a result from a different operation would be unpacked with the
        ''' wrong layout.
        ''' </summary>
        Public Function EndReports_LossDetailGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks if the reply has not yet arrived. If the service or transport
            ' failed, the exception from the call surfaces here rather than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reply layout: slot 0 is the return value, then the ByRef parameters in order. If the
            ' service reports a count of 250, intTotalRecCount becomes 250 whatever was sent. A
            ' missing slot value converts to 0 through CType, so a zero count does not by itself
            ' mean the call failed.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is cast last, after both ByRef values are assigned. A Nothing reply gives
            ' Nothing here, so callers should check before binding it.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Document/literal, wrapped style: the arguments become child elements of one request
        ''' element named after the operation. The first attribute argument is the SOAPAction header
        ''' value, and it must match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CMCStatsDuration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CMCStatsDuration(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is ByRef, so its current value is sent in the request and then replaced
            ' by the server's value on the next line. Invoke blocks the calling thread until the
            ' reply or a fault arrives; a SOAP fault surfaces as an exception and skips the
            ' assignments below.
            Dim results() As Object = Me.Invoke("CMCStatsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' This operation has only one ByRef parameter, so the reply holds just two slots: the
            ' table at 0 and the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of CMCStatsDuration; strMessage is only an input here, and its
        ''' returned value is read in EndCMCStatsDuration.
        ''' </summary>
        Public Function BeginCMCStatsDuration(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CMCStatsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginCMCStatsDuration; it unpacks the same two-slot
        ''' reply as the blocking version.
        ''' </summary>
        Public Function EndCMCStatsDuration(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged, sorted and filtered statistics request. intStartRec, intEndRec, filterDynamic,
        ''' sortcolumn and sortdir are passed through untouched, so checking their ranges and values
        ''' is left to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_Stats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_Stats(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are ByRef, so both are sent with their current
            ' values and overwritten from the reply. The table holds only the requested page,
            ' while the count describes the whole result set for building pager controls.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_Stats", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the first ByRef parameter in declaration order (the total count) and slot
            ' 2 is the second (the message). Reordering the ByRef parameters in the signature
            ' would change this mapping.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of DashboardCMCStats_Stats. The caller's count and message are sent as
        ''' inputs only; the updated values come from EndDashboardCMCStats_Stats.
        ''' </summary>
        Public Function BeginDashboardCMCStats_Stats(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardCMCStats_Stats", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginDashboardCMCStats_Stats. It uses the same three-slot reply layout as the
        ''' blocking version and blocks until the reply is available.
        ''' </summary>
        Public Function EndDashboardCMCStats_Stats(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same argument shape as the percentage and late-shipment operations below: access code, a
        ''' duration and location ID, then the message and the module, page and user names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_Shipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_Shipments(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' No paging here, so the reply carries only the table and the message.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_Shipments", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of DashboardCMCStats_Shipments; the paired End method returns the
        ''' table and the updated message.
        ''' </summary>
        Public Function BeginDashboardCMCStats_Shipments(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardCMCStats_Shipments", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The caller must pair this with BeginDashboardCMCStats_Shipments; the two-slot reply is
        ''' unpacked the same way as in the blocking call.
        ''' </summary>
        Public Function EndDashboardCMCStats_Shipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking call for the percentage statistics; the reply is unpacked into a table plus the
        ''' updated message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_Percentage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_Percentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order mirrors the signature, with the ByRef message placed fourth.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_Percentage", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the percentage query asynchronously; the callback, if any, runs when the reply is
        ''' ready, and it should then call EndDashboardCMCStats_Percentage.
        ''' </summary>
        Public Function BeginDashboardCMCStats_Percentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardCMCStats_Percentage", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table comes from slot 0 and the message from slot 1, as in the blocking version.
        ''' </summary>
        Public Function EndDashboardCMCStats_Percentage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking call for the late-shipment statistics, with the same argument shape as
        ''' DashboardCMCStats_Shipments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_ShipmentsLate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_ShipmentsLate(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The name string here selects both the SOAPAction and the wrapper element, so it must
            ' stay identical to the method name that carries the attribute above.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_ShipmentsLate", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the late-shipment query; the message is sent as an input value
        ''' only.
        ''' </summary>
        Public Function BeginDashboardCMCStats_ShipmentsLate(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardCMCStats_ShipmentsLate", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the late-shipment call and copies the returned message into the caller's
        ''' variable.
        ''' </summary>
        Public Function EndDashboardCMCStats_ShipmentsLate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid request with the same parameter layout as DashboardCMCStats_Stats, so the
        ''' same three-slot reply applies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_OutOfProcessGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_OutOfProcessGridView(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The current values of the count and the message are sent, then replaced from slots 1
            ' and 2 of the reply.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_OutOfProcessGridView", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the out-of-process grid query without blocking; the real count and message are
        ''' available only after the matching End call.
        ''' </summary>
        Public Function BeginDashboardCMCStats_OutOfProcessGridView(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardCMCStats_OutOfProcessGridView", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the out-of-process grid reply is available, then fills in the count and
        ''' message and returns the page of rows.
        ''' </summary>
        Public Function EndDashboardCMCStats_OutOfProcessGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Late-orders grid: paging, filter and sort arguments in the same positions as the other
        ''' dashboard grid operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_LateOrdersGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_LateOrdersGridView(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Reply layout: table, then total count, then message.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_LateOrdersGridView", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start for the late-orders grid; pass the returned IAsyncResult to
        ''' EndDashboardCMCStats_LateOrdersGridView.
        ''' </summary>
        Public Function BeginDashboardCMCStats_LateOrdersGridView(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardCMCStats_LateOrdersGridView", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If the asynchronous call faulted, the error is raised here, before either ByRef variable
        ''' is assigned.
        ''' </summary>
        Public Function EndDashboardCMCStats_LateOrdersGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Grid call whose filters are an integer status filter ID and a user ID instead of a
        ''' duration and location, placed between the record range and filterDynamic.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TimeTrackingGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TimeTrackingGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intUserID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order follows this signature exactly: the status filter and user ID come
            ' right after the record range.
            Dim results() As Object = Me.Invoke("TimeTrackingGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intUserID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of TimeTrackingGridView; the count and message sent here are inputs
        ''' only.
        ''' </summary>
        Public Function BeginTimeTrackingGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intUserID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TimeTrackingGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intUserID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same table, count and message layout as the blocking TimeTrackingGridView.
        ''' </summary>
        Public Function EndTimeTrackingGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Chart data request that takes Long filter and user IDs, unlike the Integer IDs of
        ''' TimeTrackingGridView, and has no paging.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TimeTracking_Chart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TimeTracking_Chart(ByVal strAccessCode As String, ByVal lngFilterID As Long, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the message is ByRef, so the reply has two slots.
            Dim results() As Object = Me.Invoke("TimeTracking_Chart", New Object() {strAccessCode, lngFilterID, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the chart query asynchronously; the message goes out as an input value only.
        ''' </summary>
        Public Function BeginTimeTracking_Chart(ByVal strAccessCode As String, ByVal lngFilterID As Long, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TimeTracking_Chart", New Object() {strAccessCode, lngFilterID, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the chart query started by BeginTimeTracking_Chart.
        ''' </summary>
        Public Function EndTimeTracking_Chart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This operation orders its parameters differently from the grid calls above: the date
        ''' range follows the record range, the user name comes before the page name, and
        ''' filterDynamic is last. The total is named intTotalRows. Callers copying code from the
        ''' other grid methods must match this order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DriverMetrics", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DriverMetrics(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' Because values are matched by position, the array follows this operation's own
            ' order, not the order used by the dashboard grid calls.
            Dim results() As Object = Me.Invoke("DriverMetrics", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            ' Slot 1 holds intTotalRows and slot 2 holds strMessage, the two ByRef parameters in
            ' declaration order.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of DriverMetrics with the same argument order as the blocking call;
        ''' the start and end dates are sent as strings, unparsed.
        ''' </summary>
        Public Function BeginDriverMetrics(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DriverMetrics", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the row total and message back from the reply of BeginDriverMetrics.
        ''' </summary>
        Public Function EndDriverMetrics(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same parameters and order as DriverMetrics, so callers can swap between the detailed and
        ''' summary operations by changing only the method called.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DriverMetricsSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DriverMetricsSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' Sent and unpacked exactly like DriverMetrics: the table, then the row total, then
            ' the message.
            Dim results() As Object = Me.Invoke("DriverMetricsSummary", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the summary query; the total and message are inputs here and are
        ''' read back in EndDriverMetricsSummary.
        ''' </summary>
        Public Function BeginDriverMetricsSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DriverMetricsSummary", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with BeginDriverMetricsSummary; a fault from the remote call is raised
        ''' here as an exception.
        ''' </summary>
        Public Function EndDriverMetricsSummary(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

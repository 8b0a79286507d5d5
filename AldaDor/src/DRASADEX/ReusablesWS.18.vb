Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Every web method here goes through the base class Invoke as one SOAP request and
        ''' response. The SoapAction string, the request namespace and the method name must match
        ''' the service exactly, or the call fails on the server. With Literal and Wrapped, the
        ''' request element is named after the method and each parameter becomes a child element
        ''' named after that parameter. Renaming a parameter, or changing a Long to an Integer,
        ''' therefore changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_Stats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_Stats(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The object array must list the arguments in the same order as this method's
            ' parameters, because the base class pairs them by position with the parameters of the
            ' method named in the first argument. The ByRef values intTotalRecCount and strMessage
            ' are sent too, so whatever the caller left in them goes out with the request.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_Stats", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Invoke returns the return value first, then each ByRef parameter in declaration
            ' order: index 0 is the table, 1 the total count and 2 the message. For a reply of
            ' {table, 120, message}, intTotalRecCount becomes 120 and overwrites what the caller
            ' passed. Adding or reordering a ByRef parameter shifts these indices.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is overwritten from the reply even when the caller set it beforehand, so
            ' a message built before the call is lost once this line runs.
            strMessage = CType(results(2),String)
            ' CType here only casts, so if results(0) is Nothing, the method returns Nothing and
            ' callers must check it before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin form takes intTotalRecCount and strMessage by value because their outputs only
        ''' come back through EndDashboardCMCStats_Stats; the values given here are just sent with
        ''' the request. BeginInvoke finds the parameter list by the method name string, so this
        ''' array must follow the blocking method's signature, not this one.
        ''' </summary>
        Public Function BeginDashboardCMCStats_Stats(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This returns at once and the callback may run on a thread other than the caller's. A
            ' form that updates controls from the callback must marshal back to its own thread
            ' first.
            Return Me.BeginInvoke("DashboardCMCStats_Stats", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the IAsyncResult returned by BeginDashboardCMCStats_Stats, because the indices
        ''' below assume that operation's result layout. EndInvoke waits if the response has not yet
        ''' arrived, and it throws any exception raised during the call, such as a SOAP fault.
        ''' </summary>
        Public Function EndDashboardCMCStats_Stats(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke yields the same array layout as the blocking Invoke: the table first, then
            ' intTotalRecCount, then strMessage.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If EndInvoke throws, this line and the next never run, and the caller's ByRef values
            ' keep what they held before the call.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is third because intTotalRecCount comes before strMessage in the
            ' blocking method's parameter list, not in this method's.
            strMessage = CType(results(2),String)
            ' As in the blocking form, a missing table comes back as Nothing rather than as an
            ' empty DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The binding matches DashboardCMCStats_Stats. The SoapAction and the name string passed
        ''' to Invoke below must both name this method, because the base class finds the method's
        ''' attribute and parameter list by that string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_Shipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_Shipments(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' There is no paging, filter or sort here, so strMessage is the only ByRef and goes
            ' fourth in the array, after the two Long IDs. Any text the caller left in it is sent
            ' with the request.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_Shipments", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' With a single ByRef parameter the message sits at index 1, right after the table,
            ' not at index 2 as in the paged calls.
            strMessage = CType(results(1),String)
            ' The caller's strMessage has already been replaced by this point, even when the table
            ' is Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is taken by value because its reply value is only read in
        ''' EndDashboardCMCStats_Shipments. The caller must pass the returned IAsyncResult there to
        ''' get the table at all.
        ''' </summary>
        Public Function BeginDashboardCMCStats_Shipments(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke resolves the parameters from the blocking method named here, so this
            ' array follows that method's seven-argument order.
            Return Me.BeginInvoke("DashboardCMCStats_Shipments", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A result from a Begin call with two ByRef outputs would hold the count at index 1, and
        ''' reading it as a String here would give the wrong value or fail.
        ''' </summary>
        Public Function EndDashboardCMCStats_Shipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Only strMessage is ByRef in this call, so it follows the table at index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is set before the table is returned, so it is available to the caller
            ' even when the table is Nothing.
            strMessage = CType(results(1),String)
            ' CType only casts here, so a reply without a table returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The parameter shape is the same as DashboardCMCStats_Shipments, with only the action and
        ''' operation name different. A signature change in one does not carry over to the other, so
        ''' each must be kept in step with its own server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_Percentage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_Percentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order is the access code, the two Long IDs, the message, then the
            ' module, page and user names, matching this method's parameters position by position.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_Percentage", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message because the table occupies index 0.
            strMessage = CType(results(1),String)
            ' This returns Nothing if the reply carried no table, so callers should test for that
            ' before binding it to a chart or grid.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This starts the same request as DashboardCMCStats_Percentage without waiting. The
        ''' strMessage given here is only sent; the reply's message is read in
        ''' EndDashboardCMCStats_Percentage.
        ''' </summary>
        Public Function BeginDashboardCMCStats_Percentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string ties this request to the blocking method's SoapAction and parameter
            ' list, so it must stay identical to that method's name.
            Return Me.BeginInvoke("DashboardCMCStats_Percentage", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the IAsyncResult from BeginDashboardCMCStats_Percentage. EndInvoke waits for
        ''' the reply if it has not arrived and rethrows any fault raised during the call.
        ''' </summary>
        Public Function EndDashboardCMCStats_Percentage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The result array has two elements: the table, then the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' strMessage is replaced from index 1 before the table is returned.
            strMessage = CType(results(1),String)
            ' CType only casts here, so a reply without a table returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The binding and the seven-parameter shape follow DashboardCMCStats_Shipments. Only the
        ''' action and method name differ, and both must equal the string passed to Invoke below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_ShipmentsLate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_ShipmentsLate(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The duration and location IDs go out as Long values, and strMessage goes fourth as
            ' the only ByRef.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_ShipmentsLate", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The single ByRef output is at index 1.
            strMessage = CType(results(1),String)
            ' This returns Nothing rather than an empty table when the reply has none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This returns at once. The callback may run on a worker thread, so any UI work done from
        ''' it must marshal back first.
        ''' </summary>
        Public Function BeginDashboardCMCStats_ShipmentsLate(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match the blocking DashboardCMCStats_ShipmentsLate, because
            ' BeginInvoke reads the parameter list by this name.
            Return Me.BeginInvoke("DashboardCMCStats_ShipmentsLate", New Object() {strAccessCode, lngDurationID, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result layout is the table, then the message. Use only a result from
        ''' BeginDashboardCMCStats_ShipmentsLate here.
        ''' </summary>
        Public Function EndDashboardCMCStats_ShipmentsLate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This blocks until the reply arrives, and it throws any SOAP fault at this point
            ' rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is written before the return, so the caller sees it even if the table is
            ' Nothing.
            strMessage = CType(results(1),String)
            ' CType only casts here, so a reply without a table returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is paged like DashboardCMCStats_Stats: a start and end record, a filter string and
        ''' a sort column and direction go out. A total count and a message come back along with the
        ''' table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_OutOfProcessGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_OutOfProcessGridView(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The thirteen arguments follow the same order as DashboardCMCStats_Stats. The ByRef
            ' count and message sit ninth and tenth, so their current values are sent with the
            ' request.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_OutOfProcessGridView", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is its own reply value, read at index 1. Nothing here checks it against
            ' the number of rows in the table.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count at index 2, because intTotalRecCount is declared
            ' first.
            strMessage = CType(results(2),String)
            ' CType only casts here, so a reply without a table returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are by value here and are only sent. Their reply values
        ''' come back through EndDashboardCMCStats_OutOfProcessGridView.
        ''' </summary>
        Public Function BeginDashboardCMCStats_OutOfProcessGridView(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array must follow the blocking method's parameter order, not this method's,
            ' since BeginInvoke reads the parameters by name.
            Return Me.BeginInvoke("DashboardCMCStats_OutOfProcessGridView", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This waits for the reply if needed and rethrows any fault. Pass only a result from the
        ''' matching Begin method, or the indices below will not line up.
        ''' </summary>
        Public Function EndDashboardCMCStats_OutOfProcessGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Index 1 is the count, the first ByRef in the blocking signature.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 2 is the message.
            intTotalRecCount = CType(results(1),Integer)
            ' A missing table comes back as Nothing.
            strMessage = CType(results(2),String)
            ' Both ByRef outputs are already set when this returns.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is another paged call with the same thirteen-parameter shape as
        ''' DashboardCMCStats_Stats. Only the operation name and action differ, and both must equal
        ''' the Invoke name string below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCMCStats_LateOrdersGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCMCStats_LateOrdersGridView(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The paging bounds, filter and sort values are sent as given. Nothing in this method
            ' checks their range or format.
            Dim results() As Object = Me.Invoke("DashboardCMCStats_LateOrdersGridView", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is read from index 1 and overwrites whatever the caller passed in.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' CType only casts here, so a reply without a table returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The caller keeps the IAsyncResult and later hands it to
        ''' EndDashboardCMCStats_LateOrdersGridView, which is the only way to get the table and
        ''' outputs back.
        ''' </summary>
        Public Function BeginDashboardCMCStats_LateOrdersGridView(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array mirrors the blocking method's order, since BeginInvoke reads the
            ' parameter list by this name.
            Return Me.BeginInvoke("DashboardCMCStats_LateOrdersGridView", New Object() {strAccessCode, lngDurationID, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault raised during the request is thrown here. If that happens, neither ByRef
        ''' parameter is changed.
        ''' </summary>
        Public Function EndDashboardCMCStats_LateOrdersGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' This returns the same three-element layout as the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2.
            strMessage = CType(results(2),String)
            ' A missing table comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' There are no duration or location IDs here. After the access code come the paging
        ''' bounds, then a status filter ID and a user ID, both Integer, then the filter and sort
        ''' strings. The ByRef count and message keep their ninth and tenth positions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TimeTrackingGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TimeTrackingGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intUserID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStatusFilterID and intUserID are Integers, so they go out as 32-bit values,
            ' unlike the Long IDs of the dashboard calls.
            Dim results() As Object = Me.Invoke("TimeTrackingGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intUserID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is read from index 1, as in the other paged calls.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' CType only casts here, so a reply without a table returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and message are sent only. Their reply values come back through
        ''' EndTimeTrackingGridView.
        ''' </summary>
        Public Function BeginTimeTrackingGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intUserID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array keeps the blocking TimeTrackingGridView order, with the status filter ID
            ' and user ID after the paging bounds.
            Return Me.BeginInvoke("TimeTrackingGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intUserID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Use only a result from BeginTimeTrackingGridView here. This call waits if the reply has
        ''' not arrived.
        ''' </summary>
        Public Function EndTimeTrackingGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Any fault raised during the call is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2.
            strMessage = CType(results(2),String)
            ' A missing table comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike TimeTrackingGridView, the filter and user IDs here are Long, with no paging or
        ''' sort. Passing an Integer user ID from the grid call widens it to Long, which changes the
        ''' value type the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TimeTracking_Chart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TimeTracking_Chart(ByVal strAccessCode As String, ByVal lngFilterID As Long, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is the only ByRef and goes fourth in the array.
            Dim results() As Object = Me.Invoke("TimeTracking_Chart", New Object() {strAccessCode, lngFilterID, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef output, the message is at index 1.
            strMessage = CType(results(1),String)
            ' CType only casts here, so a reply without a table returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This starts the request without waiting. The strMessage given here is only sent.
        ''' </summary>
        Public Function BeginTimeTracking_Chart(ByVal strAccessCode As String, ByVal lngFilterID As Long, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must match the blocking TimeTracking_Chart, because BeginInvoke
            ' reads that method's parameter list by name.
            Return Me.BeginInvoke("TimeTracking_Chart", New Object() {strAccessCode, lngFilterID, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the IAsyncResult from BeginTimeTracking_Chart. Any fault from the request is
        ''' thrown here.
        ''' </summary>
        Public Function EndTimeTracking_Chart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The result array holds the table and then the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1.
            strMessage = CType(results(1),String)
            ' A missing table comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The start and end dates go out as plain strings. Nothing here parses or validates them,
        ''' so the server receives exactly the text the caller supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DriverMetrics", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DriverMetrics(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' Unlike the other paged calls, strUsername comes before strPageName here, and
            ' filterDynamic is last. These are all Strings, so an argument list copied from
            ' another paged method still compiles but sends values under the wrong element names.
            ' The count comes back as intTotalRows at index 1.
            Dim results() As Object = Me.Invoke("DriverMetrics", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            ' The total count is read from index 1, as in the other paged calls, even though it is
            ' named intTotalRows here.
            intTotalRows = CType(results(1),Integer)
            ' The message is at index 2.
            strMessage = CType(results(2),String)
            ' CType only casts here, so a reply without a table returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRows and strMessage are by value and are only sent. Their reply values come back
        ''' through EndDriverMetrics.
        ''' </summary>
        Public Function BeginDriverMetrics(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array follows the blocking DriverMetrics order, with strUsername before
            ' strPageName, even though callers may expect the order used elsewhere.
            Return Me.BeginInvoke("DriverMetrics", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Use only a result from BeginDriverMetrics here. The reply layout is the table, then the
        ''' row count, then the message.
        ''' </summary>
        Public Function EndDriverMetrics(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' This waits for the reply if needed, and any fault is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is at index 1.
            intTotalRows = CType(results(1),Integer)
            ' The message is at index 2.
            strMessage = CType(results(2),String)
            ' A missing table comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is a Sub, so the reply carries no return value, only the ByRef message. It takes an
        ''' email and a location name, with no page or user name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NeedUserName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NeedUserName(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strLocationName As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' strMessage is fourth of the five arguments, so whatever text the caller left in it
            ' is sent with the request.
            Dim results() As Object = Me.Invoke("NeedUserName", New Object() {strAccessCode, strEmail, strLocationName, strMessage, strModuleName})
            ' A Sub has no return value, so index 0 is the first ByRef parameter, strMessage. The
            ' message, or an exception, is the only outcome the caller gets.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This returns at once. The message given here is only sent; the reply's message comes
        ''' back through EndNeedUserName.
        ''' </summary>
        Public Function BeginNeedUserName(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strLocationName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order follows the blocking NeedUserName, since BeginInvoke reads the
            ' parameters by that name.
            Return Me.BeginInvoke("NeedUserName", New Object() {strAccessCode, strEmail, strLocationName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A result from a Function-style Begin call would put a DataTable at index 0, so the cast
        ''' below would fail.
        ''' </summary>
        Public Sub EndNeedUserName(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The layout matches the blocking NeedUserName, so the message is at index 0. Use only
            ' a result from BeginNeedUserName here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is the only output of this call.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This is a Sub with one ByRef output. The user ID is sent as an Integer, and it appears
        ''' as inUserId in the request because the parameter name becomes the element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUserPermission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteUserPermission(ByVal strAccessCode As String, ByVal inUserId As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' strMessage is fourth in the array, between the user name and the module name.
            Dim results() As Object = Me.Invoke("DeleteUserPermission", New Object() {strAccessCode, inUserId, strUserName, strMessage, strModuleName})
            ' With no return value, the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This starts the delete without waiting. The callback may run on another thread.
        ''' </summary>
        Public Function BeginDeleteUserPermission(ByVal strAccessCode As String, ByVal inUserId As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must follow the blocking DeleteUserPermission order, because BeginInvoke
            ' reads the parameter list by that name.
            Return Me.BeginInvoke("DeleteUserPermission", New Object() {strAccessCode, inUserId, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This waits for the reply if needed, and the message is then read from index 0.
        ''' </summary>
        Public Sub EndDeleteUserPermission(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Use only a result from BeginDeleteUserPermission here. Any fault from the delete is
            ' thrown at this point, not at Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is the only output. If EndInvoke threw, it keeps the caller's previous
            ' value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This is paged with twelve parameters. The user ID comes right after the paging bounds,
        ''' with no duration or location, so the ByRef count and message are eighth and ninth.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserSecurityGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSecurityGroup(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal inUserId As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array has twelve elements, one fewer than the dashboard paged calls. Copying an
            ' argument list from one of those would shift every value after the user ID.
            Dim results() As Object = Me.Invoke("GetUserSecurityGroup", New Object() {strAccessCode, intStartRec, intEndRec, inUserId, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is at index 1, as in the other paged calls.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2.
            strMessage = CType(results(2),String)
            ' CType only casts here, so a reply without a table returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and message are sent only. Their reply values come back through
        ''' EndGetUserSecurityGroup.
        ''' </summary>
        Public Function BeginGetUserSecurityGroup(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal inUserId As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array follows the blocking method's twelve-argument order.
            Return Me.BeginInvoke("GetUserSecurityGroup", New Object() {strAccessCode, intStartRec, intEndRec, inUserId, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Use only a result from BeginGetUserSecurityGroup here. Any fault from the request is
        ''' thrown here.
        ''' </summary>
        Public Function EndGetUserSecurityGroup(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' This waits for the reply if it has not yet arrived.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2.
            strMessage = CType(results(2),String)
            ' A missing table comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is a Sub that sends an Integer transaction ID, a user name and a module name. Its
        ''' only output is the ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteServiceTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteServiceTicket(ByVal strAccessCode As String, ByVal inServiceTransactionId As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' strMessage is fourth of the five arguments, so any text the caller left in it goes
            ' out with the request.
            Dim results() As Object = Me.Invoke("DeleteServiceTicket", New Object() {strAccessCode, inServiceTransactionId, strUserName, strMessage, strModuleName})
            ' With no return value, the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This starts the delete without waiting. The message given here is only sent.
        ''' </summary>
        Public Function BeginDeleteServiceTicket(ByVal strAccessCode As String, ByVal inServiceTransactionId As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must match the blocking DeleteServiceTicket, because BeginInvoke
            ' reads its parameter list by that name.
            Return Me.BeginInvoke("DeleteServiceTicket", New Object() {strAccessCode, inServiceTransactionId, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result layout matches the blocking DeleteServiceTicket, so the message is at index
        ''' 0.
        ''' </summary>
        Public Sub EndDeleteServiceTicket(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Use only a result from BeginDeleteServiceTicket here. Any fault from the delete is
            ' thrown at this point, not at Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If EndInvoke threw, this line never runs and strMessage keeps the caller's value.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

' Client-side SOAP proxy for a remote service that handles location e-mail records, usage
' statistics, saved grid filters and grid state, and RTI lookups by device. Most operations have a
' blocking method built on Invoke, plus a Begin/End pair over BeginInvoke and EndInvoke that
' splits the same round trip around an IAsyncResult. Arguments travel as a positional object array
' in declared order. Replies come back as an object array: a function's return value is at index
' 0, and the ByRef outputs follow in declaration order. Most calls send an access code and module,
' page and user names and get a status message back, while the _WithLog forms send a
' SystemAuditModel and receive it back in its place.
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
        ''' Starts the LocationLocationEmail call without blocking. The five values become the
        ''' request parameters in this order, the callback runs when the reply arrives, and
        ''' asyncState can be read back from the returned IAsyncResult.
        ''' </summary>
        Public Function BeginLocationLocationEmail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up the SOAP action and namespaces by this operation name on the
            ' class, so the string must match a method of this class that carries the SOAP method
            ' attribute.
            Return Me.BeginInvoke("LocationLocationEmail", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call begun by BeginLocationLocationEmail. Pass the exact IAsyncResult that
        ''' call returned, on the same proxy instance.
        ''' </summary>
        Public Function EndLocationLocationEmail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the reply is in, and any SOAP fault or transport error
            ' surfaces here rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message because index 0 is taken by the returned table. The Begin
            ' call sends no message, so strMessage is an output only for this operation.
            strMessage = CType(results(1),String)
            ' If the reply carries no table, the cast yields Nothing, so callers should check
            ' before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a location e-mail address in a blocking call. Literal use with the wrapped style
        ''' writes each parameter as a child element of a LocationsLocationEmailSave wrapper in the
        ''' request namespace, and the request is sent under the given SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsLocationEmailSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationsLocationEmailSave(ByVal strAccessCode As String, ByVal lngLocationEmailID As Long, ByVal lngLocationID As Long, ByVal strLocationEmail As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' strMessage goes out with its current value and is replaced from the reply, because a
            ' ByRef parameter travels both ways. The array must keep the declared parameter order,
            ' since the elements are matched by position.
            Dim results() As Object = Me.Invoke("LocationsLocationEmailSave", New Object() {strAccessCode, lngLocationEmailID, lngLocationID, strLocationEmail, strMessage, strModuleName, strUsername, strPageName})
            ' This is a Sub with no return value, so its first ByRef output sits at index 0, not
            ' 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of the save. strMessage is ByVal here because the updated message is
        ''' delivered later by EndLocationsLocationEmailSave.
        ''' </summary>
        Public Function BeginLocationsLocationEmailSave(ByVal strAccessCode As String, ByVal lngLocationEmailID As Long, ByVal lngLocationID As Long, ByVal strLocationEmail As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsLocationEmailSave", New Object() {strAccessCode, lngLocationEmailID, lngLocationID, strLocationEmail, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the save and copies the server's message into the caller's variable. EndInvoke
        ''' fails if it is called twice or given another call's IAsyncResult.
        ''' </summary>
        Public Sub EndLocationsLocationEmailSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the save's reply if it has not arrived yet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes a location e-mail entry. Both IDs are Integer here, while the save call takes
        ''' Long, so IDs above 2,147,483,647 cannot be passed through this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsLocationEmailDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationsLocationEmailDelete(ByVal strAccessCode As String, ByVal intLocationEmailID As Integer, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' The message is sent in the same in-out way as in the save, after the two IDs and
            ' before the module, user and page names.
            Dim results() As Object = Me.Invoke("LocationsLocationEmailDelete", New Object() {strAccessCode, intLocationEmailID, intLocationID, strMessage, strModuleName, strUsername, strPageName})
            ' There is no return value, so the message comes back at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the delete. It returns at once with the IAsyncResult that
        ''' EndLocationsLocationEmailDelete needs.
        ''' </summary>
        Public Function BeginLocationsLocationEmailDelete(ByVal strAccessCode As String, ByVal intLocationEmailID As Integer, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsLocationEmailDelete", New Object() {strAccessCode, intLocationEmailID, intLocationID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the delete's status message into the caller's variable once the reply is in.
        ''' </summary>
        Public Sub EndLocationsLocationEmailDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches a usage statistics report as a DataSet, which can carry more than one table in
        ''' one reply. Because of IsNullable true on minuteinterval, Nothing is sent as an element
        ''' marked xsi:nil instead of being left out of the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UsageStatisticsReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UsageStatisticsReport(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal minuteinterval As System.Nullable(Of Integer)) As System.Data.DataSet
            ' In this call the message comes second, ahead of the module, page and user names, and
            ' the array must follow that same order.
            Dim results() As Object = Me.Invoke("UsageStatisticsReport", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName, minuteinterval})
            ' Index 0 is the DataSet return value, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' Nothing comes back here if the reply carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the report. minuteinterval keeps its nullable type, so a missing interval
        ''' can be sent asynchronously as well.
        ''' </summary>
        Public Function BeginUsageStatisticsReport(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal minuteinterval As System.Nullable(Of Integer), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UsageStatisticsReport", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName, minuteinterval}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same slots as the blocking report call. Both must change together if the
        ''' operation's outputs change.
        ''' </summary>
        Public Function EndUsageStatisticsReport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Pages through usage statistics rows. The start and end record numbers pick a slice, and
        ''' the operation type, interval, filter, sort column and sort direction go to the server as
        ''' given. The total record count comes back as a second output alongside the slice.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UsageStatisticsData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UsageStatisticsData(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal operationType As String, ByVal minuteInterval As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent with whatever value it holds, because ByRef parameters
            ' travel in both directions.
            Dim results() As Object = Me.Invoke("UsageStatisticsData", New Object() {strAccessCode, intStartRec, intEndRec, operationType, minuteInterval, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two outputs follow the table, in declared order. For example, a reply of {table,
            ' 250, "OK"} sets the count to 250 and the message to "OK". If the count were Nothing,
            ' CType to Integer would give 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes after the count, so it is at index 2, not 1 as in most calls here.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the paged query. The count and message go out ByVal, and only their reply
        ''' values matter; EndUsageStatisticsData reads those back.
        ''' </summary>
        Public Function BeginUsageStatisticsData(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal operationType As String, ByVal minuteInterval As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UsageStatisticsData", New Object() {strAccessCode, intStartRec, intEndRec, operationType, minuteInterval, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the paged query and fills both outputs before returning the row slice.
        ''' </summary>
        Public Function EndUsageStatisticsData(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Any failure of the paged query is raised from this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Reads the saved state of a grid under a filter name and returns it as a table, together
        ''' with a status message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridSavedState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GridSavedState(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order is access code, grid name, filter name, message, then module,
            ' page and user names, and the server matches the elements in that sequence.
            Dim results() As Object = Me.Invoke("GridSavedState", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName})
            ' With a table as the return value, the message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the saved-state read. The message argument is sent ByVal only.
        ''' </summary>
        Public Function BeginGridSavedState(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GridSavedState", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the saved-state table and sets the message from index 1 of the reply.
        ''' </summary>
        Public Function EndGridSavedState(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Audit-logged variant of the saved-state read. It drops the access code, message and
        ''' module, page and user names and sends a SystemAuditModel instead, which the reply
        ''' returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridSavedState_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GridSavedState_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The model is ByRef, so its current contents are written into the request, and the
            ' variable is reassigned from the reply afterwards.
            Dim results() As Object = Me.Invoke("GridSavedState_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel})
            ' The variable is pointed at the model read from the reply. Other references to the
            ' object that was passed in do not see the server's values.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the logged read. The model is sent ByVal, and its returned copy is picked
        ''' up by EndGridSavedState_WithLog.
        ''' </summary>
        Public Function BeginGridSavedState_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GridSavedState_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Sets the caller's model variable from index 1 and returns the table at index 0.
        ''' </summary>
        Public Function EndGridSavedState_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Deletes a named filter of a grid. It takes the same parameters in the same order as the
        ''' saved-state read, but has no return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridDeleteFilter", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GridDeleteFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The message travels both ways, in the fourth position of the request.
            Dim results() As Object = Me.Invoke("GridDeleteFilter", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName})
            ' As a Sub, its only output is the message, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking delete of a filter. It returns an IAsyncResult for EndGridDeleteFilter.
        ''' </summary>
        Public Function BeginGridDeleteFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GridDeleteFilter", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the filter delete and stores its message.
        ''' </summary>
        Public Sub EndGridDeleteFilter(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Audit-logged filter delete. It sends the grid and filter names plus the model, and gets
        ''' only the model back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridDeleteFilter_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GridDeleteFilter_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByRef objSystemAuditModel As SystemAuditModel)
            ' The model is the third and last array element, as in the other logged calls that
            ' take two names.
            Dim results() As Object = Me.Invoke("GridDeleteFilter_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel})
            ' Without a return value, the model is the only output and sits at index 0, unlike the
            ' logged functions where it is at index 1.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Begin form of the logged delete.
        ''' </summary>
        Public Function BeginGridDeleteFilter_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GridDeleteFilter_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's model with the one from the reply at index 0.
        ''' </summary>
        Public Sub EndGridDeleteFilter_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Asks the server about a grid and filter name pair and returns a table. This code does
        ''' not decide whether a filter is a duplicate; the caller must read that from the returned
        ''' rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckDuplicateFilter", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckDuplicateFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request has the same layout as GridSavedState, and only the operation name
            ' differs.
            Dim results() As Object = Me.Invoke("CheckDuplicateFilter", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the returned table at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking duplicate check.
        ''' </summary>
        Public Function BeginCheckDuplicateFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckDuplicateFilter", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the duplicate-check table once the reply is in, and sets the message.
        ''' </summary>
        Public Function EndCheckDuplicateFilter(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Logged duplicate check, taking the grid and filter names and the audit model.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckDuplicateFilter_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckDuplicateFilter_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The model goes out with its current contents and is read back from the reply.
            Dim results() As Object = Me.Invoke("CheckDuplicateFilter_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel})
            ' The model is at index 1 because the table occupies index 0.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the logged duplicate check.
        ''' </summary>
        Public Function BeginCheckDuplicateFilter_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckDuplicateFilter_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the logged duplicate check. It assigns the returned model before handing back
        ''' the table.
        ''' </summary>
        Public Function EndCheckDuplicateFilter_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a grid filter. strData sits between the grid name and the filter name, so any
        ''' change to the parameter list must keep the array below in the same order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridSaveFilter", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GridSaveFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strData As String, ByVal strFilterName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The eight values, including the in-out message in the fifth position, are sent in
            ' declared order.
            Dim results() As Object = Me.Invoke("GridSaveFilter", New Object() {strAccessCode, strGridName, strData, strFilterName, strMessage, strModuleName, strPageName, strUserName})
            ' The save has no return value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking filter save. Its arguments are the same as the blocking form, except that
        ''' the message is sent ByVal.
        ''' </summary>
        Public Function BeginGridSaveFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strData As String, ByVal strFilterName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GridSaveFilter", New Object() {strAccessCode, strGridName, strData, strFilterName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Stores the save's message from index 0 of the reply.
        ''' </summary>
        Public Sub EndGridSaveFilter(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Logged filter save. It sends the grid name, data and filter name with the audit model,
        ''' and gets the model back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridSaveFilter_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GridSaveFilter_WithLog(ByVal strGridName As String, ByVal strData As String, ByVal strFilterName As String, ByRef objSystemAuditModel As SystemAuditModel)
            ' The model is the fourth element, after the data and filter name.
            Dim results() As Object = Me.Invoke("GridSaveFilter_WithLog", New Object() {strGridName, strData, strFilterName, objSystemAuditModel})
            ' The model is the only output, so it is at index 0.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Begin form of the logged filter save.
        ''' </summary>
        Public Function BeginGridSaveFilter_WithLog(ByVal strGridName As String, ByVal strData As String, ByVal strFilterName As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GridSaveFilter_WithLog", New Object() {strGridName, strData, strFilterName, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's model with the returned one when the logged save completes.
        ''' </summary>
        Public Sub EndGridSaveFilter_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Sends an RTI string and a Long device ID and returns the server's table for that pair,
        ''' with a status message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckNonSerialized", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckNonSerialized(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The device ID goes as a Long, right after the RTI string.
            Dim results() As Object = Me.Invoke("CheckNonSerialized", New Object() {strAccessCode, strRTI, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1, behind the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of CheckNonSerialized.
        ''' </summary>
        Public Function BeginCheckNonSerialized(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckNonSerialized", New Object() {strAccessCode, strRTI, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the CheckNonSerialized reply, then sets the message and returns the table.
        ''' </summary>
        Public Function EndCheckNonSerialized(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lists RTIs for a device, identified only by its Long ID, as a table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NonSerializedRTIs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NonSerializedRTIs(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' No RTI string is sent here, so the message is the third element.
            Dim results() As Object = Me.Invoke("NonSerializedRTIs", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply puts the table first and the message second.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the per-device RTI listing.
        ''' </summary>
        Public Function BeginNonSerializedRTIs(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("NonSerializedRTIs", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the RTI table from the reply and sets the message.
        ''' </summary>
        Public Function EndNonSerializedRTIs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Loads a grid's state by grid name alone. Unlike the saved-state read, no filter name is
        ''' sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadGridState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadGridState(ByVal strAccessCode As String, ByVal strGridName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The message is the third element of the request, after the access code and grid
            ' name.
            Dim results() As Object = Me.Invoke("LoadGridState", New Object() {strAccessCode, strGridName, strMessage, strModuleName, strPageName, strUserName})
            ' The table is the return value, so the message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of LoadGridState.
        ''' </summary>
        Public Function BeginLoadGridState(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoadGridState", New Object() {strAccessCode, strGridName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes LoadGridState. It reads the message from index 1 and returns the table.
        ''' </summary>
        Public Function EndLoadGridState(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Logged grid-state load. It takes only the grid name and the audit model, and returns the
        ''' table while reassigning the model from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadGridState_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadGridState_WithLog(ByVal strGridName As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The request has just two elements, the grid name and the model.
            Dim results() As Object = Me.Invoke("LoadGridState_WithLog", New Object() {strGridName, objSystemAuditModel})
            ' The returned model sits at index 1, after the table.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

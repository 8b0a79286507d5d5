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
        ''' Starts the call without waiting. The IAsyncResult returned here is the handle that
        ''' EndUpdateOrderNotes2 needs. The callback runs when the response arrives, and asyncState
        ''' comes back through the result's AsyncState property. The array's order sets the order of
        ''' the wrapped request elements.
        ''' </summary>
        Public Function BeginUpdateOrderNotes2(ByVal strAccessCode As String, ByVal OrderID As Integer, ByVal Notes2 As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' In the Begin form, strMessage is passed ByVal because it is only sent. The server's
            ' message comes back through EndUpdateOrderNotes2.
            Return Me.BeginInvoke("UpdateOrderNotes2", New Object() {strAccessCode, OrderID, Notes2, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult that BeginUpdateOrderNotes2 returned on this same proxy instance.
        ''' The outputs arrive only through the return value and strMessage, never through the
        ''' arguments given to the Begin call.
        ''' </summary>
        Public Function EndUpdateOrderNotes2(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' EndInvoke blocks until the call completes. If the server returned a SOAP fault, that
            ' exception is raised here rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) is the Boolean return value and results(1) is the returned message. If
            ' the response carries no value, CType(Nothing, Boolean) yields False rather than
            ' throwing.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The SOAP action and both namespaces must match what the service publishes, or the server
        ''' rejects the call. With Wrapped literal style, parameter names become element names, so
        ''' renaming a parameter changes the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractFlagRTICondition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractFlagRTICondition(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is ByRef, so its current value is sent as input and the server's value is
            ' written back from the response.
            Dim results() As Object = Me.Invoke("ContractFlagRTICondition", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' With a function result, results(0) is always the return value and the ByRef
            ' parameters follow in declared order. Here that means results(1) is the message.
            strMessage = CType(results(1),String)
            ' When the service returns no table, CType passes Nothing through, so callers must
            ' check for Nothing before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The object array must list values in the same order as the synchronous method's
        ''' parameters, because the proxy serializes them by position.
        ''' </summary>
        Public Function BeginContractFlagRTICondition(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngLocationID is boxed as a Long in the array, so the request carries it with the
            ' Long type declared on ContractFlagRTICondition. Pass the returned IAsyncResult to
            ' EndContractFlagRTICondition to collect the table and message.
            Return Me.BeginInvoke("ContractFlagRTICondition", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginContractFlagRTICondition. It unpacks the results with
        ''' the same layout as ContractFlagRTICondition: the table at index 0, then the message.
        ''' </summary>
        Public Function EndContractFlagRTICondition(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' If the call has not finished, this waits for the response. Any SOAP fault or
            ' transport error is rethrown here, before strMessage is assigned, so on failure the
            ' caller's variable keeps its old value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike most calls in this class, this one takes no strPageName. Its request therefore
        ''' has five wrapped elements: access code, location ID, message, module name and user name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationLocationEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationLocationEmail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' If Invoke throws, the assignment below never runs and the caller's strMessage keeps
            ' the value it sent.
            Dim results() As Object = Me.Invoke("LocationLocationEmail", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName})
            ' The message is at index 1 because index 0 is taken by the DataTable return value.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginLocationLocationEmail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five values must stay in LocationLocationEmail's order. Inserting a value
            ' anywhere in this array shifts every element after it into the wrong request element.
            Return Me.BeginInvoke("LocationLocationEmail", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginLocationLocationEmail and reads the same two slots as the synchronous
        ''' call.
        ''' </summary>
        Public Function EndLocationLocationEmail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' lngLocationEmailID and lngLocationID are Long here, while the matching delete takes
        ''' Integer IDs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsLocationEmailSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationsLocationEmailSave(ByVal strAccessCode As String, ByVal lngLocationEmailID As Long, ByVal lngLocationID As Long, ByVal strLocationEmail As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' strUsername comes before strPageName in this call, the reverse of most other methods
            ' here, and the array follows that order exactly. Swapping the two arguments at a call
            ' site still compiles, because both are String, but it sends each value under the
            ' other's element name.
            Dim results() As Object = Me.Invoke("LocationsLocationEmailSave", New Object() {strAccessCode, lngLocationEmailID, lngLocationID, strLocationEmail, strMessage, strModuleName, strUsername, strPageName})
            ' A Sub has no return value, so results(0) holds the first ByRef parameter, the
            ' message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes strMessage ByVal. The message the server writes is available only after
        ''' EndLocationsLocationEmailSave runs.
        ''' </summary>
        Public Function BeginLocationsLocationEmailSave(ByVal strAccessCode As String, ByVal lngLocationEmailID As Long, ByVal lngLocationID As Long, ByVal strLocationEmail As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsLocationEmailSave", New Object() {strAccessCode, lngLocationEmailID, lngLocationID, strLocationEmail, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns no value itself. The only result of the save is the message written to
        ''' strMessage.
        ''' </summary>
        Public Sub EndLocationsLocationEmailSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' There is no return value ahead of it, so the message is read from index 0 rather
            ' than index 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes Integer IDs, so passing a Long ID from LocationsLocationEmailSave needs a
        ''' narrowing conversion. With Option Strict Off that conversion happens implicitly and
        ''' throws OverflowException for values above 2,147,483,647. As in the save call,
        ''' strUsername comes before strPageName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsLocationEmailDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationsLocationEmailDelete(ByVal strAccessCode As String, ByVal intLocationEmailID As Integer, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' Sends seven values in declared order. strMessage, at position 3, is both sent and
            ' returned.
            Dim results() As Object = Me.Invoke("LocationsLocationEmailDelete", New Object() {strAccessCode, intLocationEmailID, intLocationID, strMessage, strModuleName, strUsername, strPageName})
            ' As in the save call, the only output is the message, so it sits at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Keeps the same Integer ID types as the synchronous delete, so the same narrowing rule
        ''' applies to callers of the asynchronous form.
        ''' </summary>
        Public Function BeginLocationsLocationEmailDelete(ByVal strAccessCode As String, ByVal intLocationEmailID As Integer, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsLocationEmailDelete", New Object() {strAccessCode, intLocationEmailID, intLocationID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginLocationsLocationEmailDelete. Any fault raised by the delete surfaces
        ''' from EndInvoke here, and strMessage is then left unchanged.
        ''' </summary>
        Public Sub EndLocationsLocationEmailDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' IsNullable:=true makes the serializer write a nil element when minuteinterval has no
        ''' value, instead of leaving the element out. The return type is a DataSet, while
        ''' UsageStatisticsData returns a DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UsageStatisticsReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UsageStatisticsReport(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal minuteinterval As System.Nullable(Of Integer)) As System.Data.DataSet
            ' minuteinterval comes last here, after strUserName, which is unlike
            ' UsageStatisticsData, where minuteInterval is the fifth argument.
            Dim results() As Object = Me.Invoke("UsageStatisticsReport", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName, minuteinterval})
            ' With the DataSet at index 0, the only ByRef output, strMessage, is read from index
            ' 1.
            strMessage = CType(results(1),String)
            ' This call returns a whole DataSet rather than a single DataTable, so the result may
            ' hold several tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' A Nullable(Of Integer) with no value boxes to Nothing in the array. The element mapping,
        ''' including the nil handling, comes from the attributed UsageStatisticsReport method named
        ''' in this call, since this Begin method carries no attribute of its own.
        ''' </summary>
        Public Function BeginUsageStatisticsReport(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal minuteinterval As System.Nullable(Of Integer), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The six values must stay in the synchronous order, with minuteinterval last.
            Return Me.BeginInvoke("UsageStatisticsReport", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName, minuteinterval}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same slots as UsageStatisticsReport: the DataSet at index 0 and the message at
        ''' index 1.
        ''' </summary>
        Public Function EndUsageStatisticsReport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount is ByRef, so the caller's current value is sent as input and then
        ''' overwritten with the server's count. minuteInterval is a plain Integer here, unlike the
        ''' Nullable in UsageStatisticsReport, so it cannot be sent empty. Its position also differs
        ''' between the two calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UsageStatisticsData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UsageStatisticsData(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal operationType As String, ByVal minuteInterval As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends thirteen values in declared order, with intTotalRecCount and strMessage at
            ' positions 8 and 9. For example, a caller that passes 0 for intTotalRecCount gets it
            ' replaced by whatever count the response carries.
            Dim results() As Object = Me.Invoke("UsageStatisticsData", New Object() {strAccessCode, intStartRec, intEndRec, operationType, minuteInterval, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef outputs follow the return value in declared order: results(1) is the total
            ' record count and results(2) is the message. Swapping the indices would cast the
            ' wrong values.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is assigned last but lives at index 0, ahead of both ByRef outputs.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are only sent from the Begin form. Their server values
        ''' are read in EndUsageStatisticsData.
        ''' </summary>
        Public Function BeginUsageStatisticsData(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal operationType As String, ByVal minuteInterval As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The thirteen values must keep the exact order used by UsageStatisticsData, because
            ' the request is serialized by position.
            Return Me.BeginInvoke("UsageStatisticsData", New Object() {strAccessCode, intStartRec, intEndRec, operationType, minuteInterval, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the two ByRef outputs in the same order as the synchronous call, so
        ''' intTotalRecCount comes before strMessage here as well.
        ''' </summary>
        Public Function EndUsageStatisticsData(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The index layout must stay identical to the synchronous UsageStatisticsData, or the
            ' asynchronous path returns shifted values.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares its seven-parameter shape (grid name, filter name, then message) with
        ''' GridDeleteFilter and CheckDuplicateFilter, so the three arrays line up element for
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridSavedState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GridSavedState(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent at position 3 of the request. Its returned value is read from
            ' results(1).
            Dim results() As Object = Me.Invoke("GridSavedState", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The seven values must match GridSavedState's order. The message is collected later
        ''' through EndGridSavedState.
        ''' </summary>
        Public Function BeginGridSavedState(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GridSavedState", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginGridSavedState. The table is at index 0 and the message at index 1, as
        ''' in the synchronous call.
        ''' </summary>
        Public Function EndGridSavedState(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The _WithLog form takes no access code, message, module, page or user name strings.
        ''' Besides the grid and filter names, the SystemAuditModel is its only value, and it is
        ''' sent and returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridSavedState_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GridSavedState_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Sends three values in declared order. The audit model goes out last, and its
            ' returned copy comes back after the table.
            Dim results() As Object = Me.Invoke("GridSavedState_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel})
            ' The caller's reference is reassigned to the object deserialized from the response,
            ' not updated in place. Other references to the old model do not see the server's
            ' changes.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginGridSavedState_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The audit model is only sent from here. The updated model is read back through
            ' EndGridSavedState_WithLog.
            Return Me.BeginInvoke("GridSavedState_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginGridSavedState_WithLog. It assigns the deserialized audit model to the
        ''' caller's variable, replacing the reference that variable held.
        ''' </summary>
        Public Function EndGridSavedState_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is a Sub, so the response has no return value and strMessage is read from
        ''' results(0), not from results(1) as in GridSavedState.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridDeleteFilter", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GridDeleteFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends the same seven values, in the same order, as GridSavedState, so a call site
            ' can pass identical arguments to either method.
            Dim results() As Object = Me.Invoke("GridDeleteFilter", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The argument order matches GridDeleteFilter. The message comes back only through
        ''' EndGridDeleteFilter.
        ''' </summary>
        Public Function BeginGridDeleteFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GridDeleteFilter", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginGridDeleteFilter and reads the message from index 0, since there is no
        ''' return value.
        ''' </summary>
        Public Sub EndGridDeleteFilter(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The delete's only output is the audit model. If the response carries no model, CType
        ''' yields Nothing and the caller's variable becomes Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridDeleteFilter_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GridDeleteFilter_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByRef objSystemAuditModel As SystemAuditModel)
            ' Sends the grid name, filter name and audit model, in that order.
            Dim results() As Object = Me.Invoke("GridDeleteFilter_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel})
            ' With no return value, the audit model is the only output and sits at index 0.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The audit model is only sent from here. The replacement model arrives through
        ''' EndGridDeleteFilter_WithLog.
        ''' </summary>
        Public Function BeginGridDeleteFilter_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GridDeleteFilter_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the audit model from index 0, matching the synchronous GridDeleteFilter_WithLog.
        ''' </summary>
        Public Sub EndGridDeleteFilter_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Has the same inputs as GridSavedState and GridDeleteFilter but returns a DataTable, with
        ''' the message at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckDuplicateFilter", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckDuplicateFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends seven values in declared order. A mismatch here would send the filter name
            ' under the wrong element name.
            Dim results() As Object = Me.Invoke("CheckDuplicateFilter", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Keeps CheckDuplicateFilter's order. The table and message are collected through
        ''' EndCheckDuplicateFilter.
        ''' </summary>
        Public Function BeginCheckDuplicateFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strFilterName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckDuplicateFilter", New Object() {strAccessCode, strGridName, strFilterName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginCheckDuplicateFilter, with the table at index 0 and the message at index
        ''' 1.
        ''' </summary>
        Public Function EndCheckDuplicateFilter(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares GridSavedState_WithLog's three-argument shape and return type, so only the SOAP
        ''' action and method name differ between the two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckDuplicateFilter_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckDuplicateFilter_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' results(0) is the table and results(1) is the replaced audit model, the same layout
            ' as GridSavedState_WithLog.
            Dim results() As Object = Me.Invoke("CheckDuplicateFilter_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The audit model is sent ByVal. The returned model replaces the caller's reference only
        ''' in EndCheckDuplicateFilter_WithLog.
        ''' </summary>
        Public Function BeginCheckDuplicateFilter_WithLog(ByVal strGridName As String, ByVal strFilterName As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckDuplicateFilter_WithLog", New Object() {strGridName, strFilterName, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same layout as the synchronous form: the table at index 0 and the audit model
        ''' at index 1.
        ''' </summary>
        Public Function EndCheckDuplicateFilter_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strData sits between strGridName and strFilterName, so here the filter name is the
        ''' fourth value rather than the third as in the other grid calls. The array must follow
        ''' that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridSaveFilter", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GridSaveFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strData As String, ByVal strFilterName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends eight values. strMessage is at request position 4 and is the only value read
            ' back.
            Dim results() As Object = Me.Invoke("GridSaveFilter", New Object() {strAccessCode, strGridName, strData, strFilterName, strMessage, strModuleName, strPageName, strUserName})
            ' The only output is strMessage, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The eight values must stay in GridSaveFilter's order, with strData before strFilterName.
        ''' </summary>
        Public Function BeginGridSaveFilter(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strData As String, ByVal strFilterName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GridSaveFilter", New Object() {strAccessCode, strGridName, strData, strFilterName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginGridSaveFilter. The message sits at index 0 because the save returns no
        ''' value.
        ''' </summary>
        Public Sub EndGridSaveFilter(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Keeps strData between the grid and filter names, as in GridSaveFilter. The access code
        ''' and the message, module, page and user name strings are replaced by the audit model.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GridSaveFilter_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GridSaveFilter_WithLog(ByVal strGridName As String, ByVal strData As String, ByVal strFilterName As String, ByRef objSystemAuditModel As SystemAuditModel)
            ' Sends four values in declared order, with the audit model last.
            Dim results() As Object = Me.Invoke("GridSaveFilter_WithLog", New Object() {strGridName, strData, strFilterName, objSystemAuditModel})
            ' The returned audit model replaces the caller's object, as in the other _WithLog
            ' calls.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The four values must match GridSaveFilter_WithLog's order. The updated audit model is
        ''' read back in EndGridSaveFilter_WithLog.
        ''' </summary>
        Public Function BeginGridSaveFilter_WithLog(ByVal strGridName As String, ByVal strData As String, ByVal strFilterName As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GridSaveFilter_WithLog", New Object() {strGridName, strData, strFilterName, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginGridSaveFilter_WithLog. With no return value, the audit model is read
        ''' from index 0.
        ''' </summary>
        Public Sub EndGridSaveFilter_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' lngDeviceID is a Long and strRTI is a String. The result is a DataTable at index 0, with
        ''' the message at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckNonSerialized", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckNonSerialized(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent at request position 3, after the access code, strRTI and
            ' lngDeviceID.
            Dim results() As Object = Me.Invoke("CheckNonSerialized", New Object() {strAccessCode, strRTI, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Keeps the seven values in CheckNonSerialized's order. The table and message are
        ''' collected through EndCheckNonSerialized.
        ''' </summary>
        Public Function BeginCheckNonSerialized(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckNonSerialized", New Object() {strAccessCode, strRTI, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndCheckNonSerialized(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The index layout must match CheckNonSerialized so the asynchronous path yields the
            ' same table and message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

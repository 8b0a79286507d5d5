' Wraps the operations of a remote SOAP web service as typed Visual Basic calls, and every one of
' them hands its work to the inherited SoapHttpClientProtocol, which serializes the arguments into
' a document/literal wrapped request and deserializes the reply. Each synchronous method passes
' Invoke the operation name and an object array holding every parameter in declaration order,
' ByRef ones included, so their current values are sent too. The reply comes back as an object
' array: element 0 is the return value, and the later elements are the ByRef outputs in signature
' order, which the method casts and writes back to the caller. A Begin method starts the same
' request without blocking, and its End counterpart must be given the returned IAsyncResult to
' collect the return value and the outputs. The endpoint address, credentials and timeout are
' inherited base-class state, so all calls made on one instance share them.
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
        ''' Starts PrintSchedule without blocking. strMessage is ByVal here because nothing can be
        ''' written back before the reply arrives, so its current value is only sent. The callback,
        ''' when not Nothing, runs once the request finishes, and asyncState travels on the returned
        ''' IAsyncResult so the caller can tell its calls apart.
        ''' </summary>
        Public Function BeginPrintSchedule(ByVal strAccessCode As String, ByVal intITRID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The base class matches the array's values, by position, to the parameters of the
            ' operation named in the first argument. Reordering the array would send each value
            ' under the wrong element name.
            Return Me.BeginInvoke("PrintSchedule", New Object() {strAccessCode, intITRID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginPrintSchedule and must receive that same IAsyncResult.
        ''' If the reply has not arrived yet, EndInvoke waits for it. A SOAP fault or transport
        ''' failure from the request is raised here as an exception, not in the Begin call.
        ''' </summary>
        Public Function EndPrintSchedule(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The result array holds outputs only: index 0 is the DataTable the operation returns
            ' and index 1 is the server's value for strMessage.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The caller's strMessage is overwritten before the table is returned. A Nothing
            ' element casts to a Nothing string, so a missing message does not raise an error.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Declares the SOAP action and the request and response namespaces for a literal, wrapped
        ''' call. These must match the service description for the request to be routed to the
        ''' SKUGridView operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUGridView(ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intSKURuleId As Integer, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            ' Unlike the operations that follow, this one sends no access code or user names. The
            ' caller's objSystemAuditModel is serialized into the request alongside the paging,
            ' filter, sort and rule values.
            Dim results() As Object = Me.Invoke("SKUGridView", New Object() {intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intSKURuleId, objSystemAuditModel})
            ' The deserialized audit model from the reply replaces the caller's reference. Code
            ' that still holds the object passed in will not see the server's values.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' objSystemAuditModel is ByVal here, so it is only sent. The server's copy is obtained
        ''' later through the ByRef parameter of EndSKUGridView.
        ''' </summary>
        Public Function BeginSKUGridView(ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intSKURuleId As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUGridView", New Object() {intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intSKURuleId, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if the request is still running. It then returns the DataSet from element 0 and
        ''' hands back the reply's audit model from element 1, in the same order the synchronous
        ''' SKUGridView uses.
        ''' </summary>
        Public Function EndSKUGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Fetches a DataSet for a single SKU key. The Long ID is sent unchecked, so zero or a
        ''' negative value reaches the service as is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUDetail(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            ' The array has exactly two entries, and the ByRef audit model is sent as well as
            ' received.
            Dim results() As Object = Me.Invoke("SKUDetail", New Object() {lngSKUID, objSystemAuditModel})
            ' results(1) is the audit model from the reply, whose element 0 is the returned
            ' DataSet.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The async form of SKUDetail; the audit model is send-only until EndSKUDetail collects
        ''' the reply's copy.
        ''' </summary>
        Public Function BeginSKUDetail(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUDetail", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginSKUDetail. The reply array has the same layout
        ''' as in SKUDetail: the DataSet first, then the audit model.
        ''' </summary>
        Public Function EndSKUDetail(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns one page of rows as a DataTable, with the total row count and a message passed
        ''' back through ByRef parameters. intStartRec and intEndRec are passed through with no
        ''' check that start does not exceed end.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIsOnHandByLocationDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIsOnHandByLocationDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intWhereIsIt As Integer, ByVal strLoopStatus As String, ByVal intIsAvailable As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are outputs but still sit at indexes 11 and 12 of
            ' this array. The wrapped request carries every parameter, so their incoming values
            ' are sent along with the inputs.
            Dim results() As Object = Me.Invoke("RTIsOnHandByLocationDetail", New Object() {strAccessCode, intSKUID, intLocationID, intWhereIsIt, strLoopStatus, intIsAvailable, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Outputs are numbered apart from inputs: element 0 is the table, 1 the total count
            ' and 2 the message. For example, a reply holding a 25-row table and a count of 340
            ' sets intTotalRecCount to 340 while the returned table has just 25 rows. A Nothing
            ' count casts to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The two ByRef outputs of the synchronous form become ByVal here. Their values are sent,
        ''' but the server's values only come back through EndRTIsOnHandByLocationDetail.
        ''' </summary>
        Public Function BeginRTIsOnHandByLocationDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intWhereIsIt As Integer, ByVal strLoopStatus As String, ByVal intIsAvailable As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIsOnHandByLocationDetail", New Object() {strAccessCode, intSKUID, intLocationID, intWhereIsIt, strLoopStatus, intIsAvailable, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the total count from element 1 and the message from element 2, in the same order
        ''' as the synchronous method. Swapping the two casts would try to turn the message text
        ''' into an Integer.
        ''' </summary>
        Public Function EndRTIsOnHandByLocationDetail(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a single table, so the reply can carry several tables.
        ''' Only strMessage comes back by reference, and strMessage is sent with its current value
        ''' like the other inputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VisibilityAging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VisibilityAging(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The array holds all eight parameters in signature order, strMessage at index 4
            ' included.
            Dim results() As Object = Me.Invoke("VisibilityAging", New Object() {strAccessCode, intSKUID, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' strMessage is send-only here. EndVisibilityAging receives the server's message.
        ''' </summary>
        Public Function BeginVisibilityAging(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("VisibilityAging", New Object() {strAccessCode, intSKUID, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Element 0 is the DataSet and element 1 the message, matching VisibilityAging.
        ''' </summary>
        Public Function EndVisibilityAging(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Follows the same paging shape as RTIsOnHandByLocationDetail, with strAgingType sent as a
        ''' string in place of the location status and availability values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VisibilityAgingDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VisibilityAgingDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage sit at indexes 9 and 10, between the sort values and
            ' the module, page and user names.
            Dim results() As Object = Me.Invoke("VisibilityAgingDetail", New Object() {strAccessCode, intSKUID, intLocationID, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply's count is at element 1 and its message at element 2, whatever their
            ' positions in the request array.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the current count and message values but cannot return them.
        ''' EndVisibilityAgingDetail supplies the server's values.
        ''' </summary>
        Public Function BeginVisibilityAgingDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("VisibilityAgingDetail", New Object() {strAccessCode, intSKUID, intLocationID, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from BeginVisibilityAgingDetail. The count is read
        ''' before the message, as in the synchronous form.
        ''' </summary>
        Public Function EndVisibilityAgingDetail(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes only an access code, a SKU ID and the caller-identifying names, and returns a
        ''' single DataTable with no paging. strMessage is the only output.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIByWorldLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIByWorldLocation(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The six values are sent in signature order, with strMessage at index 2.
            Dim results() As Object = Me.Invoke("RTIByWorldLocation", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here; the server's message arrives through EndRTIByWorldLocation.
        ''' </summary>
        Public Function BeginRTIByWorldLocation(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIByWorldLocation", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Element 0 is the table and element 1 the message.
        ''' </summary>
        Public Function EndRTIByWorldLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same parameter list and reply layout as RTIByWorldLocation but targets a
        ''' different operation. The operation name string in each call decides which one runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivityByWorldLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivityByWorldLocation(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array must keep strMessage at index 2 for the values to line up with the
            ' operation's parameters.
            Dim results() As Object = Me.Invoke("ActivityByWorldLocation", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async form of ActivityByWorldLocation; strMessage is send-only.
        ''' </summary>
        Public Function BeginActivityByWorldLocation(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ActivityByWorldLocation", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table from element 0 and the message from element 1.
        ''' </summary>
        Public Function EndActivityByWorldLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same signature as VisibilityAging and returns a DataSet. Only the operation name
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIsByFlagType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIsByFlagType(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' strMessage at index 4 is sent along with the company ID and the caller names.
            Dim results() As Object = Me.Invoke("RTIsByFlagType", New Object() {strAccessCode, intSKUID, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal, so its value is only sent and the reply's message comes from
        ''' EndRTIsByFlagType.
        ''' </summary>
        Public Function BeginRTIsByFlagType(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIsByFlagType", New Object() {strAccessCode, intSKUID, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Element 0 is the DataSet and element 1 the message.
        ''' </summary>
        Public Function EndRTIsByFlagType(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Follows the paged pattern, with strFlagType sent as a string. It returns one page as a
        ''' DataTable plus the total count and message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIsByFlagTypeDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIsByFlagTypeDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strFlagType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The count and message sit at indexes 9 and 10, as in VisibilityAgingDetail, so the
            ' two arrays differ only in the fourth value and the operation name.
            Dim results() As Object = Me.Invoke("RTIsByFlagTypeDetail", New Object() {strAccessCode, intSKUID, intLocationID, strFlagType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Element 1 is the total count and element 2 the message. A Nothing count casts to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The outputs are send-only here; EndRTIsByFlagTypeDetail returns the server's values.
        ''' </summary>
        Public Function BeginRTIsByFlagTypeDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strFlagType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIsByFlagTypeDetail", New Object() {strAccessCode, intSKUID, intLocationID, strFlagType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from BeginRTIsByFlagTypeDetail. The count is read
        ''' before the message.
        ''' </summary>
        Public Function EndRTIsByFlagTypeDetail(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the access code, user name and password as string parameters of the request and
        ''' returns the server's Boolean verdict. Any explanation comes back in strMessage, and
        ''' strCreatedBy is passed through as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserValidate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserValidate(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strPassword As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strCreatedBy As String) As Boolean
            ' The array holds all six parameters, with strMessage at index 3 sent with its current
            ' value.
            Dim results() As Object = Me.Invoke("UserValidate", New Object() {strAccessCode, strUserName, strPassword, strMessage, strModuleName, strCreatedBy})
            ' The message is written back before the verdict is returned, so it is available
            ' whether the result is True or False.
            strMessage = CType(results(1),String)
            ' CType turns a Nothing element into False, so a reply without a result reads as a
            ' failed validation rather than raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Async form of UserValidate; strMessage is only sent.
        ''' </summary>
        Public Function BeginUserValidate(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strPassword As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strCreatedBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserValidate", New Object() {strAccessCode, strUserName, strPassword, strMessage, strModuleName, strCreatedBy}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from element 0 after writing the message from element 1, as the
        ''' synchronous form does.
        ''' </summary>
        Public Function EndUserValidate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Returns a DataTable for one user name. Unlike most operations here, it sends no page
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserProfile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserProfile(ByVal strAccessCode As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As System.Data.DataTable
            ' strMessage sits at index 2 of the four-value array.
            Dim results() As Object = Me.Invoke("UserProfile", New Object() {strAccessCode, strUserName, strMessage, strModuleName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal; EndUserProfile delivers the server's message.
        ''' </summary>
        Public Function BeginUserProfile(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserProfile", New Object() {strAccessCode, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Element 0 is the profile table and element 1 the message.
        ''' </summary>
        Public Function EndUserProfile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pages through users like the other grid operations, adding strFilterValues and
        ''' intAccessType after the sort values. The page comes back as a DataTable, the overall
        ''' count through intTotalRecCount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strFilterValues As String, ByVal intAccessType As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The count and message are at indexes 9 and 10, right after intAccessType, and are
            ' sent with their current values.
            Dim results() As Object = Me.Invoke("UserGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strFilterValues, intAccessType, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total count is at element 1 and the message at element 2. A Nothing count casts
            ' to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both outputs are send-only here; EndUserGridView returns the server's values.
        ''' </summary>
        Public Function BeginUserGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strFilterValues As String, ByVal intAccessType As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strFilterValues, intAccessType, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from BeginUserGridView. It reads the count, then
        ''' the message, then returns the table.
        ''' </summary>
        Public Function EndUserGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends a user's details and returns a Boolean outcome. lngUserID is an Integer despite
        ''' its prefix, while lngLocationID is a Long, so the two IDs use different widths in the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserSave(ByVal strAccessCode As String, ByRef lngUserID As Integer, ByVal bolIsActive As Boolean, ByVal strUserName As String, ByVal strEmail As String, ByVal strTitle As String, ByVal strPhoneNumber As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal lngLocationID As Long, ByVal strEmailURL As String, ByVal intResourceFileID As Integer, ByVal intTimeZoneID As Integer, ByVal intDateTimeFormatID As Integer, ByVal intMeasurementSystemID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strCreatedBy As String) As Boolean
            ' lngUserID at index 1 and strMessage at index 15 are sent with their current values,
            ' since both are ByRef parameters carried in the wrapped request.
            Dim results() As Object = Me.Invoke("UserSave", New Object() {strAccessCode, lngUserID, bolIsActive, strUserName, strEmail, strTitle, strPhoneNumber, strFirstName, strLastName, lngLocationID, strEmailURL, intResourceFileID, intTimeZoneID, intDateTimeFormatID, intMeasurementSystemID, strMessage, strModuleName, strPageName, strCreatedBy})
            ' The caller's user ID is replaced by the value in element 1 of the reply, so whatever
            ' ID was passed in is overwritten once the call returns.
            lngUserID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Both ByRef outputs have already been written by this point, so a caller can read the
            ' ID and message whichever way the outcome went.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace

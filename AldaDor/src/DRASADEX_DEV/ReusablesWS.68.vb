' Client-side SOAP proxy members of ReusablesWS, which inherits SoapHttpClientProtocol and sends
' each call to a remote web service operation by its name. Most operations come as three members:
' a blocking method that calls Invoke, and a Begin/End pair that splits the same call across
' BeginInvoke and EndInvoke so the caller can continue while the request is in flight. Arguments
' go out as an object array in the operation's parameter order. The reply comes back as an object
' array: slot 0 holds the return value and later slots hold the ByRef values, in the order they
' are declared. Each End method must receive the IAsyncResult from its own Begin method, because
' it reads that call's reply.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts PrintSchedule without waiting for the reply. strMessage is only an input here;
        ''' the server's message reaches the caller solely through the ByRef argument of
        ''' EndPrintSchedule.
        ''' </summary>
        Public Function BeginPrintSchedule(ByVal strAccessCode As String, ByVal intITRID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string selects the operation to call, and the array must list the arguments in
            ' the operation's parameter order. A misspelled name or a reordered array is not
            ' caught at compile time.
            Return Me.BeginInvoke("PrintSchedule", New Object() {strAccessCode, intITRID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once with the IAsyncResult from BeginPrintSchedule. If the reply has not
        ''' arrived yet, the calling thread blocks here until it does.
        ''' </summary>
        Public Function EndPrintSchedule(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' A SOAP fault or transport error from the call is raised here rather than in the
            ' Begin method, so exception handling belongs around the End call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' strMessage is the only ByRef parameter, so it sits in slot 1, directly after the
            ' return value.
            strMessage = CType(results(1),String)
            ' CType performs an explicit conversion from Object. If slot 0 holds no table, the
            ' caller gets Nothing rather than an exception.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The action URI and the request and response namespaces must match the service's
        ''' description. Literal use with the Wrapped style sends the parameters as child elements
        ''' of one element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUGridView(ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intSKURuleId As Integer, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            ' objSystemAuditModel is ByRef, so its current contents are serialized into the
            ' request, not merely received. Unlike most operations in this class, no access code
            ' or page and module names are sent.
            Dim results() As Object = Me.Invoke("SKUGridView", New Object() {intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intSKURuleId, objSystemAuditModel})
            ' The caller's variable is reassigned to the object in reply slot 1. Code that kept a
            ' separate reference to the model passed in should read the updated variable instead.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' This operation returns a whole DataSet, possibly with several tables, rather than
            ' the single DataTable that the paged detail calls return.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The audit model is taken ByVal here because it is only sent. Any model the server
        ''' returns is available only through the ByRef argument of EndSKUGridView.
        ''' </summary>
        Public Function BeginSKUGridView(ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intSKURuleId As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUGridView", New Object() {intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intSKURuleId, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply layout matches the blocking SKUGridView: slot 0 holds the DataSet and slot 1
        ''' holds the audit model. The End method therefore reads both slots in the same way.
        ''' </summary>
        Public Function EndSKUGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The SOAPAction value is formed by joining the tempuri.org namespace and the operation
        ''' name, the same pattern every operation in this class uses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUDetail(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            ' The SKU identifier is a Long here, while the other SKU calls in this class take an
            ' Integer, so callers may need a widening or narrowing conversion between them.
            Dim results() As Object = Me.Invoke("SKUDetail", New Object() {lngSKUID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The asynchronous start of SKUDetail. The model passed now is the one the server
        ''' receives, and changes made to it after this call are not sent.
        ''' </summary>
        Public Function BeginSKUDetail(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUDetail", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the reply for a call started by BeginSKUDetail. Passing the result of a different
        ''' Begin method would give slots with the wrong types.
        ''' </summary>
        Public Function EndSKUDetail(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' A paged query: intStartRec and intEndRec bound the requested range, while filterDynamic,
        ''' sortcolumn and sortdir are passed through as text for the service to apply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIsOnHandByLocationDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIsOnHandByLocationDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intWhereIsIt As Integer, ByVal strLoopStatus As String, ByVal intIsAvailable As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Both intTotalRecCount and strMessage are ByRef, so their current values travel in
            ' the request as well as coming back in the reply.
            Dim results() As Object = Me.Invoke("RTIsOnHandByLocationDetail", New Object() {strAccessCode, intSKUID, intLocationID, intWhereIsIt, strLoopStatus, intIsAvailable, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The two ByRef values come back in declaration order. For example, a reply of {table,
            ' 250, "OK"} sets intTotalRecCount to 250 and strMessage to "OK". A Nothing in slot 1
            ' would convert to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table holds only the requested page of rows; intTotalRecCount, set above,
            ' carries the overall count that the caller needs for paging.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The two ByRef parameters of the blocking form become ByVal inputs here. Their new values
        ''' can be read only in EndRTIsOnHandByLocationDetail.
        ''' </summary>
        Public Function BeginRTIsOnHandByLocationDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intWhereIsIt As Integer, ByVal strLoopStatus As String, ByVal intIsAvailable As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIsOnHandByLocationDetail", New Object() {strAccessCode, intSKUID, intLocationID, intWhereIsIt, strLoopStatus, intIsAvailable, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply from the same three slots that the blocking form uses: slot 0 holds
        ''' the table, slot 1 the total count and slot 2 the message.
        ''' </summary>
        Public Function EndRTIsOnHandByLocationDetail(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes a company identifier alongside the SKU and location, and returns a DataSet. The
        ''' only ByRef parameter is strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VisibilityAging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VisibilityAging(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' strMessage sits between the identifiers and the module, page and user names in the
            ' array. That position must follow the operation's parameter order, not the order in
            ' which values come back.
            Dim results() As Object = Me.Invoke("VisibilityAging", New Object() {strAccessCode, intSKUID, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The asynchronous start of VisibilityAging. The strMessage given here is only sent, and
        ''' the reply's message arrives through EndVisibilityAging.
        ''' </summary>
        Public Function BeginVisibilityAging(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("VisibilityAging", New Object() {strAccessCode, intSKUID, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only the message comes back in slot 1; the DataSet in slot 0 carries the aging data.
        ''' </summary>
        Public Function EndVisibilityAging(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The paged detail view of aging. strAgingType is sent as text, selects the rows on the
        ''' server, and is not checked here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VisibilityAgingDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VisibilityAgingDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount comes before strMessage in the argument list, which is why the
            ' reply puts the count in slot 1 and the message in slot 2.
            Dim results() As Object = Me.Invoke("VisibilityAgingDetail", New Object() {strAccessCode, intSKUID, intLocationID, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both ByRef values of the blocking form are passed ByVal, so whatever count the caller
        ''' supplies is only sent and never updated by this call.
        ''' </summary>
        Public Function BeginVisibilityAgingDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("VisibilityAgingDetail", New Object() {strAccessCode, intSKUID, intLocationID, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this with the IAsyncResult from BeginVisibilityAgingDetail; the reply layout is the
        ''' same three slots as the blocking method.
        ''' </summary>
        Public Function EndVisibilityAgingDetail(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a single DataTable keyed only by SKU; unlike the location-based calls, no
        ''' location or company filter is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIByWorldLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIByWorldLocation(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments, with strMessage in third place; the reply therefore has two slots,
            ' the table and the message.
            Dim results() As Object = Me.Invoke("RTIByWorldLocation", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is sent ByVal here, and its reply value is read only by
        ''' EndRTIByWorldLocation.
        ''' </summary>
        Public Function BeginRTIByWorldLocation(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIByWorldLocation", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives if it is still pending, then sets strMessage from slot 1
        ''' and returns the table.
        ''' </summary>
        Public Function EndRTIByWorldLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same parameter list as RTIByWorldLocation but names a different operation, so
        ''' the two differ only in the server-side query they run.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivityByWorldLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivityByWorldLocation(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name string is what routes this call; copying the line above with the
            ' wrong name would send the request to the other operation.
            Dim results() As Object = Me.Invoke("ActivityByWorldLocation", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start of ActivityByWorldLocation, with callback and asyncState passed
        ''' through unchanged to BeginInvoke.
        ''' </summary>
        Public Function BeginActivityByWorldLocation(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ActivityByWorldLocation", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Sets strMessage from reply slot 1 and returns the DataTable from slot 0.
        ''' </summary>
        Public Function EndActivityByWorldLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same SKU, location and company filters as VisibilityAging and also returns a
        ''' DataSet, but names a different operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIsByFlagType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIsByFlagType(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The array order of the eight arguments must match the service's parameters; only
            ' strMessage is read back from the reply.
            Dim results() As Object = Me.Invoke("RTIsByFlagType", New Object() {strAccessCode, intSKUID, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' strMessage is sent ByVal; pair this call with EndRTIsByFlagType to obtain the server's
        ''' message and data.
        ''' </summary>
        Public Function BeginRTIsByFlagType(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIsByFlagType", New Object() {strAccessCode, intSKUID, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 1 before returning the DataSet from slot 0.
        ''' </summary>
        Public Function EndRTIsByFlagType(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The paged detail for one flag type. strFlagType is sent as text and narrows the rows on
        ''' the server, together with the paging, filter and sort values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIsByFlagTypeDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIsByFlagTypeDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strFlagType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' As with the other detail calls, intTotalRecCount precedes strMessage, which fixes
            ' their reply slots at 1 and 2.
            Dim results() As Object = Me.Invoke("RTIsByFlagTypeDetail", New Object() {strAccessCode, intSKUID, intLocationID, strFlagType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and message are taken ByVal because this call only sends them;
        ''' EndRTIsByFlagTypeDetail returns the server's values.
        ''' </summary>
        Public Function BeginRTIsByFlagTypeDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strFlagType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIsByFlagTypeDetail", New Object() {strAccessCode, intSKUID, intLocationID, strFlagType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the count from slot 1 and the message from slot 2, then returns the page of rows
        ''' from slot 0.
        ''' </summary>
        Public Function EndRTIsByFlagTypeDetail(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean result; any explanation comes back in strMessage. The password is
        ''' passed in the argument array like every other value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserValidate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserValidate(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strPassword As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strCreatedBy As String) As Boolean
            ' strMessage is fourth in the array but first among the ByRef values, so it comes back
            ' in slot 1.
            Dim results() As Object = Me.Invoke("UserValidate", New Object() {strAccessCode, strUserName, strPassword, strMessage, strModuleName, strCreatedBy})
            strMessage = CType(results(1),String)
            ' CType converts the boxed reply value to Boolean. If slot 0 is Nothing, VB converts
            ' it to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts a user check without blocking; the Boolean result and message are obtained only
        ''' through EndUserValidate.
        ''' </summary>
        Public Function BeginUserValidate(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strPassword As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strCreatedBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserValidate", New Object() {strAccessCode, strUserName, strPassword, strMessage, strModuleName, strCreatedBy}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same Boolean as the blocking form, and strMessage is taken from slot 1.
        ''' </summary>
        Public Function EndUserValidate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Looks up a single user by name. This operation takes no page name and no separate user
        ''' for auditing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserProfile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserProfile(ByVal strAccessCode As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As System.Data.DataTable
            ' Four arguments, with strMessage in third place; the reply holds the table and the
            ' message.
            Dim results() As Object = Me.Invoke("UserProfile", New Object() {strAccessCode, strUserName, strMessage, strModuleName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start of UserProfile. strMessage is only sent, so its value here does
        ''' not receive the reply.
        ''' </summary>
        Public Function BeginUserProfile(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserProfile", New Object() {strAccessCode, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Sets strMessage from slot 1 and returns the profile table from slot 0.
        ''' </summary>
        Public Function EndUserProfile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A paged user list. intAccessType and strFilterValues narrow the rows on the server, in
        ''' addition to the status filter and sort values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strFilterValues As String, ByVal intAccessType As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fourteen arguments whose positions must follow the operation's parameters; the count
            ' and message are both sent and returned.
            Dim results() As Object = Me.Invoke("UserGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strFilterValues, intAccessType, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' For example, a reply of {table, 40, ""} sets the total to 40 and the message to an
            ' empty string.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef pair of the blocking form becomes ByVal inputs; EndUserGridView delivers the
        ''' server's values.
        ''' </summary>
        Public Function BeginUserGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strFilterValues As String, ByVal intAccessType As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strFilterValues, intAccessType, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the total count from slot 1 and the message from slot 2 before returning the
        ''' page of users.
        ''' </summary>
        Public Function EndUserGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends a user record and returns a Boolean result. lngUserID is ByRef, so the identifier
        ''' the caller passes is sent, and the value from the reply replaces it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserSave(ByVal strAccessCode As String, ByRef lngUserID As Integer, ByVal bolIsActive As Boolean, ByVal strUserName As String, ByVal strEmail As String, ByVal strTitle As String, ByVal strPhoneNumber As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal lngLocationID As Long, ByVal strEmailURL As String, ByVal intResourceFileID As Integer, ByVal intTimeZoneID As Integer, ByVal intDateTimeFormatID As Integer, ByVal intMeasurementSystemID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strCreatedBy As String) As Boolean
            ' The array holds nineteen values, with lngUserID second; the reply order follows the
            ' ByRef declarations, so it holds the result, then lngUserID, then strMessage.
            Dim results() As Object = Me.Invoke("UserSave", New Object() {strAccessCode, lngUserID, bolIsActive, strUserName, strEmail, strTitle, strPhoneNumber, strFirstName, strLastName, lngLocationID, strEmailURL, intResourceFileID, intTimeZoneID, intDateTimeFormatID, intMeasurementSystemID, strMessage, strModuleName, strPageName, strCreatedBy})
            ' lngUserID is declared as Integer despite its prefix. A reply of {True, 17, "Saved"}
            ' sets lngUserID to 17 and strMessage to "Saved".
            lngUserID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Callers should read lngUserID and strMessage after this call, because this Boolean
            ' alone does not carry the identifier or message the server returned.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace

' Client-side SOAP proxy methods that send calls to a remote web service and unpack its replies
' into DataTables and output strings. Each operation comes in up to three forms: a synchronous
' method marked with the SOAP document attribute, a Begin method that starts the same call in the
' background, and an End method that collects the reply. The synchronous and End forms unpack
' replies the same way: the reply array holds the return value at index 0, followed by the ByRef
' parameters in their declared order, and each form copies those back into the caller's variables.
' Begin methods carry no attribute of their own. The framework finds the attributed synchronous
' method by the name string passed to BeginInvoke, so that name and the argument order must stay
' in step with it. A Begin call has to be followed by the matching End call with the same
' IAsyncResult to get the results or to surface errors.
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
        ''' Document-literal with wrapped parameters means the request element is named after the
        ''' operation and holds one child element per parameter, named after the VB parameter names.
        ''' Renaming a parameter in the signature below therefore changes the XML the server
        ''' receives, and a mismatch with the service contract can leave that value missing on the
        ''' server side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPSuggestedGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPSuggestedGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array is positional: element i is serialized as the i-th parameter of this
            ' method, so its order must mirror the signature exactly. The ByRef values
            ' intTotalRecCount and strMessage are also sent in the request, so whatever the caller
            ' holds in them travels to the server before being overwritten below.
            Dim results() As Object = Me.Invoke("RRPSuggestedGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the first ByRef output because the return value takes index 0. For
            ' example, a reply array of {table, 250, text} sets intTotalRecCount to 250 and
            ' strMessage to text.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The ByRef outputs are filled before this return, so the caller sees them together
            ' with the table. If results(0) is Nothing, CType to a reference type yields Nothing
            ' rather than throwing, so callers should check the table before use.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same inputs as the synchronous form, but intTotalRecCount and strMessage are
        ''' ByVal here because the method returns before any reply exists. Their current values are
        ''' only sent, and the updated ones come back through EndRRPSuggestedGridView. callback runs
        ''' when the reply is ready, and asyncState is handed back through the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginRRPSuggestedGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must equal the attributed method's name, because BeginInvoke uses
            ' it to look up that method's SOAP metadata. The array must follow that method's
            ' parameter order, not this method's extra callback and state parameters.
            Return Me.BeginInvoke("RRPSuggestedGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult that BeginRRPSuggestedGridView returned. EndInvoke waits
        ''' for the reply if it has not yet arrived and rethrows any SOAP fault or transport error
        ''' from the call, so errors appear here rather than at Begin.
        ''' </summary>
        Public Function EndRRPSuggestedGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index layout as the synchronous form: 0 is the table, 1 the count and
            ' 2 the message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same parameter list and reply layout as RRPSuggestedGridView. Only the operation
        ''' name and SOAP action differ, and those alone decide which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPInventoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPInventoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order matches the signature. Swapping sortcolumn and sortdir here would
            ' swap them on the wire without any compile error, because the array is untyped.
            Dim results() As Object = Me.Invoke("RRPInventoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The returned count lands at index 1 because intTotalRecCount is the first ByRef
            ' parameter in the signature.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef pair becomes ByVal in the asynchronous start. Read the updated count and
        ''' message only from EndRRPInventoryGridView.
        ''' </summary>
        Public Function BeginRRPInventoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPInventoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair this with a BeginRRPInventoryGridView result. Passing the IAsyncResult of a
        ''' different operation makes EndInvoke fail rather than unpack the wrong reply.
        ''' </summary>
        Public Function EndRRPInventoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Follows the same request and reply shape as the other grid-view operations above, under
        ''' its own operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPWorkloadGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPWorkloadGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The inputs are sent in declared order, and the two ByRef values are included as
            ' in/out elements.
            Dim results() As Object = Me.Invoke("RRPWorkloadGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Under Option Strict Off, CType performs a runtime conversion. A reply element that
            ' is not convertible to Integer raises an exception here, after the call itself has
            ' succeeded.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Arguments mirror RRPWorkloadGridView, with the ByRef pair passed by value, followed by
        ''' the completion callback and caller state.
        ''' </summary>
        Public Function BeginRRPWorkloadGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPWorkloadGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the workload reply arrives if it has not yet, then unpacks indices 0 to 2
        ''' as the synchronous form does.
        ''' </summary>
        Public Function EndRRPWorkloadGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Another operation with the identical eleven-parameter shape. Its reply is unpacked into
        ''' a table, a count and a message in the same positions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAlertsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPAlertsGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name string must stay identical to the method name for Invoke to find
            ' this method's attribute.
            Dim results() As Object = Me.Invoke("RRPAlertsGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the alerts call without waiting. The IAsyncResult it returns is the only handle
        ''' for collecting the reply later.
        ''' </summary>
        Public Function BeginRRPAlertsGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAlertsGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must pair with BeginRRPAlertsGridView. The outputs are valid only after this returns
        ''' without an exception.
        ''' </summary>
        Public Function EndRRPAlertsGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Keeps the same grid-view parameter shape under a distinct operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPlanGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MRPlanGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same positional packing. The server receives intTotalRecCount and strMessage with
            ' whatever values the caller passed in.
            Dim results() As Object = Me.Invoke("MRPlanGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for MRPlanGridView, with the ByRef pair reduced to ByVal inputs.
        ''' </summary>
        Public Function BeginMRPlanGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPlanGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the reply started by BeginMRPlanGridView and unpacks the table, count and
        ''' message by position.
        ''' </summary>
        Public Function EndMRPlanGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Adds lngSupplierID, lngSKUID and strScheduleDate between filterDynamic and sortcolumn.
        ''' Only ByRef parameters and the return value come back, so the reply indices stay
        ''' unchanged: the count is still at 1 and the message at 2, however many inputs are added.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPDetailGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MRPDetailGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal lngSupplierID As Long, ByVal lngSKUID As Long, ByVal strScheduleDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Positions 4 to 6 carry lngSupplierID, lngSKUID and strScheduleDate in signature
            ' order. strScheduleDate is sent as the text given, with no date parsing or formatting
            ' on the client side.
            Dim results() As Object = Me.Invoke("MRPDetailGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, lngSupplierID, lngSKUID, strScheduleDate, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout is unaffected by the three extra inputs, because inputs are not
            ' echoed back.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The extra inputs appear in the same positions as in the synchronous form, which
        ''' BeginInvoke relies on when it serializes against that method's metadata.
        ''' </summary>
        Public Function BeginMRPDetailGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal lngSupplierID As Long, ByVal lngSKUID As Long, ByVal strScheduleDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPDetailGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, lngSupplierID, lngSKUID, strScheduleDate, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The unpacking is identical to the other grid operations, since the ByRef set is the same
        ''' pair.
        ''' </summary>
        Public Function EndMRPDetailGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Differs from MRPDetailGridView by dropping strScheduleDate and by its operation name.
        ''' The two are separate server operations, and the name string alone selects which one
        ''' runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPDetailGridViewv2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MRPDetailGridViewv2(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal lngSupplierID As Long, ByVal lngSKUID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen arguments with no schedule date, so lngSKUID is followed directly by
            ' sortcolumn.
            Dim results() As Object = Me.Invoke("MRPDetailGridViewv2", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, lngSupplierID, lngSKUID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With strScheduleDate gone, the reply still places the count at index 1, because only
            ' outputs are returned.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors the synchronous v2 argument list, with the ByRef pair by value and the callback
        ''' and state appended.
        ''' </summary>
        Public Function BeginMRPDetailGridViewv2(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal lngSupplierID As Long, ByVal lngSKUID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPDetailGridViewv2", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, lngSupplierID, lngSKUID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the v2 reply, and raises here any fault from the server side.
        ''' </summary>
        Public Function EndMRPDetailGridViewv2(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same parameter list as MRPDetailGridViewv2 but targets a different server
        ''' operation, so the two are interchangeable only in signature, not in the rows the server
        ''' sends back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPSKUDemand", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MRPSKUDemand(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal lngSupplierID As Long, ByVal lngSKUID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order must track the signature. lngSupplierID and lngSKUID go out as
            ' 64-bit integers because they are declared Long.
            Dim results() As Object = Me.Invoke("MRPSKUDemand", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, lngSupplierID, lngSKUID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for MRPSKUDemand. The updated count and message come back only
        ''' through EndMRPSKUDemand.
        ''' </summary>
        Public Function BeginMRPSKUDemand(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal lngSupplierID As Long, ByVal lngSKUID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPSKUDemand", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, lngSupplierID, lngSKUID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three-element reply layout as the other grid operations.
        ''' </summary>
        Public Function EndMRPSKUDemand(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has only one ByRef parameter, so the reply is two elements long: the table at 0 and
        ''' strMessage at 1. There is no count output.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEcrateById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEcrateById(ByVal strAccessCode As String, ByVal intId As Integer, ByVal intType As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intId and intType are sent as 32-bit integers. strMessage goes out as an in/out
            ' element before being replaced.
            Dim results() As Object = Me.Invoke("GetEcrateById", New Object() {strAccessCode, intId, intType, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the message here, not a count, because strMessage is the only ByRef
            ' parameter.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal in the asynchronous start. Read the server's message from
        ''' EndGetEcrateById.
        ''' </summary>
        Public Function BeginGetEcrateById(ByVal strAccessCode As String, ByVal intId As Integer, ByVal intType As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEcrateById", New Object() {strAccessCode, intId, intType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the two-element reply layout, so it reads only indices 0 and 1.
        ''' </summary>
        Public Function EndGetEcrateById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' As a Sub it has no return value, so the reply array starts directly with the ByRef
        ''' parameters and strMessage sits at index 0. In the Functions, index 0 holds the table
        ''' instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ECrateUpdate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ECrateUpdate(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strDATE_SHIPPED As Date, ByVal DATE_RETURNED As Date, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strLOCATION_RETURNED As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The two Date parameters are serialized as XML date-time values. intID is declared
            ' Long, so it is sent as a 64-bit integer.
            Dim results() As Object = Me.Invoke("ECrateUpdate", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strDATE_SHIPPED, DATE_RETURNED, strPALLET_DISPOSITION, strSYSTEM_TYPE, strLOCATION_RETURNED, strMessage, strModuleName, strPageName, strUsername})
            ' Index 0 is correct only because this is a Sub. If the method gained a return value,
            ' the message would shift to index 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The Begin form returns an IAsyncResult even though the synchronous form is a Sub. The
        ''' message comes back only through EndECrateUpdate.
        ''' </summary>
        Public Function BeginECrateUpdate(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strDATE_SHIPPED As Date, ByVal DATE_RETURNED As Date, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strLOCATION_RETURNED As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ECrateUpdate", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strDATE_SHIPPED, DATE_RETURNED, strPALLET_DISPOSITION, strSYSTEM_TYPE, strLOCATION_RETURNED, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Also a Sub, so it reads the message from index 0 of the EndInvoke array.
        ''' </summary>
        Public Sub EndECrateUpdate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Has exactly the same parameter list and reply handling as ECrateUpdate. Only the
        ''' operation name differs, so the server decides which store each call updates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiresUpdate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TiresUpdate(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strDATE_SHIPPED As Date, ByVal DATE_RETURNED As Date, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strLOCATION_RETURNED As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Twelve arguments in declared order. strMessage is both sent and returned.
            Dim results() As Object = Me.Invoke("TiresUpdate", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strDATE_SHIPPED, DATE_RETURNED, strPALLET_DISPOSITION, strSYSTEM_TYPE, strLOCATION_RETURNED, strMessage, strModuleName, strPageName, strUsername})
            ' Reads index 0 because there is no return value ahead of the single ByRef output.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous start for TiresUpdate, with strMessage by value.
        ''' </summary>
        Public Function BeginTiresUpdate(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strDATE_SHIPPED As Date, ByVal DATE_RETURNED As Date, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strLOCATION_RETURNED As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TiresUpdate", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strDATE_SHIPPED, DATE_RETURNED, strPALLET_DISPOSITION, strSYSTEM_TYPE, strLOCATION_RETURNED, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must pair with BeginTiresUpdate. It unpacks the message from index 0 as the synchronous
        ''' Sub does.
        ''' </summary>
        Public Sub EndTiresUpdate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes no query inputs beyond strAccessCode and the module, page and user names. The
        ''' reply holds the table at 0 and strMessage at 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanySettingsDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanySettingsDetail(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is included in the request as an in/out element, between strAccessCode
            ' and strModuleName, following the signature order.
            Dim results() As Object = Me.Invoke("CompanySettingsDetail", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the message because it is the only ByRef parameter after the return
            ' value.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

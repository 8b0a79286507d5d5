' Exposes remote SOAP operations for regions, rules, SKU categories and onboard supplier users as
' typed Visual Basic calls on a client derived from SoapHttpClientProtocol. Each operation has a
' blocking method built on Invoke, and most also have a Begin/End pair built on BeginInvoke and
' EndInvoke. Arguments travel as a positional object array, so their order must match the
' attributed method's parameter order. Replies come back as an object array: slot 0 holds the
' return value, or the first output for a Sub, and later slots hold the ByRef outputs in
' declaration order. On the asynchronous path, the IAsyncResult from a Begin method must go to its
' matching End method to get the outputs.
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
        ''' Starts OwnerPurchaseOrdersList without blocking and returns at once. The reply is read
        ''' later by passing the returned IAsyncResult to EndOwnerPurchaseOrdersList.
        ''' intTotalRecCount and strMessage are ByVal here because only their starting values are
        ''' sent; their updated values arrive only through the End method. If callback is given, it
        ''' runs when the reply is ready, and asyncState comes back unchanged as the result's
        ''' AsyncState.
        ''' </summary>
        Public Function BeginOwnerPurchaseOrdersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intOwnerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string is matched against the client's SOAP method metadata, so
            ' it must equal the attributed method name exactly. The array elements map to SOAP
            ' parameters by position, including the values for ByRef outputs, so reordering them
            ' would send values under the wrong parameter names.
            Return Me.BeginInvoke("OwnerPurchaseOrdersList", New Object() {strAccessCode, intStartRec, intEndRec, intOwnerID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call begun by BeginOwnerPurchaseOrdersList, using the same IAsyncResult once.
        ''' EndInvoke blocks until the reply arrives if it has not yet come. Any SOAP fault or
        ''' transport error from the call is raised here, not in the Begin method.
        ''' </summary>
        Public Function EndOwnerPurchaseOrdersList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply array holds the return value first and then each output in declaration
            ' order. A reply carrying table T, count 57 and message m gives results = {T, 57, m}.
            ' CType of a Nothing slot yields 0 for the count.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The cast throws InvalidCastException if slot 0 holds anything other than a
            ' DataTable; a Nothing slot comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The first attribute argument becomes the SOAPAction header, and the two namespaces
        ''' qualify the request and response wrapper elements. Wrapped style puts all parameters
        ''' inside one element named after the operation, and Literal use serializes them as plain
        ''' schema XML. All of these must match the service contract or the call is rejected.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Blocks the calling thread until the reply returns. intTotalRecCount and strMessage
            ' are sent with whatever values the caller holds and are then overwritten from the
            ' reply below.
            Dim results() As Object = Me.Invoke("RegionGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The layout matches the asynchronous form: table at 0, record count at 1, message at
            ' 2. Index 1 is the first output, not the second parameter.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Works like BeginOwnerPurchaseOrdersList, but takes intStatusFilterID in place of the
        ''' owner argument and has no location argument. Its result must go to EndRegionGridView. A
        ''' result from a two-output operation such as BeginRegionDetail would yield a two-slot
        ''' array there, and reading results(2) would throw IndexOutOfRangeException.
        ''' </summary>
        Public Function BeginRegionGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the reply of BeginRegionGridView. Its ByRef parameters mirror those of
        ''' RegionGridView, so code moving off the blocking call keeps the same variables and simply
        ''' passes them here.
        ''' </summary>
        Public Function EndRegionGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Calls RegionDetail for lngRegionID and gets a DataTable back. strMessage is the only
        ''' output, so the reply array has just two slots.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionDetail(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RegionDetail", New Object() {strAccessCode, lngRegionID, strMessage, strModuleName, strPageName, strUsername})
            ' With a single output, the message sits at slot 1, directly after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts RegionDetail asynchronously. lngRegionID is a Long here, while RegionLocations
        ''' takes its region argument as Integer, so region values outside the Integer range can be
        ''' sent only through this call.
        ''' </summary>
        Public Function BeginRegionDetail(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionDetail", New Object() {strAccessCode, lngRegionID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Tracing a reply of {T, m}: strMessage becomes m and T is returned.
        ''' </summary>
        Public Function EndRegionDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the region fields to RegionSave. The operation has no return value, so strMessage
        ''' is the only thing the caller gets back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RegionSave(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByVal strRegionName As String, ByVal intRegionNumber As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("RegionSave", New Object() {strAccessCode, lngRegionID, strRegionName, intRegionNumber, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return slot, so its first output lands at index 0 rather than 1.
            ' Copying the Function pattern and reading results(1) here would throw
            ' IndexOutOfRangeException.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts RegionSave with the same argument order as the blocking call. callback and
        ''' asyncState come after the operation arguments and are never sent to the service.
        ''' </summary>
        Public Function BeginRegionSave(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByVal strRegionName As String, ByVal intRegionNumber As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionSave", New Object() {strAccessCode, lngRegionID, strRegionName, intRegionNumber, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginRegionSave. Until this runs, strMessage is not updated and no server
        ''' error has surfaced.
        ''' </summary>
        Public Sub EndRegionSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends lngRegionID to RegionDelete. As with RegionSave, there is no return value and any
        ''' outcome text comes back only through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RegionDelete(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("RegionDelete", New Object() {strAccessCode, lngRegionID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from slot 0 because no return value precedes the output.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is sent by value here; its reply value is available only after
        ''' EndRegionDelete runs.
        ''' </summary>
        Public Function BeginRegionDelete(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionDelete", New Object() {strAccessCode, lngRegionID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results array for this Sub holds one element, the message, at index 0.
        ''' </summary>
        Public Sub EndRegionDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' RegionList takes no page name, unlike its neighbours, so its SOAP parameter list and the
        ''' array below each have four entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RegionList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            ' The message is the first and only output, so it is read from slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' asyncState stays on the client side and is handed back through the IAsyncResult. That
        ''' lets a shared callback tell overlapping RegionList calls apart.
        ''' </summary>
        Public Function BeginRegionList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndRegionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is the last parameter here, after strUsername, whereas most operations place
        ''' it before the module name. The array below keeps this order because SOAP parameters are
        ''' matched by position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionNumberList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionNumberList(ByVal strAccessCode As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RegionNumberList", New Object() {strAccessCode, strModuleName, strPageName, strUsername, strMessage})
            ' Output slots follow output order, not parameter position. strMessage is the fifth
            ' argument but the first output, so it is read from results(1).
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The message argument comes last in the array here too, mirroring RegionNumberList; the
        ''' callback and state follow it only as BeginInvoke arguments.
        ''' </summary>
        Public Function BeginRegionNumberList(ByVal strAccessCode As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionNumberList", New Object() {strAccessCode, strModuleName, strPageName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        Public Function EndRegionNumberList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 for the same reason as in RegionNumberList: the return table occupies slot 0
            ' and the message is the first output.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Calls RegionLocations for intRegionID with the same paging, filter, sort and count
        ''' arguments as the grid view operations. The region argument is Integer here, although
        ''' RegionDetail takes a Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionLocations(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intRegionID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RegionLocations", New Object() {strAccessCode, intStartRec, intEndRec, intRegionID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is read before the message, but each read uses its own fixed slot, so the
            ' order of these two lines does not matter.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The argument array has twelve entries, matching RegionLocations. Dropping or adding one
        ''' would shift every later value into the wrong SOAP parameter.
        ''' </summary>
        Public Function BeginRegionLocations(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intRegionID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionLocations", New Object() {strAccessCode, intStartRec, intEndRec, intRegionID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from the BeginRegionLocations reply and sets intTotalRecCount and
        ''' strMessage, in the same slot order as the blocking call.
        ''' </summary>
        Public Function EndRegionLocations(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' RuleGridView has exactly the same signature as RegionGridView; only the operation name
        ''' and SOAPAction differ. A mistyped name string could therefore call the other operation
        ''' with arguments that still look valid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two outputs, the count is at slot 1 and the message at slot 2, after the table
            ' at slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Passes the same argument list as RuleGridView; its result must be completed with
        ''' EndRuleGridView.
        ''' </summary>
        Public Function BeginRuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows any error from the rule grid call here, before either output is
        ''' assigned, so on failure both ByRef variables keep their prior values.
        ''' </summary>
        Public Function EndRuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' RuleModuleList puts strMessage second, right after the access code, and it is still the
        ''' first output, so the reply layout is {table, message}.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RuleModuleList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RuleModuleList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RuleModuleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The array order must follow RuleModuleList's parameter order exactly, with strMessage
        ''' second.
        ''' </summary>
        Public Function BeginRuleModuleList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RuleModuleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table and message from a BeginRuleModuleList reply using the same slots as the
        ''' blocking call.
        ''' </summary>
        Public Function EndRuleModuleList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' SKUCategoryGridView shares the grid view signature and output layout of RegionGridView
        ''' and RuleGridView, differing only in operation name and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at slot 2 because the record count output comes before it.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts SKUCategoryGridView. intTotalRecCount and strMessage are sent as inputs only and
        ''' are refreshed by EndSKUCategoryGridView.
        ''' </summary>
        Public Function BeginSKUCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginSKUCategoryGridView, filling both outputs from slots 1 and 2 and
        ''' returning the table from slot 0.
        ''' </summary>
        Public Function EndSKUCategoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean from the service together with strMessage. onboardsupplieruserid,
        ''' onboardsupplierid and name are sent exactly as given, and the service decides what zero
        ''' or other ID values mean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveOnBoardSupplierUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveOnBoardSupplierUser(ByVal strAccessCode As String, ByVal onboardsupplieruserid As Integer, ByVal onboardsupplierid As Integer, ByVal name As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            Dim results() As Object = Me.Invoke("SaveOnBoardSupplierUser", New Object() {strAccessCode, onboardsupplieruserid, onboardsupplierid, name, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' CType(Nothing, Boolean) is False, so an empty slot 0 cannot be told apart from an
            ' explicit False result. strMessage may carry the explanation.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts SaveOnBoardSupplierUser. The Boolean result and the message both arrive only
        ''' through EndSaveOnBoardSupplierUser.
        ''' </summary>
        Public Function BeginSaveOnBoardSupplierUser(ByVal strAccessCode As String, ByVal onboardsupplieruserid As Integer, ByVal onboardsupplierid As Integer, ByVal name As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveOnBoardSupplierUser", New Object() {strAccessCode, onboardsupplieruserid, onboardsupplierid, name, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 holds the Boolean and slot 1 the message, the same layout as the blocking call.
        ''' </summary>
        Public Function EndSaveOnBoardSupplierUser(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends one onboardsupplieruserid to DeleteOnBoardSupplierUser and returns the service's
        ''' Boolean answer, with any text in strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteOnBoardSupplierUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteOnBoardSupplierUser(ByVal strAccessCode As String, ByVal onboardsupplieruserid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            Dim results() As Object = Me.Invoke("DeleteOnBoardSupplierUser", New Object() {strAccessCode, onboardsupplieruserid, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The Boolean at slot 0 is the only success signal here. A fault from the service
            ' throws from Invoke instead of returning False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the ID, message, module, page and user name in the same order as
        ''' DeleteOnBoardSupplierUser.
        ''' </summary>
        Public Function BeginDeleteOnBoardSupplierUser(ByVal strAccessCode As String, ByVal onboardsupplieruserid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteOnBoardSupplierUser", New Object() {strAccessCode, onboardsupplieruserid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply layout is {Boolean, message}, read exactly as in the blocking call.
        ''' </summary>
        Public Function EndDeleteOnBoardSupplierUser(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Calls OnBoardSupplierUnComplete for one onboardsupplierid and returns the service's
        ''' Boolean along with strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OnBoardSupplierUnComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OnBoardSupplierUnComplete(ByVal strAccessCode As String, ByVal onboardsupplierid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            Dim results() As Object = Me.Invoke("OnBoardSupplierUnComplete", New Object() {strAccessCode, onboardsupplierid, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' Uses the same two-slot reply as the other onboard supplier operations: Boolean
            ' first, message second.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts OnBoardSupplierUnComplete. The callback receives the IAsyncResult and should call
        ''' EndOnBoardSupplierUnComplete to get the result.
        ''' </summary>
        Public Function BeginOnBoardSupplierUnComplete(ByVal strAccessCode As String, ByVal onboardsupplierid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OnBoardSupplierUnComplete", New Object() {strAccessCode, onboardsupplierid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes BeginOnBoardSupplierUnComplete, raising any call error here before strMessage
        ''' is assigned.
        ''' </summary>
        Public Function EndOnBoardSupplierUnComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace

' Calls a SOAP web service over HTTP to list, page, view, save and delete owner SKUs, purchase
' orders, regions, region locations, rules and SKU categories, handing results back as DataTables
' and message strings. Each operation has a synchronous method built on the inherited Invoke, and
' most also have a Begin/End pair built on BeginInvoke and EndInvoke. An End method must receive
' the IAsyncResult that its own Begin returned. Each method's attribute binds it to a
' document/literal, wrapped SOAP action, so the operation name string and the argument order must
' match the service exactly. The reply is an object array holding the return value first and then
' each ByRef parameter in declared order, and the methods copy those items back into the caller's
' variables by position.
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
        ''' Wrapped style sends the parameters as child elements of one element named after the
        ''' operation, with the parameter names as element names. Renaming a parameter, not just
        ''' reordering it, therefore changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerSKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerSKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intOwnerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds this class's method by the name string to read its SOAP attribute and
            ' parameter metadata, so the string must equal the method name. The ByRef count and
            ' message go out with the request too, carrying whatever the caller holds in them.
            Dim results() As Object = Me.Invoke("OwnerSKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intOwnerID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply for this call is laid out as {table, total count, message}. Index 0 is the
            ' function's return value and the ByRef outputs follow in declared order, so the count
            ' is at 1. A Nothing element here converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is the second ByRef output, hence index 2. If the element is Nothing,
            ' strMessage becomes Nothing rather than an empty string.
            strMessage = CType(results(2),String)
            ' The table is cast only after both ByRef values are written. If this cast throws, the
            ' caller still sees the updated count and message.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Count and message are ByVal here because at this stage they are only sent. Their
        ''' returned values arrive through EndOwnerSKUsList. The callback runs when the reply is in,
        ''' and asyncState comes back on the IAsyncResult.
        ''' </summary>
        Public Function BeginOwnerSKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intOwnerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerSKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intOwnerID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from BeginOwnerSKUsList. EndInvoke blocks until the reply arrives
        ''' and rethrows any SOAP fault or transport error raised by the call.
        ''' </summary>
        Public Function EndOwnerSKUsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply has the same {table, count, message} layout as the synchronous call, so
            ' the indexes must stay in step with OwnerSKUsList.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Bound like the other paged list calls, but this request carries an extra Long argument,
        ''' so its array differs from OwnerSKUsList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerPurchaseOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerPurchaseOrdersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intOwnerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngPreferredLocationID sits eighth, between sortdir and intTotalRecCount. Moving it
            ' would shift every later value sent to the service.
            Dim results() As Object = Me.Invoke("OwnerPurchaseOrdersList", New Object() {strAccessCode, intStartRec, intEndRec, intOwnerID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The request has thirteen values, but the reply holds only the return value and the
            ' two ByRef outputs. That keeps the count at 1 and the message at 2, the same as the
            ' shorter list calls.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The location ID must go in the same array position as in the synchronous request, or the
        ''' service reads a different argument list from each path.
        ''' </summary>
        Public Function BeginOwnerPurchaseOrdersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intOwnerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerPurchaseOrdersList", New Object() {strAccessCode, intStartRec, intEndRec, intOwnerID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply indexes match OwnerPurchaseOrdersList: table at 0, count at 1, message at 2.
        ''' </summary>
        Public Function EndOwnerPurchaseOrdersList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intStatusFilterID fills the fourth slot, where the owner ID sits in OwnerSKUsList. The
        ''' array shape and the reply indexes are therefore identical to that call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values go out in declared order; the ByRef count and message are included in
            ' that order.
            Dim results() As Object = Me.Invoke("RegionGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at 1 and message at 2 follow from the two ByRef outputs coming after the
            ' return value.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Count and message are passed ByVal and sent as is; EndRegionGridView reads their
        ''' returned values.
        ''' </summary>
        Public Function BeginRegionGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from BeginRegionGridView. Any service fault
        ''' surfaces here rather than at Begin.
        ''' </summary>
        Public Function EndRegionGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only strMessage is ByRef in this call, so the reply shrinks to {table, message}.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionDetail(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The region ID is sent as a Long in the second slot, ahead of the message.
            Dim results() As Object = Me.Invoke("RegionDetail", New Object() {strAccessCode, lngRegionID, strMessage, strModuleName, strPageName, strUsername})
            ' With a single ByRef output, the message moves to index 1. Copying the paged calls'
            ' index 2 here would read past the end of the array.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginRegionDetail(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionDetail", New Object() {strAccessCode, lngRegionID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same {table, message} layout as RegionDetail, so the message is read from index 1.
        ''' </summary>
        Public Function EndRegionDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' As a Sub, this call returns no value, so the reply has no leading result slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RegionSave(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByVal strRegionName As String, ByVal intRegionNumber As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Region name and number are sent third and fourth, ahead of the message. Their order
            ' must match the signature's.
            Dim results() As Object = Me.Invoke("RegionSave", New Object() {strAccessCode, lngRegionID, strRegionName, intRegionNumber, strMessage, strModuleName, strPageName, strUsername})
            ' The message is the only reply item, so it sits at index 0, not 1 as in the
            ' functions.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Even though RegionSave is a Sub, the async start still returns an IAsyncResult, which
        ''' EndRegionSave needs to collect the message.
        ''' </summary>
        Public Function BeginRegionSave(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByVal strRegionName As String, ByVal intRegionNumber As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionSave", New Object() {strAccessCode, lngRegionID, strRegionName, intRegionNumber, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0 for the same reason as the synchronous save: no return
        ''' value precedes it.
        ''' </summary>
        Public Sub EndRegionSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Another Sub with one ByRef output, so its reply layout matches RegionSave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RegionDelete(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Six values go out in the same shape as RegionDetail, with the region ID as a Long
            ' second.
            Dim results() As Object = Me.Invoke("RegionDelete", New Object() {strAccessCode, lngRegionID, strMessage, strModuleName, strPageName, strUserName})
            ' The only reply item, the message, is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginRegionDelete(ByVal strAccessCode As String, ByVal lngRegionID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionDelete", New Object() {strAccessCode, lngRegionID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginRegionDelete; the message is read from index 0.
        ''' </summary>
        Public Sub EndRegionDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This call takes no page name, unlike its neighbours, so its request has only four
        ''' values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The message is sent second, straight after the access code, followed by module and
            ' user name.
            Dim results() As Object = Me.Invoke("RegionList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            ' The reply is {table, message}, so the message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginRegionList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same reply layout as RegionList, with the message at 1.
        ''' </summary>
        Public Function EndRegionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Here strMessage is the last parameter instead of following the access code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionNumberList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionNumberList(ByVal strAccessCode As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByRef strMessage As String) As System.Data.DataTable
            ' Five values are sent, with the message in the fifth slot to match the signature
            ' order.
            Dim results() As Object = Me.Invoke("RegionNumberList", New Object() {strAccessCode, strModuleName, strPageName, strUsername, strMessage})
            ' Although the message is sent fifth, the reply numbers only the return value and the
            ' ByRef outputs, giving {table, message}. Index 1 therefore still holds it.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginRegionNumberList(ByVal strAccessCode As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionNumberList", New Object() {strAccessCode, strModuleName, strPageName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 1, as in RegionNumberList, regardless of where it sat in
        ''' the request.
        ''' </summary>
        Public Function EndRegionNumberList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as RegionGridView, with the region ID as an Integer in the fourth slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegionLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionLocations(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intRegionID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values go out in declared order, including the current ByRef count and
            ' message.
            Dim results() As Object = Me.Invoke("RegionLocations", New Object() {strAccessCode, intStartRec, intEndRec, intRegionID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply is {table, count, message}, so the count is at 1; a Nothing element becomes 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Count and message are only sent here; EndRegionLocations returns their new values.
        ''' </summary>
        Public Function BeginRegionLocations(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intRegionID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegionLocations", New Object() {strAccessCode, intStartRec, intEndRec, intRegionID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with the IAsyncResult from BeginRegionLocations; faults raised by the service are
        ''' rethrown here.
        ''' </summary>
        Public Function EndRegionLocations(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same argument shape and reply layout as RegionGridView, bound to a different SOAP
        ''' action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The status filter goes fourth, and the ByRef count and message go eighth and ninth.
            Dim results() As Object = Me.Invoke("RuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at 1 and message at 2, because the two ByRef outputs follow the returned
            ' table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The caller's count and message travel ByVal; their results come back through
        ''' EndRuleGridView.
        ''' </summary>
        Public Function BeginRuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginRuleGridView.
        ''' </summary>
        Public Function EndRuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' One ByRef output, so the reply is {table, message}.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RuleModuleList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RuleModuleList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The message is sent second, before module, page and user name.
            Dim results() As Object = Me.Invoke("RuleModuleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The message sits at index 1, after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginRuleModuleList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RuleModuleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same {table, message} reply as RuleModuleList.
        ''' </summary>
        Public Function EndRuleModuleList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged list with the same twelve-value request and three-item reply as RegionGridView.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order must track the signature exactly, since wrapped literal style
            ' serializes them in this order.
            Dim results() As Object = Me.Invoke("SKUCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at 1, message at 2, table at 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Count and message are ByVal because they are only sent; EndSKUCategoryGridView reads the
        ''' replies.
        ''' </summary>
        Public Function BeginSKUCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with the IAsyncResult from BeginSKUCategoryGridView; the reply indexes match the
        ''' synchronous call.
        ''' </summary>
        Public Function EndSKUCategoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Detail lookup shaped like RegionDetail, with the category ID sent as a Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategoryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUCategoryDetail(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Six values go out; the message is third.
            Dim results() As Object = Me.Invoke("SKUCategoryDetail", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUsername})
            ' With one ByRef output, the reply is {table, message} and the message is at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKUCategoryDetail(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategoryDetail", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginSKUCategoryDetail; the message is read from
        ''' index 1.
        ''' </summary>
        Public Function EndSKUCategoryDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub whose only output is the ByRef message, the same shape as RegionSave with one text
        ''' field in place of a name and number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategorySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUCategorySave(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByVal strSKUCategory As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Seven values are sent, with the category name third and the message fourth.
            Dim results() As Object = Me.Invoke("SKUCategorySave", New Object() {strAccessCode, lngSKUCategoryID, strSKUCategory, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the message is the sole reply item, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

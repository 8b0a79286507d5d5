' Client-side calls to a remote SOAP service for MRP detail, location charts, location groups and
' their member locations, account-reset and forgotten-username notices, and location relationship
' action lists. Each operation comes in three forms: a blocking method that calls Invoke, a Begin
' method that starts the same request and returns an IAsyncResult, and an End method that takes
' that IAsyncResult and unpacks the reply. Invoke and EndInvoke return an object array whose
' element 0 is the operation's return value, followed by each ByRef parameter in declaration
' order. When the operation is a Sub, the first ByRef parameter starts at index 0. Begin must be
' paired with the End of the same operation, because End reads its values at fixed positions.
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
        ''' Document-literal, wrapped binding: the request body is one element named after the
        ''' operation, holding one child per argument in the order the array below lists them, and
        ''' the first attribute argument is sent as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MRPDetail(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngBucketSizeID As Long, ByVal strEndDate As String, ByVal lngDehireID As Long, ByVal lngShipTimeID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is ByRef, so its current value travels in the request as well as coming
            ' back in the reply; the array order must match the parameter order in the signature.
            Dim results() As Object = Me.Invoke("MRPDetail", New Object() {strAccessCode, lngSKUID, lngLocationID, lngBucketSizeID, strEndDate, lngDehireID, lngShipTimeID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply array here is {DataTable, strMessage}, so index 1 is the message that
            ' overwrites the caller's variable before the table is returned.
            strMessage = CType(results(1),String)
            ' CType on a reference type passes Nothing through, so a reply that carries no table
            ' gives the caller Nothing rather than an empty DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous form takes strMessage ByVal, because Begin only sends the request; the
        ''' message comes back through EndMRPDetail.
        ''' </summary>
        Public Function BeginMRPDetail(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngBucketSizeID As Long, ByVal strEndDate As String, ByVal lngDehireID As Long, ByVal lngShipTimeID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback runs when the request completes and asyncState is handed back on the
            ' IAsyncResult, so the caller can tell apart several requests that are in flight.
            Return Me.BeginInvoke("MRPDetail", New Object() {strAccessCode, lngSKUID, lngLocationID, lngBucketSizeID, strEndDate, lngDehireID, lngShipTimeID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginMRPDetail on this same instance; a result
        ''' from a different operation would make the index reads below refer to the wrong reply.
        ''' </summary>
        Public Function EndMRPDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits if the request has not finished yet, and it rethrows any failure
            ' that happened while the request was in progress.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the synchronous call: index 0 is the table and index 1 is the
            ' message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the other operations, this one returns a whole DataSet and takes no page name;
        ''' the location id is an Integer, not a Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCharts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationCharts(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Five arguments go out in signature order, and strMessage is the only one read back.
            Dim results() As Object = Me.Invoke("LocationCharts", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here; EndLocationCharts returns the message from the server.
        ''' </summary>
        Public Function BeginLocationCharts(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationCharts", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply layout {DataSet, strMessage}: the cast at index 0 must be to DataSet, since this
        ''' operation's result is not a DataTable.
        ''' </summary>
        Public Function EndLocationCharts(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns one page of location groups, selected by a start and end record, a status
        ''' filter, a dynamic filter string, a sort column and a sort direction, together with the
        ''' total count for pagers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationGroupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are both ByRef, so their current values are sent
            ' too; the server's values replace them afterwards.
            Dim results() As Object = Me.Invoke("LocationGroupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' ByRef values come back in declaration order after the return value, so for a reply
            ' {table, 42, "..."} the count is 42 at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count, at index 2; reading it at index 1 would instead cast
            ' the Integer count to a String.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Every ByRef value from the synchronous signature is sent ByVal here, so the caller gets
        ''' nothing back until EndLocationGroupGridView.
        ''' </summary>
        Public Function BeginLocationGroupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationGroupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The two ByRef outputs must keep the order count then message, because that is the order
        ''' they are unpacked from the reply.
        ''' </summary>
        Public Function EndLocationGroupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same index layout as the blocking call: 0 table, 1 total count, 2 message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one location group's details by its Integer id; the caller still has to check
        ''' strMessage, since the table alone does not show whether the server reported a problem.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupsDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationGroupsDetail(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The username parameter is spelled strUsername here, but only its position in the
            ' array matters to this method.
            Dim results() As Object = Me.Invoke("LocationGroupsDetail", New Object() {strAccessCode, intLocationGroupID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pairs with EndLocationGroupsDetail, which supplies the message and the table.
        ''' </summary>
        Public Function BeginLocationGroupsDetail(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationGroupsDetail", New Object() {strAccessCode, intLocationGroupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply {DataTable, strMessage}, read the same way as the blocking version.
        ''' </summary>
        Public Function EndLocationGroupsDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub with two ByRef parameters: the group id goes out with the request and the server's
        ''' id comes back into the same variable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationGroupSave(ByVal strAccessCode As String, ByRef intLocationGroupID As Integer, ByVal strLocationGroupName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The caller's current intLocationGroupID is part of the request, so the value passed
            ' in is what the server receives.
            Dim results() As Object = Me.Invoke("LocationGroupSave", New Object() {strAccessCode, intLocationGroupID, strLocationGroupName, strMessage, strModuleName, strPageName, strUsername})
            ' Because the operation returns nothing, the reply starts directly with the ByRef
            ' values; here index 0 is the group id, not a return value.
            intLocationGroupID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' intLocationGroupID is ByVal here, so the id from the server is available only through
        ''' EndLocationGroupSave.
        ''' </summary>
        Public Function BeginLocationGroupSave(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal strLocationGroupName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationGroupSave", New Object() {strAccessCode, intLocationGroupID, strLocationGroupName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns nothing directly; both outputs are written into the caller's ByRef variables in
        ''' reply order, id first and then message.
        ''' </summary>
        Public Sub EndLocationGroupSave(ByVal asyncResult As System.IAsyncResult, ByRef intLocationGroupID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intLocationGroupID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Deletes by group id; the id is ByVal, so only the message comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationGroupDelete(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Six arguments in signature order; strMessage's incoming value is sent as well.
            Dim results() As Object = Me.Invoke("LocationGroupDelete", New Object() {strAccessCode, intLocationGroupID, strMessage, strModuleName, strPageName, strUsername})
            ' Sub with a single ByRef value, so the reply array holds just the message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without blocking; call EndLocationGroupDelete to finish the call and
        ''' get the message.
        ''' </summary>
        Public Function BeginLocationGroupDelete(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationGroupDelete", New Object() {strAccessCode, intLocationGroupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply layout {strMessage}; any fault raised while the request ran is thrown from
        ''' EndInvoke here.
        ''' </summary>
        Public Sub EndLocationGroupDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged listing of the locations in one group; this group id is a Long, unlike the Integer
        ''' ids that the save and delete operations take.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationGroupLocations(ByVal strAccessCode As String, ByVal lngLocationGroupID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Paging arguments follow the group id: start, end, filter, sort column, sort
            ' direction, then the ByRef count and message.
            Dim results() As Object = Me.Invoke("LocationGroupLocations", New Object() {strAccessCode, lngLocationGroupID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the total record count, for example 120 rows overall while the
            ' returned table holds only the requested page.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors LocationGroupLocations, but the count and message are sent ByVal and come back
        ''' only through the End method.
        ''' </summary>
        Public Function BeginLocationGroupLocations(ByVal strAccessCode As String, ByVal lngLocationGroupID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationGroupLocations", New Object() {strAccessCode, lngLocationGroupID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply in the same order as the blocking call: table, count, then message.
        ''' </summary>
        Public Function EndLocationGroupLocations(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Adds the location to the group given by the two Integer ids; the server's outcome is
        ''' reported only through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupLocationsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationGroupLocationsSave(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Sub with one ByRef parameter, so the reply array is {strMessage}.
            Dim results() As Object = Me.Invoke("LocationGroupLocationsSave", New Object() {strAccessCode, intLocationGroupID, intLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' Index 0 is correct here only because the operation has no return value ahead of the
            ' message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous counterpart of LocationGroupLocationsSave.
        ''' </summary>
        Public Function BeginLocationGroupLocationsSave(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationGroupLocationsSave", New Object() {strAccessCode, intLocationGroupID, intLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the message from the matching BeginLocationGroupLocationsSave.
        ''' </summary>
        Public Sub EndLocationGroupLocationsSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Parameter order differs from the other operations: strUsername comes before strMessage,
        ''' and the module and page names come last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationGroupLocationDelete(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal intLocationGroupLocationID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The array follows this method's own signature, so the username is the fourth element
            ' and the message is the fifth.
            Dim results() As Object = Me.Invoke("LocationGroupLocationDelete", New Object() {strAccessCode, intLocationGroupID, intLocationGroupLocationID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The same unusual order applies to the async arguments; reordering them would send values
        ''' under the wrong element names.
        ''' </summary>
        Public Function BeginLocationGroupLocationDelete(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal intLocationGroupLocationID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationGroupLocationDelete", New Object() {strAccessCode, intLocationGroupID, intLocationGroupLocationID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The only value returned is the message, at index 0.
        ''' </summary>
        Public Sub EndLocationGroupLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Lists all location groups with no paging or filter arguments, so the full result comes
        ''' back in one table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocationGroups", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLocationGroups(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Five arguments: access code, message, module name, page name and username.
            Dim results() As Object = Me.Invoke("GetLocationGroups", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pair with EndGetLocationGroups to get the table and message.
        ''' </summary>
        Public Function BeginGetLocationGroups(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetLocationGroups", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply {DataTable, strMessage}.
        ''' </summary>
        Public Function EndGetLocationGroups(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Boolean result: the return value sits at index 0 and the message at index 1, the same as
        ''' for table-returning operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NotifyResetAccount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NotifyResetAccount(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As Boolean
            ' The user id is sent as a Long alongside the email URL string.
            Dim results() As Object = Me.Invoke("NotifyResetAccount", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            ' CType unboxes the Boolean; if the element were Nothing, VB would convert it to
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal; use EndNotifyResetAccount to read both the Boolean and the message.
        ''' </summary>
        Public Function BeginNotifyResetAccount(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("NotifyResetAccount", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The index layout matches the synchronous version, {Boolean, strMessage}.
        ''' </summary>
        Public Function EndNotifyResetAccount(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Takes both an email and a username, unlike the Notify operations, which identify the
        ''' user by a numeric id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ForgotUserName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ForgotUserName(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strUserName As String, ByVal strEmailURL As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' Six arguments in signature order; the module name is last and there is no page name.
            Dim results() As Object = Me.Invoke("ForgotUserName", New Object() {strAccessCode, strEmail, strUserName, strEmailURL, strMessage, strModuleName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts ForgotUserName without waiting for the server.
        ''' </summary>
        Public Function BeginForgotUserName(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strUserName As String, ByVal strEmailURL As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ForgotUserName", New Object() {strAccessCode, strEmail, strUserName, strEmailURL, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from index 0 and writes the message into the caller's variable.
        ''' </summary>
        Public Function EndForgotUserName(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same argument shape and reply layout as NotifyResetAccount; the two differ only in the
        ''' operation name that Invoke sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NotifyForgotUserName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NotifyForgotUserName(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As Boolean
            ' The operation name string must match the SOAPAction in the attribute above, or the
            ' request is sent for a different operation.
            Dim results() As Object = Me.Invoke("NotifyForgotUserName", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Async start; pairs with EndNotifyForgotUserName.
        ''' </summary>
        Public Function BeginNotifyForgotUserName(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("NotifyForgotUserName", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply {Boolean, strMessage}.
        ''' </summary>
        Public Function EndNotifyForgotUserName(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Returns a list table that takes no key or filter arguments, only the caller context
        ''' strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipActionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRelationshipActionList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The array holds five values; strMessage is both sent and returned.
            Dim results() As Object = Me.Invoke("LocationRelationshipActionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Start of the async form; EndLocationRelationshipActionList completes it.
        ''' </summary>
        Public Function BeginLocationRelationshipActionList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRelationshipActionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply {DataTable, strMessage}.
        ''' </summary>
        Public Function EndLocationRelationshipActionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Variant whose only parameter is a SystemAuditModel object passed by reference, in place
        ''' of the separate string arguments the other operations use.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipActionList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRelationshipActionList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The whole object is serialized as the single wrapped child of the request.
            Dim results() As Object = Me.Invoke("LocationRelationshipActionList_WithLog", New Object() {objSystemAuditModel})
            ' The caller's variable is reassigned to the SystemAuditModel read from index 1 of the
            ' reply, so any reference kept to the object passed in does not see the server's
            ' changes.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The model is ByVal here; the returned model is available only from
        ''' EndLocationRelationshipActionList_WithLog.
        ''' </summary>
        Public Function BeginLocationRelationshipActionList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRelationshipActionList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The caller must pass a variable to receive the model from the reply; it is replaced the
        ''' same way as in the blocking call.
        ''' </summary>
        Public Function EndLocationRelationshipActionList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the model, since index 0 is taken by the returned DataTable.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

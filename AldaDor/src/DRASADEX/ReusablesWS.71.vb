' Wraps a set of remote SOAP operations for SKU files, filters, dashboard data, warehouses,
' location roles and owners. Each operation has three forms: a blocking call, and a Begin/End pair
' for asynchronous use. Every method packs its arguments into an object array in the order the
' operation expects and hands it to the base SoapHttpClientProtocol, which serializes the request
' and returns the reply as an object array. Index 0 holds the operation's return value when there
' is one, and the following slots hold the out values in parameter order. A Begin call is
' completed by passing its IAsyncResult to the matching End method on the same instance.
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
        ''' The attribute gives the SOAP action and namespaces. Literal, wrapped style sends each
        ''' array element as a child element named after its parameter, so renaming a parameter or
        ''' reordering the array changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GeSKUFileById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GeSKUFileById(ByVal strAccessCode As String, ByVal SKUID As Long, ByVal FileId As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage goes into the request as well as coming back. A ByRef parameter here is
            ' an in/out SOAP parameter, so whatever the caller passes is sent, and the server's
            ' value then replaces it.
            Dim results() As Object = Me.Invoke("GeSKUFileById", New Object() {strAccessCode, SKUID, FileId, strMessage, strModuleName, strPageName, strUserName})
            ' The DataTable return value sits at results(0), so the first out value, the message,
            ' is at results(1). If the order of out parameters changed, these indexes would have
            ' to move with it.
            strMessage = CType(results(1),String)
            ' CType throws if the reply element is some other type. A Nothing element passes
            ' through as Nothing, so callers must handle a missing table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. strMessage is ByVal because its reply can only
        ''' be read through EndGeSKUFileById. The callback runs when the reply arrives, and
        ''' asyncState comes back on the IAsyncResult.
        ''' </summary>
        Public Function BeginGeSKUFileById(ByVal strAccessCode As String, ByVal SKUID As Long, ByVal FileId As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GeSKUFileById", New Object() {strAccessCode, SKUID, FileId, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndGeSKUFileById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the reply if it is not yet in, and raises any SOAP fault or
            ' transport error from the call here rather than in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index layout as the blocking call: the table at 0 and the message at
            ' 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same request shape as the SKU file call, with a filter type and an ordering argument in
        ''' place of the two ids.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFilterByType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFilterByType(ByVal strAccessCode As String, ByVal strFilterType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strOrderBy As String) As System.Data.DataTable
            ' strOrderBy comes last in the array, after strUserName, to match the operation's
            ' parameter order. Moving it next to strFilterType would shift every later element on
            ' the wire.
            Dim results() As Object = Me.Invoke("GetFilterByType", New Object() {strAccessCode, strFilterType, strMessage, strModuleName, strPageName, strUserName, strOrderBy})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous form takes the same seven values as the blocking call, plus callback
        ''' and state, and keeps the same order.
        ''' </summary>
        Public Function BeginGetFilterByType(ByVal strAccessCode As String, ByVal strFilterType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strOrderBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFilterByType", New Object() {strAccessCode, strFilterType, strMessage, strModuleName, strPageName, strUserName, strOrderBy}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginGetFilterByType. The message is copied out of results(1) before the table
        ''' is returned, so both reach the caller together.
        ''' </summary>
        Public Function EndGetFilterByType(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so the reply may carry several tables. The
        ''' out message still follows the return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDashboardDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDashboardDetails(ByVal strAccessCode As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As System.Data.DataSet
            ' Only four values are sent: there is no page name. strUserName comes second here, not
            ' last as in most other operations.
            Dim results() As Object = Me.Invoke("GetDashboardDetails", New Object() {strAccessCode, strUserName, strMessage, strModuleName})
            strMessage = CType(results(1),String)
            ' The cast is to DataSet; casting this result to DataTable would throw.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Pairs with EndGetDashboardDetails, which must cast to the same DataSet type.
        ''' </summary>
        Public Function BeginGetDashboardDetails(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDashboardDetails", New Object() {strAccessCode, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 1 and the DataSet at index 0, as the blocking form does.
        ''' </summary>
        Public Function EndGetDashboardDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Lists warehouses with no page name argument. The array has four elements, and the
        ''' message is the second of them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WarehouseList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WarehouseList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage comes before strModuleName in the array, matching the operation's
            ' declared order, not the order used by the paged calls.
            Dim results() As Object = Me.Invoke("WarehouseList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the warehouse list. The message value sent is whatever the caller passes
        ''' in.
        ''' </summary>
        Public Function BeginWarehouseList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WarehouseList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The returned table is at 0 and the message at 1.
        ''' </summary>
        Public Function EndWarehouseList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A paged grid query. The row range, status filter, free-text filter and sort column and
        ''' direction go to the server, and the total row count comes back through intTotalRecCount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRoleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is also an in/out parameter, so the caller's current value is sent
            ' along with the paging arguments before the server replaces it.
            Dim results() As Object = Me.Invoke("LocationRoleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The two out values arrive in parameter order, so the count at index 1 precedes the
            ' message at index 2. For example, a reply of {table, 57, msg} sets intTotalRecCount
            ' to 57 and strMessage to msg. A Nothing count converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Every in/out value is ByVal in the Begin form, including intTotalRecCount. Their
        ''' returned values are only available from EndLocationRoleGridView.
        ''' </summary>
        Public Function BeginLocationRoleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRoleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes both out values ByRef, in the same order as the blocking call, so the caller gets
        ''' the count and message back together with the table.
        ''' </summary>
        Public Function EndLocationRoleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count at index 1 and the message at index 2 use the same layout as the blocking
            ' call.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one location role by its Integer id. The reply is a table plus the usual
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRoleDetail(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' strUsername is spelled differently from the other operations, but only the position
            ' and the element name sent matter to the server.
            Dim results() As Object = Me.Invoke("LocationRoleDetail", New Object() {strAccessCode, intLocationRoleID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the detail fetch. The id is sent as an Integer.
        ''' </summary>
        Public Function BeginLocationRoleDetail(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRoleDetail", New Object() {strAccessCode, intLocationRoleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The detail table is at 0 and the message at 1.
        ''' </summary>
        Public Function EndLocationRoleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub with no return value: the only thing sent back is the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationRoleSave(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal strLocationRole As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The id and the role text are sent together. The proxy does no checks of its own on
            ' either value.
            Dim results() As Object = Me.Invoke("LocationRoleSave", New Object() {strAccessCode, intLocationRoleID, strLocationRole, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the message moves to index 0. Save and delete Subs read
            ' results(0), where the Functions read results(1).
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of the save. Because the Sub has no return value, its End method is also a
        ''' Sub.
        ''' </summary>
        Public Function BeginLocationRoleSave(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal strLocationRole As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRoleSave", New Object() {strAccessCode, intLocationRoleID, strLocationRole, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0, consistent with the blocking save.
        ''' </summary>
        Public Sub EndLocationRoleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes by location role id. The only feedback the proxy returns is the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationRoleDelete(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("LocationRoleDelete", New Object() {strAccessCode, intLocationRoleID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is at index 0 because there is no return value ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of the delete. It sends the same six values.
        ''' </summary>
        Public Function BeginLocationRoleDelete(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRoleDelete", New Object() {strAccessCode, intLocationRoleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any server fault surfaces from EndInvoke here. Otherwise only the message is copied
        ''' back.
        ''' </summary>
        Public Sub EndLocationRoleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A paged query over the locations of one role. intLocationRoleID takes the slot that the
        ''' grid views use for the status filter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRoleLocations(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationRoleID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same twelve-element layout as the other paged calls, so a single position change
            ' would misalign every value after it.
            Dim results() As Object = Me.Invoke("LocationRoleLocations", New Object() {strAccessCode, intStartRec, intEndRec, intLocationRoleID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' As in the grid views, the count is at index 1 and the message at index 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the paged location query. The count and message are sent by value.
        ''' </summary>
        Public Function BeginLocationRoleLocations(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationRoleID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRoleLocations", New Object() {strAccessCode, intStartRec, intEndRec, intLocationRoleID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table and fills both out values, as in the blocking form.
        ''' </summary>
        Public Function EndLocationRoleLocations(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged owner grid with the same parameter list and result layout as the location role
        ''' grid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends the current intTotalRecCount and strMessage along with the paging, filter and
            ' sort arguments.
            Dim results() As Object = Me.Invoke("OwnerGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' A reply of {table, 12, msg} sets the count to 12 and the message to msg before the
            ' table is returned.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the owner grid. It pairs with EndOwnerGridView.
        ''' </summary>
        Public Function BeginOwnerGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills the count from index 1 and the message from index 2.
        ''' </summary>
        Public Function EndOwnerGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Owner ids are Long, while location role ids are Integer, so the two are serialized as
        ''' different XML integer types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerDetail(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The Long id is the second element, right after the access code, as in the other
            ' detail calls.
            Dim results() As Object = Me.Invoke("OwnerDetail", New Object() {strAccessCode, lngOwnerID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the owner detail fetch.
        ''' </summary>
        Public Function BeginOwnerDetail(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerDetail", New Object() {strAccessCode, lngOwnerID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The detail table is at 0 and the message at 1.
        ''' </summary>
        Public Function EndOwnerDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves an owner's code, name and a Boolean flag. The flag is serialized as an XML
        ''' boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OwnerSave(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByVal strOwnerCode As String, ByVal strOwnerName As String, ByVal bolexcldeFromSKUDemand As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The flag sits between the owner name and the message. Its parameter name is sent as
            ' written, so renaming it changes the request element.
            Dim results() As Object = Me.Invoke("OwnerSave", New Object() {strAccessCode, lngOwnerID, strOwnerCode, strOwnerName, bolexcldeFromSKUDemand, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of the owner save, with the same nine values in the same order.
        ''' </summary>
        Public Function BeginOwnerSave(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByVal strOwnerCode As String, ByVal strOwnerName As String, ByVal bolexcldeFromSKUDemand As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerSave", New Object() {strAccessCode, lngOwnerID, strOwnerCode, strOwnerName, bolexcldeFromSKUDemand, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the save and copies back only the message.
        ''' </summary>
        Public Sub EndOwnerSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes an owner by its Long id. strUserName here is spelled like the grid calls, not
        ''' like the save.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OwnerDelete(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The message is the third element sent and the only value read back.
            Dim results() As Object = Me.Invoke("OwnerDelete", New Object() {strAccessCode, lngOwnerID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of the owner delete.
        ''' </summary>
        Public Function BeginOwnerDelete(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerDelete", New Object() {strAccessCode, lngOwnerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message is at index 0, as in every Sub-style operation in this class.
        ''' </summary>
        Public Sub EndOwnerDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns all owners as one table with no paging arguments, so intTotalRecCount is not
        ''' used.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five values are sent, with strMessage second, and the table and message come back.
            Dim results() As Object = Me.Invoke("OwnerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the owner list.
        ''' </summary>
        Public Function BeginOwnerList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is at 0 and the message at 1.
        ''' </summary>
        Public Function EndOwnerList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Instead of separate access code, module, page and user arguments, a single
        ''' SystemAuditModel object carries the call's context.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The audit model is the only element sent. It is serialized as one in/out parameter.
            Dim results() As Object = Me.Invoke("OwnerList_WithLog", New Object() {objSystemAuditModel})
            ' The variable is reassigned to the model read from the reply, so other references to
            ' the object that was sent do not see the server's changes.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form. The model is sent by value, and the returned copy is only available from
        ''' EndOwnerList_WithLog.
        ''' </summary>
        Public Function BeginOwnerList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the owner table and replaces the caller's model reference with the one from the
        ''' reply.
        ''' </summary>
        Public Function EndOwnerList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The returned model is at index 1, after the table at index 0, in the same layout as
            ' the blocking call.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

' Exposes remote SOAP operations on warehouses, location roles and owners as ordinary Visual Basic
' calls by handing each call to the inherited SoapHttpClientProtocol machinery. Most operations
' come in a synchronous form, marked with SoapDocumentMethodAttribute, plus a Begin/End pair for
' asynchronous use. Each method packs its arguments into an object array in declared parameter
' order, and unpacks the reply array afterwards. In that reply, index 0 holds the return value of
' a Function, followed by each ByRef parameter in order. A Sub has no return value, so its first
' ByRef parameter is at index 0. Instances hold no state beyond what the base proxy keeps, such as
' its URL and timeout settings.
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
        ''' Starts GetDashboardDetails without blocking and returns the IAsyncResult that
        ''' EndGetDashboardDetails must later receive. strMessage goes in by value here because the
        ''' asynchronous form only sends it; any message the server returns comes back through the
        ''' End call.
        ''' </summary>
        Public Function BeginGetDashboardDetails(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDashboardDetails", New Object() {strAccessCode, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call begun by BeginGetDashboardDetails, blocking until the reply arrives if
        ''' it has not already. Pass the exact IAsyncResult returned by the Begin call. A SOAP fault
        ''' raised by the service surfaces here as an exception, not in the Begin call.
        ''' </summary>
        Public Function EndGetDashboardDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' The reply array holds the DataSet at index 0 and the returned message at index 1, so
            ' the ByRef output is assigned before the DataSet is returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces here must match what the service
        ''' publishes, or the server will not route the message to WarehouseList. Wrapped/Literal
        ''' means the parameters travel as child elements of a WarehouseList element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WarehouseList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WarehouseList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is declared ByRef, so it is sent with the request and also read back from
            ' the reply. The array order must follow the parameter order of this method, because
            ' Invoke pairs array entries with this method's parameters by position.
            Dim results() As Object = Me.Invoke("WarehouseList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            ' If the reply has no message, the conversion yields Nothing rather than throwing,
            ' since converting Nothing to String gives Nothing.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same four values as the synchronous WarehouseList, in the same order. Results
        ''' are collected by EndWarehouseList with the returned IAsyncResult.
        ''' </summary>
        Public Function BeginWarehouseList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WarehouseList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same reply layout as WarehouseList: the DataTable at index 0 and the message
        ''' at index 1.
        ''' </summary>
        Public Function EndWarehouseList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A paged, filtered and sorted grid query. The start and end record numbers, the status
        ''' filter, filterDynamic and the sort column and direction are passed to the service
        ''' unchanged. Any checking of ranges or of sort values happens on the server side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRoleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are ByRef, so both are sent and both come back.
            ' Their position in the array, between sortdir and strModuleName, must match the
            ' parameter list exactly.
            Dim results() As Object = Me.Invoke("LocationRoleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is {table, total count, message}. For example, a reply of {table, 250,
            ' "OK"} sets intTotalRecCount to 250 and strMessage to "OK", then returns the table. A
            ' missing count converts to 0, because converting Nothing to Integer gives zero.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of LocationRoleGridView. The two ByRef values of the synchronous form
        ''' are taken ByVal here because they are only sent; their updated values are delivered by
        ''' EndLocationRoleGridView.
        ''' </summary>
        Public Function BeginLocationRoleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRoleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three-slot reply as the synchronous grid call: the table at 0, the
        ''' total record count at 1 and the message at 2.
        ''' </summary>
        Public Function EndLocationRoleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one location role by its integer identifier. The result is a DataTable rather
        ''' than a single record, so callers read the row or rows themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRoleDetail(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Six values are sent, with strMessage in third position to match the declared order.
            ' The reply carries the table at index 0 and the message at index 1.
            Dim results() As Object = Me.Invoke("LocationRoleDetail", New Object() {strAccessCode, intLocationRoleID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginLocationRoleDetail(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRoleDetail", New Object() {strAccessCode, intLocationRoleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndLocationRoleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' LocationRoleSave is a Sub, so the service returns no value, only the ByRef message.
        ''' Whether the save inserts or updates depends on how the server treats intLocationRoleID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationRoleSave(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal strLocationRole As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' With no return value, the reply array starts with the first ByRef parameter. That is
            ' why the message is read from index 0 here, while the Function calls read it from
            ' index 1.
            Dim results() As Object = Me.Invoke("LocationRoleSave", New Object() {strAccessCode, intLocationRoleID, strLocationRole, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the same seven values as LocationRoleSave. The outcome message is available only
        ''' through EndLocationRoleSave.
        ''' </summary>
        Public Function BeginLocationRoleSave(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal strLocationRole As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRoleSave", New Object() {strAccessCode, intLocationRoleID, strLocationRole, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0, matching the Sub layout of LocationRoleSave. Any SOAP
        ''' fault from the save is thrown from this call.
        ''' </summary>
        Public Sub EndLocationRoleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes a location role by identifier. The outcome is reported only through strMessage,
        ''' since the Sub returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationRoleDelete(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' As with the other Subs, the single returned value sits at index 0.
            Dim results() As Object = Me.Invoke("LocationRoleDelete", New Object() {strAccessCode, intLocationRoleID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts LocationRoleDelete asynchronously with the same six values. The result is
        ''' collected through EndLocationRoleDelete.
        ''' </summary>
        Public Function BeginLocationRoleDelete(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRoleDelete", New Object() {strAccessCode, intLocationRoleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the delete and copies the reply's only slot into strMessage.
        ''' </summary>
        Public Sub EndLocationRoleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Pages through the locations linked to one location role. It takes the same paging,
        ''' filter and sort arguments as LocationRoleGridView, but has intLocationRoleID in the
        ''' fourth slot instead of a status filter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRoleLocations(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationRoleID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The reply layout is the same as the other grid calls: table, total count, then
            ' message. The count lets a caller size its pager independently of how many rows this
            ' page returned.
            Dim results() As Object = Me.Invoke("LocationRoleLocations", New Object() {strAccessCode, intStartRec, intEndRec, intLocationRoleID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of LocationRoleLocations. Its twelve request values must stay in the
        ''' same order as the synchronous call.
        ''' </summary>
        Public Function BeginLocationRoleLocations(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationRoleID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRoleLocations", New Object() {strAccessCode, intStartRec, intEndRec, intLocationRoleID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the table, total record count and message from indexes 0, 1 and 2.
        ''' </summary>
        Public Function EndLocationRoleLocations(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Owner grid query, built on the same paging contract as LocationRoleGridView. Keep the
        ''' two parameter lists in step if the service changes them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values are sent in declared order, including the ByRef count and message,
            ' which also travel as inputs.
            Dim results() As Object = Me.Invoke("OwnerGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous owner grid request. The count and message it sends are only inputs; updated
        ''' values come from EndOwnerGridView.
        ''' </summary>
        Public Function BeginOwnerGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the three-slot grid reply. The out values are assigned before the table is
        ''' returned, so callers get them even if they ignore the return value.
        ''' </summary>
        Public Function EndOwnerGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The owner identifier is declared Long here, so it is serialized as a long. The SKU and
        ''' purchase-order list calls further down pass an Integer owner identifier instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerDetail(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The reply holds the owner table at index 0 and the message at index 1.
            Dim results() As Object = Me.Invoke("OwnerDetail", New Object() {strAccessCode, lngOwnerID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the OwnerDetail request without waiting. The result comes back through
        ''' EndOwnerDetail.
        ''' </summary>
        Public Function BeginOwnerDetail(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerDetail", New Object() {strAccessCode, lngOwnerID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes OwnerDetail, assigning the message from index 1 and returning the table from
        ''' index 0.
        ''' </summary>
        Public Function EndOwnerDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves an owner's code, name, alternate code and a Boolean flag. The Boolean is sent as
        ''' it is, and the service reports the outcome only through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OwnerSave(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByVal strOwnerCode As String, ByVal strOwnerName As String, ByVal bolexcldeFromSKUDemand As Boolean, ByVal strAlternateCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Ten values are sent in declared order. Because this is a Sub, the message comes back
            ' at index 0 of the reply.
            Dim results() As Object = Me.Invoke("OwnerSave", New Object() {strAccessCode, lngOwnerID, strOwnerCode, strOwnerName, bolexcldeFromSKUDemand, strAlternateCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of OwnerSave, sending the same ten values in the same order.
        ''' </summary>
        Public Function BeginOwnerSave(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByVal strOwnerCode As String, ByVal strOwnerName As String, ByVal bolexcldeFromSKUDemand As Boolean, ByVal strAlternateCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerSave", New Object() {strAccessCode, lngOwnerID, strOwnerCode, strOwnerName, bolexcldeFromSKUDemand, strAlternateCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes OwnerSave and copies its single returned value into strMessage.
        ''' </summary>
        Public Sub EndOwnerSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes an owner by its Long identifier, matching the type used by OwnerDetail and
        ''' OwnerSave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OwnerDelete(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The Sub layout applies, so the message is read from index 0.
            Dim results() As Object = Me.Invoke("OwnerDelete", New Object() {strAccessCode, lngOwnerID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts OwnerDelete asynchronously. The message is collected later through
        ''' EndOwnerDelete.
        ''' </summary>
        Public Function BeginOwnerDelete(ByVal strAccessCode As String, ByVal lngOwnerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerDelete", New Object() {strAccessCode, lngOwnerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the delete outcome through strMessage from the reply's only slot.
        ''' </summary>
        Public Sub EndOwnerDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Unpaged owner list. It takes no filter or paging arguments, so whatever the service
        ''' returns comes back as a single table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The reply holds the table at index 0 and the message at index 1.
            Dim results() As Object = Me.Invoke("OwnerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of OwnerList, sending the same five values.
        ''' </summary>
        Public Function BeginOwnerList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes OwnerList, assigning the message before returning the table.
        ''' </summary>
        Public Function EndOwnerList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes a single SystemAuditModel in place of the separate access, module, page and user
        ''' strings. The model is sent to the service and a model returned by the service comes back
        ''' through the same ByRef parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The model goes out as the only request element. Index 1 of the reply holds the
            ' returned model, which is read from the response rather than being the caller's
            ' original object.
            Dim results() As Object = Me.Invoke("OwnerList_WithLog", New Object() {objSystemAuditModel})
            ' After this assignment the caller's variable points to the model from the reply.
            ' Values the caller set on the old object only survive if the service sent them back.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the audit model ByVal because the asynchronous form only transmits it. The model
        ''' returned by the service is delivered by EndOwnerList_WithLog.
        ''' </summary>
        Public Function BeginOwnerList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's model with the one from reply index 1, as the synchronous form
        ''' does, and returns the table from index 0.
        ''' </summary>
        Public Function EndOwnerList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pages through the SKUs of one owner, using the same paging and sorting arguments as the
        ''' grid calls. The owner identifier is an Integer here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerSKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerSKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intOwnerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The ByRef count and message are sent in eighth and ninth position, mirroring the
            ' other grid calls.
            Dim results() As Object = Me.Invoke("OwnerSKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intOwnerID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout is table, count, message, so index 1 is the total number of
            ' matching SKUs rather than the number of rows returned.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of OwnerSKUsList, sending the same twelve values in order.
        ''' </summary>
        Public Function BeginOwnerSKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intOwnerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OwnerSKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intOwnerID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the SKU page, total count and message from the asynchronous reply.
        ''' </summary>
        Public Function EndOwnerSKUsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lists one owner's purchase orders with paging and sorting. It adds
        ''' lngPreferredLocationID, a Long, after sortdir, which shifts the ByRef count and message
        ''' one slot later in the request than in the other grid calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OwnerPurchaseOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerPurchaseOrdersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intOwnerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen values are sent. Reply indexes are unaffected by the extra input, because
            ' only the return value and ByRef parameters appear in the reply.
            Dim results() As Object = Me.Invoke("OwnerPurchaseOrdersList", New Object() {strAccessCode, intStartRec, intEndRec, intOwnerID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' As in the other grid calls, index 1 is the total record count and index 2 the
            ' message, and the purchase-order table at index 0 is returned last.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

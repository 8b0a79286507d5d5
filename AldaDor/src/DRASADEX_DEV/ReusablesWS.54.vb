' Forwards calls to remote SOAP operations for user roles, user-role assignments, driver
' assignment, push notifications, a service grid, report logs and trailer movement, all through
' the Invoke, BeginInvoke and EndInvoke members inherited from SoapHttpClientProtocol. Each
' operation appears as a blocking call, a Begin method that starts the request and returns an
' IAsyncResult, and an End method that takes that IAsyncResult and unpacks the reply. Each reply
' is an object array. For a Function, element 0 is the returned DataTable or DataSet and the ByRef
' values follow in signature order. For a Sub, the ByRef values start at element 0. Every call
' sends an access code with module, page and user names, and every call hands back strMessage, so
' callers read that string after each call, synchronous or asynchronous.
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
        ''' Completes an asynchronous grid request. EndInvoke blocks until the reply arrives if the
        ''' call is still running, and it rethrows any SOAP fault or transport error raised while
        ''' the call ran.
        ''' </summary>
        Public Function EndUserRoleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The array holds the return value first, then each ByRef parameter in declaration
            ' order, so here index 0 is the table, 1 the total count and 2 the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType unboxes the count; if that element were Nothing, Visual Basic converts it to 0
            ' instead of throwing.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is cast after both ByRef outputs are assigned, so if this cast throws
            ' InvalidCastException, the caller's count and message have already been updated.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking lookup of one role by ID. The attribute fixes the SOAPAction and namespaces,
        ''' and Literal with Wrapped serializes each argument as a child element named after its
        ''' parameter, so renaming a parameter changes the message the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRoleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRoleDetail(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Invoke matches this array to the method's parameters by position. strMessage is sent
            ' in the request as well as read back, because a ByRef parameter becomes an in/out
            ' element.
            Dim results() As Object = Me.Invoke("UserRoleDetail", New Object() {strAccessCode, lngUserRoleID, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the only ByRef parameter, so it comes right after the table at index
            ' 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin form takes strMessage ByVal because nothing can be written back until the End
        ''' call. callback and asyncState pass straight through to BeginInvoke and are available on
        ''' the returned IAsyncResult.
        ''' </summary>
        Public Function BeginUserRoleDetail(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRoleDetail", New Object() {strAccessCode, lngUserRoleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginUserRoleDetail. Its indexes mirror the blocking
        ''' UserRoleDetail, so the two must change together if the reply shape changes.
        ''' </summary>
        Public Function EndUserRoleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Save is a Sub, so the reply carries no return value, only the out message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRoleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserRoleSave(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByVal strUserRole As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The array must keep the parameter order of UserRoleSave, because Invoke pairs values
            ' with parameters by position rather than by name.
            Dim results() As Object = Me.Invoke("UserRoleSave", New Object() {strAccessCode, lngUserRoleID, strUserRole, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the first ByRef output lands at index 0, not 1. Of the seven
            ' arguments sent, only strMessage comes back, so results has one element.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the same seven values as UserRoleSave, including whatever message text the caller
        ''' passes in.
        ''' </summary>
        Public Function BeginUserRoleSave(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByVal strUserRole As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRoleSave", New Object() {strAccessCode, lngUserRoleID, strUserRole, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads index 0 for the same reason as UserRoleSave: a Sub has no return slot ahead of the
        ''' message.
        ''' </summary>
        Public Sub EndUserRoleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Delete by role ID. The caller gets back only strMessage; a SOAP fault from the service
        ''' surfaces as a SoapException thrown from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRoleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserRoleDelete(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("UserRoleDelete", New Object() {strAccessCode, lngUserRoleID, strMessage, strModuleName, strPageName, strUsername})
            ' Index 0 again, because this is a Sub whose single ByRef output is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without waiting. Complete it with EndUserRoleDelete to learn the
        ''' message or to see any fault.
        ''' </summary>
        Public Function BeginUserRoleDelete(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRoleDelete", New Object() {strAccessCode, lngUserRoleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any exception raised during the remote delete is thrown here, not from
        ''' BeginUserRoleDelete.
        ''' </summary>
        Public Sub EndUserRoleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged, filtered and sorted role list for one user ID. intStartRec, intEndRec,
        ''' filterDynamic, sortcolumn and sortdir are sent exactly as given, and the service decides
        ''' how to read them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRolesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRolesList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Both ByRef values, intTotalRecCount and strMessage, also travel in the request at
            ' their signature positions, eighth and ninth.
            Dim results() As Object = Me.Invoke("UserRolesList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef parameters follow the table in declaration order, count first and message
            ' second. Swapping their order in the signature would swap these indexes.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Returned last so both outputs are set before the table is handed back.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are only initial values here. The updated count and
        ''' message come from EndUserRolesList.
        ''' </summary>
        Public Function BeginUserRolesList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRolesList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must use the same index layout as UserRolesList: table at 0, count at 1, message at 2.
        ''' </summary>
        Public Function EndUserRolesList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Assigns a role to a user. intUserAssignedRoleID and intUserRoleID are Integer while
        ''' lngUserID is Long, and these types set the XML numeric types written into the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UsersUserRoleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UsersUserRoleSave(ByVal strAccessCode As String, ByVal intUserAssignedRoleID As Integer, ByVal lngUserID As Long, ByVal intUserRoleID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Unlike most calls here, strUsername comes before strMessage, and the array follows
            ' that order.
            Dim results() As Object = Me.Invoke("UsersUserRoleSave", New Object() {strAccessCode, intUserAssignedRoleID, lngUserID, intUserRoleID, strUsername, strMessage, strModuleName, strPageName})
            ' Eight arguments but one ByRef, so results(0) is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The argument order matches UsersUserRoleSave exactly, with callback and asyncState
        ''' appended for BeginInvoke.
        ''' </summary>
        Public Function BeginUsersUserRoleSave(ByVal strAccessCode As String, ByVal intUserAssignedRoleID As Integer, ByVal lngUserID As Long, ByVal intUserRoleID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UsersUserRoleSave", New Object() {strAccessCode, intUserAssignedRoleID, lngUserID, intUserRoleID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Index 0 holds the message, as in the blocking form.
        ''' </summary>
        Public Sub EndUsersUserRoleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Removes an assignment by ID. Here the ID is Long, while UsersUserRoleSave declares it
        ''' Integer, so the two calls accept different ranges for the same value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UsersUserRoleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UsersUserRoleDelete(ByVal strAccessCode As String, ByVal lngUserAssignedRoleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("UsersUserRoleDelete", New Object() {strAccessCode, lngUserAssignedRoleID, strMessage, strModuleName, strPageName, strUserName})
            ' The only output is the message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begins the delete with the same six arguments. Pair it with EndUsersUserRoleDelete on
        ''' this proxy.
        ''' </summary>
        Public Function BeginUsersUserRoleDelete(ByVal strAccessCode As String, ByVal lngUserAssignedRoleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UsersUserRoleDelete", New Object() {strAccessCode, lngUserAssignedRoleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion if needed and then reads the message, rethrowing any remote
        ''' failure.
        ''' </summary>
        Public Sub EndUsersUserRoleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends only the access code and the common context values, with no filter. The reply is a
        ''' DataTable plus the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserRoles(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is second in the request here, ahead of the module, page and user names.
            Dim results() As Object = Me.Invoke("GetUserRoles", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Even though strMessage is second among the arguments, it is read from index 1
            ' because only the return value comes before it.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the role fetch asynchronously; the table is available only from EndGetUserRoles.
        ''' </summary>
        Public Function BeginGetUserRoles(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetUserRoles", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The layout matches GetUserRoles: table at 0, message at 1.
        ''' </summary>
        Public Function EndGetUserRoles(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Selects users by a role passed as a string, not as a numeric ID, so matching depends on
        ''' the text the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UsersListByUserRole", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UsersListByUserRole(ByVal strAccessCode As String, ByVal strUserRole As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument array keeps the signature order, with strUserRole before strMessage.
            Dim results() As Object = Me.Invoke("UsersListByUserRole", New Object() {strAccessCode, strUserRole, strMessage, strModuleName, strPageName, strUserName})
            ' Message at index 1, after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the same lookup. The incoming strMessage value is sent but not updated
        ''' here.
        ''' </summary>
        Public Function BeginUsersListByUserRole(ByVal strAccessCode As String, ByVal strUserRole As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UsersListByUserRole", New Object() {strAccessCode, strUserRole, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginUsersListByUserRole.
        ''' </summary>
        Public Function EndUsersListByUserRole(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Assigns a driver, given as a string, to a trailer ID given as Long. It is a Sub, so the
        ''' message alone comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignDriver", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssignDriver(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strDriver As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("AssignDriver", New Object() {strAccessCode, lngTrailerID, strDriver, strMessage, strModuleName, strPageName, strUserName})
            ' No return value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the assignment without blocking. Until EndAssignDriver runs, the caller has no
        ''' message and no error.
        ''' </summary>
        Public Function BeginAssignDriver(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strDriver As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AssignDriver", New Object() {strAccessCode, lngTrailerID, strDriver, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any failure of the remote assignment is rethrown from this call.
        ''' </summary>
        Public Sub EndAssignDriver(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Although it triggers a send, this is a Function, so the reply starts with a DataTable
        ''' and the message follows at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendPushNotification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendPushNotification(ByVal strAccessCode As String, ByVal strDriver As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The driver string is the only operation-specific argument. The rest are the access
            ' code, the message and the context values.
            Dim results() As Object = Me.Invoke("SendPushNotification", New Object() {strAccessCode, strDriver, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1, not 0, because a return value is present, unlike AssignDriver.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the notification call. The notification is only known to have finished
        ''' after EndSendPushNotification returns.
        ''' </summary>
        Public Function BeginSendPushNotification(ByVal strAccessCode As String, ByVal strDriver As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SendPushNotification", New Object() {strAccessCode, strDriver, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same layout as SendPushNotification.
        ''' </summary>
        Public Function EndSendPushNotification(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid query returning a DataSet rather than a DataTable. The start and end dates
        ''' are strings, so their format is whatever the caller supplies and the service must parse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' Fourteen values are sent. intTotalRecCount and strMessage, at positions ten and
            ' eleven, are both in/out.
            Dim results() As Object = Me.Invoke("ServiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' The layout mirrors UserRolesList: count at 1, message at 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Cast to DataSet. If the first reply element is not a DataSet, this throws
            ' InvalidCastException after the outputs are already assigned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes the count and message as plain input values, with callback and asyncState appended
        ''' after them.
        ''' </summary>
        Public Function BeginServiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ServiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet using the same indexes as ServiceGridView; the two must change
        ''' together.
        ''' </summary>
        Public Function EndServiceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Saves a report log entry built from device, location, log ID and action numbers, plus
        ''' date, notes, ticket and name strings. intAction is passed through as a plain Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportLogSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReportLogSave(ByVal strAccessCode As String, ByVal intDeviceID As Integer, ByVal intLocationID As Integer, ByVal intReportLogID As Integer, ByVal intAction As Integer, ByVal strDate As String, ByVal strNotes As String, ByVal strTicketNumber As String, ByVal strName As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' strMessage is the eleventh of thirteen arguments, after strUsername and before the
            ' module and page names.
            Dim results() As Object = Me.Invoke("ReportLogSave", New Object() {strAccessCode, intDeviceID, intLocationID, intReportLogID, intAction, strDate, strNotes, strTicketNumber, strName, strUsername, strMessage, strModuleName, strPageName})
            ' Because this is a Sub and strMessage is its only ByRef parameter, the message still
            ' comes back at results(0), even though it is the eleventh argument.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same thirteen values as ReportLogSave, followed by callback and asyncState.
        ''' </summary>
        Public Function BeginReportLogSave(ByVal strAccessCode As String, ByVal intDeviceID As Integer, ByVal intLocationID As Integer, ByVal intReportLogID As Integer, ByVal intAction As Integer, ByVal strDate As String, ByVal strNotes As String, ByVal strTicketNumber As String, ByVal strName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportLogSave", New Object() {strAccessCode, intDeviceID, intLocationID, intReportLogID, intAction, strDate, strNotes, strTicketNumber, strName, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single output at index 0 once the remote save has finished.
        ''' </summary>
        Public Sub EndReportLogSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes a report log entry by its Integer ID; the caller gets back only the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportLogDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReportLogDelete(ByVal strAccessCode As String, ByVal intReportLogID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("ReportLogDelete", New Object() {strAccessCode, intReportLogID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of the delete, with the same six arguments.
        ''' </summary>
        Public Function BeginReportLogDelete(ByVal strAccessCode As String, ByVal intReportLogID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportLogDelete", New Object() {strAccessCode, intReportLogID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any remote failure and then reads the message at index 0.
        ''' </summary>
        Public Sub EndReportLogDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Lists report log entries for one device ID, returned as a DataTable with the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportLogList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportLogList(ByVal strAccessCode As String, ByVal intDeviceID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ReportLogList", New Object() {strAccessCode, intDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' A return value is present, so the message sits at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the list request; the table is only available from EndReportLogList.
        ''' </summary>
        Public Function BeginReportLogList(ByVal strAccessCode As String, ByVal intDeviceID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportLogList", New Object() {strAccessCode, intDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginReportLogList. Its indexes match ReportLogList.
        ''' </summary>
        Public Function EndReportLogList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends only the access code and the common context values, and returns a DataTable plus
        ''' the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovement", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovement(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TrailerMovement", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1, after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start. The same strMessage value is sent as input, and its updated value
        ''' comes from EndTrailerMovement.
        ''' </summary>
        Public Function BeginTrailerMovement(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovement", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives if the call is still running, then unpacks the table at 0
        ''' and the message at 1.
        ''' </summary>
        Public Function EndTrailerMovement(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

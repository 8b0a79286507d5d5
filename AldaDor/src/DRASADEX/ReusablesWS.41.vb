' Forwards each call to an operation of a remote SOAP web service and maps the reply back into
' .NET values. Every operation except ServiceGridView comes as three methods. The synchronous
' method calls Invoke and blocks until the reply arrives. The Begin method starts the same request
' and returns an IAsyncResult at once. The End method takes that IAsyncResult, completes the
' request and unpacks the reply. Each reply is an object array with the return value first (when
' there is one), followed by the ByRef parameters in the order they are declared; the methods copy
' those back into the caller's variables. All requests use the Url and other settings inherited
' from SoapHttpClientProtocol.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScannerShipmentExceptionsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScannerShipmentExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke uses the name string to find this method's SOAP attribute, so the string must
            ' stay identical to the method name. The array must hold every parameter in signature
            ' order, because values are bound by position. That includes the ByRef strMessage,
            ' whose current value is sent as well. A server fault or transport failure raises an
            ' exception here, before strMessage is reassigned.
            Dim results() As Object = Me.Invoke("ScannerShipmentExceptionsList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is used because slot 0 holds the returned table, and strMessage is the only
            ' ByRef parameter, so it is the only value that follows.
            strMessage = CType(results(1),String)
            ' CType on a Nothing slot yields Nothing, so callers may get no table at all. A value
            ' of any type other than DataTable makes the cast throw InvalidCastException.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginScannerShipmentExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is taken ByVal because a value can only be written back once the reply
            ' exists. It goes out as the starting value, and the updated message is read through
            ' EndScannerShipmentExceptionsList. The callback, if one is given, runs when the
            ' request completes.
            Return Me.BeginInvoke("ScannerShipmentExceptionsList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndScannerShipmentExceptionsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' asyncResult must be the one returned by BeginScannerShipmentExceptionsList on this
            ' proxy. EndInvoke waits if the reply has not yet arrived, and rethrows any fault
            ' raised by the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout is the same as in the synchronous call: 0 is the table and 1 is the
            ' message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentExceptionsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values go out in signature order. intTotalRecCount and strMessage are ByRef,
            ' so their current values are sent and then replaced from the reply. The record range
            ' and the filter and sort strings are passed through unchanged, for the service to
            ' interpret.
            Dim results() As Object = Me.Invoke("ShipmentExceptionsList", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' ByRef values follow the return value in declaration order. For example, a reply of
            ' {table, 57, "OK"} sets intTotalRecCount to 57 from slot 1, and the next line sets
            ' strMessage to "OK" from slot 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Slot 0 carries the rows. It must be a DataTable (or Nothing) for the cast to
            ' succeed.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both ByRef parameters become ByVal here and are sent only as starting values. The
            ' count and message returned by the service are read through
            ' EndShipmentExceptionsList.
            Return Me.BeginInvoke("ShipmentExceptionsList", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentExceptionsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' This completes the request started by BeginShipmentExceptionsList, waiting if it is
            ' still running, and rethrows any SOAP or transport error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout matches the synchronous call: slot 1 is the count, slot 2 the message and
            ' slot 0 the table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentExceptionRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentExceptionRTIList(ByVal strAccessCode As String, ByVal lngShipmentExceptionID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request sends an exception id in place of a shipment id. Apart from that it has
            ' the same six-value shape as ScannerShipmentExceptionsList, with strMessage as the
            ' only ByRef value.
            Dim results() As Object = Me.Invoke("ShipmentExceptionRTIList", New Object() {strAccessCode, lngShipmentExceptionID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from slot 1 because the returned table occupies slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentExceptionRTIList(ByVal strAccessCode As String, ByVal lngShipmentExceptionID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage travels ByVal as a starting value only. The message in the reply is
            ' recovered through EndShipmentExceptionRTIList.
            Return Me.BeginInvoke("ShipmentExceptionRTIList", New Object() {strAccessCode, lngShipmentExceptionID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentExceptionRTIList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This needs the IAsyncResult from BeginShipmentExceptionRTIList on this same proxy
            ' instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the message and slot 0 the table, as in the synchronous form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRoleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRoleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStatusFilterID sits between the record range and the filter string, so this
            ' array's order differs from the shipment list calls. It must follow this signature
            ' exactly, because the service binds values by position.
            Dim results() As Object = Me.Invoke("UserRoleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' As with the other paged lists, slot 1 is the total count and slot 2 the message. For
            ' example, a reply of {table, 0, message} sets intTotalRecCount to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserRoleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This sends the same twelve values as UserRoleGridView, with the ByRef count and
            ' message reduced to ByVal inputs.
            Return Me.BeginInvoke("UserRoleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserRoleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' This completes the request from BeginUserRoleGridView and unpacks the same
            ' three-slot reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRoleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRoleDetail(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The request fetches one role by its Long id. The reply holds the table at slot 0 and
            ' the message at slot 1.
            Dim results() As Object = Me.Invoke("UserRoleDetail", New Object() {strAccessCode, lngUserRoleID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserRoleDetail(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is an input only here. EndUserRoleDetail hands back the message from the
            ' reply.
            Return Me.BeginInvoke("UserRoleDetail", New Object() {strAccessCode, lngUserRoleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserRoleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This waits for the request from BeginUserRoleDetail and rethrows any fault it
            ' raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRoleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserRoleSave(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByVal strUserRole As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' This operation is a Sub with no return value, so the reply has no result slot and
            ' the updated message is its first and only element.
            Dim results() As Object = Me.Invoke("UserRoleSave", New Object() {strAccessCode, lngUserRoleID, strUserRole, strMessage, strModuleName, strPageName, strUsername})
            ' The message is at index 0 here, unlike the table-returning calls where it sits at
            ' index 1. Copying the index from those methods would go past the end of this
            ' one-element array.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserRoleSave(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByVal strUserRole As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This starts the save without waiting. Whether the save succeeded is seen only
            ' through EndUserRoleSave.
            Return Me.BeginInvoke("UserRoleSave", New Object() {strAccessCode, lngUserRoleID, strUserRole, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserRoleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' This waits for the save if it is still running. The message is again at slot 0
            ' because the operation returns nothing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRoleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserRoleDelete(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The request deletes by role id. As a Sub, only the ByRef message comes back.
            Dim results() As Object = Me.Invoke("UserRoleDelete", New Object() {strAccessCode, lngUserRoleID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 holds the message because there is no return value ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserRoleDelete(ByVal strAccessCode As String, ByVal lngUserRoleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent only as a starting value. The updated message is read through
            ' EndUserRoleDelete.
            Return Me.BeginInvoke("UserRoleDelete", New Object() {strAccessCode, lngUserRoleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserRoleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' This completes the delete started by BeginUserRoleDelete and rethrows any fault from
            ' it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRolesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRolesList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request has the same paged-list shape as ShipmentExceptionsList, keyed by a user
            ' id instead of a shipment id.
            Dim results() As Object = Me.Invoke("UserRolesList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is in slot 1 and the message in slot 2, both following the returned table
            ' in slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserRolesList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ByRef count and message are sent ByVal as starting values. Their replies come
            ' back through EndUserRolesList.
            Return Me.BeginInvoke("UserRolesList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserRolesList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' This completes the request from BeginUserRolesList and unpacks the same three-slot
            ' reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UsersUserRoleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UsersUserRoleSave(ByVal strAccessCode As String, ByVal intUserAssignedRoleID As Integer, ByVal lngUserID As Long, ByVal intUserRoleID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Here the user name comes before strMessage, and the call ends with the page name, so
            ' this array's order differs from the other calls and must follow this signature. The
            ' assigned-role id and role id are sent as Integer values and the user id as a Long.
            Dim results() As Object = Me.Invoke("UsersUserRoleSave", New Object() {strAccessCode, intUserAssignedRoleID, lngUserID, intUserRoleID, strUsername, strMessage, strModuleName, strPageName})
            ' This is a Sub with one ByRef parameter, so the message is the only element, at slot
            ' 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUsersUserRoleSave(ByVal strAccessCode As String, ByVal intUserAssignedRoleID As Integer, ByVal lngUserID As Long, ByVal intUserRoleID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The values keep the same order as UsersUserRoleSave, with strMessage sent ByVal as a
            ' starting value.
            Return Me.BeginInvoke("UsersUserRoleSave", New Object() {strAccessCode, intUserAssignedRoleID, lngUserID, intUserRoleID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUsersUserRoleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The message is read from slot 0 once the save from BeginUsersUserRoleSave has
            ' completed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UsersUserRoleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UsersUserRoleDelete(ByVal strAccessCode As String, ByVal lngUserAssignedRoleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The request deletes by the assigned-role id, sent as a Long, and only the message
            ' comes back.
            Dim results() As Object = Me.Invoke("UsersUserRoleDelete", New Object() {strAccessCode, lngUserAssignedRoleID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 is the message because this Sub returns nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUsersUserRoleDelete(ByVal strAccessCode As String, ByVal lngUserAssignedRoleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UsersUserRoleDelete", New Object() {strAccessCode, lngUserAssignedRoleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUsersUserRoleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' This waits for the delete from BeginUsersUserRoleDelete and reads the message from
            ' slot 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserRoles(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This call takes no id or filter, so the request is only the access code, the ByRef
            ' message and the three context strings.
            Dim results() As Object = Me.Invoke("GetUserRoles", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is in slot 1, after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetUserRoles(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent as a starting value. The reply's message is read through
            ' EndGetUserRoles.
            Return Me.BeginInvoke("GetUserRoles", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetUserRoles(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This completes BeginGetUserRoles. The table is in slot 0 and the message in slot 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UsersListByUserRole", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UsersListByUserRole(ByVal strAccessCode As String, ByVal strUserRole As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The lookup is by a role name string rather than a numeric role id.
            Dim results() As Object = Me.Invoke("UsersListByUserRole", New Object() {strAccessCode, strUserRole, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the returned table, so it is read from slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUsersListByUserRole(ByVal strAccessCode As String, ByVal strUserRole As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent ByVal. EndUsersListByUserRole returns the table and writes back
            ' the message from the reply.
            Return Me.BeginInvoke("UsersListByUserRole", New Object() {strAccessCode, strUserRole, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUsersListByUserRole(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This waits for the reply from BeginUsersListByUserRole and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignDriver", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssignDriver(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strDriver As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' This Sub sends a trailer id and a driver string. The only value that comes back is
            ' the message.
            Dim results() As Object = Me.Invoke("AssignDriver", New Object() {strAccessCode, lngTrailerID, strDriver, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at slot 0 because there is no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAssignDriver(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strDriver As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The driver assignment starts without blocking. Its message is read through
            ' EndAssignDriver.
            Return Me.BeginInvoke("AssignDriver", New Object() {strAccessCode, lngTrailerID, strDriver, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAssignDriver(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' This completes BeginAssignDriver and takes the message from the single-element
            ' reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendPushNotification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendPushNotification(ByVal strAccessCode As String, ByVal strDriver As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Unlike the Sub-style actions above, this call returns a table, so the message moves
            ' to slot 1 of the reply.
            Dim results() As Object = Me.Invoke("SendPushNotification", New Object() {strAccessCode, strDriver, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the message because slot 0 carries the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSendPushNotification(ByVal strAccessCode As String, ByVal strDriver As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent only as a starting value. The returned table and message are
            ' collected through EndSendPushNotification.
            Return Me.BeginInvoke("SendPushNotification", New Object() {strAccessCode, strDriver, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSendPushNotification(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This waits for the request from BeginSendPushNotification and rethrows any fault
            ' from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' Fourteen values go out in signature order. The duration id and the start and end
            ' date strings sit between the record range and the filter. The dates are sent as
            ' strings exactly as given, with no parsing on this side.
            Dim results() As Object = Me.Invoke("ServiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' As in the other paged calls, the count is in slot 1 and the message in slot 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The reply is cast to a DataSet rather than a DataTable, so callers receive a set and
            ' select its tables themselves. A DataTable in slot 0 would make this cast throw.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace

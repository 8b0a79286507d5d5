' Client-side methods that call a SOAP web service to save and delete user permissions, locations
' and alerts, list locations, alerts, alert rules and carriers, and notify a user. Each operation
' has a synchronous form that blocks on Invoke, and most also have a Begin/End pair. The Begin
' method starts the request and returns a handle, and the End method must receive that handle to
' collect the result. Every call sends an access code with its own arguments, and every call
' returns a message string through a ByRef parameter. The request array goes out by position
' against the synchronous method's parameter list. The reply is an object array with any return
' value first, then the ByRef values in declaration order.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserPermissionsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserPermissionsSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intModuleID As Integer, ByVal bolCanView As Boolean, ByVal intAccessType As Integer, ByVal lngSecurityGruopID As Long, ByVal strFeatures As String, ByVal bolIsLocation As Boolean, ByVal bolHasPrivateNotes As Boolean, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Invoke matches the array by position against this method's parameter list, so the
            ' thirteen values must stay in declaration order. strMessage is sent as well, because
            ' a ByRef parameter travels both ways in a wrapped request. The call blocks until the
            ' reply arrives. A server fault is raised as an exception, and strMessage then keeps
            ' its old value.
            Dim results() As Object = Me.Invoke("UserPermissionsSave", New Object() {strAccessCode, lngUserID, intModuleID, bolCanView, intAccessType, lngSecurityGruopID, strFeatures, bolIsLocation, bolHasPrivateNotes, strUsername, strMessage, strModuleName, strPageName})
            ' A Sub has no return value, so the reply holds only the ByRef values. strMessage is
            ' the only ByRef parameter, so it sits at index 0 of a one-element array.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserPermissionsSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intModuleID As Integer, ByVal bolCanView As Boolean, ByVal intAccessType As Integer, ByVal lngSecurityGruopID As Long, ByVal strFeatures As String, ByVal bolIsLocation As Boolean, ByVal bolHasPrivateNotes As Boolean, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string must name the synchronous UserPermissionsSave, because the base class
            ' reads that method's attribute and signature to build the request. The same thirteen
            ' values go in the same order. The call returns at once with a handle for
            ' EndUserPermissionsSave, and strMessage is ByVal because its reply is read only by
            ' the End method.
            Return Me.BeginInvoke("UserPermissionsSave", New Object() {strAccessCode, lngUserID, intModuleID, bolCanView, intAccessType, lngSecurityGruopID, strFeatures, bolIsLocation, bolHasPrivateNotes, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserPermissionsSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke waits if the call is still running and rethrows any failure from the
            ' request. The handle must come from BeginUserPermissionsSave, not from another Begin
            ' method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the same slot as the synchronous form, so both paths hand back the server's
            ' message the same way.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserLocationSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intLocationID As Integer, ByVal intLocationGroupID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Eight values in signature order. The user ID is a Long while the location and
            ' location group IDs are Integers, and the request is built from these declared types.
            Dim results() As Object = Me.Invoke("UserLocationSave", New Object() {strAccessCode, lngUserID, intLocationID, intLocationGroupID, strUsername, strMessage, strModuleName, strPageName})
            ' The only ByRef value in a Sub, so it is at index 0. If the reply carries no message,
            ' the conversion of Nothing to String leaves strMessage as Nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserLocationSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intLocationID As Integer, ByVal intLocationGroupID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without waiting. The callback, if given, runs when the reply
            ' arrives, and asyncState rides on the returned IAsyncResult so the caller can tell
            ' calls apart.
            Return Me.BeginInvoke("UserLocationSave", New Object() {strAccessCode, lngUserID, intLocationID, intLocationGroupID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Finishes the call started by BeginUserLocationSave, and blocks the current thread if
            ' the reply has not yet arrived.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message comes back here through a ByRef parameter, since the Begin method could
            ' not return it.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserLocationDelete(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intLocationID As Integer, ByVal intLocationGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Here strMessage is fifth and strUserName is last, unlike UserLocationSave, where the
            ' user name comes before the message. The array must follow this method's own order,
            ' not a neighbour's.
            Dim results() As Object = Me.Invoke("UserLocationDelete", New Object() {strAccessCode, lngUserID, intLocationID, intLocationGroupID, strMessage, strModuleName, strPageName, strUserName})
            ' One ByRef parameter and no return value, so the message is the whole reply at index
            ' 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserLocationDelete(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intLocationID As Integer, ByVal intLocationGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors the synchronous argument list exactly. The callback and state are passed to
            ' BeginInvoke separately, not inside the array.
            Return Me.BeginInvoke("UserLocationDelete", New Object() {strAccessCode, lngUserID, intLocationID, intLocationGroupID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Any transport or SOAP fault from the delete is raised here, not in
            ' BeginUserLocationDelete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index-0 rule as the synchronous delete.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserPermissionDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserPermissionDelete(ByVal strAccessCode As String, ByVal intUserPermissionID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Only six values go out. The record is named by intUserPermissionID alone, with no
            ' user or module ID in the request.
            Dim results() As Object = Me.Invoke("UserPermissionDelete", New Object() {strAccessCode, intUserPermissionID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 0 again, because the method returns nothing and strMessage is its only ByRef
            ' parameter.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserPermissionDelete(ByVal strAccessCode As String, ByVal intUserPermissionID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same six values in the same order as UserPermissionDelete, and returns the
            ' handle that EndUserPermissionDelete needs.
            Return Me.BeginInvoke("UserPermissionDelete", New Object() {strAccessCode, intUserPermissionID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserPermissionDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for and completes the delete. A handle from any other Begin method would not
            ' match this operation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 0, as in the synchronous form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserAlertDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserAlertDelete(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal intUserAlertID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The user ID here is an Integer, unlike the Long used by the other user calls in this
            ' class. A caller converting a Long above Integer.MaxValue gets an overflow before any
            ' request is built.
            Dim results() As Object = Me.Invoke("UserAlertDelete", New Object() {strAccessCode, intUserID, intUserAlertID, strMessage, strModuleName, strPageName, strUserName})
            ' No return value and one ByRef parameter, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserAlertDelete(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal intUserAlertID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven values as UserAlertDelete. strMessage is ByVal here and only seeds the
            ' request.
            Return Me.BeginInvoke("UserAlertDelete", New Object() {strAccessCode, intUserID, intUserAlertID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserAlertDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the alert delete completes and rethrows any failure it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the message from index 0, as the synchronous form does.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserLocationsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserLocationsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values, including the two ByRef ones. intTotalRecCount is sent with whatever
            ' the caller holds and is then overwritten from the reply. The start and end record
            ' numbers, filter and sort strings are passed through with no check in this method.
            Dim results() As Object = Me.Invoke("UserLocationsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With a return value present, index 0 is the table and the ByRef values follow in
            ' declaration order. That makes intTotalRecCount index 1 and strMessage index 2, a
            ' three-element array.
            intTotalRecCount = CType(results(1),Integer)
            ' Reordering the ByRef parameters in the signature shifts these indexes, so the
            ' signature and the reads must change together.
            strMessage = CType(results(2),String)
            ' The table is read last. If the reply holds no table, this returns Nothing rather
            ' than an empty DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserLocationsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are ByVal here and only seed the request. Their
            ' updated values are read in EndUserLocationsList.
            Return Me.BeginInvoke("UserLocationsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserLocationsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the listing to finish and rethrows any fault from the service.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the synchronous listing: the count is at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2, after the count.
            strMessage = CType(results(2),String)
            ' Index 0 holds the returned table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserPermissionByModuleID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserPermissionByModuleID(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intModuleID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Returns a DataSet rather than a DataTable, so the reply can carry more than one
            ' table for the user and module.
            Dim results() As Object = Me.Invoke("UserPermissionByModuleID", New Object() {strAccessCode, lngUserID, intModuleID, strMessage, strModuleName, strPageName, strUserName})
            ' One ByRef parameter after the return value, so strMessage is at index 1.
            strMessage = CType(results(1),String)
            ' The DataSet sits at index 0. If it is absent, the conversion yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginUserPermissionByModuleID(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intModuleID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the seven values in the synchronous order, and returns the handle that
            ' EndUserPermissionByModuleID needs.
            Return Me.BeginInvoke("UserPermissionByModuleID", New Object() {strAccessCode, lngUserID, intModuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserPermissionByModuleID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Completes the lookup, blocking if it is still running.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1, after the DataSet.
            strMessage = CType(results(1),String)
            ' DataSet from index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserAlertsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserAlertsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same shape as UserLocationsList: paging bounds, filter, sort column and direction,
            ' then the count and message as in/out values.
            Dim results() As Object = Me.Invoke("UserAlertsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Return value first, so the count is at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count at index 2.
            strMessage = CType(results(2),String)
            ' The alert table from index 0. It can be Nothing if the reply carried none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserAlertsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The count and message are ByVal here and travel only as request values.
            Return Me.BeginInvoke("UserAlertsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserAlertsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Completes the listing started by BeginUserAlertsList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count at index 1, as in the synchronous form.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRulesAlertsLookup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRulesAlertsLookup(ByVal strAccessCode As String, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Besides the message, only the access code, user ID and the module, page and user
            ' name strings are sent.
            Dim results() As Object = Me.Invoke("UserRulesAlertsLookup", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            ' A single ByRef parameter after the table, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' Returns the table at index 0, or Nothing if none came back.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserRulesAlertsLookup(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the six values in the synchronous order and starts the request without
            ' waiting.
            Return Me.BeginInvoke("UserRulesAlertsLookup", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserRulesAlertsLookup(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the lookup completes and rethrows any failure it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRulesAlertsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserRulesAlertsSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intAlertID As Integer, ByVal IsAppAlert As Boolean, ByVal IsEmailAlert As Boolean, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' IsAppAlert and IsEmailAlert are sent as given and independently, so the values
            ' True/True and False/False both pass through without adjustment.
            Dim results() As Object = Me.Invoke("UserRulesAlertsSave", New Object() {strAccessCode, lngUserID, intAlertID, IsAppAlert, IsEmailAlert, strUsername, strMessage, strModuleName, strPageName})
            ' No return value, so the lone ByRef message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserRulesAlertsSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intAlertID As Integer, ByVal IsAppAlert As Boolean, ByVal IsEmailAlert As Boolean, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same nine values in the same order, with the callback and state passed separately.
            Return Me.BeginInvoke("UserRulesAlertsSave", New Object() {strAccessCode, lngUserID, intAlertID, IsAppAlert, IsEmailAlert, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserRulesAlertsSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Completes the save started by BeginUserRulesAlertsSave.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserAlertsByRuleID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserAlertsByRuleID(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intAlertID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Seven values: the access code, user and alert IDs, the message, then the module,
            ' page and user name strings.
            Dim results() As Object = Me.Invoke("UserAlertsByRuleID", New Object() {strAccessCode, lngUserID, intAlertID, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the returned table at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserAlertsByRuleID(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intAlertID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request and returns its handle for EndUserAlertsByRuleID.
            Return Me.BeginInvoke("UserAlertsByRuleID", New Object() {strAccessCode, lngUserID, intAlertID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserAlertsByRuleID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the reply and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NotifyCompanyUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NotifyCompanyUser(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As Boolean
            ' No page name is sent here, only the module and user name, so this array has six
            ' values where similar calls have seven. strEmailURL is passed through unchanged.
            Dim results() As Object = Me.Invoke("NotifyCompanyUser", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName})
            ' A Boolean return comes first, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' If the reply carries no value, the conversion of Nothing to Boolean gives False. A
            ' False result therefore needs strMessage to tell what happened.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginNotifyCompanyUser(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values in the same order, with no page name, matching NotifyCompanyUser.
            Return Me.BeginInvoke("NotifyCompanyUser", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndNotifyCompanyUser(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Completes the notification call and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Boolean from index 0, which reads as False when absent.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CarrierList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CarrierList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' No ID is sent at all. The array holds only the access code, the message and the
            ' three name strings.
            Dim results() As Object = Me.Invoke("CarrierList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' Message at index 1, after the returned table.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCarrierList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same five values in the same order and returns the handle for
            ' EndCarrierList.
            Return Me.BeginInvoke("CarrierList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCarrierList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Completes the carrier listing, blocking if it is still running.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CarrierListByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CarrierListByLocation(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The location ID is a Long here, while the location IDs sent by the user location
            ' calls are Integers. It goes second, between the access code and the message.
            Dim results() As Object = Me.Invoke("CarrierListByLocation", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0, or Nothing if the reply held none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCarrierListByLocation(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values as CarrierListByLocation, in the same order.
            Return Me.BeginInvoke("CarrierListByLocation", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCarrierListByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the reply and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CarrierListHavingContract", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CarrierListHavingContract(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Same five-value shape as CarrierList. Only the operation name differs, so the two
            ' requests are told apart solely by the method name passed to Invoke.
            Dim results() As Object = Me.Invoke("CarrierListHavingContract", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' Message at index 1, after the table.
            strMessage = CType(results(1),String)
            ' Table at index 0. If the reply carries none, the result is Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

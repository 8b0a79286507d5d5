' Calls remote SOAP operations for user permissions and alerts, alert rules, user locations,
' carriers, application logging and error-log paging from client code. Each operation has a
' blocking method and a Begin/End pair, and all of them go through the inherited Invoke,
' BeginInvoke and EndInvoke. Those calls serialize the argument array into a wrapped, literal
' document request in the tempuri.org namespace, keyed by the operation name string. The reply is
' an object array: slot 0 holds the return value and later slots hold the ByRef arguments in
' declaration order, or slot 0 holds the first ByRef argument when the operation returns nothing.
' Every Begin call must be matched by its End call, given the IAsyncResult it returned, before any
' outputs can be read.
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
        ''' Starts the UserPermissionDelete request without blocking. strMessage is taken ByVal here
        ''' because nothing can be written back until EndUserPermissionDelete runs. BeginInvoke
        ''' finds the request layout by the name string, so that string must match the attributed
        ''' synchronous method of this class exactly.
        ''' </summary>
        Public Function BeginUserPermissionDelete(ByVal strAccessCode As String, ByVal intUserPermissionID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match the parameter order of the synchronous operation, because
            ' the proxy maps array slots to request elements by position, not by name.
            Return Me.BeginInvoke("UserPermissionDelete", New Object() {strAccessCode, intUserPermissionID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a request started by BeginUserPermissionDelete. It blocks until the reply
        ''' arrives if the call has not finished yet.
        ''' </summary>
        Public Sub EndUserPermissionDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any SOAP fault or transport error raised during the call, so the
            ' assignment below runs only on success.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation returns nothing, so the reply holds only the ByRef message, at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Wrapped, literal style puts every argument as a child element under an element named
        ''' after the operation. Renaming or reordering the parameters therefore changes the wire
        ''' format the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserAlertDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserAlertDelete(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal intUserAlertID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is sent in the request as well as read back, because a ByRef argument
            ' travels both ways in the SOAP call. The service decides whether the incoming value
            ' matters.
            Dim results() As Object = Me.Invoke("UserAlertDelete", New Object() {strAccessCode, intUserID, intUserAlertID, strMessage, strModuleName, strPageName, strUserName})
            ' There is no return value, so the message comes back at slot 0, replacing whatever
            ' the caller passed in.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same request as UserAlertDelete, but it returns at once with an IAsyncResult. The caller
        ''' must keep that result to pass to EndUserAlertDelete.
        ''' </summary>
        Public Function BeginUserAlertDelete(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal intUserAlertID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserAlertDelete", New Object() {strAccessCode, intUserID, intUserAlertID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the outgoing message the same way the blocking version does. It must receive the
        ''' IAsyncResult from BeginUserAlertDelete, not from a different operation.
        ''' </summary>
        Public Sub EndUserAlertDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The paging bounds, filter text and sort column and direction are passed through to the
        ''' service unchanged. Their meaning is decided entirely on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserLocationsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserLocationsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount goes out with whatever value the caller holds and is overwritten by
            ' the reply below. Its incoming value has no effect on the result seen here.
            Dim results() As Object = Me.Invoke("UserLocationsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout is {DataTable, intTotalRecCount, strMessage}. Slot 1 is the total
            ' count, and slot 2 is the message, as read on the next line.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is read last, after both ByRef outputs are set. A caller therefore sees
            ' the count and message even while looking at the returned table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both ByRef outputs of the blocking version become ByVal inputs here. Their final values
        ''' are delivered only by EndUserLocationsList.
        ''' </summary>
        Public Function BeginUserLocationsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserLocationsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Applies the same {table, count, message} slot layout as UserLocationsList. Changing the
        ''' order of the service's out parameters would require changing the indexes in both places.
        ''' </summary>
        Public Function EndUserLocationsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' For example, a reply of {table, 57, "OK"} sets intTotalRecCount to 57 and strMessage
            ' to "OK", then returns the table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a single DataTable, so a caller may receive several tables
        ''' from one request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserPermissionByModuleID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserPermissionByModuleID(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intModuleID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' lngUserID is a Long and intModuleID an Integer. The serialized element types follow
            ' these declarations, so changing them changes what the service receives.
            Dim results() As Object = Me.Invoke("UserPermissionByModuleID", New Object() {strAccessCode, lngUserID, intModuleID, strMessage, strModuleName, strPageName, strUserName})
            ' With one return value and one ByRef argument, the reply is {DataSet, strMessage}, so
            ' the message sits at slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of UserPermissionByModuleID. The message is sent ByVal and collected
        ''' later by EndUserPermissionByModuleID.
        ''' </summary>
        Public Function BeginUserPermissionByModuleID(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intModuleID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserPermissionByModuleID", New Object() {strAccessCode, lngUserID, intModuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same two-slot {DataSet, message} layout as the blocking call.
        ''' </summary>
        Public Function EndUserPermissionByModuleID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes the same paged and filtered argument list as UserLocationsList and returns the
        ''' same three-slot reply, differing only in the operation it names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserAlertsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserAlertsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order here, with the paging pair, the filter, the sort pair, then the
            ' count and message, must match the service's declaration slot for slot.
            Dim results() As Object = Me.Invoke("UserAlertsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the paged alert listing. The count and message go out as plain
        ''' input values.
        ''' </summary>
        Public Function BeginUserAlertsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserAlertsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the count from slot 1 and the message from slot 2 before returning the table from
        ''' slot 0.
        ''' </summary>
        Public Function EndUserAlertsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no paging arguments, so the reply has only the table and the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRulesAlertsLookup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRulesAlertsLookup(ByVal strAccessCode As String, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request carries six elements in this fixed order, ending with the module, page
            ' and user names sent on most calls in this class.
            Dim results() As Object = Me.Invoke("UserRulesAlertsLookup", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of UserRulesAlertsLookup. The final output is read by
        ''' EndUserRulesAlertsLookup.
        ''' </summary>
        Public Function BeginUserRulesAlertsLookup(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRulesAlertsLookup", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the reply layout {DataTable, strMessage}.
        ''' </summary>
        Public Function EndUserRulesAlertsLookup(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike most operations here, the user name comes before strMessage and there is no
        ''' trailing user name argument. The parameter order must be kept exactly as declared, or
        ''' values would land in the wrong request elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRulesAlertsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserRulesAlertsSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intAlertID As Integer, ByVal IsAppAlert As Boolean, ByVal IsEmailAlert As Boolean, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The two Boolean flags are serialized as separate elements and passed unchanged. How
            ' they combine is decided by the service.
            Dim results() As Object = Me.Invoke("UserRulesAlertsSave", New Object() {strAccessCode, lngUserID, intAlertID, IsAppAlert, IsEmailAlert, strUsername, strMessage, strModuleName, strPageName})
            ' This is a Sub, so the only reply value is the message, at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of UserRulesAlertsSave. It repeats the same unusual argument order,
        ''' which must be kept in step with the blocking version.
        ''' </summary>
        Public Function BeginUserRulesAlertsSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intAlertID As Integer, ByVal IsAppAlert As Boolean, ByVal IsEmailAlert As Boolean, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRulesAlertsSave", New Object() {strAccessCode, lngUserID, intAlertID, IsAppAlert, IsEmailAlert, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the save result message from slot 0 of the completed call.
        ''' </summary>
        Public Sub EndUserRulesAlertsSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends an alert identifier together with the user identifier and returns a single table
        ''' plus a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserAlertsByRuleID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserAlertsByRuleID(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intAlertID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request uses the same seven-element shape as UserPermissionByModuleID, with the
            ' alert identifier in the third position.
            Dim results() As Object = Me.Invoke("UserAlertsByRuleID", New Object() {strAccessCode, lngUserID, intAlertID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts UserAlertsByRuleID asynchronously. The IAsyncResult ties this call to
        ''' EndUserAlertsByRuleID.
        ''' </summary>
        Public Function BeginUserAlertsByRuleID(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intAlertID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserAlertsByRuleID", New Object() {strAccessCode, lngUserID, intAlertID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the reply layout {DataTable, strMessage}, with the message at slot 1.
        ''' </summary>
        Public Function EndUserAlertsByRuleID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean instead of data, and takes no page name. The reply carries the return
        ''' flag plus the ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NotifyCompanyUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NotifyCompanyUser(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As Boolean
            ' strEmailURL is sent as an ordinary string element, and nothing in this proxy
            ' validates or changes it.
            Dim results() As Object = Me.Invoke("NotifyCompanyUser", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            ' The success flag comes from slot 0. The message at slot 1 is set first, so a caller
            ' can inspect it whether the flag is True or False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of NotifyCompanyUser, with the message sent as an input value only.
        ''' </summary>
        Public Function BeginNotifyCompanyUser(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("NotifyCompanyUser", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same {Boolean, message} reply layout as the blocking call.
        ''' </summary>
        Public Function EndNotifyCompanyUser(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Takes no identifiers, only the access code and the shared message and naming arguments,
        ''' and returns one table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CarrierList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CarrierList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The message sits second in the request, ahead of the naming arguments. That position
            ' must match the service.
            Dim results() As Object = Me.Invoke("CarrierList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts CarrierList without blocking. Its outputs become available through
        ''' EndCarrierList.
        ''' </summary>
        Public Function BeginCarrierList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CarrierList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the reply layout {DataTable, strMessage}.
        ''' </summary>
        Public Function EndCarrierList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Adds a Long location identifier to the CarrierList argument shape. Otherwise the reply
        ''' is handled the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CarrierListByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CarrierListByLocation(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' lngLocationID is serialized in the second position, between the access code and the
            ' message.
            Dim results() As Object = Me.Invoke("CarrierListByLocation", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of CarrierListByLocation. It sends the same six request elements in
        ''' the same order.
        ''' </summary>
        Public Function BeginCarrierListByLocation(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CarrierListByLocation", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Message from slot 1, table from slot 0, matching the blocking version.
        ''' </summary>
        Public Function EndCarrierListByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same argument and reply shape as CarrierList, but invokes a different remote
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CarrierListHavingContract", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CarrierListHavingContract(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Only the operation name string separates this request from CarrierList's, so that
            ' string must match the attributed method name.
            Dim results() As Object = Me.Invoke("CarrierListHavingContract", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts CarrierListHavingContract asynchronously.
        ''' </summary>
        Public Function BeginCarrierListHavingContract(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CarrierListHavingContract", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the reply layout {DataTable, strMessage}.
        ''' </summary>
        Public Function EndCarrierListHavingContract(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends log text to the service. strMessage is the last argument and no module or page
        ''' name is passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RecordApplicationLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RecordApplicationLog(ByVal strAccessCode As String, ByVal strController As String, ByVal strControllerFunction As String, ByVal strErrorMessage As String, ByVal strUserName As String, ByRef strMessage As String)
            ' The error text and the two controller strings are passed through as given. Nothing
            ' here truncates or encodes them beyond normal XML serialization.
            Dim results() As Object = Me.Invoke("RecordApplicationLog", New Object() {strAccessCode, strController, strControllerFunction, strErrorMessage, strUserName, strMessage})
            ' As a Sub, its only output is the message at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking logging call. The caller can continue at once but must still call
        ''' EndRecordApplicationLog to observe faults or read the message.
        ''' </summary>
        Public Function BeginRecordApplicationLog(ByVal strAccessCode As String, ByVal strController As String, ByVal strControllerFunction As String, ByVal strErrorMessage As String, ByVal strUserName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RecordApplicationLog", New Object() {strAccessCode, strController, strControllerFunction, strErrorMessage, strUserName, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0. Any fault raised by the logging request surfaces here
        ''' rather than at Begin.
        ''' </summary>
        Public Sub EndRecordApplicationLog(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Extends RecordApplicationLog with an Integer line number and a procedure name, which are
        ''' placed between the error text and the user name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RecordApplicationLogWithDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RecordApplicationLogWithDetail(ByVal strAccessCode As String, ByVal strController As String, ByVal strControllerFunction As String, ByVal strErrorMessage As String, ByVal intErrorLineNumber As Integer, ByVal strErrorProcedure As String, ByVal strUserName As String, ByRef strMessage As String)
            ' The request has eight elements, with the Integer line number in the fifth position.
            ' Its order must match the service's declaration.
            Dim results() As Object = Me.Invoke("RecordApplicationLogWithDetail", New Object() {strAccessCode, strController, strControllerFunction, strErrorMessage, intErrorLineNumber, strErrorProcedure, strUserName, strMessage})
            ' Like RecordApplicationLog, it returns only the message, at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of RecordApplicationLogWithDetail, sending the same eight elements.
        ''' </summary>
        Public Function BeginRecordApplicationLogWithDetail(ByVal strAccessCode As String, ByVal strController As String, ByVal strControllerFunction As String, ByVal strErrorMessage As String, ByVal intErrorLineNumber As Integer, ByVal strErrorProcedure As String, ByVal strUserName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RecordApplicationLogWithDetail", New Object() {strAccessCode, strController, strControllerFunction, strErrorMessage, intErrorLineNumber, strErrorProcedure, strUserName, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the detailed log call and reads its message from slot 0.
        ''' </summary>
        Public Sub EndRecordApplicationLogWithDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Adds an Integer status filter after the paging pair. Otherwise it has the same paged
        ''' argument list and three-slot reply as the list operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ErrorLogGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ErrorLogGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStatusFilterID goes fourth, ahead of the free-text filter, so inserting arguments
            ' here would shift every later element.
            Dim results() As Object = Me.Invoke("ErrorLogGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout is {DataTable, intTotalRecCount, strMessage}, so the count comes
            ' from slot 1.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the error log page request. The count and message are sent as
        ''' inputs only.
        ''' </summary>
        Public Function BeginErrorLogGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ErrorLogGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginErrorLogGridView and fills both ByRef outputs before returning the page
        ''' of rows.
        ''' </summary>
        Public Function EndErrorLogGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' For example, a reply of {table, 240, ""} sets intTotalRecCount to 240 and strMessage
            ' to "", then returns the table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

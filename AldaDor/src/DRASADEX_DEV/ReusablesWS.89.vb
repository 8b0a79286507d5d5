' Calls a remote SOAP web service through the SoapHttpClientProtocol base class, with three
' methods for each remote operation: a blocking call, a Begin call that sends the same request
' without waiting, and an End call that collects the reply. Each call packs its arguments into an
' Object array in the same order as its parameters, and the base class serializes them as
' document-literal wrapped XML. The reply comes back as an Object array: slot 0 holds the return
' value, and the ByRef outputs follow in declaration order. Most operations take an access code
' plus module, page and user names, and return a DataTable with a status string in a ByRef
' strMessage. An End method needs the IAsyncResult from its matching Begin call.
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
        ''' Finishes an asynchronous call whose reply is a DataTable plus one status string.
        ''' EndInvoke blocks until the reply for asyncResult has arrived, so calling this early just
        ''' waits. A SOAP fault or transport error surfaces here as an exception, not at the Begin
        ''' call.
        ''' </summary>
        Public Function EndCycleTimeSeries(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' For this operation, the deserialized response has the table in slot 0 and the single
            ' ByRef string in slot 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Invoke and BeginInvoke find this attribute by looking up the method whose name matches
        ''' the string they receive. Renaming the method without changing the "GetRTISummaryData"
        ''' literals breaks that lookup. With wrapped style, each parameter becomes a child element
        ''' of one element named after the operation, and the Date values are written as XML
        ''' dateTime.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRTISummaryData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRTISummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal RTIID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent in the request even though the caller only wants it back, because
            ' a ByRef parameter is serialized in both directions. The array order must match the
            ' parameter order exactly, since values are matched to parameters by position.
            Dim results() As Object = Me.Invoke("GetRTISummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, RTIID, strMessage, strModuleName, strUserName})
            ' The caller's strMessage is overwritten with whatever the server returned in slot 1,
            ' replacing the value that was sent.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same eight values without blocking. strMessage is ByVal here because nothing
        ''' can be written back until EndGetRTISummaryData runs. callback, if given, runs when the
        ''' reply arrives, and asyncState stays reachable through the returned IAsyncResult.
        ''' </summary>
        Public Function BeginGetRTISummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal RTIID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRTISummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, RTIID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must get the IAsyncResult returned by BeginGetRTISummaryData. It then unpacks the reply
        ''' exactly as the blocking call does.
        ''' </summary>
        Public Function EndGetRTISummaryData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same request shape as GetRTISummaryData, with LocationID and CompanyID added after
        ''' SKUID. Ten values are sent, and strMessage is eighth in both the signature and the
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSKUSummaryData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSKUSummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal SKUID As Integer, ByVal LocationID As Integer, ByVal CompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetSKUSummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, SKUID, LocationID, CompanyID, strMessage, strModuleName, strUserName})
            ' strMessage is the only ByRef parameter, so it is always reply slot 1, whatever its
            ' position among the request values.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes twelve arguments: the ten request values, then callback and asyncState.
        ''' BeginInvoke takes those last two separately and never serializes them.
        ''' </summary>
        Public Function BeginGetSKUSummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal SKUID As Integer, ByVal LocationID As Integer, ByVal CompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSKUSummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, SKUID, LocationID, CompanyID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same two slots as GetSKUSummaryData. Any fault from the server is thrown at
        ''' this point.
        ''' </summary>
        Public Function EndGetSKUSummaryData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The smallest DataTable operation here: four values, with strMessage second in the array,
        ''' followed by the module and user names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetModules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetModules(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetModules", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts GetModules asynchronously. The caller's initial strMessage value still travels in
        ''' the request.
        ''' </summary>
        Public Function BeginGetModules(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetModules", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginGetModules. Until this returns, the caller has neither the DataTable nor
        ''' the server's message.
        ''' </summary>
        Public Function EndGetModules(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the five-value shape (access code, message, module, page, user) shared by the list
        ''' operations below. Only the operation name in the attribute and in the Invoke string
        ''' differs between them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopTypesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopTypesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LoopTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of LoopTypesList. The five request values are passed in the same order
        ''' as the blocking call.
        ''' </summary>
        Public Function BeginLoopTypesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads back the table from slot 0 and the message from slot 1 of the reply started by
        ''' BeginLoopTypesList.
        ''' </summary>
        Public Function EndLoopTypesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean in slot 0 instead of a DataTable. strMessage is the fifth request
        ''' value and the only ByRef, so it comes back in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterUser(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strUsername As String, ByVal strPassword As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            Dim results() As Object = Me.Invoke("RegisterUser", New Object() {strAccessCode, strEmail, strUsername, strPassword, strMessage, strModuleName})
            strMessage = CType(results(1),String)
            ' CType converts the deserialized slot 0 to Boolean. Under VB conversion rules, a
            ' Nothing there would become False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the six RegisterUser values without waiting. The outcome and the message are
        ''' available only through EndRegisterUser.
        ''' </summary>
        Public Function BeginRegisterUser(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strUsername As String, ByVal strPassword As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegisterUser", New Object() {strAccessCode, strEmail, strUsername, strPassword, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean result and sets strMessage from the reply of BeginRegisterUser,
        ''' using the same slots as the blocking call.
        ''' </summary>
        Public Function EndRegisterUser(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Also returns a Boolean. It sends strEmail and strNewPassword along with the usual module
        ''' and user names, and its reply layout matches RegisterUser.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSecurityDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSecurityDetails(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strNewPassword As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As Boolean
            Dim results() As Object = Me.Invoke("GetSecurityDetails", New Object() {strAccessCode, strEmail, strNewPassword, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of GetSecurityDetails. strMessage is ByVal here and is returned
        ''' through EndGetSecurityDetails.
        ''' </summary>
        Public Function BeginGetSecurityDetails(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strNewPassword As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSecurityDetails", New Object() {strAccessCode, strEmail, strNewPassword, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the Boolean from slot 0 and the message from slot 1 once BeginGetSecurityDetails
        ''' has completed.
        ''' </summary>
        Public Function EndGetSecurityDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The only Sub in this class, so there is no return value. The reply starts directly with
        ''' the ByRef strConnectionString, which is why it is read from slot 0 instead of slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDBConnection", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GetDBConnection(ByVal strAccessCode As String, ByRef strConnectionString As String)
            ' The current strConnectionString is sent with the request, and the caller's variable
            ' is then replaced by the server's value.
            Dim results() As Object = Me.Invoke("GetDBConnection", New Object() {strAccessCode, strConnectionString})
            strConnectionString = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes the connection string ByVal. The server's value reaches the caller only through
        ''' EndGetDBConnection.
        ''' </summary>
        Public Function BeginGetDBConnection(ByVal strAccessCode As String, ByVal strConnectionString As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDBConnection", New Object() {strAccessCode, strConnectionString}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns nothing and reports the result only through strConnectionString, read from slot
        ''' 0 of the reply.
        ''' </summary>
        Public Sub EndGetDBConnection(ByVal asyncResult As System.IAsyncResult, ByRef strConnectionString As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strConnectionString = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Another five-value list operation. The DataTable and status message come back in slots 0
        ''' and 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeviceCategories", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDeviceCategories(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetDeviceCategories", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the GetDeviceCategories request without blocking. The table is collected later by
        ''' EndGetDeviceCategories.
        ''' </summary>
        Public Function BeginGetDeviceCategories(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDeviceCategories", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginGetDeviceCategories. The message in slot 1 replaces the caller's
        ''' strMessage.
        ''' </summary>
        Public Function EndGetDeviceCategories(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Passes its context as separate strings (access code, module, page, user), unlike
        ''' GetCountries_WithLog below, which packs it into one object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCountries", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCountries(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetCountries", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of GetCountries, with the same five values in the same order.
        ''' </summary>
        Public Function BeginGetCountries(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCountries", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the table and message from the reply started by BeginGetCountries.
        ''' </summary>
        Public Function EndGetCountries(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends one SystemAuditModel object instead of separate strings. The base class serializes
        ''' it with XmlSerializer, so only members that serializer writes reach the server. The
        ''' reply carries a SystemAuditModel in slot 1 next to the table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCountries_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCountries_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetCountries_WithLog", New Object() {objSystemAuditModel})
            ' The caller's variable is reassigned to the object deserialized from the response.
            ' Any other reference to the instance that was passed in does not see what the server
            ' returned.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The model is sent ByVal. The server's updated model reaches the caller only through
        ''' EndGetCountries_WithLog.
        ''' </summary>
        Public Function BeginGetCountries_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCountries_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Like the blocking call, it replaces the caller's objSystemAuditModel with the reply's
        ''' slot 1 and returns slot 0 as the table.
        ''' </summary>
        Public Function EndGetCountries_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Five-value list operation with the same request and reply layout as GetCountries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationCategoryList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LocationCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts LocationCategoryList without waiting. The initial strMessage is sent as part of
        ''' the request.
        ''' </summary>
        Public Function BeginLocationCategoryList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the table and the server's message once BeginLocationCategoryList finishes.
        ''' </summary>
        Public Function EndLocationCategoryList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Five-value list operation. strMessage is second in the request and comes back in reply
        ''' slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStates(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetStates", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of GetStates. callback and asyncState are handled by the base class
        ''' and are not sent to the server.
        ''' </summary>
        Public Function BeginGetStates(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetStates", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the GetStates reply. A fault raised by the server is thrown here.
        ''' </summary>
        Public Function EndGetStates(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends sixteen values and gets three back: the DataTable, intTotalRecCount and
        ''' strMessage. The paging bounds and the filter and sort text are passed through unchanged,
        ''' and the dates travel as strings, not Date values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TransactionGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransactionGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is at index 11 and strMessage at index 12 of the request array,
            ' matching their positions in the signature. Both are sent with whatever values the
            ' caller currently holds.
            Dim results() As Object = Me.Invoke("TransactionGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply slots follow the order of the ByRef parameters: 0 is the table, 1 the count, 2
            ' the message. For example, a reply of a table, 250 and "done" sets intTotalRecCount
            ' to 250 and strMessage to "done".
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes eighteen arguments: the sixteen request values, with the count and message passed
        ''' ByVal, then callback and asyncState.
        ''' </summary>
        Public Function BeginTransactionGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TransactionGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks both outputs in the same slot order as the blocking call. If the two reads were
        ''' swapped, "done" would be converted to Integer and throw.
        ''' </summary>
        Public Function EndTransactionGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same layout as TransactionGridView without intStatusFilterID, so fifteen values are
        ''' sent. intTotalRecCount moves to index 10 and strMessage to 11 in the request array,
        ''' while the reply still uses slots 0, 1 and 2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TransactionReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransactionReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TransactionReport", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Seventeen arguments: the fifteen TransactionReport values, then callback and asyncState.
        ''' </summary>
        Public Function BeginTransactionReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TransactionReport", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Sets the count from slot 1 and the message from slot 2 of the reply started by
        ''' BeginTransactionReport, then returns the table from slot 0.
        ''' </summary>
        Public Function EndTransactionReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Five-value list operation like GetStates, returning a DataTable and strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TransactionsDuration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransactionsDuration(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TransactionsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of TransactionsDuration, with the same five request values in order.
        ''' </summary>
        Public Function BeginTransactionsDuration(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TransactionsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginTransactionsDuration, writing slot 1 to strMessage and returning slot 0
        ''' as the DataTable.
        ''' </summary>
        Public Function EndTransactionsDuration(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

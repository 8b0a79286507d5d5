' Client proxy members that call remote SOAP operations over HTTP: a list of SKU display types, a
' paged ticket grid, ticket lookup lists, ticket details, and saving tickets, attachments and
' comments. Most operations come as a blocking call built on Invoke plus a BeginX/EndX pair built
' on BeginInvoke/EndInvoke, and the pair sends the same argument array as the blocking call. All
' operations except the _WithLog one send an access code, a ByRef strMessage and module, page and
' user names along with their own inputs. In each case strMessage goes out with the request and is
' overwritten from the response. The inherited SoapHttpClientProtocol state, such as Url,
' credentials and Timeout, is shared by every call made on one instance.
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
        ''' Starts the SKUs_NSDisplayTypes request without blocking. BeginInvoke takes its SOAP
        ''' action and element names from this class's method named "SKUs_NSDisplayTypes", so the
        ''' five arguments must stay in that method's parameter order. strMessage is ByVal here
        ''' because it is only sent; its returned value is read in EndSKUs_NSDisplayTypes.
        ''' </summary>
        Public Function BeginSKUs_NSDisplayTypes(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_NSDisplayTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginSKUs_NSDisplayTypes. EndInvoke waits for
        ''' the response if it has not arrived yet, and it rethrows any transport or SOAP fault
        ''' raised by the call.
        ''' </summary>
        Public Function EndSKUs_NSDisplayTypes(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) holds the operation's return value and the ByRef/out values follow in
            ' order, so index 1 is strMessage. A missing element gives Nothing.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking call whose only argument is the SystemAuditModel. The model travels both ways
        ''' and is the only way a message comes back, because this operation takes no separate
        ''' strMessage or access code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_NSDisplayTypes_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_NSDisplayTypes_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUs_NSDisplayTypes_WithLog", New Object() {objSystemAuditModel})
            ' The caller's variable is reassigned to the model read from the response. Any other
            ' reference to the object passed in keeps its old values.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same one-element array as SKUs_NSDisplayTypes_WithLog. The model is passed
        ''' ByVal here, so the updated copy is available only through
        ''' EndSKUs_NSDisplayTypes_WithLog.
        ''' </summary>
        Public Function BeginSKUs_NSDisplayTypes_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_NSDisplayTypes_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table and replaces the caller's model with the one from the response, using
        ''' the same index layout as the blocking call: 0 for the table, 1 for the model.
        ''' </summary>
        Public Function EndSKUs_NSDisplayTypes_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one page of tickets. The range, status filter, free-form filter and sort column
        ''' and direction are passed to the server unchanged and unchecked, so they must follow
        ''' whatever form the service expects. Any problem text comes back in strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_GridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_GridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order mirrors the parameter list, with strMessage in eighth place. Wrapped
            ' literal style writes each entry as a child element named after its parameter, so
            ' renaming a parameter changes the XML sent.
            Dim results() As Object = Me.Invoke("WaveTickets_GridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' The table is element 0 and strMessage is element 1. Both are read only after Invoke
            ' returns, and Invoke throws on a SOAP fault before either is assigned.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same paged query. The caller's strMessage is only sent, so read the reply
        ''' message from EndWaveTickets_GridView.
        ''' </summary>
        Public Function BeginWaveTickets_GridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_GridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginWaveTickets_GridView. The unpacking order matches the blocking version:
        ''' table first, then message.
        ''' </summary>
        Public Function EndWaveTickets_GridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Loads one ticket by WaveTicketID. It returns a DataSet rather than a DataTable, so the
        ''' response can carry several tables; the caller picks tables by name or index.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTicketDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTicketDetails(ByVal strAccessCode As String, ByVal WaveTicketID As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("WaveTicketDetails", New Object() {strAccessCode, WaveTicketID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' A response with no DataSet element converts to Nothing, so callers should check for
            ' Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of WaveTicketDetails. It takes the same six values plus the callback
        ''' and a state object, which come back through the IAsyncResult.
        ''' </summary>
        Public Function BeginWaveTicketDetails(ByVal strAccessCode As String, ByVal WaveTicketID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTicketDetails", New Object() {strAccessCode, WaveTicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call once per BeginWaveTicketDetails result. Element 1 replaces the caller's strMessage
        ''' and element 0 is returned as the DataSet.
        ''' </summary>
        Public Function EndWaveTicketDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Fetches the ticket category list. Like the severity, application, browser, project, user
        ''' and user-rate calls below, it sends only the access code and the logging values and
        ''' returns one table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Categories", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Categories(ByVal strAccessCode As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_Categories", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of WaveTickets_Categories. The argument array must match the blocking
        ''' method, whose attribute supplies the SOAP action.
        ''' </summary>
        Public Function BeginWaveTickets_Categories(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Categories", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the categories table. The text sent in strMessage is overwritten by the server's
        ''' value, which may be Nothing.
        ''' </summary>
        Public Function EndWaveTickets_Categories(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the severity list in the same way as the categories call. Only the operation
        ''' name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Severity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Severity(ByVal strAccessCode As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_Severity", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Queues the severity request. callback runs when the response is ready and receives the
        ''' IAsyncResult to pass to EndWaveTickets_Severity.
        ''' </summary>
        Public Function BeginWaveTickets_Severity(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Severity", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks element 0 as the table and element 1 as the message. A fault raised by the
        ''' request is rethrown here rather than in the Begin call.
        ''' </summary>
        Public Function EndWaveTickets_Severity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the application list. The server result is returned as is, with no filtering or
        ''' caching.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Applications", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Applications(ByVal strAccessCode As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_Applications", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form for the application list. Its five values keep the blocking call's order.
        ''' </summary>
        Public Function BeginWaveTickets_Applications(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Applications", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The application table comes from element 0 and the reply message from element 1.
        ''' </summary>
        Public Function EndWaveTickets_Applications(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the web browser list. This list and the application list supply the IDs that
        ''' WaveTickets_Save sends as lngWebBrowserID and lngApplicationID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Browsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Browsers(ByVal strAccessCode As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_Browsers", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the browser list request. Each call returns a separate IAsyncResult, so several
        ''' requests can be in flight on one proxy.
        ''' </summary>
        Public Function BeginWaveTickets_Browsers(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Browsers", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a browser list request and copies the reply message into the caller's
        ''' variable.
        ''' </summary>
        Public Function EndWaveTickets_Browsers(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the project list, which supplies values for lngProjectID when a ticket is saved.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Projects", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Projects(ByVal strAccessCode As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_Projects", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the project list call. The state object is returned untouched through
        ''' IAsyncResult.AsyncState.
        ''' </summary>
        Public Function BeginWaveTickets_Projects(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Projects", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Element 0 is the projects table and element 1 is the message.
        ''' </summary>
        Public Function EndWaveTickets_Projects(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the user list, which supplies values for lngAssignedUserID when a ticket is
        ''' saved.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Users", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Users(ByVal strAccessCode As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_Users", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the user list request with the same five values as WaveTickets_Users.
        ''' </summary>
        Public Function BeginWaveTickets_Users(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Users", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the user list request. The same IAsyncResult must not be ended twice.
        ''' </summary>
        Public Function EndWaveTickets_Users(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the user rate table. The call shape matches the other lookup calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_UserRates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_UserRates(ByVal strAccessCode As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_UserRates", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking user rate request. Its argument order must stay in step with
        ''' WaveTickets_UserRates.
        ''' </summary>
        Public Function BeginWaveTickets_UserRates(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_UserRates", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the rates table and the reply message, read from elements 0 and 1.
        ''' </summary>
        Public Function EndWaveTickets_UserRates(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a ticket. This is a Sub, so the response holds only the ByRef values: lngTicketID,
        ''' lngTicketHistoryID and strMessage. The current ticket ID is sent, and whatever ID the
        ''' server returns replaces it, along with a ticket history ID that
        ''' WaveTickets_SaveAttachment takes as tickethistoryid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Save", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveTickets_Save(ByVal strAccessCode As String, ByRef lngTicketID As Long, ByRef lngTicketHistoryID As Long, ByVal lngLocationID As Long, ByVal lngTicketCategoryID As Long, ByVal lngDevelopmentMethodID As Long, ByVal strReference As String, ByVal strDescription As String, ByVal lngClientPriority As Long, ByVal strRequestBy As String, ByVal lngApplicationID As Long, ByVal strAppVersion As String, ByVal lngWebBrowserID As Long, ByVal strWebBrowserVersion As String, ByVal lngProjectID As Long, ByVal lngAssignedUserID As Long, ByVal lngWavePriority As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The 21 values are sent in declaration order. Inserting or reordering a parameter
            ' would shift the element names and values written into the request.
            Dim results() As Object = Me.Invoke("WaveTickets_Save", New Object() {strAccessCode, lngTicketID, lngTicketHistoryID, lngLocationID, lngTicketCategoryID, lngDevelopmentMethodID, strReference, strDescription, lngClientPriority, strRequestBy, lngApplicationID, strAppVersion, lngWebBrowserID, strWebBrowserVersion, lngProjectID, lngAssignedUserID, lngWavePriority, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, indexing starts at 0 with the first ByRef parameter. For
            ' example, sending lngTicketID = 5 leaves the variable at whatever the response holds
            ' in element 0. A missing value converts to 0.
            lngTicketID = CType(results(0),Long)
            lngTicketHistoryID = CType(results(1),Long)
            ' The message is the third ByRef parameter, so it is element 2 here, not element 1 as
            ' in the calls that return a table.
            strMessage = CType(results(2),String)
        End Sub
        
        ''' <summary>
        ''' Starts a save without blocking. Both IDs are ByVal here, so the IDs assigned by the
        ''' server are available only from EndWaveTickets_Save.
        ''' </summary>
        Public Function BeginWaveTickets_Save(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal lngTicketHistoryID As Long, ByVal lngLocationID As Long, ByVal lngTicketCategoryID As Long, ByVal lngDevelopmentMethodID As Long, ByVal strReference As String, ByVal strDescription As String, ByVal lngClientPriority As Long, ByVal strRequestBy As String, ByVal lngApplicationID As Long, ByVal strAppVersion As String, ByVal lngWebBrowserID As Long, ByVal strWebBrowserVersion As String, ByVal lngProjectID As Long, ByVal lngAssignedUserID As Long, ByVal lngWavePriority As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Save", New Object() {strAccessCode, lngTicketID, lngTicketHistoryID, lngLocationID, lngTicketCategoryID, lngDevelopmentMethodID, strReference, strDescription, lngClientPriority, strRequestBy, lngApplicationID, strAppVersion, lngWebBrowserID, strWebBrowserVersion, lngProjectID, lngAssignedUserID, lngWavePriority, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the server's ticket ID, history ID and message into the caller's variables in the
        ''' same index order as WaveTickets_Save.
        ''' </summary>
        Public Sub EndWaveTickets_Save(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketID As Long, ByRef lngTicketHistoryID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The ticket ID is read first, then the history ID and the message follow from
            ' elements 1 and 2.
            lngTicketID = CType(results(0),Long)
            lngTicketHistoryID = CType(results(1),Long)
            strMessage = CType(results(2),String)
        End Sub
        
        ''' <summary>
        ''' Records an attachment against a ticket history entry, sending the file name and
        ''' FilePathOnS3Bucket value as given. No file content is sent. Only strMessage comes back,
        ''' so it is element 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveTickets_SaveAttachment(ByVal strAccessCode As String, ByVal tickethistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("WaveTickets_SaveAttachment", New Object() {strAccessCode, tickethistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            ' Element 0 holds the message because the Sub has no return value and strMessage is
            ' its only ByRef parameter.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of the attachment save. The message is sent ByVal and the reply is read in
        ''' EndWaveTickets_SaveAttachment.
        ''' </summary>
        Public Function BeginWaveTickets_SaveAttachment(ByVal strAccessCode As String, ByVal tickethistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_SaveAttachment", New Object() {strAccessCode, tickethistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the attachment save. The only output is the reply message.
        ''' </summary>
        Public Sub EndWaveTickets_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The index is 0 for the same reason as in the blocking call: no return value comes
            ' before it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Loads a ticket by WaveTicketID as a DataSet. This is a separate SOAP action from
        ''' WaveTicketDetails even though the inputs are the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Detail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Detail(ByVal strAccessCode As String, ByVal WaveTicketID As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("WaveTickets_Detail", New Object() {strAccessCode, WaveTicketID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' Element 0 is cast to DataSet. Changing the return type here without changing the
            ' service would make this cast fail.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts a WaveTickets_Detail request. The six values go out in the blocking call's order.
        ''' </summary>
        Public Function BeginWaveTickets_Detail(ByVal strAccessCode As String, ByVal WaveTicketID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Detail", New Object() {strAccessCode, WaveTicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the detail DataSet and sets strMessage from element 1.
        ''' </summary>
        Public Function EndWaveTickets_Detail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Adds a comment and private notes to ticket intTicketID. The two ByRef IDs are sent with
        ''' their current values and replaced by the IDs in the response, one for the comment entry
        ''' and one for the private entry, followed by the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveTickets_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal strPrivateNotes As String, ByVal intTicketID As Integer, ByRef intTicketHistoryID As Integer, ByRef intPrivateTicketHistoryID As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("WaveTickets_AddComment", New Object() {strAccessCode, strComment, strPrivateNotes, intTicketID, intTicketHistoryID, intPrivateTicketHistoryID, strMessage, strModuleName, strPageName, strUserName})
            ' This is a Sub, so the first ByRef parameter is element 0. The Integer conversion
            ' yields 0 when the response omits the value.
            intTicketHistoryID = CType(results(0),Integer)
            intPrivateTicketHistoryID = CType(results(1),Integer)
            ' The message comes after both history IDs, at element 2.
            strMessage = CType(results(2),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking comment save. Both history IDs are passed ByVal, so the new IDs appear only
        ''' after EndWaveTickets_AddComment.
        ''' </summary>
        Public Function BeginWaveTickets_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal strPrivateNotes As String, ByVal intTicketID As Integer, ByVal intTicketHistoryID As Integer, ByVal intPrivateTicketHistoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_AddComment", New Object() {strAccessCode, strComment, strPrivateNotes, intTicketID, intTicketHistoryID, intPrivateTicketHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the response in the same order as WaveTickets_AddComment: history ID, private
        ''' history ID, then message.
        ''' </summary>
        Public Sub EndWaveTickets_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef intTicketHistoryID As Integer, ByRef intPrivateTicketHistoryID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Indexes 0 to 2 follow the ByRef parameter order. Reordering the parameters in the
            ' blocking method would mix up these assignments.
            intTicketHistoryID = CType(results(0),Integer)
            intPrivateTicketHistoryID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
        End Sub
        
    End Class
    
End Namespace

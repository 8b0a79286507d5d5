' Client-side SOAP proxy methods for remote audit, scanner-file, news and trailer operations, each
' wrapping one exchange through the inherited SoapHttpClientProtocol plumbing. A blocking method
' packs its arguments into an object array in declaration order and passes it to Invoke under the
' operation name. The reply array holds the return value first, when there is one, followed by
' each ByRef parameter in the order declared. A Begin/End pair splits the same exchange: BeginX
' sends the request and returns an IAsyncResult, and EndX must later receive that same result to
' collect the reply and fill the outputs. Every operation sends an access code plus module, page
' and user name strings, and status text comes back through strMessage.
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
        ''' Starts AuditRTI without blocking. The nine request values include no message string, so
        ''' here strMessage exists only as an output, read later by EndAuditRTI. BeginInvoke finds
        ''' its serialization metadata by the operation name string, so that string must match a
        ''' method in this class carrying the SOAP attribute.
        ''' </summary>
        Public Function BeginAuditRTI(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strRTI As String, ByVal strReference As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs when the reply arrives and may be Nothing. asyncState comes back
            ' unchanged through IAsyncResult.AsyncState, so callers can use it to tell concurrent
            ' requests apart.
            Return Me.BeginInvoke("AuditRTI", New Object() {strAccessCode, lngLocationID, lngDeviceID, strRTI, strReference, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes AuditRTI. It blocks if the reply has not yet arrived, and it must be given the
        ''' IAsyncResult that BeginAuditRTI returned on this same proxy instance.
        ''' </summary>
        Public Sub EndAuditRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any SOAP fault or transport error from the exchange, so on
            ' failure the next line never runs and the caller's strMessage keeps its old value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' With no return value, slot 0 holds the only output. If that slot is Nothing, the
            ' conversion leaves strMessage as Nothing, not an empty string.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes one audit SKU by ID through a blocking call. The attribute sets the SOAPAction
        ''' header and the XML namespaces. Because the style is wrapped and literal, each parameter
        ''' travels as a child element named after it, so renaming a parameter changes the XML the
        ''' server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSKUDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditSKUDelete(ByVal strAccessCode As String, ByVal lngAuditSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' strMessage is sent as well as read back, because a ByRef parameter is serialized
            ' both ways. Invoke matches values to parameters by position, so this array must
            ' follow the declaration order exactly.
            Dim results() As Object = Me.Invoke("AuditSKUDelete", New Object() {strAccessCode, lngAuditSKUID, strMessage, strModuleName, strUserName, strPageName})
            ' There is no return slot in a Sub, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of AuditSKUDelete. strMessage is ByVal here because the server's
        ''' message is only available later, from EndAuditSKUDelete.
        ''' </summary>
        Public Function BeginAuditSKUDelete(ByVal strAccessCode As String, ByVal lngAuditSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditSKUDelete", New Object() {strAccessCode, lngAuditSKUID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the delete reply is in and copies out the message. A server fault appears
        ''' here as an exception, not as text in strMessage.
        ''' </summary>
        Public Sub EndAuditSKUDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns one page of an audit's SKUs. intStartRec and intEndRec bound the rows, and
        ''' filterDynamic, sortcolumn and sortdir are sent unchanged as raw strings. The total row
        ''' count comes back separately from the page itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSKUsListView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSKUsListView(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent with whatever value the caller holds, because it is ByRef;
            ' the server's count replaces it on return. The trailing names go in module, page,
            ' user order, which differs from several other operations.
            Dim results() As Object = Me.Invoke("AuditSKUsListView", New Object() {strAccessCode, lngAuditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout is {table, count, message}. For example, a reply of {table, 250,
            ' ""} sets intTotalRecCount to 250 and strMessage to an empty string. A Nothing count
            ' slot converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' A String value in the count slot, such as "OK", could not convert to Integer, so
            ' these indexes must follow the ByRef declaration order.
            strMessage = CType(results(2),String)
            ' Casting a Nothing slot succeeds and returns Nothing, not an empty table, so callers
            ' should check before binding.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the paged SKU view asynchronously. The count and message are ByVal inputs here;
        ''' their values from the server are read only in EndAuditSKUsListView.
        ''' </summary>
        Public Function BeginAuditSKUsListView(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditSKUsListView", New Object() {strAccessCode, lngAuditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the paged SKU view and unpacks the same {table, count, message} layout as the
        ''' blocking version.
        ''' </summary>
        Public Function EndAuditSKUsListView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is assigned before the message, matching slots 1 and 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns all SKUs of an audit in one table, with no paging or sorting. The parameter is
        ''' named auditID rather than lngAuditID, and that matters because wrapped literal style
        ''' takes the XML element name from it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSKUsList(ByVal strAccessCode As String, ByVal auditID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The trailing names go in module, user, page order.
            Dim results() As Object = Me.Invoke("AuditSKUsList", New Object() {strAccessCode, auditID, strMessage, strModuleName, strUserName, strPageName})
            ' The reply layout is {table, message}, so the message is at slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of AuditSKUsList; pair it with EndAuditSKUsList on the same proxy
        ''' instance.
        ''' </summary>
        Public Function BeginAuditSKUsList(ByVal strAccessCode As String, ByVal auditID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditSKUsList", New Object() {strAccessCode, auditID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the SKU list arrives and splits the reply the same way as the blocking
        ''' call.
        ''' </summary>
        Public Function EndAuditSKUsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pages through an audit's results with the same paging, filter and sort arguments as
        ''' AuditSKUsListView, except that the trailing names are sent in module, user, page order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditResultsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditResultsList(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Twelve values are sent. intTotalRecCount and strMessage travel in both directions.
            Dim results() As Object = Me.Invoke("AuditResultsList", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName, strPageName})
            ' Slot 1 is the count and slot 2 the message, the same as the other paged views.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of AuditResultsList; the count and message are inputs only here.
        ''' </summary>
        Public Function BeginAuditResultsList(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditResultsList", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes AuditResultsList, filling the count from slot 1 and the message from slot 2
        ''' before returning the table.
        ''' </summary>
        Public Function EndAuditResultsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches an audit's exception SKUs as one unpaged table. It uses the same access code,
        ''' audit ID and trailing-name pattern as AuditSKUsList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSKUsExceptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSKUsExceptions(ByVal strAccessCode As String, ByVal auditID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("AuditSKUsExceptions", New Object() {strAccessCode, auditID, strMessage, strModuleName, strUserName, strPageName})
            ' The reply layout is {table, message}.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the exception query; its reply is read by EndAuditSKUsExceptions.
        ''' </summary>
        Public Function BeginAuditSKUsExceptions(ByVal strAccessCode As String, ByVal auditID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditSKUsExceptions", New Object() {strAccessCode, auditID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the exception table and copies the message from slot 1.
        ''' </summary>
        Public Function EndAuditSKUsExceptions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lists scanner files with no audit ID or paging. Only the access code, the message and
        ''' the trailing names are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditScannerFiles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditScannerFiles(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Five values are sent, and the reply has two slots: the table, then the message.
            Dim results() As Object = Me.Invoke("AuditScannerFiles", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of AuditScannerFiles.
        ''' </summary>
        Public Function BeginAuditScannerFiles(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditScannerFiles", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes AuditScannerFiles, using the same two-slot reply as the blocking call.
        ''' </summary>
        Public Function EndAuditScannerFiles(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Imports scanner files into an audit. strFileIDs is ByRef, so the string the caller sends
        ''' is overwritten by the string the server returns in its place.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditImportScannerFiles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditImportScannerFiles(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByRef strFileIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' Both strFileIDs and strMessage are sent with the caller's current values.
            Dim results() As Object = Me.Invoke("AuditImportScannerFiles", New Object() {strAccessCode, lngAuditID, strFileIDs, strMessage, strModuleName, strUserName, strPageName})
            ' As a Sub, the reply has no return slot. Slot 0 is strFileIDs and slot 1 is
            ' strMessage, in the order those ByRef parameters are declared.
            strFileIDs = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Starts the import without blocking. The returned file IDs are available only after
        ''' EndAuditImportScannerFiles.
        ''' </summary>
        Public Function BeginAuditImportScannerFiles(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strFileIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditImportScannerFiles", New Object() {strAccessCode, lngAuditID, strFileIDs, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks slot 0 into strFileIDs and slot 1 into strMessage, the same as the blocking
        ''' version.
        ''' </summary>
        Public Sub EndAuditImportScannerFiles(ByVal asyncResult As System.IAsyncResult, ByRef strFileIDs As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strFileIDs = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Completes an audit. strResultIDs and strActions are sent as plain strings whose layout
        ''' is decided by the server, and unlike the import, only strMessage comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditComplete(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strResultIDs As String, ByVal strActions As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' Eight values go out in declaration order; strMessage is the only one sent both ways.
            Dim results() As Object = Me.Invoke("AuditComplete", New Object() {strAccessCode, lngAuditID, strResultIDs, strActions, strMessage, strModuleName, strUserName, strPageName})
            ' With one ByRef parameter and no return value, the message is at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts AuditComplete; read the server's message through EndAuditComplete.
        ''' </summary>
        Public Function BeginAuditComplete(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strResultIDs As String, ByVal strActions As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditComplete", New Object() {strAccessCode, lngAuditID, strResultIDs, strActions, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the completion reply and copies out the message.
        ''' </summary>
        Public Sub EndAuditComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Posts a news text. The user name comes before the message and is spelled strUsername
        ''' with a lower-case n, so its wrapped XML element name differs from the strUserName used
        ''' by most other operations here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/News", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub News(ByVal strAccessCode As String, ByVal strNews As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The user name is third in the array, matching its place in the declaration.
            Dim results() As Object = Me.Invoke("News", New Object() {strAccessCode, strNews, strUsername, strMessage, strModuleName, strPageName})
            ' The message is the only output, at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of News.
        ''' </summary>
        Public Function BeginNews(ByVal strAccessCode As String, ByVal strNews As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("News", New Object() {strAccessCode, strNews, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes News and copies out the message.
        ''' </summary>
        Public Sub EndNews(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Reads the news entries as a table, sending only the access code, the message and the
        ''' trailing names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NewsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("NewsList", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName})
            ' The reply layout is {table, message}.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of NewsList.
        ''' </summary>
        Public Function BeginNewsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("NewsList", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the news table and sets the message from slot 1.
        ''' </summary>
        Public Function EndNewsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns the trailer size list. The trailing names run module, page, username, and the
        ''' username element is again spelled strUsername.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSizeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerSizeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TrailerSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The reply layout is {table, message}.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of TrailerSizeList.
        ''' </summary>
        Public Function BeginTrailerSizeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes TrailerSizeList with the same reply layout.
        ''' </summary>
        Public Function EndTrailerSizeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns the trailer status list, with the same arguments and reply layout as
        ''' TrailerSizeList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerStatusList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TrailerStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The message is at slot 1, after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of TrailerStatusList.
        ''' </summary>
        Public Function BeginTrailerStatusList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes TrailerStatusList with the same two-slot reply.
        ''' </summary>
        Public Function EndTrailerStatusList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pages trailer movements using record bounds, a status filter ID, a duration ID, start
        ''' and end dates, a driver name, filter and sort text, and a preferred location ID. It
        ''' returns one page plus the total count. The dates are sent as strings, so nothing on this
        ''' side parses or reformats them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDriverName As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Seventeen values go out in declaration order. intTotalRecCount and strMessage are
            ' sent with the caller's values and come back replaced.
            Dim results() As Object = Me.Invoke("TrailerMovementGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, strDriverName, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply uses the same {table, count, message} layout as the audit list views.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the trailer movement query asynchronously. The count and message are ByVal inputs
        ''' here, and their server values come from EndTrailerMovementGridView.
        ''' </summary>
        Public Function BeginTrailerMovementGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDriverName As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, strDriverName, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the movement page, then sets the count and the message before returning the
        ''' table.
        ''' </summary>
        Public Function EndTrailerMovementGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pages trailer confirmations. It matches TrailerMovementGridView except that no driver
        ''' name is sent, so every later value sits one place earlier in the request array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerConfirmationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerConfirmationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sixteen values; lngPreferredLocationID is the eleventh, directly after sortdir.
            Dim results() As Object = Me.Invoke("TrailerConfirmationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is at slot 1 and the message at slot 2, the same as the other paged views.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

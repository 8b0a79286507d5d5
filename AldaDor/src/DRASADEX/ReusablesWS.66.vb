' Client-side SOAP calls to a remote service, covering location groups, RTI and SKU audits,
' scanner file import, news, and trailer lookup lists; each operation comes in a synchronous form
' and a Begin/End pair. The synchronous method packs its arguments, in declared order, into an
' object array for Invoke, then unpacks the returned array: for functions element zero is the
' return value, followed by each ByRef parameter in order, while for Subs the ByRef parameters
' start at zero. Each Begin method starts the same operation through BeginInvoke under the
' synchronous method's name, and the caller must later pass the returned IAsyncResult to the
' matching End method to get the outputs. Every call here sends an access code plus module, page
' and user names alongside its own data, and gets a message string back.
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
        ''' Collects the outputs of an asynchronous LocationGroupsDetail call: EndInvoke waits until
        ''' the response has arrived and rethrows any fault the call raised, then index 0 holds the
        ''' returned table and index 1 the message.
        ''' </summary>
        Public Function EndLocationGroupsDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Both values are read by fixed position, so these indexes must match the response
            ' layout: return value first, then the ByRef message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationGroupSave(ByVal strAccessCode As String, ByRef intLocationGroupID As Integer, ByVal strLocationGroupName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Invoke matches this array to this method's parameter list by position and uses the
            ' name string to find this method's SoapDocumentMethodAttribute, so the array order
            ' must track the signature and the name must match the method. Renaming the method
            ' would also break its Begin/End pair. The ByRef group ID and message are sent with
            ' whatever values the caller currently holds.
            Dim results() As Object = Me.Invoke("LocationGroupSave", New Object() {strAccessCode, intLocationGroupID, strLocationGroupName, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return value, so results(0) is the first ByRef parameter; if the caller
            ' passes 0 and the service answers 17, the caller's variable holds 17 after this line.
            intLocationGroupID = CType(results(0),Integer)
            ' The message is the second ByRef parameter, so it lands at index 1; adding a ByRef
            ' parameter before it in the signature would shift this index.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLocationGroupSave(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal strLocationGroupName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts LocationGroupSave without waiting. The ID and message are taken ByVal here,
            ' so their current values are only sent, and the updated values reach the caller only
            ' through EndLocationGroupSave. callback fires when the response is ready, and
            ' asyncState is carried on the IAsyncResult.
            Return Me.BeginInvoke("LocationGroupSave", New Object() {strAccessCode, intLocationGroupID, strLocationGroupName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationGroupSave(ByVal asyncResult As System.IAsyncResult, ByRef intLocationGroupID As Integer, ByRef strMessage As String)
            ' Expects the IAsyncResult from BeginLocationGroupSave; the array has the same layout
            ' as the synchronous call, with the ID at index 0 and the message at 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intLocationGroupID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationGroupDelete(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is the only ByRef parameter, so the response array holds one element and
            ' the group ID is input only.
            Dim results() As Object = Me.Invoke("LocationGroupDelete", New Object() {strAccessCode, intLocationGroupID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLocationGroupDelete(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values in the same order as LocationGroupDelete; the message goes out ByVal
            ' and its reply is read in EndLocationGroupDelete.
            Return Me.BeginInvoke("LocationGroupDelete", New Object() {strAccessCode, intLocationGroupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationGroupDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any fault from the asynchronous call here rather than at
            ' BeginLocationGroupDelete, so error handling belongs around this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditRTI(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strRTI As String, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The location and device IDs are Long values boxed into the array; everything except
            ' strMessage is input only, so the reply array carries just the message.
            Dim results() As Object = Me.Invoke("AuditRTI", New Object() {strAccessCode, lngLocationID, lngDeviceID, strRTI, strReference, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAuditRTI(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strRTI As String, ByVal strReference As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Passes the same nine request values as AuditRTI; only the message comes back,
            ' through EndAuditRTI.
            Return Me.BeginInvoke("AuditRTI", New Object() {strAccessCode, lngLocationID, lngDeviceID, strRTI, strReference, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAuditRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' With no return value, the single ByRef message sits at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSKUDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditSKUDelete(ByVal strAccessCode As String, ByVal lngAuditSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' Here strUserName comes before strPageName, the reverse of LocationGroupSave; since
            ' the array is paired with this signature by position, swapping them in only the
            ' signature or only the array would send each value under the other's name.
            Dim results() As Object = Me.Invoke("AuditSKUDelete", New Object() {strAccessCode, lngAuditSKUID, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAuditSKUDelete(ByVal strAccessCode As String, ByVal lngAuditSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the user-before-page order of AuditSKUDelete so that both forms send the same
            ' message layout.
            Return Me.BeginInvoke("AuditSKUDelete", New Object() {strAccessCode, lngAuditSKUID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAuditSKUDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The deletion reports back only through this message string; nothing else is
            ' returned.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSKUsListView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSKUsListView(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Requests a bounded set of rows for one audit: intStartRec and intEndRec are passed
            ' as given, filter and sort values go through as plain strings, and intTotalRecCount
            ' is ByRef, so its current value is sent and replaced by the service's figure.
            Dim results() As Object = Me.Invoke("AuditSKUsListView", New Object() {strAccessCode, lngAuditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Function responses put the return value first, so the ByRef outputs shift by one:
            ' for a reply holding a table, 250 and a message, results is {table, 250, message} and
            ' the caller's count becomes 250.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned last, after both ByRef outputs have been written, so the
            ' caller's count and message are set even before it looks at the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditSKUsListView(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All twelve request values, including the current count and message, go out in the
            ' same order as the synchronous call; their replies come only from
            ' EndAuditSKUsListView.
            Return Me.BeginInvoke("AuditSKUsListView", New Object() {strAccessCode, lngAuditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditSKUsListView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Uses the same three-slot layout as the synchronous form: table at 0, count at 1,
            ' message at 2.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSKUsList(ByVal strAccessCode As String, ByVal auditID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Unlike AuditSKUsListView, this call sends no paging, filter or sort values, only the
            ' audit ID and the caller identity fields.
            Dim results() As Object = Me.Invoke("AuditSKUsList", New Object() {strAccessCode, auditID, strMessage, strModuleName, strUserName, strPageName})
            ' The message is the only ByRef output, so it follows the table at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditSKUsList(ByVal strAccessCode As String, ByVal auditID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request layout matches AuditSKUsList, with the user name ahead of the page name.
            Return Me.BeginInvoke("AuditSKUsList", New Object() {strAccessCode, auditID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditSKUsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message must be taken from index 1 and the table from index 0; reading only the
            ' table would drop the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditResultsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditResultsList(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Same paging shape as AuditSKUsListView, but the identity fields are ordered user
            ' then page, so copying argument lists between the two calls would swap those values.
            Dim results() As Object = Me.Invoke("AuditResultsList", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName, strPageName})
            ' Count and message again sit after the table, at indexes 1 and 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditResultsList(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the current count and message ByVal; the updated values come back only through
            ' EndAuditResultsList.
            Return Me.BeginInvoke("AuditResultsList", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditResultsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same three-slot layout as the synchronous AuditResultsList.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSKUsExceptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSKUsExceptions(ByVal strAccessCode As String, ByVal auditID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Same request shape as AuditSKUsList: access code, audit ID, message, then module,
            ' user and page names.
            Dim results() As Object = Me.Invoke("AuditSKUsExceptions", New Object() {strAccessCode, auditID, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditSKUsExceptions(ByVal strAccessCode As String, ByVal auditID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts AuditSKUsExceptions without waiting; the IAsyncResult must be handed to
            ' EndAuditSKUsExceptions.
            Return Me.BeginInvoke("AuditSKUsExceptions", New Object() {strAccessCode, auditID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditSKUsExceptions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The table is at 0 and the message at 1, as in the synchronous form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditScannerFiles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditScannerFiles(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Takes no record key, only the access code, message and identity fields, and returns
            ' a table along with the message.
            Dim results() As Object = Me.Invoke("AuditScannerFiles", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditScannerFiles(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five request values match AuditScannerFiles in order.
            Return Me.BeginInvoke("AuditScannerFiles", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditScannerFiles(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Any fault from the remote call surfaces from EndInvoke before these reads run.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditImportScannerFiles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditImportScannerFiles(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByRef strFileIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' strFileIDs is sent and returned: the caller's string goes out third, and the
            ' service's string replaces the caller's variable from results(0).
            Dim results() As Object = Me.Invoke("AuditImportScannerFiles", New Object() {strAccessCode, lngAuditID, strFileIDs, strMessage, strModuleName, strUserName, strPageName})
            ' With no return value, the two ByRef parameters fill indexes 0 and 1 in declaration
            ' order, file IDs first.
            strFileIDs = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAuditImportScannerFiles(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strFileIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' File IDs and message go out ByVal here; their replies arrive only through
            ' EndAuditImportScannerFiles.
            Return Me.BeginInvoke("AuditImportScannerFiles", New Object() {strAccessCode, lngAuditID, strFileIDs, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAuditImportScannerFiles(ByVal asyncResult As System.IAsyncResult, ByRef strFileIDs As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same two-slot layout as the synchronous call: file IDs at 0, message at 1.
            strFileIDs = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditComplete(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strResultIDs As String, ByVal strActions As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' strResultIDs and strActions are sent as plain strings; this client does not parse or
            ' check them, so their format is agreed between the caller and the service.
            Dim results() As Object = Me.Invoke("AuditComplete", New Object() {strAccessCode, lngAuditID, strResultIDs, strActions, strMessage, strModuleName, strUserName, strPageName})
            ' Only the message comes back; the ID and action strings are input only.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAuditComplete(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strResultIDs As String, ByVal strActions As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same eight values as AuditComplete; the message reply is read in
            ' EndAuditComplete.
            Return Me.BeginInvoke("AuditComplete", New Object() {strAccessCode, lngAuditID, strResultIDs, strActions, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAuditComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The single ByRef message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/News", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub News(ByVal strAccessCode As String, ByVal strNews As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Here strUsername sits third, before strMessage, and the page name comes last, so
            ' this order differs from the other calls and must be kept when editing.
            Dim results() As Object = Me.Invoke("News", New Object() {strAccessCode, strNews, strUsername, strMessage, strModuleName, strPageName})
            ' Only the message is returned; strNews is input only.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginNews(ByVal strAccessCode As String, ByVal strNews As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors News's argument order, including the username in third place.
            Return Me.BeginInvoke("News", New Object() {strAccessCode, strNews, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndNews(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NewsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Takes only the access code, message and identity fields, and returns a table plus
            ' the message at index 1.
            Dim results() As Object = Me.Invoke("NewsList", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginNewsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values in the same order as NewsList.
            Return Me.BeginInvoke("NewsList", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndNewsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message from index 1, table from index 0, as in the synchronous form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSizeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerSizeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Same shape as NewsList, but the identity fields are ordered page then user name.
            Dim results() As Object = Me.Invoke("TrailerSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerSizeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps TrailerSizeList's page-before-user order in the request array.
            Return Me.BeginInvoke("TrailerSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerSizeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the message at 1 before returning the table at 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerStatusList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Same request and response shape as TrailerSizeList: table at index 0, message at 1.
            Dim results() As Object = Me.Invoke("TrailerStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerStatusList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts TrailerStatusList without waiting; the result must go to
            ' EndTrailerStatusList.
            Return Me.BeginInvoke("TrailerStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerStatusList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message must be taken here, since the table alone carries no status text.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

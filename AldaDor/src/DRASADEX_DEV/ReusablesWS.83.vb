' Calls a remote SOAP web service over HTTP by exposing each remote operation as a blocking
' method, and for most operations also as a Begin/End pair built on the asynchronous pattern of
' SoapHttpClientProtocol. Every blocking method packs its arguments into an object array in
' declaration order and passes it to Invoke. Invoke serializes them as a wrapped, literal document
' message and returns the response values as another array. The return value, when there is one,
' sits in slot 0, and ByRef values follow in declaration order; the method copies them back into
' its ByRef parameters. Most operations take an access code plus module, page and user name
' strings, and report a status text through strMessage.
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
        ''' The attribute supplies the SOAP action and the request and response namespaces. The
        ''' wrapped parameter style sends the arguments as child elements of one element named after
        ''' the operation, so these parameter names and their order must match what the service
        ''' expects. BeginInvoke finds this metadata by the operation name string, so the Begin and
        ''' End methods below also depend on this attribute even though they do not carry it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketStatusList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent with whatever value the caller holds, because ByRef parameters
            ' travel in both directions. Invoke maps array entries to this method's parameters by
            ' position, so reordering the array without reordering the parameter list would send
            ' values under the wrong element names.
            Dim results() As Object = Me.Invoke("TicketStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' When the operation has a return value, slot 0 holds the DataTable, so the first
            ' ByRef value arrives in slot 1. If the response carries no message, the value is
            ' Nothing.
            strMessage = CType(results(1),String)
            ' The cast throws if the slot holds a different type. A Nothing slot is passed through
            ' as Nothing, so callers should check the table before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns at once without waiting for the response. strMessage is taken by value here
        ''' because the updated message only becomes available from EndTicketStatusList. callback
        ''' runs when the response arrives, and asyncState comes back on the IAsyncResult.
        ''' </summary>
        Public Function BeginTicketStatusList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult produced by BeginTicketStatusList. EndInvoke blocks until
        ''' the call completes and rethrows any SOAP fault or transport error from that call; after
        ''' that, the slots are read with the same layout as the blocking call.
        ''' </summary>
        Public Function EndTicketStatusList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The base64Binary data type makes the Attachment bytes travel as base64 text inside their
        ''' element. This operation has no return value, and its status comes back only through
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveCustomerSupportDoc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveCustomerSupportDoc(ByVal strAccessCode As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Attachment() As Byte, ByVal FileName As String, ByVal DisplayName As String, ByVal FilePathOnS3 As String, ByVal boolIsPrivate As Boolean, ByVal boolIsReady As Boolean, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Twelve entries in declaration order: strMessage is the ninth, and UserName and
            ' strUserName are sent as two separate values. Both Boolean flags are serialized as
            ' they are.
            Dim results() As Object = Me.Invoke("SaveCustomerSupportDoc", New Object() {strAccessCode, Attachment, FileName, DisplayName, FilePathOnS3, boolIsPrivate, boolIsReady, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return slot, so its only ByRef value sits at index 0. Reading index 1,
            ' as the DataTable-returning methods do, would throw an index error here.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Attachment has no base64 attribute here, but BeginInvoke uses the blocking method's
        ''' metadata, found by name, so the bytes are encoded the same way.
        ''' </summary>
        Public Function BeginSaveCustomerSupportDoc(ByVal strAccessCode As String, ByVal Attachment() As Byte, ByVal FileName As String, ByVal DisplayName As String, ByVal FilePathOnS3 As String, ByVal boolIsPrivate As Boolean, ByVal boolIsReady As Boolean, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveCustomerSupportDoc", New Object() {strAccessCode, Attachment, FileName, DisplayName, FilePathOnS3, boolIsPrivate, boolIsReady, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot-0 layout as the blocking SaveCustomerSupportDoc, because the
        ''' operation has no return value.
        ''' </summary>
        Public Sub EndSaveCustomerSupportDoc(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes by the Integer DocumentID. The outcome is reported only through strMessage; no
        ''' Boolean or row is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteCustomerSupportDoc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteCustomerSupportDoc(ByVal strAccessCode As String, ByVal DocumentID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Seven entries, with strMessage fourth; the array order mirrors the parameter list.
            Dim results() As Object = Me.Invoke("DeleteCustomerSupportDoc", New Object() {strAccessCode, DocumentID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' No return value, so the message comes from slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage goes out by value; the updated text is read later in
        ''' EndDeleteCustomerSupportDoc.
        ''' </summary>
        Public Function BeginDeleteCustomerSupportDoc(ByVal strAccessCode As String, ByVal DocumentID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteCustomerSupportDoc", New Object() {strAccessCode, DocumentID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginDeleteCustomerSupportDoc, and reads the message from
        ''' slot 0.
        ''' </summary>
        Public Sub EndDeleteCustomerSupportDoc(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' SearchText is sent as given. How the service matches it, and what it does with an empty
        ''' string, is decided remotely.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerSupportDoc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerSupportDoc(ByVal strAccessCode As String, ByVal SearchText As String, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetCustomerSupportDoc", New Object() {strAccessCode, SearchText, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' The DataTable return occupies slot 0, so the message is read from slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same seven inputs as the blocking call, followed by the callback and state object used
        ''' by BeginInvoke.
        ''' </summary>
        Public Function BeginGetCustomerSupportDoc(ByVal strAccessCode As String, ByVal SearchText As String, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCustomerSupportDoc", New Object() {strAccessCode, SearchText, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the slots the same way as GetCustomerSupportDoc: table at 0, message at 1.
        ''' </summary>
        Public Function EndGetCustomerSupportDoc(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike GetCustomerSupportDoc, there is no separate UserName argument, so the request
        ''' array has six entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerSupportDocById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerSupportDocById(ByVal strAccessCode As String, ByVal DocId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' DocId is an Integer and is serialized as an int element in second position.
            Dim results() As Object = Me.Invoke("GetCustomerSupportDocById", New Object() {strAccessCode, DocId, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the message, and slot 0 holds the table returned below.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the lookup without blocking; pair it with EndGetCustomerSupportDocById.
        ''' </summary>
        Public Function BeginGetCustomerSupportDocById(ByVal strAccessCode As String, ByVal DocId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCustomerSupportDocById", New Object() {strAccessCode, DocId, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table and message with the same slot layout as the blocking lookup.
        ''' </summary>
        Public Function EndGetCustomerSupportDocById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same argument and result shape as TicketStatusList: access code, ByRef message
        ''' and three context strings, returning one DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketInspectContainerSubCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketInspectContainerSubCategoryList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five entries; strMessage in second position is sent and also returned.
            Dim results() As Object = Me.Invoke("TicketInspectContainerSubCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only the operation name string differs from BeginTicketStatusList, and that string
        ''' selects the remote operation.
        ''' </summary>
        Public Function BeginTicketInspectContainerSubCategoryList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketInspectContainerSubCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndTicketInspectContainerSubCategoryList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Requests one page of rows. intStartRec and intEndRec bound the page, the filter and sort
        ''' values are sent as plain strings and ints, and intTotalRecCount brings back the overall
        ''' row count so a grid can size its pager.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocumentGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DocumentGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount sits before strMessage both in this array and in the parameter
            ' list. That shared order determines which response slot each value lands in.
            Dim results() As Object = Me.Invoke("DocumentGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The two ByRef values follow the table in declaration order. For example, a response
            ' of {table, 250, "OK"} gives a count of 250 and a message of "OK". Swapping indexes 1
            ' and 2 would throw an InvalidCastException when converting "OK" to Integer.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both intTotalRecCount and strMessage are taken by value here; their returned values come
        ''' from EndDocumentGridView.
        ''' </summary>
        Public Function BeginDocumentGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DocumentGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns two ByRef outputs because the operation has two ByRef parameters, filled from
        ''' slots 1 and 2 in that order.
        ''' </summary>
        Public Function EndDocumentGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' FileID is a Long and is serialized as a long element. There is no trailing strUserName;
        ''' the only user value is strUsername in third position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUFileDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUFileDelete(ByVal strAccessCode As String, ByVal FileID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Six entries; strMessage is fourth, and it is the only value read back.
            Dim results() As Object = Me.Invoke("SKUFileDelete", New Object() {strAccessCode, FileID, strUsername, strMessage, strModuleName, strPageName})
            ' No return value, so the message sits in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Pair with EndSKUFileDelete to obtain the status message.
        ''' </summary>
        Public Function BeginSKUFileDelete(ByVal strAccessCode As String, ByVal FileID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUFileDelete", New Object() {strAccessCode, FileID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads slot 0, matching the blocking SKUFileDelete.
        ''' </summary>
        Public Sub EndSKUFileDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes no access code or context strings; that context travels inside the
        ''' SystemAuditModel object, which is sent and returned as a whole.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUFileDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUFileDelete_WithLog(ByVal FileID As Long, ByRef objSystemAuditModel As SystemAuditModel)
            ' Only two entries; the audit object is serialized with all its public members.
            Dim results() As Object = Me.Invoke("SKUFileDelete_WithLog", New Object() {FileID, objSystemAuditModel})
            ' The caller's variable is replaced by the instance deserialized from the response.
            ' Other references to the object that was passed in do not see the values the service
            ' sent back.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The audit object goes out by value; the returned copy is available only from
        ''' EndSKUFileDelete_WithLog.
        ''' </summary>
        Public Function BeginSKUFileDelete_WithLog(ByVal FileID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUFileDelete_WithLog", New Object() {FileID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's audit variable with the deserialized object from slot 0.
        ''' </summary>
        Public Sub EndSKUFileDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Keyed by SKUID rather than by a file id, with otherwise the same argument layout as
        ''' SKUFileDelete.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUImageDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUImageDelete(ByVal strAccessCode As String, ByVal SKUID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Six entries ending with strPageName; SKUID is a Long.
            Dim results() As Object = Me.Invoke("SKUImageDelete", New Object() {strAccessCode, SKUID, strUsername, strMessage, strModuleName, strPageName})
            ' No return value, so the message sits in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the image delete; the message is read in EndSKUImageDelete.
        ''' </summary>
        Public Function BeginSKUImageDelete(ByVal strAccessCode As String, ByVal SKUID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUImageDelete", New Object() {strAccessCode, SKUID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginSKUImageDelete.
        ''' </summary>
        Public Sub EndSKUImageDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The audit-object form of SKUImageDelete, sending only SKUID and the audit model.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUImageDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUImageDelete_WithLog(ByVal SKUID As Long, ByRef objSystemAuditModel As SystemAuditModel)
            ' The audit model is the second entry, and it is returned as the only output.
            Dim results() As Object = Me.Invoke("SKUImageDelete_WithLog", New Object() {SKUID, objSystemAuditModel})
            ' Slot 0 holds the returned audit object, because the operation has no return value.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The audit object is sent by value; pair this call with EndSKUImageDelete_WithLog.
        ''' </summary>
        Public Function BeginSKUImageDelete_WithLog(ByVal SKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUImageDelete_WithLog", New Object() {SKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the returned audit object into the caller's variable.
        ''' </summary>
        Public Sub EndSKUImageDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean for the save. The file bytes travel as base64 text. SKUID is declared
        ''' as Integer here, so it is serialized as an int element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUFileSave(ByVal strAccessCode As String, ByVal SKUID As Integer, ByVal FileName As String, ByVal UserName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal FilePathOnS3 As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Ten entries; FileData is fifth and strMessage seventh, and that order must match the
            ' parameter list.
            Dim results() As Object = Me.Invoke("SKUFileSave", New Object() {strAccessCode, SKUID, FileName, UserName, FileData, FilePathOnS3, strMessage, strModuleName, strPageName, strUserName})
            ' The Boolean return occupies slot 0, so the message is read from slot 1.
            strMessage = CType(results(1),String)
            ' With Option Strict Off, CType turns a Nothing slot into False. An empty response
            ' therefore reads as a failed save, not as an exception.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' FileData is sent as base64 because the encoding comes from the blocking method's
        ''' metadata.
        ''' </summary>
        Public Function BeginSKUFileSave(ByVal strAccessCode As String, ByVal SKUID As Integer, ByVal FileName As String, ByVal UserName As String, ByVal FileData() As Byte, ByVal FilePathOnS3 As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUFileSave", New Object() {strAccessCode, SKUID, FileName, UserName, FileData, FilePathOnS3, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from slot 0 and sets the message from slot 1.
        ''' </summary>
        Public Function EndSKUFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean and also sends and receives the audit object, in place of the access
        ''' code and message strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUFileSave_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUFileSave_WithLog(ByVal SKUID As Integer, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal FilePathOnS3 As String, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            ' Five entries, with the audit model last.
            Dim results() As Object = Me.Invoke("SKUFileSave_WithLog", New Object() {SKUID, FileName, FileData, FilePathOnS3, objSystemAuditModel})
            ' The audit object sits in slot 1, after the Boolean return value.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begins the save; the Boolean and the updated audit object are read in
        ''' EndSKUFileSave_WithLog.
        ''' </summary>
        Public Function BeginSKUFileSave_WithLog(ByVal SKUID As Integer, ByVal FileName As String, ByVal FileData() As Byte, ByVal FilePathOnS3 As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUFileSave_WithLog", New Object() {SKUID, FileName, FileData, FilePathOnS3, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the audit object from slot 1 and the Boolean from slot 0.
        ''' </summary>
        Public Function EndSKUFileSave_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The operation name string is both the SOAP action suffix and the key BeginInvoke uses
        ''' for lookup, so it must stay spelled exactly as the service publishes it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GeSKUFileById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GeSKUFileById(ByVal strAccessCode As String, ByVal SKUID As Long, ByVal FileId As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' SKUID and FileId are both Longs, in second and third position.
            Dim results() As Object = Me.Invoke("GeSKUFileById", New Object() {strAccessCode, SKUID, FileId, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the message, and slot 0 holds the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the lookup; pair it with EndGeSKUFileById.
        ''' </summary>
        Public Function BeginGeSKUFileById(ByVal strAccessCode As String, ByVal SKUID As Long, ByVal FileId As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GeSKUFileById", New Object() {strAccessCode, SKUID, FileId, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the table and message the same way as the blocking lookup.
        ''' </summary>
        Public Function EndGeSKUFileById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strOrderBy is the last parameter, after strUserName. It is sent as plain text and
        ''' applied remotely.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFilterByType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFilterByType(ByVal strAccessCode As String, ByVal strFilterType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strOrderBy As String) As System.Data.DataTable
            ' Seven entries, with strOrderBy at the end to match the parameter list.
            Dim results() As Object = Me.Invoke("GetFilterByType", New Object() {strAccessCode, strFilterType, strMessage, strModuleName, strPageName, strUserName, strOrderBy})
            ' The message is read from slot 1, even though strMessage is the third parameter,
            ' because only ByRef values and the return value come back.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same inputs as the blocking call, with strMessage by value.
        ''' </summary>
        Public Function BeginGetFilterByType(ByVal strAccessCode As String, ByVal strFilterType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strOrderBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFilterByType", New Object() {strAccessCode, strFilterType, strMessage, strModuleName, strPageName, strUserName, strOrderBy}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndGetFilterByType(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a whole DataSet rather than one DataTable, so callers get however many tables
        ''' the service sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDashboardDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDashboardDetails(ByVal strAccessCode As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As System.Data.DataSet
            ' Four entries: access code, user name, message and module name, in that order.
            Dim results() As Object = Me.Invoke("GetDashboardDetails", New Object() {strAccessCode, strUserName, strMessage, strModuleName})
            ' The message is in slot 1, after the DataSet.
            strMessage = CType(results(1),String)
            ' The cast throws if the slot holds anything other than a DataSet, such as a single
            ' DataTable.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace

' Wraps a remote SOAP web service for tickets, customer-support documents and SKU files and
' images, giving each operation a blocking method plus a Begin/End pair. The blocking form calls
' Invoke and waits for the reply. The Begin form calls BeginInvoke and returns an IAsyncResult,
' which must later be passed to the matching End method to collect the results or rethrow a fault.
' Arguments are packed into an object array in the operation's declared order. The reply array
' puts the return value first and then each ByRef value in order. Most operations send an access
' code with module, page and user names and return a status text in strMessage, while the _WithLog
' variants instead round-trip a SystemAuditModel.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
Partial Public Class ReusablesWS
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Queues the TicketApprove request and returns at once. The IAsyncResult it returns, which is
    ''' also passed to callback on completion, must be handed to EndTicketApprove to get the reply.
    ''' strMessage is passed ByVal here, so it is only sent and the server's message comes back
    ''' through the End method.
    ''' </summary>
    Public Function BeginTicketApprove(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal isapproved As Boolean, ByVal strEstimatedDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must list the values in the operation's parameter order, because the
        ' serializer maps them to the wrapped request by position. Swapping ticketid and
        ' isapproved would send wrong values or fail to serialize.
        Return Me.BeginInvoke("TicketApprove", New Object() {strAccessCode, ticketid, isapproved, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a TicketApprove call started by BeginTicketApprove; calling it with a result from
    ''' another operation's Begin method mismatches the reply layout.
    ''' </summary>
    Public Sub EndTicketApprove(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        ' EndInvoke blocks until the reply has arrived if it has not yet, and rethrows a SOAP
        ' fault from the server as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' TicketApprove has no return value, so the first and only reply entry is the message; if
        ' the reply omits it, CType yields Nothing.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Blocking call that changes a ticket's date; strMessage is both sent to the server and
    ''' overwritten with the reply's message.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketChangeDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub TicketChangeDate(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strEstimatedDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        ' Invoke holds the calling thread until the response arrives or the base class's Timeout
        ' elapses, in which case it throws instead of returning.
        Dim results() As Object = Me.Invoke("TicketChangeDate", New Object() {strAccessCode, ticketid, strTicketType, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName})
        ' With no return value, the ByRef message is at index 0 of the reply array.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Asynchronous start of TicketChangeDate; strTicketType and strEstimatedDate are sent as plain
    ''' strings, so any date format is left to the caller and the server.
    ''' </summary>
    Public Function BeginTicketChangeDate(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strEstimatedDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name string selects both the SOAP action and the request mapping, so it
        ' must match the attributed blocking method's name exactly.
        Return Me.BeginInvoke("TicketChangeDate", New Object() {strAccessCode, ticketid, strTicketType, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs with BeginTicketChangeDate; the message written here is the only outcome the operation
    ''' reports.
    ''' </summary>
    Public Sub EndTicketChangeDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        ' Rethrows any transport or SOAP fault captured while the call ran in the background.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 holds the message because this operation returns nothing else.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Same parameter list as TicketChangeDate but a separate server operation, so the two are not
    ''' interchangeable even though their arguments match.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketChangeEstimatedDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub TicketChangeEstimatedDate(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strEstimatedDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        ' Only the operation name differs from the TicketChangeDate request; the eight values
        ' travel in the same order.
        Dim results() As Object = Me.Invoke("TicketChangeEstimatedDate", New Object() {strAccessCode, ticketid, strTicketType, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName})
        ' The reply's single entry replaces whatever message the caller passed in.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Starts TicketChangeEstimatedDate without waiting; the caller keeps the returned IAsyncResult
    ''' for EndTicketChangeEstimatedDate.
    ''' </summary>
    Public Function BeginTicketChangeEstimatedDate(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strEstimatedDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback and asyncState are not part of the request; they are only carried back to the
        ' caller when the call completes.
        Return Me.BeginInvoke("TicketChangeEstimatedDate", New Object() {strAccessCode, ticketid, strTicketType, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes TicketChangeEstimatedDate and delivers its message; it blocks if the reply is still
    ''' pending.
    ''' </summary>
    Public Sub EndTicketChangeEstimatedDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        ' A faulted call surfaces here as an exception rather than as a message value.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads the message from index 0, the only slot a reply without a return value has.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Fetches the ticket status list as a DataTable and also returns a message through strMessage.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function TicketStatusList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' strMessage is sent with the request as well, since it is an in/out parameter of the
        ' operation.
        Dim results() As Object = Me.Invoke("TicketStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
        ' Because this function has a return value, the table takes index 0 and the message moves
        ' to index 1. A reply of {table, "done"} sets strMessage to "done" and returns table.
        strMessage = CType(results(1),String)
        ' CType only casts, so a null table in the reply returns Nothing and callers must check
        ' for it before reading rows.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of TicketStatusList; only the access code, message and caller names are
    ''' sent, with no filter.
    ''' </summary>
    Public Function BeginTicketStatusList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request array holds five values in the same order as the blocking method's
        ' parameters.
        Return Me.BeginInvoke("TicketStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the status table and message from a completed BeginTicketStatusList call.
    ''' </summary>
    Public Function EndTicketStatusList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
        ' Any fault from the background call is rethrown here before either value is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The message sits after the return value in the reply, at index 1.
        strMessage = CType(results(1),String)
        ' The return value is always first in the reply array.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Uploads a support document with its bytes, names, storage path and two flags. Attachment is
    ''' written as base64 text, so a 3-byte array becomes 4 characters and the request grows by
    ''' about a third over the raw size. UserName and strUserName are separate parameters and both
    ''' are sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveCustomerSupportDoc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SaveCustomerSupportDoc(ByVal strAccessCode As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Attachment() As Byte, ByVal FileName As String, ByVal DisplayName As String, ByVal FilePathOnS3 As String, ByVal boolIsPrivate As Boolean, ByVal boolIsReady As Boolean, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        ' The whole Attachment array is placed into the request at once, so its full size sits in
        ' memory while the call is serialized.
        Dim results() As Object = Me.Invoke("SaveCustomerSupportDoc", New Object() {strAccessCode, Attachment, FileName, DisplayName, FilePathOnS3, boolIsPrivate, boolIsReady, UserName, strMessage, strModuleName, strPageName, strUserName})
        ' The operation returns nothing else, so the outcome is reported only through the message
        ' at index 0.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Attachment has no base64 attribute on this overload. The request mapping is taken from the
    ''' attributed SaveCustomerSupportDoc method found by the operation name, so the bytes are
    ''' encoded the same way.
    ''' </summary>
    Public Function BeginSaveCustomerSupportDoc(ByVal strAccessCode As String, ByVal Attachment() As Byte, ByVal FileName As String, ByVal DisplayName As String, ByVal FilePathOnS3 As String, ByVal boolIsPrivate As Boolean, ByVal boolIsReady As Boolean, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Twelve values in the same order as the blocking call; inserting a new parameter means
        ' updating all three methods and their arrays alike.
        Return Me.BeginInvoke("SaveCustomerSupportDoc", New Object() {strAccessCode, Attachment, FileName, DisplayName, FilePathOnS3, boolIsPrivate, boolIsReady, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a BeginSaveCustomerSupportDoc call and returns the server's message.
    ''' </summary>
    Public Sub EndSaveCustomerSupportDoc(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        ' Blocks until the upload's reply is in, which for a large attachment can take noticeably
        ' longer than other calls.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The message is the only value in the reply.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Deletes a support document by DocumentID. It returns no success flag, so callers can only
    ''' judge the outcome from strMessage or a thrown fault.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteCustomerSupportDoc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteCustomerSupportDoc(ByVal strAccessCode As String, ByVal DocumentID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        ' UserName and strUserName are both sent in the positions the operation declares.
        Dim results() As Object = Me.Invoke("DeleteCustomerSupportDoc", New Object() {strAccessCode, DocumentID, UserName, strMessage, strModuleName, strPageName, strUserName})
        ' Overwrites the caller's message with the server's.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Asynchronous start of DeleteCustomerSupportDoc; the document is not removed until the server
    ''' processes the request, which may be after this returns.
    ''' </summary>
    Public Function BeginDeleteCustomerSupportDoc(ByVal strAccessCode As String, ByVal DocumentID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Seven values are packed in the declared order, with DocumentID second.
        Return Me.BeginInvoke("DeleteCustomerSupportDoc", New Object() {strAccessCode, DocumentID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes DeleteCustomerSupportDoc and reports its message.
    ''' </summary>
    Public Sub EndDeleteCustomerSupportDoc(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        ' Rethrows a fault if the delete failed at the SOAP level.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' With no return value, index 0 is the message.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Searches support documents by SearchText for UserName and returns the matches as a
    ''' DataTable, which may have zero rows.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerSupportDoc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomerSupportDoc(ByVal strAccessCode As String, ByVal SearchText As String, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' SearchText is sent as-is; any matching rules are left to the server.
        Dim results() As Object = Me.Invoke("GetCustomerSupportDoc", New Object() {strAccessCode, SearchText, UserName, strMessage, strModuleName, strPageName, strUserName})
        ' The return value takes index 0, so the message is at index 1.
        strMessage = CType(results(1),String)
        ' Returns the table from index 0, or Nothing if the reply carried no table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Starts GetCustomerSupportDoc without waiting for the search.
    ''' </summary>
    Public Function BeginGetCustomerSupportDoc(ByVal strAccessCode As String, ByVal SearchText As String, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same seven values and order as the blocking search.
        Return Me.BeginInvoke("GetCustomerSupportDoc", New Object() {strAccessCode, SearchText, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the table and message from a finished search.
    ''' </summary>
    Public Function EndGetCustomerSupportDoc(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
        ' Waits for the search reply if it is still pending.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Message at index 1, behind the returned table.
        strMessage = CType(results(1),String)
        ' The table is always the first reply entry.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Looks up a single document by DocId but still returns a DataTable, so callers must handle
    ''' zero rows for an unknown id as well as the expected one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerSupportDocById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomerSupportDocById(ByVal strAccessCode As String, ByVal DocId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' DocId is sent as an Integer, second in the request.
        Dim results() As Object = Me.Invoke("GetCustomerSupportDocById", New Object() {strAccessCode, DocId, strMessage, strModuleName, strPageName, strUserName})
        ' The message follows the table in the reply, at index 1.
        strMessage = CType(results(1),String)
        ' Returns the first reply entry cast to a DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of GetCustomerSupportDocById.
    ''' </summary>
    Public Function BeginGetCustomerSupportDocById(ByVal strAccessCode As String, ByVal DocId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Six values, DocId second, matching the blocking method.
        Return Me.BeginInvoke("GetCustomerSupportDocById", New Object() {strAccessCode, DocId, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes the by-id lookup and returns its table and message.
    ''' </summary>
    Public Function EndGetCustomerSupportDocById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
        ' A faulted lookup throws here rather than returning an empty table.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Message taken from index 1.
        strMessage = CType(results(1),String)
        ' Table taken from index 0.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Returns the subcategory list as a DataTable with a message; it takes no filter beyond the
    ''' access code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketInspectContainerSubCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function TicketInspectContainerSubCategoryList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' Five values, with strMessage sent second because it is an in/out parameter.
        Dim results() As Object = Me.Invoke("TicketInspectContainerSubCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
        ' Index 1 holds the message because index 0 is the return value.
        strMessage = CType(results(1),String)
        ' Returns the list table or Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of TicketInspectContainerSubCategoryList.
    ''' </summary>
    Public Function BeginTicketInspectContainerSubCategoryList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name must match the attributed blocking method for the mapping lookup to
        ' succeed.
        Return Me.BeginInvoke("TicketInspectContainerSubCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the subcategory call and returns its table and message.
    ''' </summary>
    Public Function EndTicketInspectContainerSubCategoryList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
        ' Blocks for the reply and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Message at index 1.
        strMessage = CType(results(1),String)
        ' Table at index 0.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Fetches one page of documents using a start and end record, a status filter id, a filter
    ''' string and a sort column and direction. It also returns the overall record count in
    ''' intTotalRecCount and a message.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocumentGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DocumentGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' intTotalRecCount is in/out, so its current value is sent in the request along with the
        ' paging and sort values.
        Dim results() As Object = Me.Invoke("DocumentGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
        ' The reply order is table, count, message. A reply of {t, 250, "x"} sets intTotalRecCount
        ' to 250, which is reported separately from however many rows t holds. A missing count
        ' becomes 0 through CType.
        intTotalRecCount = CType(results(1),Integer)
        ' The message comes third, after the table and the count.
        strMessage = CType(results(2),String)
        ' Returns the page table from index 0.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of DocumentGridView; intTotalRecCount is ByVal here, so the updated count
    ''' is only delivered by EndDocumentGridView.
    ''' </summary>
    Public Function BeginDocumentGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Twelve values in the same order as the blocking call, with the count and message in
        ' positions eight and nine.
        Return Me.BeginInvoke("DocumentGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the page table and writes both the total count and the message back to the caller.
    ''' </summary>
    Public Function EndDocumentGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
        ' Rethrows a fault before any out value is written, so the caller's count and message stay
        ' unchanged on failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Count from index 1.
        intTotalRecCount = CType(results(1),Integer)
        ' Message from index 2.
        strMessage = CType(results(2),String)
        ' Page table from index 0.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Deletes an SKU file by a Long FileID. Unlike most operations, the user name comes third and
    ''' there is no trailing strUserName, so the argument order differs from its neighbours.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUFileDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SKUFileDelete(ByVal strAccessCode As String, ByVal FileID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
        ' Six values; strUsername sits before strMessage in this request.
        Dim results() As Object = Me.Invoke("SKUFileDelete", New Object() {strAccessCode, FileID, strUsername, strMessage, strModuleName, strPageName})
        ' Only the message comes back.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Asynchronous start of SKUFileDelete with the same six values.
    ''' </summary>
    Public Function BeginSKUFileDelete(ByVal strAccessCode As String, ByVal FileID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' FileID is boxed as a Long, matching the operation's 64-bit id.
        Return Me.BeginInvoke("SKUFileDelete", New Object() {strAccessCode, FileID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes SKUFileDelete and returns the message.
    ''' </summary>
    Public Sub EndSKUFileDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        ' Waits for and checks the reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 is the message, as the operation has no return value.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Deletes an SKU file without an access code or message, passing a SystemAuditModel instead.
    ''' The model is sent with the request and replaced by the one in the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUFileDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SKUFileDelete_WithLog(ByVal FileID As Long, ByRef objSystemAuditModel As SystemAuditModel)
        ' The model travels through XML serialization, so only its public read/write members reach
        ' the server.
        Dim results() As Object = Me.Invoke("SKUFileDelete_WithLog", New Object() {FileID, objSystemAuditModel})
        ' The caller's variable is reassigned to the deserialized reply object, so other
        ' references to the original instance do not see the server's changes.
        objSystemAuditModel = CType(results(0),SystemAuditModel)
    End Sub
    
    ''' <summary>
    ''' Asynchronous start of SKUFileDelete_WithLog; the model is passed ByVal here and the updated
    ''' one only comes back through EndSKUFileDelete_WithLog.
    ''' </summary>
    Public Function BeginSKUFileDelete_WithLog(ByVal FileID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Two values, the id then the model.
        Return Me.BeginInvoke("SKUFileDelete_WithLog", New Object() {FileID, objSystemAuditModel}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the server's audit model from a completed delete.
    ''' </summary>
    Public Sub EndSKUFileDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
        ' Rethrows any fault before the model is replaced.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' With no return value, the model is the first reply entry.
        objSystemAuditModel = CType(results(0),SystemAuditModel)
    End Sub
    
    ''' <summary>
    ''' Deletes the image of the SKU given by a Long SKUID, with the same argument layout as
    ''' SKUFileDelete.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUImageDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SKUImageDelete(ByVal strAccessCode As String, ByVal SKUID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
        ' strUsername comes before strMessage, and there is no trailing user name parameter.
        Dim results() As Object = Me.Invoke("SKUImageDelete", New Object() {strAccessCode, SKUID, strUsername, strMessage, strModuleName, strPageName})
        ' Message at index 0.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Asynchronous start of SKUImageDelete.
    ''' </summary>
    Public Function BeginSKUImageDelete(ByVal strAccessCode As String, ByVal SKUID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same six values as the blocking call.
        Return Me.BeginInvoke("SKUImageDelete", New Object() {strAccessCode, SKUID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes SKUImageDelete and returns its message.
    ''' </summary>
    Public Sub EndSKUImageDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        ' Blocks for the reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The only reply entry is the message.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Audit-model variant of SKUImageDelete; it sends only the SKUID and the model.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUImageDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SKUImageDelete_WithLog(ByVal SKUID As Long, ByRef objSystemAuditModel As SystemAuditModel)
        ' The model is serialized into the request after the id.
        Dim results() As Object = Me.Invoke("SKUImageDelete_WithLog", New Object() {SKUID, objSystemAuditModel})
        ' Replaces the caller's model with the server's returned instance.
        objSystemAuditModel = CType(results(0),SystemAuditModel)
    End Sub
    
    ''' <summary>
    ''' Asynchronous start; the returned model is only available from the End method.
    ''' </summary>
    Public Function BeginSKUImageDelete_WithLog(ByVal SKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Id first, model second.
        Return Me.BeginInvoke("SKUImageDelete_WithLog", New Object() {SKUID, objSystemAuditModel}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the returned audit model.
    ''' </summary>
    Public Sub EndSKUImageDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
        ' Waits and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Model at index 0.
        objSystemAuditModel = CType(results(0),SystemAuditModel)
    End Sub
    
    ''' <summary>
    ''' Saves a file for an SKU and returns a Boolean result plus a message. SKUID is an Integer
    ''' here, while the delete operations use Long ids. FileData is sent as base64 text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SKUFileSave(ByVal strAccessCode As String, ByVal SKUID As Integer, ByVal FileName As String, ByVal UserName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal FilePathOnS3 As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
        ' Ten values, with the file bytes fifth and the message seventh.
        Dim results() As Object = Me.Invoke("SKUFileSave", New Object() {strAccessCode, SKUID, FileName, UserName, FileData, FilePathOnS3, strMessage, strModuleName, strPageName, strUserName})
        ' The Boolean takes index 0, so the message is at index 1.
        strMessage = CType(results(1),String)
        ' CType of a missing value gives False, so an empty result reads as a failed save.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of SKUFileSave; the base64 mapping comes from the attributed blocking
    ''' method.
    ''' </summary>
    Public Function BeginSKUFileSave(ByVal strAccessCode As String, ByVal SKUID As Integer, ByVal FileName As String, ByVal UserName As String, ByVal FileData() As Byte, ByVal FilePathOnS3 As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same ten values and order as the blocking call.
        Return Me.BeginInvoke("SKUFileSave", New Object() {strAccessCode, SKUID, FileName, UserName, FileData, FilePathOnS3, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the save result and message from the finished call.
    ''' </summary>
    Public Function EndSKUFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
        ' Waits for the reply and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Message at index 1.
        strMessage = CType(results(1),String)
        ' Result at index 0.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Audit-model variant of SKUFileSave; it returns a Boolean and replaces the caller's model
    ''' with the server's.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUFileSave_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SKUFileSave_WithLog(ByVal SKUID As Integer, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal FilePathOnS3 As String, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
        ' Five values; FileData is written as base64 text.
        Dim results() As Object = Me.Invoke("SKUFileSave_WithLog", New Object() {SKUID, FileName, FileData, FilePathOnS3, objSystemAuditModel})
        ' The model follows the Boolean in the reply, at index 1.
        objSystemAuditModel = CType(results(1),SystemAuditModel)
        ' The Boolean result is the first reply entry.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of SKUFileSave_WithLog; the model is sent ByVal.
    ''' </summary>
    Public Function BeginSKUFileSave_WithLog(ByVal SKUID As Integer, ByVal FileName As String, ByVal FileData() As Byte, ByVal FilePathOnS3 As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Values in declared order, with the model last.
        Return Me.BeginInvoke("SKUFileSave_WithLog", New Object() {SKUID, FileName, FileData, FilePathOnS3, objSystemAuditModel}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the save result and writes back the updated audit model.
    ''' </summary>
    Public Function EndSKUFileSave_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
        ' Waits for the reply and rethrows any fault first.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Model from index 1.
        objSystemAuditModel = CType(results(1),SystemAuditModel)
        ' Result from index 0.
        Return CType(results(0),Boolean)
    End Function
    
End Class

End Namespace

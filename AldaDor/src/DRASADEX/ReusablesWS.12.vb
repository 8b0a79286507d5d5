' Client-side SOAP proxy calls for a remote service. Each operation is a blocking call plus a
' Begin/End pair for asynchronous use, and all of them go through the base class's Invoke,
' BeginInvoke or EndInvoke. Arguments are packed into an object array in the exact order of the
' method's parameters and sent as a document-literal, wrapped request. The response comes back as
' an object array that is unpacked by position: for functions, slot 0 is the return value and the
' ByRef outputs follow, while for subs slot 0 is the first ByRef output. Most operations share an
' access code, module, page and user name, plus a strMessage that travels both ways to bring back
' the service's status text, and each Begin must be closed by the matching End using its
' IAsyncResult.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completes an asynchronous call started by the matching Begin method of this class.
        ''' EndInvoke waits for the response if it has not arrived yet, and it rethrows any SOAP
        ''' fault the service returned as an exception. Because the operation is a Sub, the response
        ''' carries no return value, so slot 0 is the first output, the contract history ID, and
        ''' slot 1 is the message.
        ''' </summary>
        Public Sub EndContract_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef intContractHistoryID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the response has no ID element, slot 0 is Nothing and CType turns it into 0
            ' rather than raising an error, so a missing ID and a real 0 look the same to the
            ' caller.
            intContractHistoryID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces in this attribute must match the
        ''' service's own description, or the call is rejected. Wrapped style means the request
        ''' element is named after the operation and holds one child element per parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Project_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Project_SaveAttachment(ByVal strAccessCode As String, ByVal projecthistoryid As Long, ByVal filename As String, Byval FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is sent in the request too, because a ByRef parameter is treated as
            ' in/out, so whatever text the caller holds is transmitted. The serializer maps array
            ' entries to parameter elements by position. If this array is reordered without the
            ' signature, values are sent under the wrong element names.
            Dim results() As Object = Me.Invoke("Project_SaveAttachment", New Object() {strAccessCode, projecthistoryid, filename,FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            ' The operation returns nothing, so the message is the only response slot. The
            ' caller's strMessage is overwritten with it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the same request without blocking. strMessage is ByVal here because nothing can
        ''' be written back until EndProject_SaveAttachment runs. The callback fires when the
        ''' response arrives, and asyncState is handed back through the returned IAsyncResult.
        ''' </summary>
        Public Function BeginProject_SaveAttachment(ByVal strAccessCode As String, ByVal projecthistoryid As Long, ByVal filename As String,ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Project_SaveAttachment", New Object() {strAccessCode, projecthistoryid, filename,FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult returned by BeginProject_SaveAttachment. If it is called before
        ''' the request has finished, EndInvoke blocks until the request completes.
        ''' </summary>
        Public Sub EndProject_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same shape as Project_SaveAttachment, but keyed by a contract history ID. Both IDs are
        ''' Long, so they travel as 64-bit values, unlike the Integer IDs in the ticket operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Contract_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Contract_SaveAttachment(ByVal strAccessCode As String, ByVal contracthistoryid As Long, ByVal filename As String,ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The file name and the storage path are forwarded as given; nothing on this side
            ' checks that the path exists or that the name is non-empty.
            Dim results() As Object = Me.Invoke("Contract_SaveAttachment", New Object() {strAccessCode, contracthistoryid, filename,FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of Contract_SaveAttachment. The argument array must keep the same
        ''' order as in the blocking version so the server sees identical element names.
        ''' </summary>
        Public Function BeginContract_SaveAttachment(ByVal strAccessCode As String, ByVal contracthistoryid As Long, ByVal filename As String,ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Contract_SaveAttachment", New Object() {strAccessCode, contracthistoryid, filename,FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndContract_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke returns the same single-slot array the blocking call gets, so slot 0 is
            ' the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable that is rebuilt on this side from the response XML, along with the
        ''' service's message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveProjectList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveProjectList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveProjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' For a function, slot 0 holds the return value, which pushes the ByRef message into
            ' slot 1. Reading the slots the other way round would fail the casts with an
            ' InvalidCastException.
            strMessage = CType(results(1),String)
            ' If the response carries no table, slot 0 is Nothing and the caller receives Nothing
            ' rather than an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only the inputs are sent here. The table and the message come back later through
        ''' EndWaveProjectList.
        ''' </summary>
        Public Function BeginWaveProjectList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveProjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndWaveProjectList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same slot layout as the blocking WaveProjectList: message in slot 1, table
            ' in slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the ticket ID, its type string and the assignee's user ID. No value is checked
        ''' locally, so a 0 or negative ID reaches the service unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketAssignProject", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketAssignProject(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal assigneduserid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' ticketid and assigneduserid are both Integer, so swapping them in this array would
            ' still serialize without error but would send each value under the other's name.
            Dim results() As Object = Me.Invoke("TicketAssignProject", New Object() {strAccessCode, ticketid, strTicketType, assigneduserid, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginTicketAssignProject(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal assigneduserid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketAssignProject", New Object() {strAccessCode, ticketid, strTicketType, assigneduserid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndTicketAssignProject(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same argument pattern as TicketAssignProject, with priorityid in the fourth slot.
        ''' TicketWavePrioritySave is a separate operation that takes a Long priority and returns a
        ''' Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSetPriority", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSetPriority(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal priorityid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The position of priorityid must match the signature, for the same reason as in the
            ' other ticket calls.
            Dim results() As Object = Me.Invoke("TicketSetPriority", New Object() {strAccessCode, ticketid, strTicketType, priorityid, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of TicketSetPriority. The priority change is only confirmed when
        ''' EndTicketSetPriority reads the message back.
        ''' </summary>
        Public Function BeginTicketSetPriority(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal priorityid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSetPriority", New Object() {strAccessCode, ticketid, strTicketType, priorityid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndTicketSetPriority(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' quantity is a signed Integer, so negative values pass through to the service unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AdjustQuantity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_AdjustQuantity(ByVal strAccessCode As String, ByVal id As Integer, ByVal quantity As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' id and quantity are adjacent Integer slots; their order is the only thing that tells
            ' them apart on the wire.
            Dim results() As Object = Me.Invoke("SKUs_AdjustQuantity", New Object() {strAccessCode, id, quantity, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of SKUs_AdjustQuantity. The message slot is sent with whatever the
        ''' caller passes, even though its reply comes back only through EndSKUs_AdjustQuantity.
        ''' </summary>
        Public Function BeginSKUs_AdjustQuantity(ByVal strAccessCode As String, ByVal id As Integer, ByVal quantity As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AdjustQuantity", New Object() {strAccessCode, id, quantity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndSKUs_AdjustQuantity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Unlike SKUs_AdjustQuantity, this operation has no access code, module, page, user or
        ''' message parameters. The SystemAuditModel object carries that context in and the outcome
        ''' back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AdjustQuantity_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_AdjustQuantity_WithLog(ByVal id As Integer, ByVal quantity As Integer, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.Invoke("SKUs_AdjustQuantity_WithLog", New Object() {id, quantity, objSystemAuditModel})
            ' The caller's variable is reassigned to the model deserialized from the response. Any
            ' other reference the caller kept to the object it passed in does not see the update.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The model is ByVal here, so the caller's variable is left untouched. Only
        ''' EndSKUs_AdjustQuantity_WithLog writes the returned model back.
        ''' </summary>
        Public Function BeginSKUs_AdjustQuantity_WithLog(ByVal id As Integer, ByVal quantity As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AdjustQuantity_WithLog", New Object() {id, quantity, objSystemAuditModel}, callback, asyncState)
        End Function
        
        Public Sub EndSKUs_AdjustQuantity_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is the returned audit model, because the operation has no return value and
            ' the model is its only ByRef output.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' skuid, id and quantity are three consecutive Integer values. A misordered array would
        ''' still serialize, but each value would land under the wrong element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AdjustInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_AdjustInventory(ByVal strAccessCode As String, ByVal skuid As Integer, ByVal id As Integer, ByVal quantity As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The position of each argument must match the signature exactly; nothing on this side
            ' can catch a swap.
            Dim results() As Object = Me.Invoke("SKUs_AdjustInventory", New Object() {strAccessCode, skuid, id, quantity, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginSKUs_AdjustInventory(ByVal strAccessCode As String, ByVal skuid As Integer, ByVal id As Integer, ByVal quantity As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AdjustInventory", New Object() {strAccessCode, skuid, id, quantity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndSKUs_AdjustInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Audit-model variant of SKUs_AdjustInventory. The access code and message parameters are
        ''' replaced by the model passed ByRef.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AdjustInventory_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_AdjustInventory_WithLog(ByVal skuid As Integer, ByVal id As Integer, ByVal quantity As Integer, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.Invoke("SKUs_AdjustInventory_WithLog", New Object() {skuid, id, quantity, objSystemAuditModel})
            ' As in SKUs_AdjustQuantity_WithLog, the caller's model reference is replaced by the
            ' one read from the response.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        Public Function BeginSKUs_AdjustInventory_WithLog(ByVal skuid As Integer, ByVal id As Integer, ByVal quantity As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The model is sent in its current state, and the updated one is collected by
            ' EndSKUs_AdjustInventory_WithLog.
            Return Me.BeginInvoke("SKUs_AdjustInventory_WithLog", New Object() {skuid, id, quantity, objSystemAuditModel}, callback, asyncState)
        End Function
        
        Public Sub EndSKUs_AdjustInventory_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' strStartDate and strEndDate are Date values despite their prefixes. The XML serializer
        ''' writes them as date-time text, and the Kind of each Date decides whether a time-zone
        ''' marker is added: Utc adds Z, Local adds an offset, and Unspecified adds none.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketResourceMove", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketResourceMove(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strStartDate As Date, ByVal strEndDate As Date, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The start date comes before the end date in the array, matching the signature.
            ' Nothing here checks that the start precedes the end.
            Dim results() As Object = Me.Invoke("TicketResourceMove", New Object() {strAccessCode, ticketid, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of TicketResourceMove. The dates are serialized when the request is
        ''' sent, so changing the caller's values afterwards has no effect on it.
        ''' </summary>
        Public Function BeginTicketResourceMove(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strStartDate As Date, ByVal strEndDate As Date, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketResourceMove", New Object() {strAccessCode, ticketid, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndTicketResourceMove(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same layout as TicketSetPriority, with categoryid in the fourth slot and the message
        ''' coming back in slot 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketChangeCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketChangeCategory(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal categoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("TicketChangeCategory", New Object() {strAccessCode, ticketid, strTicketType, categoryid, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of TicketChangeCategory. Its outcome is read through
        ''' EndTicketChangeCategory.
        ''' </summary>
        Public Function BeginTicketChangeCategory(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal categoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketChangeCategory", New Object() {strAccessCode, ticketid, strTicketType, categoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndTicketChangeCategory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean together with the message. lngQuantity is a Long here, unlike the
        ''' Integer quantity used by the SKU operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketMaterialSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketMaterialSave(ByVal strAccessCode As String, ByVal intMaterialID As Integer, ByVal intTicketID As Integer, ByVal strMaterial As String, ByVal lngQuantity As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Ten arguments are sent in signature order. intMaterialID and intTicketID are
            ' adjacent Integer slots that must not be swapped.
            Dim results() As Object = Me.Invoke("TicketMaterialSave", New Object() {strAccessCode, intMaterialID, intTicketID, strMaterial, lngQuantity, strNotes, strMessage, strModuleName, strPageName, strUserName})
            ' The Boolean return value sits in slot 0, so the message is read from slot 1.
            strMessage = CType(results(1),String)
            ' If the response has no result element, CType turns Nothing into False, which reads
            ' the same as an explicit failure.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginTicketMaterialSave(ByVal strAccessCode As String, ByVal intMaterialID As Integer, ByVal intTicketID As Integer, ByVal strMaterial As String, ByVal lngQuantity As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketMaterialSave", New Object() {strAccessCode, intMaterialID, intTicketID, strMaterial, lngQuantity, strNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndTicketMaterialSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' strWorkDate is a String, unlike the Date parameters of TicketResourceMove, so its format
        ''' is passed through without any conversion on this side. The two hour values are Decimal
        ''' and serialize without binary rounding; for example, 1.25 stays exactly 1.25.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketTimeSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketTimeSave(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal intTicketID As Integer, ByVal strTicketType As String, ByVal strWorkDate As String, ByVal lngUserRateID As Long, ByVal decActualHours As Decimal, ByVal decBillableHours As Decimal, ByVal strInvoiceNotes As String, ByVal strPrivateNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' The fourteen arguments follow the signature exactly. The two Decimal hour values and
            ' the two note strings sit side by side, so a swap inside either pair would go
            ' unnoticed here.
            Dim results() As Object = Me.Invoke("TicketTimeSave", New Object() {strAccessCode, intTimeID, intTicketID, strTicketType, strWorkDate, lngUserRateID, decActualHours, decBillableHours, strInvoiceNotes, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName})
            ' As in the other Boolean operations, the message comes from slot 1 and the return
            ' value from slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of TicketTimeSave. The Boolean result and the message come back only
        ''' through EndTicketTimeSave.
        ''' </summary>
        Public Function BeginTicketTimeSave(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal intTicketID As Integer, ByVal strTicketType As String, ByVal strWorkDate As String, ByVal lngUserRateID As Long, ByVal decActualHours As Decimal, ByVal decBillableHours As Decimal, ByVal strInvoiceNotes As String, ByVal strPrivateNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketTimeSave", New Object() {strAccessCode, intTimeID, intTicketID, strTicketType, strWorkDate, lngUserRateID, decActualHours, decBillableHours, strInvoiceNotes, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndTicketTimeSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' intPriority is declared Long despite its prefix, so it is serialized as a 64-bit value.
        ''' The result is a Boolean plus the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketWavePrioritySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketWavePrioritySave(ByVal strAccessCode As String, ByVal intTicketID As Integer, ByVal intPriority As Long, ByVal strPriorityNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' The priority notes travel alongside the numeric priority, and both are sent as
            ' given.
            Dim results() As Object = Me.Invoke("TicketWavePrioritySave", New Object() {strAccessCode, intTicketID, intPriority, strPriorityNotes, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginTicketWavePrioritySave(ByVal strAccessCode As String, ByVal intTicketID As Integer, ByVal intPriority As Long, ByVal strPriorityNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketWavePrioritySave", New Object() {strAccessCode, intTicketID, intPriority, strPriorityNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndTicketWavePrioritySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Returns one page of a project's time rows as a DataTable. intStartRec and intEndRec set
        ''' the record window, while filterDynamic, sortcolumn and sortdir are plain strings
        ''' forwarded unchanged; no query is built from them on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_TimeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Projects_TimeGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("Projects_TimeGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' The table is the return value in slot 0, and the message follows in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of Projects_TimeGridView. It sends the same eleven arguments in the
        ''' same order as the blocking call, and the IAsyncResult it returns is what EndInvoke needs
        ''' to collect the table and message.
        ''' </summary>
        Public Function BeginProjects_TimeGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Projects_TimeGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

' Client-side proxy for a SOAP web service: each remote operation is called through the Invoke,
' BeginInvoke and EndInvoke members inherited from SoapHttpClientProtocol. Most operations come as
' a blocking call plus a Begin/End pair; the Begin method starts the request and returns an
' IAsyncResult that must be handed to the matching End method to collect the outputs. Every call
' sends its arguments as an object array in the order of the attributed method's parameters.
' Replies come back as an array holding any return value first, followed by the ByRef parameters
' in declaration order. Each method then casts those slots back into its return value and ByRef
' arguments.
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
        ''' Finishes an asynchronous call started with BeginInvoke for the operation named
        ''' "RMACauseList". The table arrives in slot 0 and the ByRef message in slot 1. Passing an
        ''' IAsyncResult from a different Begin method would misalign these casts.
        ''' </summary>
        Public Function EndRMACauseList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the reply arrives if it has not yet. It rethrows any SOAP or
            ' transport failure from the request, so strMessage is left untouched when that
            ' happens.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds strMessage because the function's return value always occupies slot 0
            ' of the reply array.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The attribute sets the SOAP action and the request and response namespaces. Wrapped
        ''' style puts the parameters inside one element named after the operation, and Literal use
        ''' serialises them without encoding type annotations. Invoke and BeginInvoke look up this
        ''' metadata by the method name string, so renaming this method without changing those
        ''' strings breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketCategoriesCustomerList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketCategoriesCustomerList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is ByRef, so the caller's current value goes out in the request as well
            ' as being read back. The array order must match the parameter order of this method,
            ' because the serializer maps elements to parameters by position.
            Dim results() As Object = Me.Invoke("TicketCategoriesCustomerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The returned message overwrites whatever the caller passed in. If that reply slot is
            ' Nothing, the caller's variable becomes Nothing.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous form takes strMessage ByVal because its output can only be read later,
        ''' through EndTicketCategoriesCustomerList. The callback runs when the reply is ready, and
        ''' asyncState is handed back unchanged on the IAsyncResult.
        ''' </summary>
        Public Function BeginTicketCategoriesCustomerList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketCategoriesCustomerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the reply of BeginTicketCategoriesCustomerList. The table is taken from slot 0
        ''' and the message from slot 1, the same layout the blocking call uses.
        ''' </summary>
        Public Function EndTicketCategoriesCustomerList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same request shape as the customer list operation: an access code, a ByRef message and
        ''' three context strings. Only the operation name and SOAP action differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketCategoriesSupplierList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketCategoriesSupplierList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TicketCategoriesSupplierList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the supplier list request without blocking. The IAsyncResult it returns must be
        ''' completed with EndTicketCategoriesSupplierList.
        ''' </summary>
        Public Function BeginTicketCategoriesSupplierList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketCategoriesSupplierList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the supplier table from slot 0 and copies the server's message into strMessage
        ''' from slot 1.
        ''' </summary>
        Public Function EndTicketCategoriesSupplierList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Third variant of the category list calls, sending exactly the same five values under the
        ''' "TicketCategoriesInternalList" operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketCategoriesInternalList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketCategoriesInternalList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TicketCategoriesInternalList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The strMessage value passed here is only sent in the request. The reply message is
        ''' delivered through EndTicketCategoriesInternalList.
        ''' </summary>
        Public Function BeginTicketCategoriesInternalList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketCategoriesInternalList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the internal list call. EndInvoke rethrows any failure of the request before
        ''' either cast runs.
        ''' </summary>
        Public Function EndTicketCategoriesInternalList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the list calls, this one returns a DataSet, so the service can send several
        ''' related tables in one reply. The ticket is chosen by TicketId together with
        ''' strTicketType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketDetails(ByVal strAccessCode As String, ByVal TicketId As Integer, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The integer TicketId and the type string go between the access code and the message,
            ' matching the declared parameter order. Swapping them in the array would send values
            ' under the wrong element names.
            Dim results() As Object = Me.Invoke("TicketDetails", New Object() {strAccessCode, TicketId, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The DataSet is cast from slot 0. A Nothing slot gives Nothing, so callers should
            ' check the result before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Carries the same seven request values as TicketDetails, followed by the callback and
        ''' state that BeginInvoke needs for completion.
        ''' </summary>
        Public Function BeginTicketDetails(ByVal strAccessCode As String, ByVal TicketId As Integer, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketDetails", New Object() {strAccessCode, TicketId, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the DataSet from slot 0 and the message from slot 1, the same layout as the
        ''' blocking call.
        ''' </summary>
        Public Function EndTicketDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' A Sub with two ByRef parameters. The reply array holds only those outputs, in
        ''' declaration order: tickethistoryid first, then strMessage. The caller's current
        ''' tickethistoryid is also sent in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddTicketComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddTicketComment(ByVal strAccessCode As String, ByVal comment As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByRef tickethistoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Nine values are sent. The integer ticketid sits third, after the access code and the
            ' comment text.
            Dim results() As Object = Me.Invoke("AddTicketComment", New Object() {strAccessCode, comment, ticketid, strTicketType, tickethistoryid, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, slot 0 belongs to the first ByRef parameter. For example, a
            ' reply of {57, "OK"} sets tickethistoryid to 57 and strMessage to "OK". If slot 0 is
            ' Nothing, CType turns it into 0.
            tickethistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' tickethistoryid and strMessage are ByVal here: they travel only in the request, and
        ''' their reply values come back through EndAddTicketComment.
        ''' </summary>
        Public Function BeginAddTicketComment(ByVal strAccessCode As String, ByVal comment As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal tickethistoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTicketComment", New Object() {strAccessCode, comment, ticketid, strTicketType, tickethistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot mapping as AddTicketComment. The End method declares both outputs
        ''' ByRef in the order the reply delivers them.
        ''' </summary>
        Public Sub EndAddTicketComment(ByVal asyncResult As System.IAsyncResult, ByRef tickethistoryid As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            tickethistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' This operation has a single output, the ByRef message. The ticket is identified by
        ''' ticketid alone, without a type string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketCreatePurchaseOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketCreatePurchaseOrder(ByVal strAccessCode As String, ByVal ticketid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Six values are sent. The message goes third, directly after ticketid, to match the
            ' parameter list.
            Dim results() As Object = Me.Invoke("TicketCreatePurchaseOrder", New Object() {strAccessCode, ticketid, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value and only one ByRef parameter, the message is in slot 0 rather
            ' than slot 1 as in the functions above.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts TicketCreatePurchaseOrder asynchronously. The final message is available only
        ''' from EndTicketCreatePurchaseOrder.
        ''' </summary>
        Public Function BeginTicketCreatePurchaseOrder(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketCreatePurchaseOrder", New Object() {strAccessCode, ticketid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0, the same as the blocking call, because this operation has
        ''' no return value.
        ''' </summary>
        Public Sub EndTicketCreatePurchaseOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Closing sends a comment along with the ticket and returns the id of the history entry it
        ''' creates through tickethistoryid. Its outputs use the same two-slot layout as
        ''' AddTicketComment.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketClose", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketClose(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strComment As String, ByRef tickethistoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Note the order in the array: strComment comes before the ByRef tickethistoryid,
            ' which is itself sent with the caller's current value.
            Dim results() As Object = Me.Invoke("TicketClose", New Object() {strAccessCode, ticketid, strTicketType, strComment, tickethistoryid, strMessage, strModuleName, strPageName, strUserName})
            tickethistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Accepts the same request values as TicketClose but returns immediately. Both outputs are
        ''' deferred to EndTicketClose.
        ''' </summary>
        Public Function BeginTicketClose(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strComment As String, ByVal tickethistoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketClose", New Object() {strAccessCode, ticketid, strTicketType, strComment, tickethistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 goes to tickethistoryid and slot 1 to strMessage. A Nothing in slot 0 yields 0.
        ''' </summary>
        Public Sub EndTicketClose(ByVal asyncResult As System.IAsyncResult, ByRef tickethistoryid As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            tickethistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' A message-only status change keyed by ticketid and strTicketType. Its single output
        ''' means the reply carries just one element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketMarkInProcess", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketMarkInProcess(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Seven values are sent. The message goes fourth, after the ticket type, as in the
            ' parameter list.
            Dim results() As Object = Me.Invoke("TicketMarkInProcess", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            ' The only ByRef output, so it is read from slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of TicketMarkInProcess. Completion and the message come from
        ''' EndTicketMarkInProcess.
        ''' </summary>
        Public Function BeginTicketMarkInProcess(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketMarkInProcess", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the message from slot 0 of the completed reply.
        ''' </summary>
        Public Sub EndTicketMarkInProcess(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The ByRef intSKUID receives an integer produced by the service, and the caller's current
        ''' value is sent along in the request. No ticket type is passed here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketNewSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketNewSKU(ByVal strAccessCode As String, ByVal ticketid As Integer, ByRef intSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intSKUID is third in the array and strMessage fourth, mirroring their order in the
            ' signature.
            Dim results() As Object = Me.Invoke("TicketNewSKU", New Object() {strAccessCode, ticketid, intSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 maps to intSKUID because it is the first ByRef parameter. For example, a
            ' reply of {12, ""} gives intSKUID = 12 and an empty message.
            intSKUID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' intSKUID and strMessage become plain inputs here. Their updated values are obtained
        ''' through EndTicketNewSKU.
        ''' </summary>
        Public Function BeginTicketNewSKU(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal intSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketNewSKU", New Object() {strAccessCode, ticketid, intSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills both outputs in the same order as the blocking call: the integer from slot 0, then
        ''' the message from slot 1.
        ''' </summary>
        Public Sub EndTicketNewSKU(ByVal asyncResult As System.IAsyncResult, ByRef intSKUID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intSKUID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Has the same parameter shape as TicketMarkInProcess, so the request and reply layouts
        ''' are identical and only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketDeclineTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketDeclineTicket(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends the ticket id and type with the message and the three context strings.
            Dim results() As Object = Me.Invoke("TicketDeclineTicket", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            ' The message is in slot 0 because it is the sole output of this Sub.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the decline request. Use EndTicketDeclineTicket with the returned IAsyncResult to
        ''' get the message.
        ''' </summary>
        Public Function BeginTicketDeclineTicket(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketDeclineTicket", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single output from slot 0 after EndInvoke completes or rethrows.
        ''' </summary>
        Public Sub EndTicketDeclineTicket(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Reopening reports a history entry id back through tickethistoryid, like AddTicketComment
        ''' and TicketClose, but sends no comment text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketReOpen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketReOpen(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByRef tickethistoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Eight values are sent. tickethistoryid goes fourth, carrying the caller's value into
            ' the request.
            Dim results() As Object = Me.Invoke("TicketReOpen", New Object() {strAccessCode, ticketid, strTicketType, tickethistoryid, strMessage, strModuleName, strPageName, strUserName})
            ' The first ByRef parameter takes slot 0, and 0 results if the slot is Nothing.
            tickethistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The same eight request values as TicketReOpen, with the outputs left to EndTicketReOpen.
        ''' </summary>
        Public Function BeginTicketReOpen(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal tickethistoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketReOpen", New Object() {strAccessCode, ticketid, strTicketType, tickethistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Maps slot 0 to tickethistoryid and slot 1 to strMessage.
        ''' </summary>
        Public Sub EndTicketReOpen(ByVal asyncResult As System.IAsyncResult, ByRef tickethistoryid As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            tickethistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable for the given TicketID. Because it is a function, its return value
        ''' takes slot 0 and the message moves to slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SurveyQuestions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SurveyQuestions(ByVal strAccessCode As String, ByVal TicketID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six values are sent. TicketID goes second, straight after the access code.
            Dim results() As Object = Me.Invoke("SurveyQuestions", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from slot 1, since slot 0 holds the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts SurveyQuestions without blocking. Pair it with EndSurveyQuestions.
        ''' </summary>
        Public Function BeginSurveyQuestions(ByVal strAccessCode As String, ByVal TicketID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SurveyQuestions", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from slot 0 and sets strMessage from slot 1.
        ''' </summary>
        Public Function EndSurveyQuestions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Questions and Answers are sent as two separate strings, passed through unchanged to the
        ''' service. Their format is not defined in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveSurvey", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveSurvey(ByVal strAccessCode As String, ByVal TicketID As Integer, ByVal Questions As String, ByVal Answers As String, ByVal Comment As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Nine values in parameter order. The three survey strings precede the message.
            Dim results() As Object = Me.Invoke("SaveSurvey", New Object() {strAccessCode, TicketID, Questions, Answers, Comment, strMessage, strModuleName, strPageName, strUserName})
            ' The only output is the message, so it comes from slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts SaveSurvey asynchronously with the same nine request values.
        ''' </summary>
        Public Function BeginSaveSurvey(ByVal strAccessCode As String, ByVal TicketID As Integer, ByVal Questions As String, ByVal Answers As String, ByVal Comment As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveSurvey", New Object() {strAccessCode, TicketID, Questions, Answers, Comment, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the message from slot 0 once the asynchronous call completes.
        ''' </summary>
        Public Sub EndSaveSurvey(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches one attachment as a DataTable, keyed by the integer AttachmentID rather than a
        ''' ticket id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTicketAttachmentById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTicketAttachmentById(ByVal strAccessCode As String, ByVal AttachmentID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' AttachmentID is sent second. Otherwise the layout matches SurveyQuestions.
            Dim results() As Object = Me.Invoke("GetTicketAttachmentById", New Object() {strAccessCode, AttachmentID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the message, because the table return value occupies slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of GetTicketAttachmentById. Its reply is read through
        ''' EndGetTicketAttachmentById.
        ''' </summary>
        Public Function BeginGetTicketAttachmentById(ByVal strAccessCode As String, ByVal AttachmentID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTicketAttachmentById", New Object() {strAccessCode, AttachmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts slot 0 to the attachment table and slot 1 to the message.
        ''' </summary>
        Public Function EndGetTicketAttachmentById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends assigneduserid as a plain input after the ticket id and type. The only value read
        ''' back is the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketAssignUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketAssignUser(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal assigneduserid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Eight values are sent. The message goes fifth, after assigneduserid.
            Dim results() As Object = Me.Invoke("TicketAssignUser", New Object() {strAccessCode, ticketid, strTicketType, assigneduserid, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef parameter and no return value, the message is at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts TicketAssignUser. The message is returned later by EndTicketAssignUser.
        ''' </summary>
        Public Function BeginTicketAssignUser(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal assigneduserid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketAssignUser", New Object() {strAccessCode, ticketid, strTicketType, assigneduserid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0 of the completed reply.
        ''' </summary>
        Public Sub EndTicketAssignUser(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends a Boolean flag and an estimated date as a string alongside the ticket id. The
        ''' string is passed as given, with no date parsing or formatting done here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApprove", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketApprove(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal isapproved As Boolean, ByVal strEstimatedDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Eight values go out. isapproved is third and strEstimatedDate fourth, matching their
            ' declared order.
            Dim results() As Object = Me.Invoke("TicketApprove", New Object() {strAccessCode, ticketid, isapproved, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the single output, so it is taken from slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

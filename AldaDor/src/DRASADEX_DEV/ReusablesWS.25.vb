' Exposes remote SOAP operations for tickets, project time and invoices, and user rates as client
' methods on a partial proxy class built on SoapHttpClientProtocol. Each operation comes in up to
' three forms. A blocking method calls Invoke, a Begin method starts the same request through
' BeginInvoke and returns an IAsyncResult, and an End method passes that handle to EndInvoke and
' unpacks the reply. Requests are object arrays whose items follow the parameter order. Replies
' are object arrays holding the return value first, when there is one, then each ByRef parameter
' in declaration order. Each request built here also sends an access code and the module, page and
' user names.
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
        ''' Finishes an asynchronous call by handing its IAsyncResult to EndInvoke, which blocks
        ''' until the reply arrives and rethrows any SOAP fault or transport error raised by the
        ''' call. Because this is a Sub with no return value, slot 0 of the reply holds the single
        ''' out value rather than a result. The unpacking assumes that exact reply shape, so the
        ''' handle must come from the Begin call of this same operation.
        ''' </summary>
        Public Sub EndSKUs_AdjustInventory_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType will throw InvalidCastException if the deserialized slot is not a
            ' SystemAuditModel, and the caller's variable is overwritten only after that cast
            ' succeeds.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding means the request body is one element named after the
        ''' operation, with each array item below it as a child element in the same order. The
        ''' action string here must match the server's or the call is rejected. strStartDate and
        ''' strEndDate are typed Date, so they go out as XML dateTime values despite their prefix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketResourceMove", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketResourceMove(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strStartDate As Date, ByVal strEndDate As Date, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is ByRef, so its current value is sent in the request as well as read
            ' back, and whatever the caller held beforehand travels to the server.
            Dim results() As Object = Me.Invoke("TicketResourceMove", New Object() {strAccessCode, ticketid, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value the reply array starts directly with the ByRef values, so
            ' strMessage is slot 0 here but slot 1 in the Function operations further down.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous form takes strMessage ByVal because it can only send it. The server's
        ''' reply value is recovered later through EndTicketResourceMove. callback runs when the
        ''' request completes and asyncState is carried through to the returned handle's AsyncState.
        ''' </summary>
        Public Function BeginTicketResourceMove(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strStartDate As Date, ByVal strEndDate As Date, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketResourceMove", New Object() {strAccessCode, ticketid, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the handle returned by BeginTicketResourceMove; it waits for completion if
        ''' needed and writes the reply message into the caller's variable.
        ''' </summary>
        Public Sub EndTicketResourceMove(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends a ticket type string alongside the category id, both passed through untouched. The
        ''' only reply data is the message, which lands in slot 0 as for the other Subs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketChangeCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketChangeCategory(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal categoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Array order mirrors the parameter list exactly; reordering either one without the
            ' other would bind values to the wrong element names on the wire.
            Dim results() As Object = Me.Invoke("TicketChangeCategory", New Object() {strAccessCode, ticketid, strTicketType, categoryid, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same request as TicketChangeCategory, started without blocking; strMessage is an input
        ''' copy only.
        ''' </summary>
        Public Function BeginTicketChangeCategory(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal categoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketChangeCategory", New Object() {strAccessCode, ticketid, strTicketType, categoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginTicketChangeCategory and recovers the message the server returned.
        ''' </summary>
        Public Sub EndTicketChangeCategory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns the server's Boolean outcome and the message together. Reply slot 0 is the
        ''' Boolean and slot 1 is strMessage. A reply of {False, m} sets strMessage to m and returns
        ''' False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketMaterialSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketMaterialSave(ByVal strAccessCode As String, ByVal intMaterialID As Integer, ByVal intTicketID As Integer, ByVal strMaterial As String, ByVal lngQuantity As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' lngQuantity is a Long and goes out as a 64-bit integer element; intMaterialID and
            ' intTicketID are 32-bit Integers.
            Dim results() As Object = Me.Invoke("TicketMaterialSave", New Object() {strAccessCode, intMaterialID, intTicketID, strMaterial, lngQuantity, strNotes, strMessage, strModuleName, strPageName, strUserName})
            ' The ByRef message is written before the return statement, so the caller sees it even
            ' though the function's value is read last.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of TicketMaterialSave; the Boolean and message come back only through
        ''' EndTicketMaterialSave.
        ''' </summary>
        Public Function BeginTicketMaterialSave(ByVal strAccessCode As String, ByVal intMaterialID As Integer, ByVal intTicketID As Integer, ByVal strMaterial As String, ByVal lngQuantity As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketMaterialSave", New Object() {strAccessCode, intMaterialID, intTicketID, strMaterial, lngQuantity, strNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot indices match the blocking version: the Boolean outcome at 0 and the message at 1.
        ''' </summary>
        Public Function EndTicketMaterialSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' strWorkDate is a String here rather than a Date, so its text format is whatever the
        ''' caller supplies. Hours are Decimal values and lngUserRateID is a Long. The reply is
        ''' unpacked like TicketMaterialSave, with the Boolean outcome in slot 0 and the message in
        ''' slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketTimeSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketTimeSave(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal intTicketID As Integer, ByVal strTicketType As String, ByVal strWorkDate As String, ByVal lngUserRateID As Long, ByVal decActualHours As Decimal, ByVal decBillableHours As Decimal, ByVal strInvoiceNotes As String, ByVal strPrivateNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Fourteen request items in declaration order, with strMessage placed between the
            ' notes fields and the module name as the server expects.
            Dim results() As Object = Me.Invoke("TicketTimeSave", New Object() {strAccessCode, intTimeID, intTicketID, strTicketType, strWorkDate, lngUserRateID, decActualHours, decBillableHours, strInvoiceNotes, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same fourteen values sent asynchronously; callback and asyncState are not part of the
        ''' request body.
        ''' </summary>
        Public Function BeginTicketTimeSave(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal intTicketID As Integer, ByVal strTicketType As String, ByVal strWorkDate As String, ByVal lngUserRateID As Long, ByVal decActualHours As Decimal, ByVal decBillableHours As Decimal, ByVal strInvoiceNotes As String, ByVal strPrivateNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketTimeSave", New Object() {strAccessCode, intTimeID, intTicketID, strTicketType, strWorkDate, lngUserRateID, decActualHours, decBillableHours, strInvoiceNotes, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the Boolean outcome at slot 0 and the message at slot 1 of the completed call.
        ''' </summary>
        Public Function EndTicketTimeSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' intPriority is declared Long despite its prefix, so it is serialized as a 64-bit value.
        ''' The reply is a Boolean in slot 0 and the message in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketWavePrioritySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketWavePrioritySave(ByVal strAccessCode As String, ByVal intTicketID As Integer, ByVal intPriority As Long, ByVal strPriorityNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' strPriorityNotes and strMessage both go out as strings; only strMessage is read
            ' back.
            Dim results() As Object = Me.Invoke("TicketWavePrioritySave", New Object() {strAccessCode, intTicketID, intPriority, strPriorityNotes, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of TicketWavePrioritySave; must be completed with EndTicketWavePrioritySave
        ''' to receive the outcome.
        ''' </summary>
        Public Function BeginTicketWavePrioritySave(ByVal strAccessCode As String, ByVal intTicketID As Integer, ByVal intPriority As Long, ByVal strPriorityNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketWavePrioritySave", New Object() {strAccessCode, intTicketID, intPriority, strPriorityNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same slot layout as the blocking call: outcome first, message second.
        ''' </summary>
        Public Function EndTicketWavePrioritySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Fetches a page of rows as a DataTable, which XmlSerializer rebuilds from the schema and
        ''' rows carried in the reply. intStartRec and intEndRec bound the page, while
        ''' filterDynamic, sortcolumn and sortdir are sent as plain strings without checks here.
        ''' Unlike the invoice-time grid, no total count is returned, so the reply holds only the
        ''' table in slot 0 and the message in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_TimeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Projects_TimeGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' All paging, filter and sort values are forwarded unchanged; any validation of them
            ' happens on the server side.
            Dim results() As Object = Me.Invoke("Projects_TimeGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous grid request; the DataTable is available only after
        ''' EndProjects_TimeGridView completes.
        ''' </summary>
        Public Function BeginProjects_TimeGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Projects_TimeGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts slot 0 to DataTable; a Nothing table in the reply passes through as Nothing.
        ''' </summary>
        Public Function EndProjects_TimeGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Adds a ByRef intTotalRecCount so callers can size a pager. The reply order is table,
        ''' total count, message. A reply {t, 42, m} sets intTotalRecCount to 42 and strMessage to
        ''' m, and returns t.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_InvoiceTimeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Projects_InvoiceTimeGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent as well because it is ByRef, so the value the caller held
            ' beforehand also reaches the server.
            Dim results() As Object = Me.Invoke("Projects_InvoiceTimeGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count sits in slot 1 because ByRef values follow the return value in declaration
            ' order, and intTotalRecCount is declared before strMessage.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both intTotalRecCount and strMessage become input-only ByVal values in this form; their
        ''' reply values come back through the End method.
        ''' </summary>
        Public Function BeginProjects_InvoiceTimeGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Projects_InvoiceTimeGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three slots as the blocking call, writing the count and message into
        ''' the caller's variables before returning the table.
        ''' </summary>
        Public Function EndProjects_InvoiceTimeGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strTickets and strValues are sent as opaque strings; this proxy does not parse, split or
        ''' check them. As a Sub its only reply value is the message in slot 0. Note the parameter
        ''' here is spelled strUsername, though it still occupies the last request position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_InvoiceSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Projects_InvoiceSave(ByVal strAccessCode As String, ByVal intProjectID As Integer, ByVal strTickets As String, ByVal strValues As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Position, not spelling, decides the request order, so the last item is the user name
            ' whichever spelling the parameter uses.
            Dim results() As Object = Me.Invoke("Projects_InvoiceSave", New Object() {strAccessCode, intProjectID, strTickets, strValues, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of Projects_InvoiceSave; the message is recovered with
        ''' EndProjects_InvoiceSave.
        ''' </summary>
        Public Function BeginProjects_InvoiceSave(ByVal strAccessCode As String, ByVal intProjectID As Integer, ByVal strTickets As String, ByVal strValues As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Projects_InvoiceSave", New Object() {strAccessCode, intProjectID, strTickets, strValues, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the save and copies slot 0 into strMessage.
        ''' </summary>
        Public Sub EndProjects_InvoiceSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same request shape as Projects_TimeGridView, issued under a different action. It returns
        ''' a DataTable and message without a total count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_InvoicesGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Projects_InvoicesGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Eleven request items; strMessage sits after sortdir, before the module, page and
            ' user names.
            Dim results() As Object = Me.Invoke("Projects_InvoicesGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form; the table arrives only through EndProjects_InvoicesGridView.
        ''' </summary>
        Public Function BeginProjects_InvoicesGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Projects_InvoicesGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 is the table and slot 1 the message, matching the blocking call.
        ''' </summary>
        Public Function EndProjects_InvoicesGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Keyed by a Long ticket id plus a ticket type string, unlike TicketTimeSave, which takes
        ''' an Integer id. The paging, filter and sort arguments follow, and the reply adds a total
        ''' record count. The reply order is table, count, message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tickets_TimeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tickets_TimeGridView(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal strTicketType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen items; the ticket type comes right after the id and before the paging
            ' bounds.
            Dim results() As Object = Me.Invoke("Tickets_TimeGridView", New Object() {strAccessCode, lngTicketID, strTicketType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Count and message go out by value here and are read back only by
        ''' EndTickets_TimeGridView.
        ''' </summary>
        Public Function BeginTickets_TimeGridView(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal strTicketType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tickets_TimeGridView", New Object() {strAccessCode, lngTicketID, strTicketType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the count from slot 1 and the message from slot 2 before returning the table in
        ''' slot 0.
        ''' </summary>
        Public Function EndTickets_TimeGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' dblRate is declared Decimal despite its prefix, so it is serialized as a decimal value,
        ''' not a double. lngUserRateID is a Long. The only reply value is the message in slot 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRateSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserRateSave(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByVal strRateDescription As String, ByVal dblRate As Decimal, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Array positions must stay aligned with the declaration; the rate description
            ' precedes the rate.
            Dim results() As Object = Me.Invoke("UserRateSave", New Object() {strAccessCode, lngUserRateID, strRateDescription, dblRate, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of UserRateSave; callback fires when the save request completes.
        ''' </summary>
        Public Function BeginUserRateSave(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByVal strRateDescription As String, ByVal dblRate As Decimal, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRateSave", New Object() {strAccessCode, lngUserRateID, strRateDescription, dblRate, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the returned message from slot 0 of the completed call.
        ''' </summary>
        Public Sub EndUserRateSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged list of rates with an extra intStatusFilterID placed between the page bounds and
        ''' the free-text filter. It returns a table, the total count and a message in that slot
        ''' order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRateGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRateGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The status filter is sent as an Integer in fourth position; moving it would shift
            ' every later element name.
            Dim results() As Object = Me.Invoke("UserRateGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Input-only copies of the count and message accompany the request; real values come back
        ''' via EndUserRateGridView.
        ''' </summary>
        Public Function BeginUserRateGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRateGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 1 is the total count and slot 2 the message, as in the other counted grid calls.
        ''' </summary>
        Public Function EndUserRateGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Looks up a single rate by its Long id and returns the result as a DataTable with the
        ''' message in slot 1. There is no paging, filter or sort input.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRateDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRateDetail(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Six request items: the access code, id, message and the three caller names.
            Dim results() As Object = Me.Invoke("UserRateDetail", New Object() {strAccessCode, lngUserRateID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form; the DataTable is retrieved with EndUserRateDetail.
        ''' </summary>
        Public Function BeginUserRateDetail(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRateDetail", New Object() {strAccessCode, lngUserRateID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The final End method follows the same rule as the rest: return value at slot 0, then the
        ''' ByRef message at slot 1.
        ''' </summary>
        Public Function EndUserRateDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Client-side calls to a remote SOAP web service covering wave trailer loading, ticket close,
' time-entry and edit operations, ticket email rules, audit reports and alert marking. Most
' operations come as a blocking method plus a Begin/End pair. The blocking method carries the
' SoapDocumentMethod attribute, and Begin/End pass the same operation name to
' BeginInvoke/EndInvoke so they share that metadata. Arguments are packed into an Object array in
' exactly the declared parameter order, and ByRef values are sent as inputs too. Replies return as
' an Object array holding the return value at index 0, then each ByRef parameter in declared
' order, or starting at index 0 for a Sub.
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
        ''' Completes an asynchronous call. It must receive the IAsyncResult from the matching Begin
        ''' call on this same proxy. EndInvoke blocks until the reply arrives, and a SOAP fault or
        ''' transport error raised during the call is thrown here rather than from Begin.
        ''' </summary>
        Public Sub EndWaveLogisticsAssignToCMC(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' There is no return value, so the reply array starts with the only out value. The
            ' message therefore sits at index 0, not at index 1 as in the functions that return
            ' data.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Document/literal with wrapped parameters means the request body is one element named
        ''' after the operation, with one child per parameter. Renaming, adding or reordering
        ''' parameters changes the XML the server receives, even though the VB call still compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsFinishedLoading", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveLogisticsFinishedLoading(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByRef strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is ByRef, so it is sent in the request as whatever the caller currently
            ' holds. It is then overwritten with the server's value once the reply is unpacked.
            Dim results() As Object = Me.Invoke("WaveLogisticsFinishedLoading", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is dispatched. strMessage is ByVal here because an
        ''' asynchronous call cannot write back into the caller's variable. The server's message is
        ''' recovered through EndWaveLogisticsFinishedLoading.
        ''' </summary>
        Public Function BeginWaveLogisticsFinishedLoading(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsFinishedLoading", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from BeginWaveLogisticsFinishedLoading. Passing a
        ''' handle from a different operation would unpack a reply with a different shape.
        ''' </summary>
        Public Sub EndWaveLogisticsFinishedLoading(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A Sub with a single ByRef parameter, so the message is the first and only reply
            ' slot.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' locationIds travels as one string, and no splitting or validation happens on the client.
        ''' Its format is whatever the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsAddToNewTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsAddToNewTrailer(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal locationIds As String, ByRef strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The seven values follow the declared parameter order one for one. Swapping two
            ' entries of the same type would compile but send each value under the wrong element.
            Dim results() As Object = Me.Invoke("WaveLogisticsAddToNewTrailer", New Object() {strAccessCode, lngWarehouseID, locationIds, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from index 1 because index 0 holds the DataTable return value.
            ' For example, a reply of {table, "ok"} sets strMessage to "ok" and returns the table.
            strMessage = CType(results(1),String)
            ' CType throws InvalidCastException if the reply slot holds something other than a
            ' DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The arguments match the blocking call, but strMessage is only an input here. The
        ''' callback fires when the reply is ready, and asyncState is handed back unchanged on the
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginWaveLogisticsAddToNewTrailer(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal locationIds As String, ByVal strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsAddToNewTrailer", New Object() {strAccessCode, lngWarehouseID, locationIds, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same reply layout as the blocking call: table at 0, message at 1.
        ''' </summary>
        Public Function EndWaveLogisticsAddToNewTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has two outputs, tickethistoryid and strMessage. Both are ByRef, so their current values
        ''' are also sent in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Close", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveTickets_Close(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strComment As String, ByRef tickethistoryid As Integer, ByRef strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("WaveTickets_Close", New Object() {strAccessCode, ticketid, strComment, tickethistoryid, strMessage, strModuleName, strPageName, strUserName})
            ' Output slots follow declaration order: tickethistoryid is declared before
            ' strMessage, so the history id is at 0 and the message at 1. CType to Integer throws
            ' if the reply value cannot be converted.
            tickethistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The ByRef outputs become plain inputs here. Their reply values are only available from
        ''' EndWaveTickets_TimeSave's sibling EndWaveTickets_Close.
        ''' </summary>
        Public Function BeginWaveTickets_Close(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strComment As String, ByVal tickethistoryid As Integer, ByVal strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Close", New Object() {strAccessCode, ticketid, strComment, tickethistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same two slots as WaveTickets_Close, in the same order, from the reply of
        ''' the call started by BeginWaveTickets_Close.
        ''' </summary>
        Public Sub EndWaveTickets_Close(ByVal asyncResult As System.IAsyncResult, ByRef tickethistoryid As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            tickethistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' strWorkDate is a string, so any date formatting is the caller's responsibility and is
        ''' not checked here. Hours are Decimal, so fractional values such as 1.25 are sent without
        ''' floating-point rounding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_TimeSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_TimeSave(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal intTicketID As Integer, ByVal strWorkDate As String, ByVal lngUserRateID As Long, ByVal decActualHours As Decimal, ByVal decBillableHours As Decimal, ByVal strInvoiceNotes As String, ByVal strPrivateNotes As String, ByRef strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Thirteen values, placed in declared order. The hours and notes come between the
            ' ticket id and strMessage, exactly as in the signature.
            Dim results() As Object = Me.Invoke("WaveTickets_TimeSave", New Object() {strAccessCode, intTimeID, intTicketID, strWorkDate, lngUserRateID, decActualHours, decBillableHours, strInvoiceNotes, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The Boolean result is at index 0, and the message has already been copied from index
            ' 1.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same thirteen values as the blocking call, plus callback and asyncState. The Boolean
        ''' result and message come back only through EndWaveTickets_TimeSave.
        ''' </summary>
        Public Function BeginWaveTickets_TimeSave(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal intTicketID As Integer, ByVal strWorkDate As String, ByVal lngUserRateID As Long, ByVal decActualHours As Decimal, ByVal decBillableHours As Decimal, ByVal strInvoiceNotes As String, ByVal strPrivateNotes As String, ByVal strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_TimeSave", New Object() {strAccessCode, intTimeID, intTicketID, strWorkDate, lngUserRateID, decActualHours, decBillableHours, strInvoiceNotes, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the server's Boolean and refreshes strMessage from the completed reply.
        ''' </summary>
        Public Function EndWaveTickets_TimeSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Requests one page of time rows for a ticket. intStartRec and intEndRec bound the page,
        ''' while filterDynamic, sortcolumn and sortdir are forwarded verbatim without validation.
        ''' intTotalRecCount comes back ByRef so the caller can size paging controls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_TimeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_TimeGridView(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_TimeGridView", New Object() {strAccessCode, lngTicketID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRecCount is declared before strMessage, so the count is at index 1 and the
            ' message at 2. This is the reverse of AuditDetailReport, where the message comes
            ' first.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The page of rows itself is the return value in slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The incoming intTotalRecCount is sent as a plain input. The server's total is only
        ''' available after EndWaveTickets_TimeGridView.
        ''' </summary>
        Public Function BeginWaveTickets_TimeGridView(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_TimeGridView", New Object() {strAccessCode, lngTicketID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot layout as the blocking call: table at 0, count at 1, message at 2.
        ''' </summary>
        Public Function EndWaveTickets_TimeGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Deletes by intTimeID alone. The Boolean outcome and strMessage are whatever the server
        ''' reports, since nothing is checked on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_TimeDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_TimeDelete(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByRef strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            Dim results() As Object = Me.Invoke("WaveTickets_TimeDelete", New Object() {strAccessCode, intTimeID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 because the Boolean return value takes index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the same six values as WaveTickets_TimeDelete, without waiting for the reply.
        ''' </summary>
        Public Function BeginWaveTickets_TimeDelete(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_TimeDelete", New Object() {strAccessCode, intTimeID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Recovers the delete outcome and message from the finished asynchronous call.
        ''' </summary>
        Public Function EndWaveTickets_TimeDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Dates are sent as strings and left unparsed. dblEstimatedHours is typed Decimal despite
        ''' its prefix, so it carries exact decimal values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_EditTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_EditTicket( _
                    ByVal strAccessCode As String, _
                    ByVal intTicketID As Integer, _
                    ByVal intCategoryID As Integer, _
                    ByVal intDevelopmentMethodID As Integer, _
                    ByVal strRequestByDate As String, _
                    ByVal intClientPriority As Integer, _
                    ByVal intTicketStatusID As Integer, _
                    ByVal intProjectID As Integer, _
                    ByVal intAssignedUserID As Integer, _
                    ByVal strEstimatedCompletionDate As String, _
                    ByVal intWavePriority As Integer, _
                    ByVal dblEstimatedHours As Decimal, _
                    ByVal strComments As String, _
                    ByRef strMessage As String, _
                    ByVal strModuleName As String, _
                    ByVal strPageName As String, _
                    ByVal strUserName As String _
                ) As Boolean
            ' Seventeen values in declared order, with strMessage fourteenth. Inserting a
            ' parameter into the signature requires inserting its value at the same position here
            ' and in BeginWaveTickets_EditTicket.
            Dim results() As Object = Me.Invoke("WaveTickets_EditTicket", New Object() {strAccessCode, intTicketID, intCategoryID, intDevelopmentMethodID, strRequestByDate, intClientPriority, intTicketStatusID, intProjectID, intAssignedUserID, strEstimatedCompletionDate, intWavePriority, dblEstimatedHours, strComments, strMessage, strModuleName, strPageName, strUserName})
            ' Only strMessage is ByRef, so the reply holds just the Boolean at 0 and the message
            ' at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Mirrors WaveTickets_EditTicket's seventeen values in the same order, followed by
        ''' callback and asyncState.
        ''' </summary>
        Public Function BeginWaveTickets_EditTicket(ByVal strAccessCode As String, ByVal intTicketID As Integer, ByVal intCategoryID As Integer, ByVal intDevelopmentMethodID As Integer, ByVal strRequestByDate As String, ByVal intClientPriority As Integer, ByVal intTicketStatusID As Integer, ByVal intProjectID As Integer, ByVal intAssignedUserID As Integer, ByVal strEstimatedCompletionDate As String, ByVal intWavePriority As Integer, ByVal dblEstimatedHours As Decimal, ByVal strComments As String, ByVal strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_EditTicket", New Object() {strAccessCode, intTicketID, intCategoryID, intDevelopmentMethodID, strRequestByDate, intClientPriority, intTicketStatusID, intProjectID, intAssignedUserID, strEstimatedCompletionDate, intWavePriority, dblEstimatedHours, strComments, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply of the call started by BeginWaveTickets_EditTicket using the same
        ''' two-slot layout.
        ''' </summary>
        Public Function EndWaveTickets_EditTicket(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' TicketID is a Long here, while the time and edit operations use Integer ticket ids.
        ''' Values above Integer range are therefore accepted on this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_EmailRules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_EmailRules(ByVal strAccessCode As String, ByVal TicketID As Long, ByRef strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_EmailRules", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 and the rules table at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the email-rules request. The table arrives through EndWaveTickets_EmailRules.
        ''' </summary>
        Public Function BeginWaveTickets_EmailRules(ByVal strAccessCode As String, ByVal TicketID As Long, ByVal strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_EmailRules", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the rules table and sets the message from the completed call.
        ''' </summary>
        Public Function EndWaveTickets_EmailRules(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the wave and ticket operations, strUserName comes before strPageName here.
        ''' Callers passing arguments by position must follow this order. No total record count is
        ''' returned, unlike AuditDetailReport.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSummaryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSummaryGridView(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String,ByVal strModuleName As String,ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The array keeps the user-before-page order of the signature, so each value lands
            ' under the right element.
            Dim results() As Object = Me.Invoke("AuditSummaryGridView", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName})
            ' With only one ByRef parameter, the message is at index 1 after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Keeps the same user-before-page order as AuditSummaryGridView.
        ''' </summary>
        Public Function BeginAuditSummaryGridView(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String,ByVal strModuleName As String,ByVal strUserName As String,ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditSummaryGridView", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table at 0 and the message at 1 from the finished call.
        ''' </summary>
        Public Function EndAuditSummaryGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same parameter list and order as AuditSummaryGridView, but it calls a different server
        ''' operation for the same audit id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSummaryByReferenceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSummaryByReferenceGridView(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String,ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The operation name passed to Invoke must match the method carrying the attribute
            ' above, because the proxy uses it to find this method's SOAP metadata.
            Dim results() As Object = Me.Invoke("AuditSummaryByReferenceGridView", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same user-before-page order as the blocking version.
        ''' </summary>
        Public Function BeginAuditSummaryByReferenceGridView(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String,ByVal strModuleName As String,ByVal strUserName As String,ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditSummaryByReferenceGridView", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Follows the table-then-message reply layout.
        ''' </summary>
        Public Function EndAuditSummaryByReferenceGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares the audit paging and sorting parameters and their order with the other audit
        ''' summaries, including user before page.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSummaryBySKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSummaryBySKU(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String,ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Eleven values, in the same order as the signature.
            Dim results() As Object = Me.Invoke("AuditSummaryBySKU", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the request asynchronously. The results are read through EndAuditSummaryBySKU.
        ''' </summary>
        Public Function BeginAuditSummaryBySKU(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String,ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditSummaryBySKU", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table at 0, message at 1, as in the blocking call.
        ''' </summary>
        Public Function EndAuditSummaryBySKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is declared before intTotalRecCount, so the reply has the message at 1 and
        ''' the count at 2. This is the opposite of WaveTickets_TimeGridView, so the indexes must
        ''' not be copied between the two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditDetailReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditDetailReport(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByRef intTotalRecCount As Integer,ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The ByRef intTotalRecCount is sent as an input in the ninth position, directly after
            ' strMessage.
            Dim results() As Object = Me.Invoke("AuditDetailReport", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            ' For example, a reply of {table, "", 250} leaves strMessage empty, sets
            ' intTotalRecCount to 250 and returns the table.
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and message are plain inputs here. Both outputs come back only from
        ''' EndAuditDetailReport.
        ''' </summary>
        Public Function BeginAuditDetailReport(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal intTotalRecCount As Integer,ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditDetailReport", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef parameters are listed message first, then count, matching slots 1 and 2 of the
        ''' reply.
        ''' </summary>
        Public Function EndAuditDetailReport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub whose only output is strMessage. Any fault from the server is thrown by Invoke
        ''' rather than reported through the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Alerts_MarkAsRead", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Alerts_MarkAsRead(ByVal strAccessCode As String, ByVal intAlertID As Integer, ByVal lngUserID As Long, ByRef strMessage As String,ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends seven values in declared order, with lngUserID as a Long alongside the Integer
            ' alert id.
            Dim results() As Object = Me.Invoke("Alerts_MarkAsRead", New Object() {strAccessCode, intAlertID, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the message is the first reply slot, as in
            ' EndWaveLogisticsAssignToCMC.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

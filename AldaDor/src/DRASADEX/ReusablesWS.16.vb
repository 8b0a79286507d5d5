' Client-side SOAP proxy methods for a web service that closes tickets, saves, lists and deletes
' time entries, edits tickets, and returns email rules, audit summaries and reports, alert read
' marks and rule details. Each synchronous method packs its arguments into an object array in
' declaration order. It passes that array to Invoke with its own method name, and Invoke uses that
' method's SoapDocumentMethodAttribute to build a wrapped, literal request. The reply returns as
' an object array: for functions, slot 0 holds the return value, and the following slots hold the
' ByRef values in declaration order. Most operations also have a Begin/End pair that splits the
' same exchange across BeginInvoke and EndInvoke, and End must receive the IAsyncResult that its
' matching Begin returned.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Close", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveTickets_Close(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strComment As String, ByRef tickethistoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Invoke looks up this method by the string name to read its SOAP attribute, so the
            ' string must stay equal to the method name. The ByRef values are sent with their
            ' current contents. If the service faults, Invoke throws before the assignments below,
            ' and neither ByRef argument is changed.
            Dim results() As Object = Me.Invoke("WaveTickets_Close", New Object() {strAccessCode, ticketid, strComment, tickethistoryid, strMessage, strModuleName, strPageName, strUserName})
            ' This is a Sub, so the reply has no return slot and results(0) is the first ByRef
            ' parameter, tickethistoryid. CType turns a Nothing element into 0 for an Integer.
            tickethistoryid = CType(results(0),Integer)
            ' results(1) is the second ByRef parameter, because tickethistoryid is declared before
            ' strMessage.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginWaveTickets_Close(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strComment As String, ByVal tickethistoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The synchronous form's ByRef parameters are ByVal here, because their updated values
            ' only come back through EndWaveTickets_Close. Their current values are still sent.
            ' This method has no SOAP attribute, so BeginInvoke finds the metadata through the
            ' synchronous method named by the string.
            Return Me.BeginInvoke("WaveTickets_Close", New Object() {strAccessCode, ticketid, strComment, tickethistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndWaveTickets_Close(ByVal asyncResult As System.IAsyncResult, ByRef tickethistoryid As Integer, ByRef strMessage As String)
            ' EndInvoke waits for the reply if the call is still running and rethrows any fault
            ' from the service. The IAsyncResult must be the one BeginWaveTickets_Close returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout matches the synchronous form: with no return value, tickethistoryid
            ' sits in slot 0 and strMessage in slot 1.
            tickethistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_TimeSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_TimeSave(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal intTicketID As Integer, ByVal strWorkDate As String, ByVal lngUserRateID As Long, ByVal decActualHours As Decimal, ByVal decBillableHours As Decimal, ByVal strInvoiceNotes As String, ByVal strPrivateNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Thirteen arguments are sent by position. Invoke pairs array elements with the
            ' declared parameters in order, so reordering this array without reordering the
            ' signature would send values under the wrong request elements. strMessage travels in
            ' both directions.
            Dim results() As Object = Me.Invoke("WaveTickets_TimeSave", New Object() {strAccessCode, intTimeID, intTicketID, strWorkDate, lngUserRateID, decActualHours, decBillableHours, strInvoiceNotes, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName})
            ' results(0) is the Boolean return value and results(1) the only ByRef parameter. A
            ' reply of {True, message}, for example, sets strMessage and then returns True.
            strMessage = CType(results(1),String)
            ' CType turns a Nothing in slot 0 into False, so a missing result reads the same as a
            ' False result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginWaveTickets_TimeSave(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal intTicketID As Integer, ByVal strWorkDate As String, ByVal lngUserRateID As Long, ByVal decActualHours As Decimal, ByVal decBillableHours As Decimal, ByVal strInvoiceNotes As String, ByVal strPrivateNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array uses the same positional order as WaveTickets_TimeSave, and strMessage is
            ' sent by value with whatever the caller passes.
            Return Me.BeginInvoke("WaveTickets_TimeSave", New Object() {strAccessCode, intTimeID, intTicketID, strWorkDate, lngUserRateID, decActualHours, decBillableHours, strInvoiceNotes, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndWaveTickets_TimeSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' This must receive the IAsyncResult from BeginWaveTickets_TimeSave. EndInvoke blocks
            ' until the reply is complete and throws on a service fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply has the same layout as the synchronous call: the Boolean in slot 0 and
            ' strMessage in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_TimeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_TimeGridView(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The paging bounds intStartRec and intEndRec, the filter text and the sort column and
            ' direction are passed through unchanged; this proxy does no checking of their values.
            ' intTotalRecCount and strMessage go out with their current contents.
            Dim results() As Object = Me.Invoke("WaveTickets_TimeGridView", New Object() {strAccessCode, lngTicketID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The out values come after the returned DataTable. intTotalRecCount is declared
            ' before strMessage, so it takes slot 1 and strMessage takes slot 2.
            intTotalRecCount = CType(results(1),Integer)
            ' If these two indexes were swapped, CType would try to convert the message to Integer
            ' and the count to String.
            strMessage = CType(results(2),String)
            ' Casting slot 0 to DataTable is a reference conversion. A Nothing result returns
            ' Nothing, so callers must check before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginWaveTickets_TimeGridView(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage become ByVal here. Their updated values only arrive
            ' through EndWaveTickets_TimeGridView.
            Return Me.BeginInvoke("WaveTickets_TimeGridView", New Object() {strAccessCode, lngTicketID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndWaveTickets_TimeGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke needs the IAsyncResult from BeginWaveTickets_TimeGridView and blocks until
            ' the reply is complete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply has the same layout as the synchronous form: the table in slot 0, the
            ' total count in slot 1 and the message in slot 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' A Nothing table is passed back to the caller as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_TimeDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_TimeDelete(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Six arguments are sent. The only ByRef value, strMessage, sits third in the array
            ' because that is its declared position.
            Dim results() As Object = Me.Invoke("WaveTickets_TimeDelete", New Object() {strAccessCode, intTimeID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply holds the Boolean result in slot 0 and strMessage in slot 1.
            strMessage = CType(results(1),String)
            ' A Nothing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginWaveTickets_TimeDelete(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent by value here. Its returned text is read by
            ' EndWaveTickets_TimeDelete.
            Return Me.BeginInvoke("WaveTickets_TimeDelete", New Object() {strAccessCode, intTimeID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndWaveTickets_TimeDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' This must get the IAsyncResult from BeginWaveTickets_TimeDelete; a service fault is
            ' rethrown here, not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot order matches the synchronous form: the result in slot 0 and the message in
            ' slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_EditTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_EditTicket(ByVal strAccessCode As String, ByVal intTicketID As Integer, ByVal intCategoryID As Integer, ByVal intDevelopmentMethodID As Integer, ByVal strRequestByDate As String, ByVal intClientPriority As Integer, ByVal intTicketStatusID As Integer, ByVal intProjectID As Integer, ByVal intAssignedUserID As Integer, ByVal strEstimatedCompletionDate As String, ByVal intWavePriority As Integer, ByVal dblEstimatedHours As Decimal, ByVal strComments As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Seventeen arguments go out in declaration order. The two dates are plain strings, so
            ' any date format is whatever the caller builds. dblEstimatedHours is typed Decimal
            ' and is serialized as a decimal value.
            Dim results() As Object = Me.Invoke("WaveTickets_EditTicket", New Object() {strAccessCode, intTicketID, intCategoryID, intDevelopmentMethodID, strRequestByDate, intClientPriority, intTicketStatusID, intProjectID, intAssignedUserID, strEstimatedCompletionDate, intWavePriority, dblEstimatedHours, strComments, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the only ByRef parameter, so it takes slot 1 after the Boolean in slot
            ' 0.
            strMessage = CType(results(1),String)
            ' CType turns a Nothing result into False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginWaveTickets_EditTicket(ByVal strAccessCode As String, ByVal intTicketID As Integer, ByVal intCategoryID As Integer, ByVal intDevelopmentMethodID As Integer, ByVal strRequestByDate As String, ByVal intClientPriority As Integer, ByVal intTicketStatusID As Integer, ByVal intProjectID As Integer, ByVal intAssignedUserID As Integer, ByVal strEstimatedCompletionDate As String, ByVal intWavePriority As Integer, ByVal dblEstimatedHours As Decimal, ByVal strComments As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array keeps the synchronous order, with strMessage passed by value.
            Return Me.BeginInvoke("WaveTickets_EditTicket", New Object() {strAccessCode, intTicketID, intCategoryID, intDevelopmentMethodID, strRequestByDate, intClientPriority, intTicketStatusID, intProjectID, intAssignedUserID, strEstimatedCompletionDate, intWavePriority, dblEstimatedHours, strComments, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndWaveTickets_EditTicket(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' EndInvoke blocks on an unfinished call and rethrows faults. The IAsyncResult must
            ' come from BeginWaveTickets_EditTicket.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply has the same two-slot layout as WaveTickets_EditTicket.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_EmailRules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_EmailRules(ByVal strAccessCode As String, ByVal TicketID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' TicketID is a Long here, while some other ticket operations in this class take an
            ' Integer ticket ID. The array follows this method's own signature.
            Dim results() As Object = Me.Invoke("WaveTickets_EmailRules", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from slot 1, after the DataTable in slot 0.
            strMessage = CType(results(1),String)
            ' A Nothing table comes back as Nothing and is not replaced by an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginWaveTickets_EmailRules(ByVal strAccessCode As String, ByVal TicketID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent by value; the returned text arrives through
            ' EndWaveTickets_EmailRules.
            Return Me.BeginInvoke("WaveTickets_EmailRules", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndWaveTickets_EmailRules(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This needs the IAsyncResult from BeginWaveTickets_EmailRules.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout matches the synchronous call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSummaryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSummaryGridView(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' This signature declares strUserName before strPageName, the reverse of the
            ' WaveTickets methods, and the array keeps that declared order. Swapping them in the
            ' array alone would send each value under the other element.
            Dim results() As Object = Me.Invoke("AuditSummaryGridView", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName})
            ' Unlike the ticket time grid, this operation returns no total count, so the reply has
            ' only the table in slot 0 and the message in slot 1.
            strMessage = CType(results(1),String)
            ' A Nothing table is returned as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditSummaryGridView(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array has the same positional order as AuditSummaryGridView, including
            ' strUserName before strPageName.
            Return Me.BeginInvoke("AuditSummaryGridView", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditSummaryGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This must get the IAsyncResult from BeginAuditSummaryGridView.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is in slot 1 and the table in slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSummaryByReferenceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSummaryByReferenceGridView(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The parameter list is the same as AuditSummaryGridView's; only the operation name
            ' string and its SOAP action differ.
            Dim results() As Object = Me.Invoke("AuditSummaryByReferenceGridView", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName})
            ' The reply has the table in slot 0 and the message in slot 1, with no total count.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditSummaryByReferenceGridView(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strUserName precedes strPageName here as well, matching the synchronous signature.
            Return Me.BeginInvoke("AuditSummaryByReferenceGridView", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditSummaryByReferenceGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This needs the IAsyncResult from BeginAuditSummaryByReferenceGridView.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout is the same as in the synchronous call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSummaryBySKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditSummaryBySKU(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The parameters and order are the same as the other audit summary calls. The
            ' operation name string selects AuditSummaryBySKU.
            Dim results() As Object = Me.Invoke("AuditSummaryBySKU", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName})
            ' The message is in slot 1 and the table in slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditSummaryBySKU(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order matches AuditSummaryBySKU, with strUserName before strPageName.
            Return Me.BeginInvoke("AuditSummaryBySKU", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditSummaryBySKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This must receive the IAsyncResult from BeginAuditSummaryBySKU.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply has the same two-slot layout as the synchronous form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditDetailReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditDetailReport(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByRef intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' strMessage is declared before intTotalRecCount here, the reverse of
            ' WaveTickets_TimeGridView. Both are sent with their current values, followed by
            ' strModuleName, strUserName and strPageName.
            Dim results() As Object = Me.Invoke("AuditDetailReport", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName, strPageName})
            ' Because of that declared order, slot 1 is the message here, whereas in
            ' WaveTickets_TimeGridView slot 1 is the count.
            strMessage = CType(results(1),String)
            ' The count comes from slot 2. Copying index values from the time grid method would
            ' make CType convert the wrong objects.
            intTotalRecCount = CType(results(2),Integer)
            ' The table is in slot 0, and a Nothing table is returned unchanged.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditDetailReport(ByVal strAccessCode As String, ByVal auditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array keeps strMessage ahead of intTotalRecCount, matching AuditDetailReport.
            Return Me.BeginInvoke("AuditDetailReport", New Object() {strAccessCode, auditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditDetailReport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            ' This must receive the IAsyncResult from BeginAuditDetailReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The End signature also lists strMessage first, so slot 1 is the message and slot 2
            ' the count, as in the synchronous call.
            strMessage = CType(results(1),String)
            ' CType turns a Nothing count into 0.
            intTotalRecCount = CType(results(2),Integer)
            ' The table is in slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Alerts_MarkAsRead", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Alerts_MarkAsRead(ByVal strAccessCode As String, ByVal intAlertID As Integer, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' This is a Sub, so the reply has no return slot. lngUserID is a Long while intAlertID
            ' is an Integer.
            Dim results() As Object = Me.Invoke("Alerts_MarkAsRead", New Object() {strAccessCode, intAlertID, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the only ByRef parameter and therefore takes slot 0. A Nothing element
            ' leaves strMessage as Nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAlerts_MarkAsRead(ByVal strAccessCode As String, ByVal intAlertID As Integer, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent by value; the reply text is read by EndAlerts_MarkAsRead.
            Return Me.BeginInvoke("Alerts_MarkAsRead", New Object() {strAccessCode, intAlertID, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAlerts_MarkAsRead(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke needs the IAsyncResult from BeginAlerts_MarkAsRead and rethrows any
            ' service fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout matches the synchronous Sub: the message is in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RuleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RuleDetail(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The last parameter is spelled strUsername; the array keeps declaration order, with
            ' it last.
            Dim results() As Object = Me.Invoke("RuleDetail", New Object() {strAccessCode, lngRuleID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is in slot 1, after the DataTable in slot 0.
            strMessage = CType(results(1),String)
            ' A Nothing table is returned as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRuleDetail(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order matches RuleDetail, with strMessage sent by value.
            Return Me.BeginInvoke("RuleDetail", New Object() {strAccessCode, lngRuleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRuleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This must receive the IAsyncResult from BeginRuleDetail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply has the same layout as the synchronous form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_ModuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Rules_ModuleGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The arguments follow the grid pattern of WaveTickets_TimeGridView: paging bounds,
            ' filter, sort column and direction, then the ByRef count and message.
            Dim results() As Object = Me.Invoke("Rules_ModuleGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRec is declared before strMessage, so it takes slot 1.
            intTotalRec = CType(results(1),Integer)
            ' The message is in slot 2.
            strMessage = CType(results(2),String)
            ' The table is in slot 0, and a Nothing table is returned as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

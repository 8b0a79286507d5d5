' Wraps remote SOAP operations for inventory audit, grid and list lookups, tickets, location
' relationships and a system log. Each operation has a blocking call and a Begin/End pair for
' asynchronous use. A blocking method packs its arguments into an object array in the server's
' parameter order, sends it through the inherited Invoke and unpacks the reply array. In that
' reply, slot 0 holds the return value and later slots hold ByRef values in declaration order;
' Subs start their ByRef values at slot 0. A Begin method sends the same array via BeginInvoke and
' returns a handle, which the matching End method needs to wait for and unpack the reply in the
' same way.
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
        ''' Finishes an asynchronous InventoryAudit request started with BeginInvoke on this same
        ''' client. The asyncResult must be the handle that call returned.
        ''' </summary>
        Public Function EndInventoryAudit(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' EndInvoke blocks until the reply arrives if it has not already. It also rethrows any
            ' SOAP fault or transport error raised during the call, so the unpacking below only
            ' runs after a successful exchange.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Boolean result takes slot 0, so the single ByRef message comes back at index 1.
            ' A Nothing message stays Nothing through CType.
            strMessage = CType(results(1),String)
            ' By VB conversion rules a Nothing in slot 0 becomes False, so a missing result cannot
            ' be told apart from a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryAudit_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryAudit_WithLog(ByVal LostRTIS As String, ByVal SKUID As Integer, ByVal LocationID As Integer, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            ' objSystemAuditModel travels both ways: its current contents are serialized into the
            ' request, and the server's copy replaces the caller's variable afterward. Any other
            ' variable still pointing at the object passed in keeps the pre-call state, because
            ' the reply is a newly deserialized instance.
            Dim results() As Object = Me.Invoke("InventoryAudit_WithLog", New Object() {LostRTIS, SKUID, LocationID, objSystemAuditModel})
            ' Index 1 is the first ByRef slot after the Boolean result at index 0. The model is
            ' assigned before the return, so the caller's variable is updated whether the result
            ' is True or False.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginInventoryAudit_WithLog(ByVal LostRTIS As String, ByVal SKUID As Integer, ByVal LocationID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Here the model is ByVal because nothing comes back until EndInventoryAudit_WithLog.
            ' The server's updated model can only be obtained by passing the returned IAsyncResult
            ' there.
            Return Me.BeginInvoke("InventoryAudit_WithLog", New Object() {LostRTIS, SKUID, LocationID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndInventoryAudit_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            ' If the call failed, EndInvoke throws here and the caller's model variable is left
            ' untouched.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot layout as the blocking call: the result is at 0 and the updated model at
            ' 1.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGridViews", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGridViews(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Values are matched to the server's parameters by position in this array, not by
            ' name, so the order must follow the method signature exactly. strMessage is ByRef,
            ' yet its incoming value is still sent along with the other arguments before the reply
            ' overwrites it.
            Dim results() As Object = Me.Invoke("GetGridViews", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' With a DataTable result at index 0 and strMessage as the only ByRef parameter, the
            ' message comes back at index 1.
            strMessage = CType(results(1),String)
            ' The table is deserialized from the reply, so edits a caller makes to it stay local
            ' and reach the server only through a separate call.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetGridViews(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin variants take strMessage ByVal because the value is only sent. The server's
            ' message text has to be collected through EndGetGridViews.
            Return Me.BeginInvoke("GetGridViews", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetGridViews(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks on the handle from BeginGetGridViews and rethrows any error from the call
            ' before any ByRef value is assigned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot layout matches GetGridViews: table at 0, message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleAnalysisCycleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleAnalysisCycleDetail(ByVal strAccessCode As String, ByVal lngCycleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The reply is a DataSet rather than a DataTable, so it can carry several tables in
            ' one response. The slot layout is otherwise the same, with lngCycleID sent second as
            ' a Long.
            Dim results() As Object = Me.Invoke("CycleAnalysisCycleDetail", New Object() {strAccessCode, lngCycleID, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the only ByRef parameter, so it sits at index 1 right after the
            ' DataSet.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginCycleAnalysisCycleDetail(ByVal strAccessCode As String, ByVal lngCycleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same six values as CycleAnalysisCycleDetail. The message sent here is
            ' input only, and the reply is read through EndCycleAnalysisCycleDetail.
            Return Me.BeginInvoke("CycleAnalysisCycleDetail", New Object() {strAccessCode, lngCycleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCycleAnalysisCycleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call; the message is assigned only if EndInvoke returns
            ' without throwing.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResourceFileList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResourceFileList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The string passed to Invoke must name a method of this class that carries the SOAP
            ' attribute, because the action and namespaces are read from that attribute. A
            ' mismatched name fails before anything is sent.
            Dim results() As Object = Me.Invoke("ResourceFileList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Five-argument list shape shared with GetGridViews: table at 0, message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginResourceFileList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Arguments are in the same order as ResourceFileList; the result is read through
            ' EndResourceFileList.
            Return Me.BeginInvoke("ResourceFileList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndResourceFileList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message text returned by the server replaces the caller's variable here.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApplicationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketApplicationList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same five-argument shape as GetGridViews; only the operation name differs.
            Dim results() As Object = Me.Invoke("TicketApplicationList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message comes back at index 1 because a DataTable result occupies index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTicketApplicationList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The handle returned here has to be passed to EndTicketApplicationList to get the
            ' table.
            Return Me.BeginInvoke("TicketApplicationList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTicketApplicationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout mirrors the blocking call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSeverityList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketSeverityList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same five-argument shape as the other list calls; the server decides the table's
            ' columns.
            Dim results() As Object = Me.Invoke("TicketSeverityList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The result is at 0 and the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTicketSeverityList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent as input only; the reply's message is available through
            ' EndTicketSeverityList.
            Return Me.BeginInvoke("TicketSeverityList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTicketSeverityList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is assigned only after EndInvoke returns successfully.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal SystemFilterValues As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal strTicketType As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fifteen arguments in declared order. intTotalRecCount and strMessage are ByRef, so
            ' their current values are sent too before the reply replaces them.
            Dim results() As Object = Me.Invoke("TicketGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, SystemFilterValues, sortcolumn, sortdir, lngPreferredLocationID, strTicketType, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef parameters follow the result in declaration order: the count at 1 and the
            ' message at 2. For example, a reply holding a 25-row table, the count 120 and a
            ' message sets intTotalRecCount to 120. A caller showing 25 rows per page could then
            ' derive 5 pages.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned last, after both ByRef values have been written back to the
            ' caller.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTicketGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal SystemFilterValues As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal strTicketType As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The count and message are ByVal here and are only sent. The server's total becomes
            ' available only through EndTicketGridView.
            Return Me.BeginInvoke("TicketGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, SystemFilterValues, sortcolumn, sortdir, lngPreferredLocationID, strTicketType, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTicketGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same positions as TicketGridView. Reading the count from index 2 instead would try
            ' to convert the message text to Integer.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2 because two values precede it: the table and the count.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketCategoriesWaveList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketCategoriesWaveList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same five-argument shape as the other list lookups.
            Dim results() As Object = Me.Invoke("TicketCategoriesWaveList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1, after the DataTable result.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTicketCategoriesWaveList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The reply for this request is read through EndTicketCategoriesWaveList.
            Return Me.BeginInvoke("TicketCategoriesWaveList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTicketCategoriesWaveList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout is identical to the blocking call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketBrowserList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketBrowserList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same five-argument shape as the other list lookups.
            Dim results() As Object = Me.Invoke("TicketBrowserList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1, after the DataTable result.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTicketBrowserList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The handle returned here is needed by EndTicketBrowserList.
            Return Me.BeginInvoke("TicketBrowserList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTicketBrowserList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is assigned only once EndInvoke completes without an exception.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRelationshipGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filter_OriginLocation As String, ByVal filter_DestinationLocation As String, ByVal filter_Action As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Uses the same paging layout as TicketGridView but with three filter strings and no
            ' ticket type. The array still holds fifteen entries, with the count and message at
            ' positions eleven and twelve.
            Dim results() As Object = Me.Invoke("LocationRelationshipGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filter_OriginLocation, filter_DestinationLocation, filter_Action, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count returns at index 1 and the message at index 2, just as in TicketGridView.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The returned table holds whatever rows the server selected for the requested range.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationRelationshipGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filter_OriginLocation As String, ByVal filter_DestinationLocation As String, ByVal filter_Action As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The count and message are ByVal and only sent; the server's total comes back through
            ' EndLocationRelationshipGridView.
            Return Me.BeginInvoke("LocationRelationshipGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filter_OriginLocation, filter_DestinationLocation, filter_Action, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationRelationshipGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same two-slot ByRef layout as the blocking call.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRelationshipDetail(ByVal strAccessCode As String, ByVal intLocationRelationshipID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' No page name is passed here, so the array has five entries and the user name follows
            ' the module name directly. The ID is sent as a Long.
            Dim results() As Object = Me.Invoke("LocationRelationshipDetail", New Object() {strAccessCode, intLocationRelationshipID, strMessage, strModuleName, strUserName})
            ' strMessage is the only ByRef parameter, so it is at index 1 after the DataTable.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationRelationshipDetail(ByVal strAccessCode As String, ByVal intLocationRelationshipID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same five values; the detail table is read through
            ' EndLocationRelationshipDetail.
            Return Me.BeginInvoke("LocationRelationshipDetail", New Object() {strAccessCode, intLocationRelationshipID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationRelationshipDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout matches the blocking detail call: table at 0, message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationRelationshipSave(ByVal strAccessCode As String, ByVal lngLocationRelationshipID As Long, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal lngLocationRelationshipActionID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Nine arguments. The four Long IDs go in the order record, origin, destination,
            ' action, and then come the message and the context strings.
            Dim results() As Object = Me.Invoke("LocationRelationshipSave", New Object() {strAccessCode, lngLocationRelationshipID, lngOriginLocationID, lngDestinationLocationID, lngLocationRelationshipActionID, strMessage, strModuleName, strPageName, strUserName})
            ' This is a Sub with no return value, so the reply array has no result slot.
            ' strMessage, the only ByRef parameter, therefore arrives at index 0 rather than 1.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLocationRelationshipSave(ByVal strAccessCode As String, ByVal lngLocationRelationshipID As Long, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal lngLocationRelationshipActionID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The save is only sent here. Its outcome message is read by passing the handle to
            ' EndLocationRelationshipSave.
            Return Me.BeginInvoke("LocationRelationshipSave", New Object() {strAccessCode, lngLocationRelationshipID, lngOriginLocationID, lngDestinationLocationID, lngLocationRelationshipActionID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationRelationshipSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any failure from the save before the message is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' There is no result slot for a Sub, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationRelationshipDelete(ByVal strAccessCode As String, ByVal intLocationRelationshipID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' This call takes the relationship ID as an Integer while Detail and Save use Long.
            ' IDs above 2,147,483,647 cannot be passed, and narrowing one with CInt throws
            ' OverflowException.
            Dim results() As Object = Me.Invoke("LocationRelationshipDelete", New Object() {strAccessCode, intLocationRelationshipID, strMessage, strModuleName, strPageName, strUserName})
            ' As with Save, the lack of a return value puts the message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLocationRelationshipDelete(ByVal strAccessCode As String, ByVal intLocationRelationshipID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The delete is only sent here. The resulting message is read through
            ' EndLocationRelationshipDelete.
            Return Me.BeginInvoke("LocationRelationshipDelete", New Object() {strAccessCode, intLocationRelationshipID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationRelationshipDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0 because this operation returns no value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SystemLogGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemLogGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' SystemFilterValues comes before filterDynamic here, the reverse of TicketGridView,
            ' and there is no preferred location. A caller reusing TicketGridView's argument order
            ' would send each filter string to the other server parameter. The array holds
            ' thirteen entries.
            Dim results() As Object = Me.Invoke("SystemLogGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' The count comes back at index 1 and the message at index 2, after the DataTable at
            ' 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned after both ByRef values have been written back.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSystemLogGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The count and message are only sent here; the server's values are read through
            ' EndSystemLogGridView.
            Return Me.BeginInvoke("SystemLogGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSystemLogGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: count at 1 and message at 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The DataTable is always at index 0 in the reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

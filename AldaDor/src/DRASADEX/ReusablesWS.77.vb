' Calls a SOAP web service over HTTP and offers each remote operation in three forms: a blocking
' call, a Begin method that starts the request and returns an IAsyncResult, and an End method that
' finishes it. Each wrapper passes the inherited Invoke or BeginInvoke the operation name and an
' Object array holding the arguments in the exact order of its parameter list, and gets the
' response back as an Object array. For a Function, slot 0 holds the returned table or data set
' and later slots hold the new values of the ByRef parameters in declaration order; for a Sub, the
' ByRef values start at slot 0. Each End method must get the IAsyncResult from its own Begin
' method, because it reads the results by the same slot positions.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute fixes the SOAP action and the request and response namespaces, and sends
        ''' the parameters as literal XML wrapped in one element named after the operation. Changing
        ''' any of these makes the request stop matching the messages the service accepts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TransactionGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransactionGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The string given to Invoke must equal this method's own name, because the base class
            ' finds the attribute and parameter list by looking up that method. The array must
            ' follow the parameter list, so reordering parameters without reordering the array
            ' sends values under the wrong element names. intTotalRecCount and strMessage are sent
            ' with their current values because ByRef parameters travel both ways.
            Dim results() As Object = Me.Invoke("TransactionGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The table takes slot 0, so the two ByRef outputs sit one place later than their
            ' order among the ByRef parameters: the count is in slot 1 and the message in slot 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' CType raises an InvalidCastException if slot 0 holds anything other than a
            ' DataTable; a Nothing in that slot comes back to the caller as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef parameters of the blocking form are ByVal here because only their outgoing
        ''' values can be sent when the request starts; the updated values are read later through
        ''' EndTransactionGridView. callback runs when the response arrives, and asyncState is
        ''' available on the returned IAsyncResult.
        ''' </summary>
        Public Function BeginTransactionGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same sixteen values in the same order as the blocking call, so both forms
            ' must change together.
            Return Me.BeginInvoke("TransactionGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits if the request has not finished and rethrows any error the call raised,
        ''' so failures of the asynchronous call show up here, not in the Begin method.
        ''' </summary>
        Public Function EndTransactionGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same layout as the blocking call: table in slot 0, total record count in
            ' slot 1, message in slot 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same shape as TransactionGridView without the status filter, so every argument
        ''' after intEndRec sits one place earlier in the request array. The two operations cannot
        ''' share an argument array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TransactionReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransactionReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The fifteen values go out in declaration order. intTotalRecCount and strMessage are
            ' the eleventh and twelfth entries and are the only values read back.
            Dim results() As Object = Me.Invoke("TransactionReport", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The output slots do not depend on where the values sat in the request: the count is
            ' still slot 1 and the message slot 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin form takes the two ByRef parameters as ByVal; their returned values come only
        ''' from EndTransactionReport.
        ''' </summary>
        Public Function BeginTransactionReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TransactionReport", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must get the IAsyncResult from BeginTransactionReport. A result from another Begin
        ''' method would be decoded with this method's slot positions and casts.
        ''' </summary>
        Public Function EndTransactionReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Belongs to a group of lookups with the same five arguments (access code, message,
        ''' module, page and user name) that each return one DataTable. strMessage is the only ByRef
        ''' parameter, so it comes back in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TransactionsDuration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransactionsDuration(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is second in the request and comes back in slot 1. That match is a
            ' coincidence: outputs are placed by their order among the ByRef parameters, after the
            ' return value, not by their place among the inputs.
            Dim results() As Object = Me.Invoke("TransactionsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here; its outgoing value is sent, and the reply is read in
        ''' EndTransactionsDuration.
        ''' </summary>
        Public Function BeginTransactionsDuration(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TransactionsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 1 and the table from slot 0, as the blocking form does.
        ''' </summary>
        Public Function EndTransactionsDuration(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as TransactionsDuration; only the operation name and SOAP action differ. A
        ''' copy made for a new lookup must change both the attribute and the Invoke string, or it
        ''' calls the wrong operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivityDuration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivityDuration(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The five values are sent in declaration order, and the message comes back in slot 1.
            Dim results() As Object = Me.Invoke("ActivityDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin form sends the current message value; the updated message is available only
        ''' through EndActivityDuration.
        ''' </summary>
        Public Function BeginActivityDuration(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ActivityDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with BeginActivityDuration.
        ''' </summary>
        Public Function EndActivityDuration(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Another five-argument lookup returning one DataTable and the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersDuration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersDuration(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name here, the method name and the attribute's action must all name
            ' OrdersDuration for Invoke to find the method metadata and the service to route the
            ' call.
            Dim results() As Object = Me.Invoke("OrdersDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The callback and asyncState are passed through unchanged to BeginInvoke.
        ''' </summary>
        Public Function BeginOrdersDuration(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrdersDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Message in slot 1 and table in slot 0.
        ''' </summary>
        Public Function EndOrdersDuration(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Five-argument lookup returning one DataTable; LoopsList_WithLog below calls a separate
        ''' operation of the service with a different parameter shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Arguments go out in declaration order; the message comes back in slot 1.
            Dim results() As Object = Me.Invoke("LoopsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin form for LoopsList; strMessage is ByVal because only its outgoing value can be
        ''' sent at this point.
        ''' </summary>
        Public Function BeginLoopsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with BeginLoopsList.
        ''' </summary>
        Public Function EndLoopsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the whole request as one SystemAuditModel instead of separate strings, and sends
        ''' it ByRef so the updated model comes back with the table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopsList_WithLog(ByRef objSystemAuditModel As AldaDor.DRASADEX.SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LoopsList_WithLog", New Object() {objSystemAuditModel})
            ' The caller's variable is replaced by the model read from the response. That is a
            ' different object from the one passed in, so other references to the original
            ' instance do not see the values the service returned.
            objSystemAuditModel = CType(results(1),AldaDor.DRASADEX.SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The model is passed ByVal here and serialized when the request starts; changes made to
        ''' it after this call are not sent.
        ''' </summary>
        Public Function BeginLoopsList_WithLog(ByVal objSystemAuditModel As AldaDor.DRASADEX.SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's model with the one from slot 1, as the blocking form does.
        ''' </summary>
        Public Function EndLoopsList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As AldaDor.DRASADEX.SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),AldaDor.DRASADEX.SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A paged, sorted grid query like TransactionGridView, but with no date range, duration or
        ''' preferred location. The total count and message still come back in slots 1 and 2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The twelve values go out in declaration order, with intTotalRecCount eighth and
            ' strMessage ninth.
            Dim results() As Object = Me.Invoke("LoopGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both ByRef outputs of the blocking form are ByVal here; their returned values come from
        ''' EndLoopGridView.
        ''' </summary>
        Public Function BeginLoopGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with BeginLoopGridView; the count is in slot 1 and the message in slot 2.
        ''' </summary>
        Public Function EndLoopGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Five-argument lookup returning one DataTable and the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsActivities", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopsActivities(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The message comes back in slot 1, after the table in slot 0.
            Dim results() As Object = Me.Invoke("LoopsActivities", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request without waiting for it.
        ''' </summary>
        Public Function BeginLoopsActivities(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsActivities", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with BeginLoopsActivities.
        ''' </summary>
        Public Function EndLoopsActivities(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Five-argument lookup returning one DataTable and the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsStatuses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopsStatuses(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same layout as the other lookups: table in slot 0, message in slot 1.
            Dim results() As Object = Me.Invoke("LoopsStatuses", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request asynchronously.
        ''' </summary>
        Public Function BeginLoopsStatuses(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsStatuses", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with BeginLoopsStatuses.
        ''' </summary>
        Public Function EndLoopsStatuses(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the other lookups, this returns a DataSet, so one LoopId can yield several
        ''' tables. The slot 0 cast is to DataSet and would fail if the response held a lone
        ''' DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopDetail(ByVal strAccessCode As String, ByVal LoopId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' LoopId goes second, between the access code and the message, so the message is the
            ' third request value but still comes back in slot 1.
            Dim results() As Object = Me.Invoke("LoopDetail", New Object() {strAccessCode, LoopId, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' LoopId is sent when the request starts; the message reply is read in EndLoopDetail.
        ''' </summary>
        Public Function BeginLoopDetail(ByVal strAccessCode As String, ByVal LoopId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopDetail", New Object() {strAccessCode, LoopId, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts slot 0 to DataSet, as the blocking form does. Code that expects a DataTable must
        ''' pick a table from the set.
        ''' </summary>
        Public Function EndLoopDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' A Sub has no return value, so the results array has no slot for one. lngLoopID, the
        ''' first ByRef parameter, comes back in slot 0 and strMessage in slot 1. lngLoopID is
        ''' declared Integer, so its cast expects an Integer in the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopSave(ByVal strAccessCode As String, ByRef lngLoopID As Integer, ByVal strLoopName As String, ByVal lngLoopTypeID As Long, ByVal bolIsActive As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            Dim results() As Object = Me.Invoke("LoopSave", New Object() {strAccessCode, lngLoopID, strLoopName, lngLoopTypeID, bolIsActive, strUserName, strMessage, strModuleName, strPageName})
            ' Overwrites the caller's loop ID with the value the service returns, so the variable
            ' passed in holds the service's ID after the call.
            lngLoopID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The loop ID is sent ByVal here; the ID returned by the service is read only in
        ''' EndLoopSave.
        ''' </summary>
        Public Function BeginLoopSave(ByVal strAccessCode As String, ByVal lngLoopID As Integer, ByVal strLoopName As String, ByVal lngLoopTypeID As Long, ByVal bolIsActive As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopSave", New Object() {strAccessCode, lngLoopID, strLoopName, lngLoopTypeID, bolIsActive, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the Sub offsets: ID in slot 0 and message in slot 1. Reading them with a Function
        ''' wrapper's offsets would shift each value into the wrong variable.
        ''' </summary>
        Public Sub EndLoopSave(ByVal asyncResult As System.IAsyncResult, ByRef lngLoopID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngLoopID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' A Sub whose only ByRef parameter is strMessage, so the message is in slot 0. UserName
        ''' and strUserName are separate parameters sent as separate elements, the twelfth and
        ''' sixteenth values. The hour fields are Double and the day fields Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopsLocationSave(ByVal strAccessCode As String, ByVal LoopID As Long, ByVal LocationId As Integer, ByVal locationcategoryid As Long, ByVal DaysInTransit As Integer, ByVal HoursInTransit As Double, ByVal DaysOnHand As Integer, ByVal HoursOnHand As Double, ByVal LoopLocationId As Integer, ByVal Activity As String, ByVal Status As String, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sixteen values go out in declaration order; LoopLocationId is ninth, after the four
            ' day and hour values.
            Dim results() As Object = Me.Invoke("LoopsLocationSave", New Object() {strAccessCode, LoopID, LocationId, locationcategoryid, DaysInTransit, HoursInTransit, DaysOnHand, HoursOnHand, LoopLocationId, Activity, Status, UserName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the same sixteen values asynchronously, with strMessage as ByVal.
        ''' </summary>
        Public Function BeginLoopsLocationSave(ByVal strAccessCode As String, ByVal LoopID As Long, ByVal LocationId As Integer, ByVal locationcategoryid As Long, ByVal DaysInTransit As Integer, ByVal HoursInTransit As Double, ByVal DaysOnHand As Integer, ByVal HoursOnHand As Double, ByVal LoopLocationId As Integer, ByVal Activity As String, ByVal Status As String, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsLocationSave", New Object() {strAccessCode, LoopID, LocationId, locationcategoryid, DaysInTransit, HoursInTransit, DaysOnHand, HoursOnHand, LoopLocationId, Activity, Status, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' No return value, so the message is in slot 0 here too.
        ''' </summary>
        Public Sub EndLoopsLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A Sub with strMessage as its only ByRef parameter, read from slot 0. LoopID is Long
        ''' while both NonLinear IDs are Integer, and UserName and strUserName are sent as separate
        ''' elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopSaveConcurrent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopSaveConcurrent(ByVal strAccessCode As String, ByVal NonLinearLocationId As Integer, ByVal LoopID As Long, ByVal NonLinearLoopId As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Nine values go out in declaration order; the message is sixth.
            Dim results() As Object = Me.Invoke("LoopSaveConcurrent", New Object() {strAccessCode, NonLinearLocationId, LoopID, NonLinearLoopId, UserName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the same request asynchronously; the message reply comes from
        ''' EndLoopSaveConcurrent.
        ''' </summary>
        Public Function BeginLoopSaveConcurrent(ByVal strAccessCode As String, ByVal NonLinearLocationId As Integer, ByVal LoopID As Long, ByVal NonLinearLoopId As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopSaveConcurrent", New Object() {strAccessCode, NonLinearLocationId, LoopID, NonLinearLoopId, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with BeginLoopSaveConcurrent; the message is in slot 0 because the operation
        ''' returns nothing else.
        ''' </summary>
        Public Sub EndLoopSaveConcurrent(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

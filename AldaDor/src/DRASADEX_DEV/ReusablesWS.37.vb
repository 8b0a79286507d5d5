' Client-side SOAP proxy methods for a remote web service, added to the ReusablesWS class through
' a partial declaration whose base SoapHttpClientProtocol supplies the URL, transport and XML
' serialization. Each remote operation appears as a synchronous method plus a Begin/End pair. The
' synchronous method calls Invoke and unpacks the reply at once, while Begin starts the same
' request with BeginInvoke and the matching End, given the returned IAsyncResult, calls EndInvoke
' and unpacks it. Replies come back as an object array whose slot 0 holds the return value, if
' any, followed by the ByRef values in declaration order.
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
        ''' The SOAP action and the request and response namespaces must match the service's own
        ''' description. The Wrapped style puts the parameters inside one element named after the
        ''' operation, and Literal use serializes them as plain XML. Invoke finds this attribute by
        ''' the method name string it is given, so the Begin/End pair below depends on this method
        ''' keeping that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTITransactionCycleView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTITransactionCycleView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal rtiid As Integer, ByVal startdate As Date, ByVal enddate As Date, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order has to match this method's parameter list exactly, because Invoke
            ' serializes values by position. The current values of the ByRef intTotalRecCount and
            ' strMessage are sent too, so they reach the server as inputs before being overwritten
            ' from the reply. Dates are written as XML date-time values.
            Dim results() As Object = Me.Invoke("RTITransactionCycleView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, rtiid, startdate, enddate, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply slots are: 0 the DataTable, 1 the record total, 2 the message, which follows
            ' the order of the ByRef parameters. If the reply leaves slot 1 empty, CType of
            ' Nothing to Integer yields 0 rather than failing.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is cast after the out values are copied, so the caller sees
            ' intTotalRecCount and strMessage filled even when the returned table is Nothing. An
            ' exception from Invoke, such as a SOAP fault, leaves both ByRef arguments as they
            ' were.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking and returns the handle that
        ''' EndRTITransactionCycleView needs. callback runs when the reply arrives, and asyncState
        ''' is handed back on the IAsyncResult. intTotalRecCount and strMessage are ByVal here
        ''' because they are only sent; their returned values are read by the End method.
        ''' </summary>
        Public Function BeginRTITransactionCycleView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal rtiid As Integer, ByVal startdate As Date, ByVal enddate As Date, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name passed here selects the attribute and parameter layout of the
            ' synchronous RTITransactionCycleView, so both must keep the same name and argument
            ' order.
            Return Me.BeginInvoke("RTITransactionCycleView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, rtiid, startdate, enddate, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once with the IAsyncResult from BeginRTITransactionCycleView. EndInvoke waits
        ''' if the reply is still pending and rethrows any failure of the request here rather than
        ''' in the callback.
        ''' </summary>
        Public Function EndRTITransactionCycleView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The array has the same layout as the synchronous reply: table, record total,
            ' message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same wrapped, literal binding as the other operations. The action name must stay equal
        ''' to this method's name for the Begin/End pair to resolve it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TransactionCycleDetailView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransactionCycleDetailView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal skucycleid As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' skucycleid sits between sortdir and the ByRef values, as in the declaration. Moving
            ' it in the array without moving it in the signature would serialize values under the
            ' wrong element names or fail on a type mismatch.
            Dim results() As Object = Me.Invoke("TransactionCycleDetailView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, skucycleid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of TransactionCycleDetailView. The returned IAsyncResult goes to
        ''' EndTransactionCycleDetailView, which reads back the total and message.
        ''' </summary>
        Public Function BeginTransactionCycleDetailView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal skucycleid As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TransactionCycleDetailView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, skucycleid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the completed call: slot 1 becomes intTotalRecCount, slot 2 becomes strMessage,
        ''' and the DataTable from slot 0 is the result.
        ''' </summary>
        Public Function EndTransactionCycleDetailView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Here a status filter ID comes before the dynamic filter text, so the argument order
        ''' differs from the transaction views even though the paging and sort parameters are the
        ''' same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' For example, a call with intStartRec 1 and intEndRec 25 sends those integers in
            ' slots 1 and 2 of this array and intStatusFilterID in slot 3. The reply's slot 1 then
            ' carries the total the server reports.
            Dim results() As Object = Me.Invoke("ClientSetupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Values passed for intTotalRecCount and strMessage only go out in the request;
        ''' EndClientSetupGridView returns the server's values.
        ''' </summary>
        Public Function BeginClientSetupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ClientSetupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same three-slot unpacking as the synchronous ClientSetupGridView, applied to the
        ''' finished asynchronous call.
        ''' </summary>
        Public Function EndClientSetupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Detail lookup with no paging. The reply carries only the table and the message, so the
        ''' slot layout shrinks to two entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupDetail(ByVal strAccessCode As String, ByVal lngClientSetupID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' lngClientSetupID is a Long and goes out as a 64-bit XML integer. strMessage, though
            ' ByRef, is still placed in the request at its declared position.
            Dim results() As Object = Me.Invoke("ClientSetupDetail", New Object() {strAccessCode, lngClientSetupID, strMessage, strModuleName, strPageName, strUsername})
            ' With no record total, the message is in slot 1 rather than slot 2. Reading slot 2 as
            ' the grid methods do would be out of range.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begins ClientSetupDetail asynchronously; only EndClientSetupDetail can retrieve the
        ''' table and message.
        ''' </summary>
        Public Function BeginClientSetupDetail(ByVal strAccessCode As String, ByVal lngClientSetupID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ClientSetupDetail", New Object() {strAccessCode, lngClientSetupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes only the message as a ByRef output, matching the two-slot reply of this operation.
        ''' </summary>
        Public Function EndClientSetupDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same grid parameters as ClientSetupGridView, plus intClientSetupID placed after the
        ''' status filter. That value is declared Long, so it is serialized as a 64-bit integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupUserGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupUserGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen values in declaration order; the ByRef total and message are the ninth and
            ' tenth and are sent with their current contents.
            Dim results() As Object = Me.Invoke("ClientSetupUserGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start; the callback and asyncState are passed to BeginInvoke and are not
        ''' part of the SOAP message.
        ''' </summary>
        Public Function BeginClientSetupUserGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ClientSetupUserGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 1 is the total and slot 2 the message, as in every paged grid operation here.
        ''' </summary>
        Public Function EndClientSetupUserGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares ClientSetupUserGridView's exact parameter list; only the operation name differs,
        ''' so that name alone decides which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupWaveTicketGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupWaveTicketGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The name string given to Invoke must match this method's name. Otherwise the proxy
            ' would use another method's attribute and parameter layout.
            Dim results() As Object = Me.Invoke("ClientSetupWaveTicketGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ClientSetupWaveTicketGridView with the same thirteen request
        ''' values.
        ''' </summary>
        Public Function BeginClientSetupWaveTicketGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ClientSetupWaveTicketGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table and copies the total and message back through the ByRef arguments once
        ''' the reply is complete.
        ''' </summary>
        Public Function EndClientSetupWaveTicketGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Also shares the client-setup grid parameter list; its action name is what routes the
        ''' request to a different server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupModuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupModuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same positional rule: intStatusFilterID is in slot 3 and intClientSetupID in slot 4,
            ' and swapping them would send each under the other's element name.
            Dim results() As Object = Me.Invoke("ClientSetupModuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin half of ClientSetupModuleGridView; pair it with EndClientSetupModuleGridView on
        ''' the returned handle.
        ''' </summary>
        Public Function BeginClientSetupModuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ClientSetupModuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks table, total and message from the three reply slots.
        ''' </summary>
        Public Function EndClientSetupModuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no paging, sort or key arguments: only the access code and the three
        ''' caller-identifying strings, with the message returned by reference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupInfrastructure", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupInfrastructure(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five request values; the message is the second, sent with whatever the caller's
            ' variable holds.
            Dim results() As Object = Me.Invoke("ClientSetupInfrastructure", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' No record total is returned, so the message is in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start; the strMessage passed here is only sent, not updated.
        ''' </summary>
        Public Function BeginClientSetupInfrastructure(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ClientSetupInfrastructure", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Two-slot reply: table in 0, message in 1.
        ''' </summary>
        Public Function EndClientSetupInfrastructure(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged lookup keyed by locationid, which is an Integer here. The MRPDemandChart operation
        ''' below takes its location as a Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationSKU(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal locationid As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' locationid is the seventh value, right after the sort direction, followed by the
            ' ByRef total and message.
            Dim results() As Object = Me.Invoke("LocationSKU", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, locationid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin half of LocationSKU; the result and out values come from EndLocationSKU.
        ''' </summary>
        Public Function BeginLocationSKU(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal locationid As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationSKU", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, locationid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same three-slot unpacking as the other paged operations.
        ''' </summary>
        Public Function EndLocationSKU(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unpaged query keyed by two Long values, intSKUID and intLocationID, both serialized as
        ''' 64-bit integers. Like the detail calls, it returns only a table and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPDemandChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MRPDemandChart(ByVal strAccessCode As String, ByVal intSKUID As Long, ByVal intLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The SKU and location keys follow the access code in that order; swapping them in the
            ' array would exchange them on the wire without any error.
            Dim results() As Object = Me.Invoke("MRPDemandChart", New Object() {strAccessCode, intSKUID, intLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Message in slot 1, because no record total is part of this reply.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts MRPDemandChart asynchronously; EndMRPDemandChart returns the table.
        ''' </summary>
        Public Function BeginMRPDemandChart(ByVal strAccessCode As String, ByVal intSKUID As Long, ByVal intLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPDemandChart", New Object() {strAccessCode, intSKUID, intLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Two-slot reply, unpacked the same way as the synchronous call.
        ''' </summary>
        Public Function EndMRPDemandChart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub: the operation returns no value, so the reply array holds only the ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPCancelOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MRPCancelOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Six request values; intMRPID is the only key, and the message is sent with its
            ' current value.
            Dim results() As Object = Me.Invoke("MRPCancelOrder", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the message moves to slot 0, the slot that holds the DataTable
            ' in the table-returning operations.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin still returns an IAsyncResult even though the operation has no result value;
        ''' EndMRPCancelOrder only delivers the message.
        ''' </summary>
        Public Function BeginMRPCancelOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPCancelOrder", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0 of the completed reply.
        ''' </summary>
        Public Sub EndMRPCancelOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same shape as MRPCancelOrder: keyed by intMRPID, with no return value and only the
        ''' message coming back. Its action name sends it to a different server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPCreateOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MRPCreateOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The request array is identical in form to MRPCancelOrder's; only the operation name
            ' string differs.
            Dim results() As Object = Me.Invoke("MRPCreateOrder", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 carries the message, since there is no return value ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of MRPCreateOrder; the message is delivered through
        ''' EndMRPCreateOrder.
        ''' </summary>
        Public Function BeginMRPCreateOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPCreateOrder", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the message from slot 0 once the reply is complete, rethrowing any request
        ''' failure here.
        ''' </summary>
        Public Sub EndMRPCreateOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Again keyed by intMRPID with only a ByRef message coming back, following the same layout
        ''' as the two order operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAccept", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPAccept(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Message in slot 0 of the reply, as in the other operations without a return value.
            Dim results() As Object = Me.Invoke("RRPAccept", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts RRPAccept asynchronously with the same six request values as the synchronous
        ''' call.
        ''' </summary>
        Public Function BeginRRPAccept(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAccept", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

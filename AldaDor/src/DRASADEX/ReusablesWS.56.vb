' A client-side SOAP proxy that sends each call to a remote web service operation and hands back
' the reply as a DataTable, DataSet, Boolean or updated ByRef values. Each operation has a
' blocking form, which calls Invoke and unpacks the reply at once, and a Begin form, which starts
' the same request through BeginInvoke; the End forms collect that reply through EndInvoke. In
' every reply array the operation's return value comes first and the ByRef parameters follow in
' declaration order, so the unpacking indexes must track each signature. All calls share the
' endpoint URL, credentials and timeout held by the SoapHttpClientProtocol base instance. Option
' Strict Off relaxes implicit narrowing and late-binding checks for the whole file.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IntegrationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IntegrationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke looks up this operation's SOAP metadata by the name string and serializes the
            ' twelve values by position. The string must therefore match this method's name, and
            ' the array order must match the parameter list. The ByRef count and message are also
            ' sent in the request, carrying whatever the caller held beforehand. A server fault
            ' raises an exception here, so neither ByRef variable is written when the call fails.
            Dim results() As Object = Me.Invoke("IntegrationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The return value takes index 0 and the ByRef parameters follow in signature order,
            ' which puts the total count at index 1. For example, a reply of {table, 250, msg}
            ' sets intTotalRecCount to 250 and strMessage to msg, whatever values were sent in.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is index 2 because it comes after intTotalRecCount in the signature;
            ' reordering those parameters means swapping these indexes as well.
            strMessage = CType(results(2),String)
            ' The cast comes last, so both ByRef outputs are already set when the table is
            ' returned; CType turns a Nothing reply into Nothing, not into an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginIntegrationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Here the blocking form's ByRef parameters arrive ByVal, because Begin only sends
            ' them; their new values are read back in EndIntegrationGridView. BeginInvoke also
            ' finds its metadata through the IntegrationGridView name, so renaming that method
            ' breaks this call too.
            Return Me.BeginInvoke("IntegrationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndIntegrationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Pass the IAsyncResult returned by BeginIntegrationGridView. EndInvoke blocks while
            ' the reply is still pending and rethrows any fault raised during the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking form: index 1 holds the count, and CType turns a Nothing
            ' there into 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned only after both ByRef outputs are filled, just as in the
            ' blocking call.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JobFrequencies", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JobFrequencies(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only five values are sent, with no paging or filter inputs. strMessage goes out as
            ' an in/out element, so the server receives whatever message the caller's variable
            ' still holds from an earlier call.
            Dim results() As Object = Me.Invoke("JobFrequencies", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' With a table as the return value, the single ByRef message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginJobFrequencies(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs when the reply is ready, and asyncState comes back through
            ' IAsyncResult.AsyncState; the message is only sent here.
            Return Me.BeginInvoke("JobFrequencies", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndJobFrequencies(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Collects the BeginJobFrequencies reply, waiting if it is still pending; the message
            ' is at index 1, as in the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JobConnectionTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JobConnectionTypes(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request has the same shape as JobFrequencies, and only the operation name string
            ' sends it to a different SOAP action.
            Dim results() As Object = Me.Invoke("JobConnectionTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' A single ByRef after a table return value, so the message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginJobConnectionTypes(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order matches JobConnectionTypes exactly, since BeginInvoke maps these
            ' values onto that method's parameters by position.
            Return Me.BeginInvoke("JobConnectionTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndJobConnectionTypes(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The IAsyncResult must come from BeginJobConnectionTypes; the indexes below assume
            ' that operation's reply layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JobsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub JobsSave(ByVal strAccessCode As String, ByVal strJobName As String, ByVal intJobFrequencyID As Integer, ByVal intJobStatus As Integer, ByVal intJobConnectiontypeID As Integer, ByVal strJobTime As String, ByVal bolRunOnMon As Boolean, ByVal bolRunOnTue As Boolean, ByVal bolRunOnWed As Boolean, ByVal bolRunOnThu As Boolean, ByVal bolRunOnFri As Boolean, ByVal bolRunOnSat As Boolean, ByVal bolRunOnSun As Boolean, ByVal intMonthDay As Integer, ByVal strFTPUserName As String, ByVal strPassword As String, ByVal strProtocol As String, ByVal strPort As String, ByVal strHostName As String, ByVal bolVPN As Boolean, ByVal strSourceFolder As String, ByVal strDestinationFolder As String, ByVal strFileName As String, ByVal strFileFormat As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Twenty-eight values are sent in the order of the parameter list. Adding, removing or
            ' reordering a parameter needs the same change in this array and in BeginJobsSave,
            ' because values are matched to message elements by position. The day flags, schedule
            ' values and connection fields are passed exactly as given, with no local check.
            Dim results() As Object = Me.Invoke("JobsSave", New Object() {strAccessCode, strJobName, intJobFrequencyID, intJobStatus, intJobConnectiontypeID, strJobTime, bolRunOnMon, bolRunOnTue, bolRunOnWed, bolRunOnThu, bolRunOnFri, bolRunOnSat, bolRunOnSun, intMonthDay, strFTPUserName, strPassword, strProtocol, strPort, strHostName, bolVPN, strSourceFolder, strDestinationFolder, strFileName, strFileFormat, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return value, so the reply array starts directly with the ByRef
            ' parameters and the message sits at index 0, not index 1 as in the functions.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginJobsSave(ByVal strAccessCode As String, ByVal strJobName As String, ByVal intJobFrequencyID As Integer, ByVal intJobStatus As Integer, ByVal intJobConnectiontypeID As Integer, ByVal strJobTime As String, ByVal bolRunOnMon As Boolean, ByVal bolRunOnTue As Boolean, ByVal bolRunOnWed As Boolean, ByVal bolRunOnThu As Boolean, ByVal bolRunOnFri As Boolean, ByVal bolRunOnSat As Boolean, ByVal bolRunOnSun As Boolean, ByVal intMonthDay As Integer, ByVal strFTPUserName As String, ByVal strPassword As String, ByVal strProtocol As String, ByVal strPort As String, ByVal strHostName As String, ByVal bolVPN As Boolean, ByVal strSourceFolder As String, ByVal strDestinationFolder As String, ByVal strFileName As String, ByVal strFileFormat As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same twenty-eight values in the same order as JobsSave, plus the callback and
            ' state; strMessage is only sent from here.
            Return Me.BeginInvoke("JobsSave", New Object() {strAccessCode, strJobName, intJobFrequencyID, intJobStatus, intJobConnectiontypeID, strJobTime, bolRunOnMon, bolRunOnTue, bolRunOnWed, bolRunOnThu, bolRunOnFri, bolRunOnSat, bolRunOnSun, intMonthDay, strFTPUserName, strPassword, strProtocol, strPort, strHostName, bolVPN, strSourceFolder, strDestinationFolder, strFileName, strFileFormat, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndJobsSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the JobsSave reply if it is still pending and rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0 for the same reason as in JobsSave: no return value comes
            ' before it.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderFulfillmentModelsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderFulfillmentModelsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends just the access code, the in/out message and the module, page and user strings
            ' to the OrderFulfillmentModelsList action.
            Dim results() As Object = Me.Invoke("OrderFulfillmentModelsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' A fault would already have thrown from Invoke, so this cast runs only on a
            ' successful reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrderFulfillmentModelsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only the name string tells this request apart from the other parameterless list
            ' operations, so it must stay in step with OrderFulfillmentModelsList.
            Return Me.BeginInvoke("OrderFulfillmentModelsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrderFulfillmentModelsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The reply layout is table at index 0 and message at index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SafetyStockList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SafetyStockList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request shape is identical to OrderFulfillmentModelsList; only the operation
            ' name differs.
            Dim results() As Object = Me.Invoke("SafetyStockList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' CType yields Nothing if the reply has no table, so callers should check for Nothing
            ' before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSafetyStockList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Message and identity strings go out in the same positions as in SafetyStockList.
            Return Me.BeginInvoke("SafetyStockList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSafetyStockList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the BeginSafetyStockList request finishes, then reads its table and
            ' message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderValidationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderValidationList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Another five-value list request; the name string selects the OrderValidationList
            ' action and its metadata.
            Dim results() As Object = Me.Invoke("OrderValidationList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the table, at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrderValidationList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The caller's strMessage is sent as-is; the server's message is read back only in
            ' EndOrderValidationList.
            Return Me.BeginInvoke("OrderValidationList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrderValidationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the reply and rethrows any fault, then unpacks it with the same layout as
            ' the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleAnalysisChartData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleAnalysisChartData(ByVal strAccessCode As String, ByVal recordid As String, ByVal filter_duration As String, ByVal filter_durationstartdate As String, ByVal filter_durationenddate As String, ByVal filter_sku As String, ByVal filter_ibc As String, ByVal filter_loop As String, ByVal filter_startdate As String, ByVal filter_enddate As String, ByVal filter_cycletime As String, ByVal filter_gridview As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Fifteen values are sent, and every filter, dates included, is a string, so the
            ' caller formats dates and numbers as the server expects. This call has no page-name
            ' parameter, so the message comes before the module and user strings.
            Dim results() As Object = Me.Invoke("CycleAnalysisChartData", New Object() {strAccessCode, recordid, filter_duration, filter_durationstartdate, filter_durationenddate, filter_sku, filter_ibc, filter_loop, filter_startdate, filter_enddate, filter_cycletime, filter_gridview, strMessage, strModuleName, strUserName})
            ' The return value here is a DataSet, but it still takes index 0, leaving the message
            ' at index 1.
            strMessage = CType(results(1),String)
            ' Returned as a DataSet, which can carry more than one table, unlike the
            ' DataTable-returning calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginCycleAnalysisChartData(ByVal strAccessCode As String, ByVal recordid As String, ByVal filter_duration As String, ByVal filter_durationstartdate As String, ByVal filter_durationenddate As String, ByVal filter_sku As String, ByVal filter_ibc As String, ByVal filter_loop As String, ByVal filter_startdate As String, ByVal filter_enddate As String, ByVal filter_cycletime As String, ByVal filter_gridview As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order mirrors the blocking form exactly, including strMessage after
            ' filter_gridview and before the module name.
            Return Me.BeginInvoke("CycleAnalysisChartData", New Object() {strAccessCode, recordid, filter_duration, filter_durationstartdate, filter_durationenddate, filter_sku, filter_ibc, filter_loop, filter_startdate, filter_enddate, filter_cycletime, filter_gridview, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCycleAnalysisChartData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' The IAsyncResult must come from BeginCycleAnalysisChartData, since the cast below
            ' expects a DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' The cast is to DataSet rather than DataTable, which keeps this method consistent
            ' with CycleAnalysisChartData.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HardwareList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HardwareList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five values are sent in signature order to the HardwareList action.
            Dim results() As Object = Me.Invoke("HardwareList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The in/out message comes back at index 1, after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginHardwareList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback and asyncState are passed straight through to BeginInvoke, and either
            ' may be Nothing.
            Return Me.BeginInvoke("HardwareList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndHardwareList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the BeginHardwareList request to finish, then unpacks the table and
            ' message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The same request shape as HardwareList, with only the operation name changed.
            Dim results() As Object = Me.Invoke("ServiceList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' CType gives Nothing if the reply carries no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginServiceList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Values are sent in the same positions as in ServiceList.
            Return Me.BeginInvoke("ServiceList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndServiceList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The reply layout is table at index 0 and message at index 1, the same as the
            ' blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SQLJobs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SQLJobs(ByVal strAccessCode As String, ByVal strIPAddress As String, ByVal strUserName As String, ByVal strPassword As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' In this call strUserName comes third, ahead of strPassword and the message, instead
            ' of last as elsewhere; the array follows this method's own parameter order. The
            ' strings are sent as given in the SOAP body.
            Dim results() As Object = Me.Invoke("SQLJobs", New Object() {strAccessCode, strIPAddress, strUserName, strPassword, strMessage, strModuleName, strPageName})
            ' The only ByRef parameter is the message, so it sits at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSQLJobs(ByVal strAccessCode As String, ByVal strIPAddress As String, ByVal strUserName As String, ByVal strPassword As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven values and order as SQLJobs, plus the callback and state.
            Return Me.BeginInvoke("SQLJobs", New Object() {strAccessCode, strIPAddress, strUserName, strPassword, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSQLJobs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the SQLJobs request completes and rethrows any fault it produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditRTISList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditRTISList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strNewRTIS As String, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' TotalRecordCount is ByRef and sits between strNewRTIS and DataExport, so in the
            ' reply it is the first ByRef and comes before strMessage. The start and end record
            ' values are sent unchanged, with no local check that start is at most end.
            Dim results() As Object = Me.Invoke("AuditRTISList", New Object() {strAccessCode, StartRec, EndRec, intSKUID, intLocationID, strNewRTIS, TotalRecordCount, DataExport, strMessage, strModuleName, strUserName})
            ' For example, a reply of {table, 1200, msg} sets TotalRecordCount to 1200 whatever
            ' was sent; a missing value becomes 0.
            TotalRecordCount = CType(results(1),Integer)
            ' The message is the second ByRef, so it sits at index 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditRTISList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strNewRTIS As String, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both ByRef values of the blocking form are sent here as plain inputs; their new
            ' values come from EndAuditRTISList.
            Return Me.BeginInvoke("AuditRTISList", New Object() {strAccessCode, StartRec, EndRec, intSKUID, intLocationID, strNewRTIS, TotalRecordCount, DataExport, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditRTISList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The IAsyncResult must come from BeginAuditRTISList, since the indexes below follow
            ' that operation's two-ByRef layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the count, as in the blocking form.
            TotalRecordCount = CType(results(1),Integer)
            ' Index 2 holds the message.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditRTISList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditRTISList_WithLog(ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strNewRTIS As String, ByVal DataExport As Boolean, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' No access code or message strings are sent. The SystemAuditModel object travels in
            ' their place, serialized to XML from its public members in the request and rebuilt
            ' from the reply.
            Dim results() As Object = Me.Invoke("AuditRTISList_WithLog", New Object() {StartRec, EndRec, intSKUID, intLocationID, strNewRTIS, DataExport, objSystemAuditModel})
            ' The caller's variable is replaced with a new instance deserialized from the reply,
            ' so other references to the object passed in do not see the server's values.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The table is at index 0, ahead of the model.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditRTISList_WithLog(ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strNewRTIS As String, ByVal DataExport As Boolean, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The model is only sent here; its updated copy comes back through
            ' EndAuditRTISList_WithLog.
            Return Me.BeginInvoke("AuditRTISList_WithLog", New Object() {StartRec, EndRec, intSKUID, intLocationID, strNewRTIS, DataExport, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditRTISList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Waits for the BeginAuditRTISList_WithLog reply and rethrows any fault it produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, this assigns a freshly deserialized model, not the instance
            ' that was sent.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryAudit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryAudit(ByVal strAccessCode As String, ByVal LostRTIS As String, ByVal SKUID As Integer, ByVal LocationID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' UserName and strUserName are separate elements sent in the positions shown, so both
            ' must be supplied in this order.
            Dim results() As Object = Me.Invoke("InventoryAudit", New Object() {strAccessCode, LostRTIS, SKUID, LocationID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' The Boolean return value takes index 0, which leaves the message at index 1, as in
            ' the table-returning calls.
            strMessage = CType(results(1),String)
            ' CType unboxes the reply's Boolean; a Nothing at index 0 would become False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginInventoryAudit(ByVal strAccessCode As String, ByVal LostRTIS As String, ByVal SKUID As Integer, ByVal LocationID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' To read this request's reply, pass the returned IAsyncResult to EndInvoke, which
            ' puts the Boolean at index 0 and the message at index 1.
            Return Me.BeginInvoke("InventoryAudit", New Object() {strAccessCode, LostRTIS, SKUID, LocationID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

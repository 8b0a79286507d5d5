' Client-side SOAP proxy methods that let the application call remote web-service operations, such
' as saving a user, listing hardware, services, jobs and grid views, cycle analysis and RTIS
' audits, as ordinary method calls. Each synchronous method packs its arguments into an object
' array in the operation's parameter order and calls the inherited Invoke. The result comes back
' as an object array: index 0 holds the return value and later indexes hold the by-reference
' parameters in declaration order. Each Begin/End pair runs the same operation asynchronously:
' Begin sends every argument by value, and the matching End unpacks the same result array. Option
' Strict Off permits implicit narrowing and late binding elsewhere in the class, but every
' unpacking here uses an explicit CType.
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
        ''' Starts the UserSave operation without blocking and returns an IAsyncResult that must
        ''' later be handed to EndUserSave. lngUserID and strMessage are passed by value here
        ''' because an asynchronous call cannot write back into caller variables; their returned
        ''' values come out of EndUserSave instead.
        ''' </summary>
        Public Function BeginUserSave(ByVal strAccessCode As String, ByVal lngUserID As Integer, ByVal bolIsActive As Boolean, ByVal strUserName As String, ByVal strEmail As String, ByVal strTitle As String, ByVal strPhoneNumber As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal lngLocationID As Long, ByVal strEmailURL As String, ByVal intResourceFileID As Integer, ByVal intTimeZoneID As Integer, ByVal intDateTimeFormatID As Integer, ByVal intMeasurementSystemID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strCreatedBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name is resolved by BeginInvoke to the synchronous method of that name
            ' on this class, and its SOAP attribute supplies the action and wrapping. The array
            ' must follow that method's parameter order exactly, because the request elements are
            ' serialized by position; swapping two same-typed entries such as the time-zone and
            ' date-format IDs would send the wrong values silently.
            Return Me.BeginInvoke("UserSave", New Object() {strAccessCode, lngUserID, bolIsActive, strUserName, strEmail, strTitle, strPhoneNumber, strFirstName, strLastName, lngLocationID, strEmailURL, intResourceFileID, intTimeZoneID, intDateTimeFormatID, intMeasurementSystemID, strMessage, strModuleName, strPageName, strCreatedBy}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a UserSave started by BeginUserSave; call it once, with the IAsyncResult that
        ''' call returned. It blocks until the response arrives, and a SOAP fault surfaces here as
        ''' an exception rather than in the Begin call.
        ''' </summary>
        Public Function EndUserSave(ByVal asyncResult As System.IAsyncResult, ByRef lngUserID As Integer, ByRef strMessage As String) As Boolean
            ' EndInvoke returns the deserialized response parts in the order the service defines
            ' them: the Boolean outcome first, then the out values.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the response omits the user ID, results(1) is Nothing and CType yields 0 for an
            ' Integer, so a zero here can mean either no ID or an absent value.
            lngUserID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The Boolean return is read last, but it sits at index 0 because the return value
            ' always leads the results array.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Wrapped, literal document style means the request is one element named after the
        ''' operation, with one child per argument in order. The attribute also supplies the
        ''' SOAPAction header the service uses to route the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTVRecords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTVRecords(ByVal strAccessCode As String, ByVal lngCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' strMessage is sent in the request as well as read back, so whatever the caller's
            ' variable holds before the call goes to the server; only results(1) replaces it
            ' afterwards.
            Dim results() As Object = Me.Invoke("GetTVRecords", New Object() {strAccessCode, lngCategoryID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of GetTVRecords; lngCategoryID travels as a Long, so the order of the
        ''' array below must keep it in the second slot to match the synchronous signature.
        ''' </summary>
        Public Function BeginGetTVRecords(ByVal strAccessCode As String, ByVal lngCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTVRecords", New Object() {strAccessCode, lngCategoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from a finished GetTVRecords call and copies the service's message
        ''' into strMessage; a fault raised by the service is thrown from here.
        ''' </summary>
        Public Function EndGetTVRecords(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Paged grid query: intStartRec and intEndRec bound the requested slice, and
        ''' intTotalRecCount comes back with the full count so callers can size a pager. Sorting and
        ''' filtering are passed as raw strings and IDs, and this proxy does not check them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleAnalysisGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleAnalysisGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterid As Integer, ByVal SystemFilterValues As String, ByVal gridviewid As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' intTotalRecCount is included in the request even though its useful value is the one
            ' returned, so the server receives the caller's current count in that slot.
            Dim results() As Object = Me.Invoke("CycleAnalysisGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterid, SystemFilterValues, gridviewid, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' With a response array of a DataSet, 42 and an empty string, intTotalRecCount becomes
            ' 42, strMessage becomes empty and the DataSet is returned. The count sits at index 1
            ' because it is the first by-reference parameter in declaration order, before
            ' strMessage.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same thirteen request values as the synchronous version, in the same order.
        ''' intTotalRecCount and strMessage are by value here, so the caller's variables are not
        ''' updated until EndCycleAnalysisGridView runs.
        ''' </summary>
        Public Function BeginCycleAnalysisGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterid As Integer, ByVal SystemFilterValues As String, ByVal gridviewid As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleAnalysisGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterid, SystemFilterValues, gridviewid, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the paged result: index 1 is the total record count and index 2 the message,
        ''' matching the order of the two by-reference parameters of CycleAnalysisGridView.
        ''' </summary>
        Public Function EndCycleAnalysisGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Every filter, including dates, durations and cycle time, is sent as a string, so
        ''' formatting and parsing are left to the caller and the service; an empty or Nothing
        ''' filter is forwarded as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleAnalysisChartData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleAnalysisChartData(ByVal strAccessCode As String, ByVal recordid As String, ByVal filter_duration As String, ByVal filter_durationstartdate As String, ByVal filter_durationenddate As String, ByVal filter_sku As String, ByVal filter_ibc As String, ByVal filter_loop As String, ByVal filter_startdate As String, ByVal filter_enddate As String, ByVal filter_cycletime As String, ByVal filter_gridview As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Fifteen request values; strMessage is thirteenth, which is why it is the only
            ' by-reference value and comes back at index 1.
            Dim results() As Object = Me.Invoke("CycleAnalysisChartData", New Object() {strAccessCode, recordid, filter_duration, filter_durationstartdate, filter_durationenddate, filter_sku, filter_ibc, filter_loop, filter_startdate, filter_enddate, filter_cycletime, filter_gridview, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of CycleAnalysisChartData; the callback, if supplied, runs when the
        ''' response arrives, and asyncState is handed back through the IAsyncResult for the
        ''' caller's own use.
        ''' </summary>
        Public Function BeginCycleAnalysisChartData(ByVal strAccessCode As String, ByVal recordid As String, ByVal filter_duration As String, ByVal filter_durationstartdate As String, ByVal filter_durationenddate As String, ByVal filter_sku As String, ByVal filter_ibc As String, ByVal filter_loop As String, ByVal filter_startdate As String, ByVal filter_enddate As String, ByVal filter_cycletime As String, ByVal filter_gridview As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleAnalysisChartData", New Object() {strAccessCode, recordid, filter_duration, filter_durationstartdate, filter_durationenddate, filter_sku, filter_ibc, filter_loop, filter_startdate, filter_enddate, filter_cycletime, filter_gridview, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the chart-data call; only the message is returned alongside the DataSet.
        ''' </summary>
        Public Function EndCycleAnalysisChartData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns a single DataTable rather than a DataSet, so the service's response must
        ''' deserialize as one table or the CType below throws an InvalidCastException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HardwareList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HardwareList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The five-value request shape used by the list operations is the access code, the
            ' message, the module name, the page name and the user name.
            Dim results() As Object = Me.Invoke("HardwareList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts HardwareList asynchronously; pair it with EndHardwareList.
        ''' </summary>
        Public Function BeginHardwareList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HardwareList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the hardware table and the message from a finished HardwareList call.
        ''' </summary>
        Public Function EndHardwareList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same request and response shape as HardwareList, differing only in the operation name
        ''' sent with the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' A Nothing table in the response makes CType return Nothing, so callers should check
            ' the table before reading its rows.
            Dim results() As Object = Me.Invoke("ServiceList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ServiceList with the message passed by value.
        ''' </summary>
        Public Function BeginServiceList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ServiceList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes ServiceList, restoring the message to the caller through the by-reference
        ''' argument.
        ''' </summary>
        Public Function EndServiceList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends an IP address with a user name and password to the service and gets back a table
        ''' of results. strUserName here is a request field in its own right, placed third, unlike
        ''' the trailing user name of the other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SQLJobs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SQLJobs(ByVal strAccessCode As String, ByVal strIPAddress As String, ByVal strUserName As String, ByVal strPassword As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' strMessage is fifth of seven values; the module and page names follow it, so adding
            ' a parameter means updating this array, the Begin array and the attribute-bearing
            ' signature together.
            Dim results() As Object = Me.Invoke("SQLJobs", New Object() {strAccessCode, strIPAddress, strUserName, strPassword, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous SQLJobs start; the same seven values are sent in the same order.
        ''' </summary>
        Public Function BeginSQLJobs(ByVal strAccessCode As String, ByVal strIPAddress As String, ByVal strUserName As String, ByVal strPassword As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SQLJobs", New Object() {strAccessCode, strIPAddress, strUserName, strPassword, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes SQLJobs and returns its table and message.
        ''' </summary>
        Public Function EndSQLJobs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged RTIS audit list: StartRec and EndRec select the rows, TotalRecordCount returns the
        ''' full count, and DataExport is passed through as a flag alongside the filters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditRTISList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditRTISList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strNewRTIS As String, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' TotalRecordCount is the seventh request value and strMessage the ninth, so their
            ' returned values land at results(1) and results(2) in that order.
            Dim results() As Object = Me.Invoke("AuditRTISList", New Object() {strAccessCode, StartRec, EndRec, intSKUID, intLocationID, strNewRTIS, TotalRecordCount, DataExport, strMessage, strModuleName, strUserName})
            ' A missing count in the response converts to 0 through CType.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts AuditRTISList asynchronously; TotalRecordCount and strMessage go out by value and
        ''' are only returned through EndAuditRTISList.
        ''' </summary>
        Public Function BeginAuditRTISList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strNewRTIS As String, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditRTISList", New Object() {strAccessCode, StartRec, EndRec, intSKUID, intLocationID, strNewRTIS, TotalRecordCount, DataExport, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the audit table and writes back the total count and message from the finished
        ''' call.
        ''' </summary>
        Public Function EndAuditRTISList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This variant sends no access code, message, module, page or user name; that context
        ''' travels inside objSystemAuditModel, which the service reads and returns, so it is the
        ''' sole by-reference value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditRTISList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditRTISList_WithLog(ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strNewRTIS As String, ByVal DataExport As Boolean, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The model object is serialized into the request, and its public serializable members
            ' are the only state the service sees.
            Dim results() As Object = Me.Invoke("AuditRTISList_WithLog", New Object() {StartRec, EndRec, intSKUID, intLocationID, strNewRTIS, DataExport, objSystemAuditModel})
            ' The caller's variable is replaced by the model read from the response, so references
            ' to the old instance held elsewhere do not see the service's changes.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of AuditRTISList_WithLog; the model goes out by value, so it is not
        ''' updated here.
        ''' </summary>
        Public Function BeginAuditRTISList_WithLog(ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strNewRTIS As String, ByVal DataExport As Boolean, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditRTISList_WithLog", New Object() {StartRec, EndRec, intSKUID, intLocationID, strNewRTIS, DataExport, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's model with the one from the response and returns the audit table.
        ''' </summary>
        Public Function EndAuditRTISList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Records a lost RTIS against a SKU and location and returns a Boolean outcome. Two
        ''' user-name values are sent: UserName as a business field after LocationID, and
        ''' strUserName as the trailing request field.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryAudit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryAudit(ByVal strAccessCode As String, ByVal LostRTIS As String, ByVal SKUID As Integer, ByVal LocationID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' The Boolean at index 0 is the service's result; strMessage at index 1 typically
            ' explains it, and CType turns a Nothing result into False.
            Dim results() As Object = Me.Invoke("InventoryAudit", New Object() {strAccessCode, LostRTIS, SKUID, LocationID, UserName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous InventoryAudit start with the same nine request values.
        ''' </summary>
        Public Function BeginInventoryAudit(ByVal strAccessCode As String, ByVal LostRTIS As String, ByVal SKUID As Integer, ByVal LocationID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InventoryAudit", New Object() {strAccessCode, LostRTIS, SKUID, LocationID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes InventoryAudit; a fault is thrown here rather than returned as False.
        ''' </summary>
        Public Function EndInventoryAudit(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Logged variant of InventoryAudit where objSystemAuditModel replaces the access code,
        ''' message and naming fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryAudit_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryAudit_WithLog(ByVal LostRTIS As String, ByVal SKUID As Integer, ByVal LocationID As Integer, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            ' Four request values; the model is last, which is why it comes back at index 1.
            Dim results() As Object = Me.Invoke("InventoryAudit_WithLog", New Object() {LostRTIS, SKUID, LocationID, objSystemAuditModel})
            ' The deserialized model overwrites the caller's reference, carrying back whatever the
            ' service set on it.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts InventoryAudit_WithLog asynchronously.
        ''' </summary>
        Public Function BeginInventoryAudit_WithLog(ByVal LostRTIS As String, ByVal SKUID As Integer, ByVal LocationID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InventoryAudit_WithLog", New Object() {LostRTIS, SKUID, LocationID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the logged audit, returning the Boolean outcome and the updated model.
        ''' </summary>
        Public Function EndInventoryAudit_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' List operation with the standard five-value request, returning the grid view definitions
        ''' as one DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGridViews", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGridViews(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The message goes in the second slot here, so the module, page and user names follow
            ' it.
            Dim results() As Object = Me.Invoke("GetGridViews", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of GetGridViews.
        ''' </summary>
        Public Function BeginGetGridViews(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetGridViews", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes GetGridViews and returns its table and message.
        ''' </summary>
        Public Function EndGetGridViews(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the detail of one cycle identified by a Long ID and returns a DataSet, which can
        ''' hold several related tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleAnalysisCycleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleAnalysisCycleDetail(ByVal strAccessCode As String, ByVal lngCycleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' lngCycleID stays a Long in the array; boxing it as another numeric type would change
            ' how it is serialized.
            Dim results() As Object = Me.Invoke("CycleAnalysisCycleDetail", New Object() {strAccessCode, lngCycleID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of CycleAnalysisCycleDetail.
        ''' </summary>
        Public Function BeginCycleAnalysisCycleDetail(ByVal strAccessCode As String, ByVal lngCycleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleAnalysisCycleDetail", New Object() {strAccessCode, lngCycleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the cycle-detail call and returns the DataSet and message.
        ''' </summary>
        Public Function EndCycleAnalysisCycleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Standard five-value list request returning resource files as one DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResourceFileList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResourceFileList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Index 1 carries the message back and index 0 the table, following the shared results
            ' layout.
            Dim results() As Object = Me.Invoke("ResourceFileList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ResourceFileList.
        ''' </summary>
        Public Function BeginResourceFileList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResourceFileList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ResourceFileList and returns its table and message.
        ''' </summary>
        Public Function EndResourceFileList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Standard list request returning ticket applications as one DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApplicationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketApplicationList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The message is copied back before the table is returned; both come from the same
            ' response array.
            Dim results() As Object = Me.Invoke("TicketApplicationList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts TicketApplicationList asynchronously with the same five values; the returned
        ''' IAsyncResult identifies this call when its result is collected.
        ''' </summary>
        Public Function BeginTicketApplicationList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketApplicationList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

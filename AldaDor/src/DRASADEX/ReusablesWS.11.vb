' Exposes the operations of a SOAP web service as client methods on ReusablesWS. Each operation
' comes in three forms: a blocking call, a Begin call that starts the request and returns an
' IAsyncResult, and an End call that waits for that request and unpacks its reply. Every method
' packs its arguments into an Object array in declared order and passes it, with the operation
' name, to the inherited Invoke or BeginInvoke, which sends it as document-literal wrapped XML.
' The reply is an Object array: its first slot holds the return value when the method has one, and
' each ByRef parameter follows in declaration order. The methods cast those slots back onto the
' caller's ByRef arguments and the return value. A Begin call has to be finished by the End method
' of the same operation, passed the IAsyncResult that Begin returned.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Common_StatsDurations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Common_StatsDurations(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The name string given to Invoke must match this method's own name, because the base
            ' class looks up the SOAP attribute and parameter metadata by that name on this type.
            ' The array must follow the parameter list, because elements are written in that order
            ' and named after the parameters. strMessage is sent out with whatever value the
            ' caller holds, since ByRef parameters are both sent and received.
            Dim results() As Object = Me.Invoke("Common_StatsDurations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 holds the returned DataTable, so the only ByRef parameter, strMessage,
            ' arrives in slot 1. Assigning it overwrites the caller's variable with the server's
            ' value, so any text the caller passed in is replaced.
            strMessage = CType(results(1),String)
            ' The table is built by deserializing the reply, so each call hands back a new
            ' DataTable and not one the caller supplied.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCommon_StatsDurations(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is taken ByVal here because only its outgoing value is needed; the
            ' message in the reply can only be read through EndCommon_StatsDurations. The base
            ' class calls callback when the request completes and carries asyncState on the
            ' returned IAsyncResult.
            Return Me.BeginInvoke("Common_StatsDurations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCommon_StatsDurations(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the request started by BeginCommon_StatsDurations is
            ' finished. It rethrows any SOAP fault or transport error from that request, so the
            ' casts below only run on a completed reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot layout as the blocking call: the table in slot 0 and the message in slot
            ' 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Common_StatsDurations_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Common_StatsDurations_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The whole audit object goes out as one element named after objSystemAuditModel. It
            ' is the only argument, so the array has a single entry.
            Dim results() As Object = Me.Invoke("Common_StatsDurations_WithLog", New Object() {objSystemAuditModel})
            ' The caller's variable is pointed at the freshly deserialized SystemAuditModel from
            ' slot 1. Any other reference still holding the original object does not see the
            ' changes the server returned.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The table is in slot 0, ahead of the audit model, because a return value always
            ' precedes the ByRef outputs.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCommon_StatsDurations_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The audit model is passed ByVal here; the server's updated copy can only be read
            ' through EndCommon_StatsDurations_WithLog.
            Return Me.BeginInvoke("Common_StatsDurations_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCommon_StatsDurations_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Waits for the matching Begin call and raises any fault it produced before the slots
            ' are read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same replacement as in the blocking form: the ByRef argument now refers to the
            ' deserialized model, not the object given to Begin.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dashboard_SKUStatsGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Dashboard_SKUStatsGrid(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strSKUIDs is sent as a single string element. The client neither splits nor checks
            ' it, so its format is whatever the service accepts.
            Dim results() As Object = Me.Invoke("Dashboard_SKUStatsGrid", New Object() {strAccessCode, strSKUIDs, strMessage, strModuleName, strPageName, strUserName})
            ' One return value and one ByRef parameter, so strMessage sits in slot 1.
            strMessage = CType(results(1),String)
            ' The grid rows are returned as a DataTable deserialized from the reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboard_SKUStatsGrid(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same six values as Dashboard_SKUStatsGrid, in the same order, without
            ' waiting for the reply.
            Return Me.BeginInvoke("Dashboard_SKUStatsGrid", New Object() {strAccessCode, strSKUIDs, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboard_SKUStatsGrid(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the grid request completes; a server fault surfaces here as an
            ' exception, not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from slot 1, as in the blocking form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_StatsPopup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_StatsPopup(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' lngSKUID is boxed as a Long in the array and serialized as a 64-bit integer element.
            ' Its position second in the array matches its position in the parameter list.
            Dim results() As Object = Me.Invoke("SKUs_StatsPopup", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is again the only ByRef output, so it arrives in slot 1 after the
            ' returned data.
            strMessage = CType(results(1),String)
            ' This operation returns a DataSet, not a DataTable, so the reply can carry several
            ' related tables. Casting slot 0 to DataTable would not convert.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUs_StatsPopup(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngSKUID stays a Long in the array, so the request carries the same element type as
            ' the blocking call.
            Return Me.BeginInvoke("SKUs_StatsPopup", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUs_StatsPopup(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Waits for the popup request and rethrows any fault it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' The DataSet from slot 0 is deserialized, so it is independent of any data the caller
            ' already holds.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_StatsPopup_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_StatsPopup_WithLog(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            ' The SKU id comes before the audit model because the array must follow the declared
            ' parameter order. The model is the only ByRef value.
            Dim results() As Object = Me.Invoke("SKUs_StatsPopup_WithLog", New Object() {lngSKUID, objSystemAuditModel})
            ' The server's copy of the audit model replaces the caller's reference.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The DataSet in slot 0 is the method's return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUs_StatsPopup_WithLog(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The audit model goes out as it stands now. Later changes the caller makes to that
            ' object are not guaranteed to reach the request.
            Return Me.BeginInvoke("SKUs_StatsPopup_WithLog", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUs_StatsPopup_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            ' Waits for the request and surfaces any fault before the casts.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply's audit model is assigned to the ByRef argument, replacing whatever object
            ' the caller passed in.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dashboard_SKUStatsChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Dashboard_SKUStatsChart(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The chart operation takes exactly the same inputs as the grid operation. Only the
            ' operation name and SOAP action differ, so each name string must be kept with its own
            ' method.
            Dim results() As Object = Me.Invoke("Dashboard_SKUStatsChart", New Object() {strAccessCode, strSKUIDs, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage follows the returned table in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboard_SKUStatsChart(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the chart request; the callback fires once the reply or an error arrives.
            Return Me.BeginInvoke("Dashboard_SKUStatsChart", New Object() {strAccessCode, strSKUIDs, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboard_SKUStatsChart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks for the chart reply and raises any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' The chart data arrives as a deserialized DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProjectGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProjectGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values go out in parameter order, including intTotalRecCount and strMessage
            ' even though the caller reads them back. The paging bounds, status filter id, filter
            ' text and sort column and direction are passed to the service unchanged.
            Dim results() As Object = Me.Invoke("ProjectGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With the table in slot 0, the two ByRef parameters follow in declaration order:
            ' intTotalRecCount in slot 1, strMessage in slot 2. For example, if the reply's count
            ' element is 240, the caller's intTotalRecCount becomes 240 whatever it held before.
            ' Swapping the two indexes would convert the message text as the count.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is the second ByRef parameter, so it arrives in slot 2, not slot 1 as in
            ' the single-output methods.
            strMessage = CType(results(2),String)
            ' The page of rows is read last, from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginProjectGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are ByVal here; their returned values come only from
            ' EndProjectGridView.
            Return Me.BeginInvoke("ProjectGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndProjectGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the grid request. Any fault is thrown before the count or the message is
            ' touched.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the total record count, exactly as in the blocking form.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 is the message.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProjectDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProjectDetail(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' The last parameter is spelled strUsername here, and that spelling is used as the
            ' request element's name. Renaming any parameter changes the XML that the service
            ' receives.
            Dim results() As Object = Me.Invoke("ProjectDetail", New Object() {strAccessCode, lngProjectID, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the only ByRef output, so it arrives in slot 1.
            strMessage = CType(results(1),String)
            ' The project's detail comes back as a DataSet that may hold several tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginProjectDetail(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the detail request; the argument order must match ProjectDetail.
            Return Me.BeginInvoke("ProjectDetail", New Object() {strAccessCode, lngProjectID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndProjectDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Blocks until the detail request ends and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' The deserialized DataSet is returned from slot 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProjectSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ProjectSave(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal lngLocationID As Long, ByVal strProjectName As String, ByVal strProjectDescription As String, ByVal strNotes As String, ByVal bolIsComplete As Boolean, ByVal bolIsBillable As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' ProjectSave is a Sub, so the reply has no return slot and the array starts directly
            ' with the ByRef values. The two Booleans travel in the order bolIsComplete, then
            ' bolIsBillable, and swapping them in the array would swap their meaning on the
            ' server.
            Dim results() As Object = Me.Invoke("ProjectSave", New Object() {strAccessCode, lngProjectID, lngLocationID, strProjectName, strProjectDescription, strNotes, bolIsComplete, bolIsBillable, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, strMessage is in slot 0, not slot 1 as in the Function
            ' wrappers.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginProjectSave(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal lngLocationID As Long, ByVal strProjectName As String, ByVal strProjectDescription As String, ByVal strNotes As String, ByVal bolIsComplete As Boolean, ByVal bolIsBillable As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All twelve values, including the outgoing strMessage, are queued in the same order
            ' as the blocking call.
            Return Me.BeginInvoke("ProjectSave", New Object() {strAccessCode, lngProjectID, lngLocationID, strProjectName, strProjectDescription, strNotes, bolIsComplete, bolIsBillable, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndProjectSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the save request and surfaces any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in ProjectSave, the message is the first and only slot.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProjectDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ProjectDelete(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The project id goes as a Long; the message is sent as well as received.
            Dim results() As Object = Me.Invoke("ProjectDelete", New Object() {strAccessCode, lngProjectID, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub with one ByRef parameter, so slot 0 is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginProjectDelete(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the delete request without waiting for it.
            Return Me.BeginInvoke("ProjectDelete", New Object() {strAccessCode, lngProjectID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndProjectDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the delete request ends; a fault is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from slot 0 because there is no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_TicketsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Projects_TicketsGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Unlike ProjectGridView, no total count or status filter is exchanged here. The only
            ' output besides the table is strMessage, which therefore sits in slot 1.
            Dim results() As Object = Me.Invoke("Projects_TicketsGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' The message comes after the returned table.
            strMessage = CType(results(1),String)
            ' The page of ticket rows is read from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginProjects_TicketsGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Queues the eleven arguments in the same order as the blocking call.
            Return Me.BeginInvoke("Projects_TicketsGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndProjects_TicketsGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the tickets request and raises any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_MaterialsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Projects_MaterialsGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same shape as the tickets grid, but under a different operation name, so only the
            ' name string and SOAP action tell them apart.
            Dim results() As Object = Me.Invoke("Projects_MaterialsGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the table in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginProjects_MaterialsGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the materials request; the arguments keep their declared order.
            Return Me.BeginInvoke("Projects_MaterialsGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndProjects_MaterialsGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks for the materials reply and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProjectList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProjectList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The project list needs only the access code and context strings, and its one output
            ' is the message.
            Dim results() As Object = Me.Invoke("ProjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage sits in slot 1, after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginProjectList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the list request; the callback and state are handled by the base class.
            Return Me.BeginInvoke("ProjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndProjectList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the list reply and raises any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' The DataTable from slot 0 is the result.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Project_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Project_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intProjectID As Integer, ByVal effectiveDate As String, ByVal isMilestone As Boolean, ByRef intProjectHistoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' effectiveDate is sent as a plain string, so the client does no date formatting or
            ' parsing. intProjectHistoryID goes out with the caller's current value even though
            ' the server's value replaces it.
            Dim results() As Object = Me.Invoke("Project_AddComment", New Object() {strAccessCode, strComment, intProjectID, effectiveDate, isMilestone, intProjectHistoryID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub with two ByRef parameters, so slot 0 is intProjectHistoryID and slot 1 is
            ' strMessage. CType turns the reply's boxed value into an Integer.
            intProjectHistoryID = CType(results(0),Integer)
            ' The message is the second ByRef value, so it comes from slot 1.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginProject_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intProjectID As Integer, ByVal effectiveDate As String, ByVal isMilestone As Boolean, ByVal intProjectHistoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both output parameters are ByVal here; the new history id and the message can only
            ' be read through EndProject_AddComment.
            Return Me.BeginInvoke("Project_AddComment", New Object() {strAccessCode, strComment, intProjectID, effectiveDate, isMilestone, intProjectHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndProject_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef intProjectHistoryID As Integer, ByRef strMessage As String)
            ' Blocks until the comment request completes and surfaces any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 carries the history id, matching the blocking form.
            intProjectHistoryID = CType(results(0),Integer)
            ' Slot 1 carries the message.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Contract_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Contract_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intContractID As Integer, ByRef intContractHistoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Same pattern as Project_AddComment but with no date or milestone flag.
            ' intContractHistoryID and strMessage are both sent and received.
            Dim results() As Object = Me.Invoke("Contract_AddComment", New Object() {strAccessCode, strComment, intContractID, intContractHistoryID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the first ByRef value, intContractHistoryID, is in slot 0.
            intContractHistoryID = CType(results(0),Integer)
            ' strMessage, the second ByRef value, is in slot 1.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginContract_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intContractID As Integer, ByVal intContractHistoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the contract comment request. The history id and message go out as they
            ' stand, and the IAsyncResult returned here identifies the request when it is
            ' completed.
            Return Me.BeginInvoke("Contract_AddComment", New Object() {strAccessCode, strComment, intContractID, intContractHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

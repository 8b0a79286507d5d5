' Client-side SOAP proxy calls to a remote web service for marking alerts read, fetching rule
' detail and paged rule, loss-summary and loss-detail grids, and saving or deleting rule links to
' users, locations and devices. Each call packs its arguments into an object array in declaration
' order and hands it to the inherited Invoke, BeginInvoke or EndInvoke. The reply comes back as an
' object array. Slot 0 holds the return value when there is one, and the ByRef parameters follow
' in declaration order. Begin and End methods split one call in two, linked only by the
' IAsyncResult passed between them. No state is kept in this class; settings such as Url and
' Timeout live in the inherited SoapHttpClientProtocol.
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
        ''' Starts Alerts_MarkAsRead without blocking. strMessage is ByVal here because it is only
        ''' sent now, and its reply value comes back through EndAlerts_MarkAsRead. The name string
        ''' must equal a method on this class that carries the SOAP attribute, because the base
        ''' class finds the request layout by that name.
        ''' </summary>
        Public Function BeginAlerts_MarkAsRead(ByVal strAccessCode As String, ByVal intAlertID As Integer, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Array order must match the parameter order of the named method. Swapping two entries
            ' sends values under the wrong element names, and reordering does not raise an error
            ' at compile time.
            Return Me.BeginInvoke("Alerts_MarkAsRead", New Object() {strAccessCode, intAlertID, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call begun by BeginAlerts_MarkAsRead completes. Any SOAP fault or
        ''' transport error from that call is raised here, not in the Begin method. The asyncResult
        ''' must be the one returned by this proxy's BeginInvoke.
        ''' </summary>
        Public Sub EndAlerts_MarkAsRead(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' There is no return value, so slot 0 holds the first ByRef value. A reply array of
            ' {"done"} sets strMessage to "done".
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Document/literal with wrapped parameters means the request body is one element named
        ''' after the operation, with each argument as a child element. The action and namespaces
        ''' must match what the service publishes, or the server rejects the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RuleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RuleDetail(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' strMessage is ByRef, so its current value travels in the request as well as being
            ' read back afterwards.
            Dim results() As Object = Me.Invoke("RuleDetail", New Object() {strAccessCode, lngRuleID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 is taken by the DataTable return value, so the message is in slot 1. If
            ' Invoke throws, this line never runs and the caller's strMessage keeps its old value.
            strMessage = CType(results(1),String)
            ' CType of a Nothing slot gives Nothing rather than throwing, so callers should test
            ' the table before reading rows from it.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same request as RuleDetail, but strMessage is only sent. Its reply value is read in
        ''' EndRuleDetail.
        ''' </summary>
        Public Function BeginRuleDetail(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RuleDetail", New Object() {strAccessCode, lngRuleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot layout as RuleDetail: table in 0, message in 1. Calling it blocks
        ''' until the reply arrives if the call has not finished yet.
        ''' </summary>
        Public Function EndRuleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid call. The caller passes a record range, a filter and sort settings, and gets
        ''' back one table plus a total count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_ModuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Rules_ModuleGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStartRec, intEndRec, filterDynamic, sortcolumn and sortdir are sent exactly as
            ' given, with no range or content checks on this side. intTotalRec is sent too because
            ' it is ByRef.
            Dim results() As Object = Me.Invoke("Rules_ModuleGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' ByRef values fill slots 1 and 2 in declaration order. A reply of {table, 42, "OK"}
            ' leaves intTotalRec = 42 and strMessage = "OK" and returns the table.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRec and strMessage become ByVal here because they are only transmitted.
        ''' EndRules_ModuleGridView delivers their reply values.
        ''' </summary>
        Public Function BeginRules_ModuleGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Rules_ModuleGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginRules_ModuleGridView. A result from a different
        ''' operation would be read with the wrong slot layout.
        ''' </summary>
        Public Function EndRules_ModuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same paging signature as Rules_ModuleGridView, so a caller can switch between these grid
        ''' calls by changing only the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_UserGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Rules_UserGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Argument order is identical to the module grid: rule id, range, filter, sort, total,
            ' message, then the three caller-context strings.
            Dim results() As Object = Me.Invoke("Rules_UserGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is cast to Integer. Under Option Strict Off this conversion is checked only
            ' at run time, so a non-numeric reply value would throw here.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the user grid call. As with the other Begin methods, the callback and asyncState
        ''' are passed straight through to BeginInvoke.
        ''' </summary>
        Public Function BeginRules_UserGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Rules_UserGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three slots as the synchronous Rules_UserGridView, so both paths give
        ''' callers the same results.
        ''' </summary>
        Public Function EndRules_UserGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Location variant of the paged rule grid, with the same SOAP style and argument layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_LocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Rules_LocationGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The twelve arguments go in the same positions as in the module and user grid calls.
            ' Keep them aligned if the service signature changes.
            Dim results() As Object = Me.Invoke("Rules_LocationGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' The count is read before the message. This follows declaration order, not
            ' importance, and must stay that way for the slots to line up.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult is the only link to the reply. Dropping it without calling
        ''' EndRules_LocationGridView loses the table and count.
        ''' </summary>
        Public Function BeginRules_LocationGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Rules_LocationGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Faults raised during the asynchronous call surface here as exceptions, and then
        ''' intTotalRec and strMessage are left unchanged.
        ''' </summary>
        Public Function EndRules_LocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Device variant of the paged rule grid, with the same layout as the module, user and
        ''' location grids.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_DeviceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Rules_DeviceGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRec is ByRef, so whatever count the caller holds is sent and then replaced
            ' from the reply.
            Dim results() As Object = Me.Invoke("Rules_DeviceGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' For example, with intStartRec 1 and intEndRec 25, a reply count of 130 is copied
            ' into intTotalRec whatever the size of the returned table.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the device grid call. No work happens on the reply until
        ''' EndRules_DeviceGridView is called.
        ''' </summary>
        Public Function BeginRules_DeviceGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Rules_DeviceGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the slot 0 table after setting both ByRef outputs, the same order of steps as
        ''' the synchronous version.
        ''' </summary>
        Public Function EndRules_DeviceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Save operation with no return value. Its only output is strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_UserSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_UserSave(ByVal strAccessCode As String, ByVal lngWaveRuleUserID As Long, ByVal lngRuleID As Long, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Three Long ids follow the access code, in the order declared. Swapping lngRuleID and
            ' lngUserID would still compile and send, because both are Long.
            Dim results() As Object = Me.Invoke("Rules_UserSave", New Object() {strAccessCode, lngWaveRuleUserID, lngRuleID, lngUserID, strMessage, strModuleName, strPageName, strUsername})
            ' There is no return value, so strMessage is slot 0, not slot 1 as in the grid calls.
            ' Copying the grid pattern here would read past the end of the array.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts Rules_UserSave. strMessage is sent by value, and the reply message comes back
        ''' from EndRules_UserSave.
        ''' </summary>
        Public Function BeginRules_UserSave(ByVal strAccessCode As String, ByVal lngWaveRuleUserID As Long, ByVal lngRuleID As Long, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Rules_UserSave", New Object() {strAccessCode, lngWaveRuleUserID, lngRuleID, lngUserID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a user save and copies the single reply slot into strMessage.
        ''' </summary>
        Public Sub EndRules_UserSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Delete operation taking one Long id. Note that the parameter is spelled
        ''' lngWaveRulesUserID, unlike lngWaveRuleUserID in the save call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_UserDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_UserDelete(ByVal strAccessCode As String, ByVal lngWaveRulesUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The name string "Rules_UserDelete" is also the SOAP operation name, so renaming this
            ' method without renaming the string breaks the lookup.
            Dim results() As Object = Me.Invoke("Rules_UserDelete", New Object() {strAccessCode, lngWaveRulesUserID, strMessage, strModuleName, strPageName, strUsername})
            ' Single reply slot, holding the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of Rules_UserDelete, with the same six request values.
        ''' </summary>
        Public Function BeginRules_UserDelete(ByVal strAccessCode As String, ByVal lngWaveRulesUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Rules_UserDelete", New Object() {strAccessCode, lngWaveRulesUserID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads slot 0 into strMessage once the delete call completes, or raises its fault.
        ''' </summary>
        Public Sub EndRules_UserDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Location counterpart of Rules_UserSave, with the location id in place of the user id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_LocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_LocationSave(ByVal strAccessCode As String, ByVal lngWaveRuleLocationID As Long, ByVal lngRuleID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Argument order is access code, link id, rule id, location id, message, then the
            ' three context strings. It mirrors the user and device saves.
            Dim results() As Object = Me.Invoke("Rules_LocationSave", New Object() {strAccessCode, lngWaveRuleLocationID, lngRuleID, lngLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is slot 0 because this is a Sub. An empty reply array would throw here.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the location save. The message argument is only sent.
        ''' </summary>
        Public Function BeginRules_LocationSave(ByVal strAccessCode As String, ByVal lngWaveRuleLocationID As Long, ByVal lngRuleID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Rules_LocationSave", New Object() {strAccessCode, lngWaveRuleLocationID, lngRuleID, lngLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the location save and copies the reply message into strMessage.
        ''' </summary>
        Public Sub EndRules_LocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes by one Long id and returns only a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_LocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_LocationDelete(ByVal strAccessCode As String, ByVal lngWaveRulesLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The request carries the id between the access code and the message, the same layout
            ' as the user and device deletes.
            Dim results() As Object = Me.Invoke("Rules_LocationDelete", New Object() {strAccessCode, lngWaveRulesLocationID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of Rules_LocationDelete.
        ''' </summary>
        Public Function BeginRules_LocationDelete(ByVal strAccessCode As String, ByVal lngWaveRulesLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Rules_LocationDelete", New Object() {strAccessCode, lngWaveRulesLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the location delete. The asyncResult must come from BeginRules_LocationDelete.
        ''' </summary>
        Public Sub EndRules_LocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Device counterpart of the user and location saves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_DeviceSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_DeviceSave(ByVal strAccessCode As String, ByVal lngWaveRuleDeviceID As Long, ByVal lngRuleID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Three Long ids in a fixed order: link id, rule id, device id.
            Dim results() As Object = Me.Invoke("Rules_DeviceSave", New Object() {strAccessCode, lngWaveRuleDeviceID, lngRuleID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the device save without blocking.
        ''' </summary>
        Public Function BeginRules_DeviceSave(ByVal strAccessCode As String, ByVal lngWaveRuleDeviceID As Long, ByVal lngRuleID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Rules_DeviceSave", New Object() {strAccessCode, lngWaveRuleDeviceID, lngRuleID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the device save's reply message. Errors from the call are raised here.
        ''' </summary>
        Public Sub EndRules_DeviceSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes by one Long id, with the same shape as the user and location deletes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_DeviceDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_DeviceDelete(ByVal strAccessCode As String, ByVal lngWaveRulesDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is sent in the request and read back from slot 0.
            Dim results() As Object = Me.Invoke("Rules_DeviceDelete", New Object() {strAccessCode, lngWaveRulesDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of Rules_DeviceDelete.
        ''' </summary>
        Public Function BeginRules_DeviceDelete(ByVal strAccessCode As String, ByVal lngWaveRulesDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Rules_DeviceDelete", New Object() {strAccessCode, lngWaveRulesDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the device delete and sets strMessage from slot 0.
        ''' </summary>
        Public Sub EndRules_DeviceDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Report grid filtered by five id-list strings plus paging and sort arguments. The lists
        ''' are passed as plain strings, so their format is decided by the service, not here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reports_LossSummaryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_LossSummaryGridView(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strSKUIDs As String, ByVal strOwnerIDs As String, ByVal strSubOwnerIDs As String, ByVal strSKUCategoryIDs As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sixteen arguments in declaration order. The five id lists come before the record
            ' range, unlike the rule grids, which start with a rule id.
            Dim results() As Object = Me.Invoke("Reports_LossSummaryGridView", New Object() {strAccessCode, strLocationIDs, strSKUIDs, strOwnerIDs, strSubOwnerIDs, strSKUCategoryIDs, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Even with the extra inputs, the outputs keep the grid slot layout: count in slot 1,
            ' message in slot 2, table in slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the loss summary call. intTotalRecCount and strMessage are only sent, and their
        ''' reply values come from EndReports_LossSummaryGridView.
        ''' </summary>
        Public Function BeginReports_LossSummaryGridView(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strSKUIDs As String, ByVal strOwnerIDs As String, ByVal strSubOwnerIDs As String, ByVal strSKUCategoryIDs As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Reports_LossSummaryGridView", New Object() {strAccessCode, strLocationIDs, strSKUIDs, strOwnerIDs, strSubOwnerIDs, strSKUCategoryIDs, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the loss summary call and sets the count and message before returning the
        ''' table.
        ''' </summary>
        Public Function EndReports_LossSummaryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Loss detail adds one Long location id after the five id lists and otherwise matches the
        ''' summary call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reports_LossDetailGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_LossDetailGridView(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strSKUIDs As String, ByVal strOwnerIDs As String, ByVal strSubOwnerIDs As String, ByVal strSKUCategoryIDs As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngLocationID sits between strSKUCategoryIDs and intStartRec. Inserting it anywhere
            ' else would shift every later value into the wrong element.
            Dim results() As Object = Me.Invoke("Reports_LossDetailGridView", New Object() {strAccessCode, strLocationIDs, strSKUIDs, strOwnerIDs, strSubOwnerIDs, strSKUCategoryIDs, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The outputs use the same slots as the summary report, so a reply of {table, 7, "OK"}
            ' gives intTotalRecCount = 7 and strMessage = "OK".
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Calls a remote SOAP web service and exposes each remote operation as a blocking method plus a
' Begin/End pair for asynchronous use. Every method packs its arguments into an object array in
' declaration order and hands it to the inherited Invoke or BeginInvoke, which sends a
' document/literal wrapped request. The reply comes back as an object array. Element 0 is the
' returned DataTable, and the later elements are the ByRef values in parameter order; each method
' copies these back into its ByRef arguments. An asynchronous call needs its Begin method first,
' then the matching End method with the same IAsyncResult, and the End method does the unpacking
' that the blocking method does inline.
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
        ''' The attribute gives the SOAP action and namespaces and asks for wrapped literal
        ''' messages, so request element names come from these parameter names. Invoke finds this
        ''' metadata by the operation name string, which must therefore equal this method's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NonSerializedRTIs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NonSerializedRTIs(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is ByRef, so its current value is sent in the request as well as read
            ' back afterwards. The array must list the arguments in exactly the signature's order,
            ' because the serializer pairs values with parameters by position. Invoke blocks until
            ' the reply arrives. A SOAP fault surfaces as a SoapException, and a transport failure
            ' surfaces as a WebException, so neither ByRef argument is touched in those cases.
            Dim results() As Object = Me.Invoke("NonSerializedRTIs", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' The results array holds only the return value and the ByRef values, so the single
            ' ByRef parameter sits at index 1. If the reply carries no message, CType of Nothing
            ' leaves strMessage as Nothing.
            strMessage = CType(results(1),String)
            ' The cast throws InvalidCastException if element 0 is not a DataTable. It yields
            ' Nothing if the service returned no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the blocking version, strMessage is ByVal here: its value is only sent, and the
        ''' updated value is obtainable only through EndNonSerializedRTIs. The call returns at once;
        ''' callback runs when the reply arrives and receives asyncState through the IAsyncResult.
        ''' </summary>
        Public Function BeginNonSerializedRTIs(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("NonSerializedRTIs", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginNonSerializedRTIs. The results layout is
        ''' specific to each operation, and a result from another Begin method would be unpacked
        ''' with the wrong indexes.
        ''' </summary>
        Public Function EndNonSerializedRTIs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits if the call has not finished yet, and rethrows any fault or
            ' transport error raised during the asynchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same message shape as NonSerializedRTIs, with a string grid name in the second position
        ''' instead of a Long device id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadGridState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadGridState(ByVal strAccessCode As String, ByVal strGridName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strGridName is passed unchanged; nothing here checks it for Nothing or empty, so the
            ' service alone decides how to treat such values.
            Dim results() As Object = Me.Invoke("LoadGridState", New Object() {strAccessCode, strGridName, strMessage, strModuleName, strPageName, strUserName})
            ' As before, index 1 is strMessage because it is the only ByRef parameter; the other
            ' five arguments are not echoed back.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is sent by value only; read the returned message through EndLoadGridState.
        ''' </summary>
        Public Function BeginLoadGridState(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoadGridState", New Object() {strAccessCode, strGridName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with BeginLoadGridState; the unpacking mirrors LoadGridState so both paths
        ''' give callers the same table and message.
        ''' </summary>
        Public Function EndLoadGridState(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Differs from its neighbours by taking only a grid name and a SystemAuditModel, with no
        ''' access code, module, page or user strings. The model object is sent in the request and a
        ''' replacement comes back in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadGridState_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadGridState_WithLog(ByVal strGridName As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The SystemAuditModel instance is serialized into the request with XmlSerializer.
            ' Only its serializable public members reach the service.
            Dim results() As Object = Me.Invoke("LoadGridState_WithLog", New Object() {strGridName, objSystemAuditModel})
            ' The caller's variable is reassigned to the object deserialized from the reply, so
            ' any reference the caller kept to the instance it passed in is no longer what the
            ' variable points to.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The model is ByVal here, so the caller's variable keeps its original reference until
        ''' EndLoadGridState_WithLog is called with a ByRef variable.
        ''' </summary>
        Public Function BeginLoadGridState_WithLog(ByVal strGridName As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoadGridState_WithLog", New Object() {strGridName, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Use the IAsyncResult from BeginLoadGridState_WithLog. Index 1 is read as a
        ''' SystemAuditModel, and an element of any other type makes CType throw.
        ''' </summary>
        Public Function EndLoadGridState_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The returned model replaces whatever the ByRef argument held, matching the behaviour
            ' of the blocking LoadGridState_WithLog.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes exactly the same six parameters as LoadGridState, strGridName included, so only
        ''' the operation name distinguishes the two requests.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadModuleDropDown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadModuleDropDown(ByVal strAccessCode As String, ByVal strGridName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Argument order is access code, grid name, message, module, page, user; reordering
            ' the array would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("LoadModuleDropDown", New Object() {strAccessCode, strGridName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' As with the other Begin methods, strMessage is only carried outward; the reply's message
        ''' arrives through EndLoadModuleDropDown.
        ''' </summary>
        Public Function BeginLoadModuleDropDown(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoadModuleDropDown", New Object() {strAccessCode, strGridName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same two-element layout as the blocking call: the table at 0 and the message
        ''' at 1.
        ''' </summary>
        Public Function EndLoadModuleDropDown(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes three Long ids before the message. Even so, the only ByRef value is still
        ''' strMessage, so the results array stays at two elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipToLocationByShipmentID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipToLocationByShipmentID(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request array has eight elements with strMessage at index 4. Because results
            ' hold only the return value and ByRef values, that same message comes back at index
            ' 1, not 4. For example, a reply {table, "text"} sets strMessage to "text".
            Dim results() As Object = Me.Invoke("ShipToLocationByShipmentID", New Object() {strAccessCode, lngLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' All three ids and strMessage are sent by value; no range check is made on the ids, so
        ''' zero or negative values go to the service as they are.
        ''' </summary>
        Public Function BeginShipToLocationByShipmentID(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipToLocationByShipmentID", New Object() {strAccessCode, lngLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the result of BeginShipToLocationByShipmentID; it reads the message at index 1
        ''' exactly as the blocking method does.
        ''' </summary>
        Public Function EndShipToLocationByShipmentID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The first of the paged list operations, which all share one twelve-parameter layout:
        ''' access code, an id, start and end record numbers, filter text, sort column and
        ''' direction, two ByRef outputs, and the module, page and user strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceTransactionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceTransactionList(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The paging, filter and sort arguments are forwarded untouched. Nothing here checks
            ' that intStartRec is not above intEndRec or that sortdir holds a particular value, so
            ' the service alone interprets them.
            Dim results() As Object = Me.Invoke("DeviceTransactionList", New Object() {strAccessCode, lngDeviceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef parameters, results has three elements ordered as declared: the
            ' table, then intTotalRecCount, then strMessage. A reply {table, 57, "ok"} sets
            ' intTotalRecCount to 57 and strMessage to "ok". If index 1 is Nothing, CType gives 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message moves to index 2 because intTotalRecCount precedes it in the signature;
            ' swapping the two reads would make CType throw on converting text to Integer or
            ' return a number as the message.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here, so their current values are only sent;
        ''' both updated values come back through EndDeviceTransactionList.
        ''' </summary>
        Public Function BeginDeviceTransactionList(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceTransactionList", New Object() {strAccessCode, lngDeviceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef parameters follow the blocking method's order, count then message, matching
        ''' indexes 1 and 2 of the results array.
        ''' </summary>
        Public Function EndDeviceTransactionList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke rethrows any failure from the asynchronous call before any ByRef argument
            ' is assigned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Identical in layout to DeviceTransactionList, differing only in the remote operation
        ''' named in the attribute and the Invoke call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceReportLogList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceReportLogList(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Request order must stay as declared, with intTotalRecCount sent before strMessage
            ' even though the count is an output.
            Dim results() As Object = Me.Invoke("DeviceReportLogList", New Object() {strAccessCode, lngDeviceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the count and index 2 the message, as in every paged list operation here.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both output values travel only outward in this call; read them back through
        ''' EndDeviceReportLogList.
        ''' </summary>
        Public Function BeginDeviceReportLogList(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceReportLogList", New Object() {strAccessCode, lngDeviceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginDeviceReportLogList so that the three-element
        ''' layout matches.
        ''' </summary>
        Public Function EndDeviceReportLogList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same paged layout, keyed by lngDockDoorID instead of a device id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorTransactionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorTransactionList(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The dock door id takes the second position in the request, exactly where the other
            ' paged calls place their own id.
            Dim results() As Object = Me.Invoke("DockDoorTransactionList", New Object() {strAccessCode, lngDockDoorID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is read before the message; the table is returned last, but it sits at
            ' index 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Output parameters are passed by value and only sent; EndDockDoorTransactionList supplies
        ''' their returned values.
        ''' </summary>
        Public Function BeginDockDoorTransactionList(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DockDoorTransactionList", New Object() {strAccessCode, lngDockDoorID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same indexes as DockDoorTransactionList, so both paths give callers matching
        ''' results.
        ''' </summary>
        Public Function EndDockDoorTransactionList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares the dock door keyed signature of DockDoorTransactionList; only the operation name
        ''' sent to the service differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorHistoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorHistoryList(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Arguments are passed in signature order; the ByRef count and message are included
            ' with whatever values the caller currently holds.
            Dim results() As Object = Me.Invoke("DockDoorHistoryList", New Object() {strAccessCode, lngDockDoorID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' If the service returns no count, converting Nothing to Integer leaves
            ' intTotalRecCount at 0 rather than failing.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' As in the other Begin methods, the ByRef outputs of the blocking call become ByVal
        ''' inputs here.
        ''' </summary>
        Public Function BeginDockDoorHistoryList(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DockDoorHistoryList", New Object() {strAccessCode, lngDockDoorID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with BeginDockDoorHistoryList; its result array has the table, then the
        ''' count, then the message.
        ''' </summary>
        Public Function EndDockDoorHistoryList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same paged layout, with lngCompanyID as the id in the second position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyLocationList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The company id is a Long and the record bounds are Integers; Option Strict Off would
            ' let narrower values be passed in without explicit conversion.
            Dim results() As Object = Me.Invoke("CompanyLocationList", New Object() {strAccessCode, lngCompanyID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the count and index 2 the message, following declaration order of the
            ' two ByRef parameters.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only sends the current count and message values; their updates arrive through
        ''' EndCompanyLocationList.
        ''' </summary>
        Public Function BeginCompanyLocationList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyLocationList", New Object() {strAccessCode, lngCompanyID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the IAsyncResult from BeginCompanyLocationList and unpacks indexes 0 to 2 as the
        ''' blocking method does.
        ''' </summary>
        Public Function EndCompanyLocationList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged layout keyed by lngLocationID, the same id that LocationSKUList and
        ''' LocationUnauthorizedSKUList take.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRoleList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The location id is forwarded unchanged; an unknown id is left for the service to
            ' report, typically through the returned message.
            Dim results() As Object = Me.Invoke("LocationRoleList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count lands at index 1 and the message at index 2, as in every list method in
            ' this class.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef outputs become ByVal inputs here; the values the service returns for them come
        ''' back through EndLocationRoleList.
        ''' </summary>
        Public Function BeginLocationRoleList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRoleList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the result of BeginLocationRoleList, since EndInvoke returns the layout of
        ''' whichever operation was started.
        ''' </summary>
        Public Function EndLocationRoleList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same location-keyed paged layout as LocationRoleList, targeting a different remote
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationSKUList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve request elements in signature order; the count and message are sent with
            ' their current values.
            Dim results() As Object = Me.Invoke("LocationSKUList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' A reply {table, 0, text} gives intTotalRecCount 0, and the table returned from index
            ' 0 is whatever the service sent, possibly with no rows.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for LocationSKUList; the callback fires on completion, and the caller
        ''' then passes the IAsyncResult to EndLocationSKUList.
        ''' </summary>
        Public Function BeginLocationSKUList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationSKUList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the count from index 1 and the message from index 2 of EndInvoke's array,
        ''' mirroring the blocking method.
        ''' </summary>
        Public Function EndLocationSKUList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same location-keyed paged layout as LocationSKUList, sent under its own operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationUnauthorizedSKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationUnauthorizedSKUList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order must match the signature exactly, because the serializer pairs
            ' each value with its parameter by position.
            Dim results() As Object = Me.Invoke("LocationUnauthorizedSKUList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' As in the other paged calls, the count is at index 1 and the message at index 2, and
            ' a missing count becomes 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

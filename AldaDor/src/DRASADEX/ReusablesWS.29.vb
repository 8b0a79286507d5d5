' Wraps calls to a remote SOAP web service as ordinary VB functions on a client proxy that
' inherits SoapHttpClientProtocol. Most operations appear twice. One form is a blocking function
' that calls Invoke. The other is a Begin/End pair: Begin calls BeginInvoke and returns an
' IAsyncResult, and that handle must be passed to the matching End function, which waits for the
' reply and unpacks it. Every reply comes back as an Object array. Slot 0 holds the DataTable
' result, and the later slots hold the ByRef values in declaration order, which the functions copy
' back to the caller. Each call uses the Url, timeout and credentials set on this proxy instance
' through the base class.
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
        Public Function BeginLoadGridState_WithLog(ByVal strGridName As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke serializes the arguments and sends the request without waiting for the
            ' reply. The string names the remote operation, and the base class reads the SOAP
            ' action and namespaces from the proxy method with that name, so a misspelt name
            ' breaks the call. The array must follow that operation's parameter order. The
            ' returned IAsyncResult is the only handle to the reply, so callers keep it for
            ' EndLoadGridState_WithLog. The callback, if given, runs when the call completes, and
            ' asyncState is carried through unchanged.
            Return Me.BeginInvoke("LoadGridState_WithLog", New Object() {strGridName, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLoadGridState_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' EndInvoke blocks until the reply has arrived if it is not complete yet. It also
            ' rethrows any failure of the call here rather than at Begin time, for example a SOAP
            ' fault surfacing as SoapException, or a network error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 carries the audit model as the service returned it. The caller's variable is
            ' replaced by a newly deserialized object, so a reference still held to the object
            ' passed to Begin will not see what the service changed.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' Slot 0 is the operation's return value. CType only casts it, so if the reply held no
            ' table the function returns Nothing; callers check for that before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadModuleDropDown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadModuleDropDown(ByVal strAccessCode As String, ByVal strGridName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke is synchronous. It builds a wrapped document/literal request whose body is
            ' one element named after the operation, with one child per array entry. It then posts
            ' the request and blocks the calling thread until the reply is parsed or the proxy's
            ' Timeout elapses. strMessage is sent with its current value because a ByRef parameter
            ' travels as in-out.
            Dim results() As Object = Me.Invoke("LoadModuleDropDown", New Object() {strAccessCode, strGridName, strMessage, strModuleName, strPageName, strUserName})
            ' This reply array has two entries, {table, message}. The caller's strMessage is
            ' overwritten with whatever came back, so a value set before the call does not survive
            ' it.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLoadModuleDropDown(ByVal strAccessCode As String, ByVal strGridName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is ByVal here because nothing can be written back until the End call; its
            ' value is only sent as request input. The argument order must stay identical to
            ' LoadModuleDropDown, since both resolve to the same operation by name.
            Return Me.BeginInvoke("LoadModuleDropDown", New Object() {strAccessCode, strGridName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLoadModuleDropDown(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is only available once the reply has completed, which is why it is
            ' returned through End rather than Begin.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipToLocationByShipmentID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipToLocationByShipmentID(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The serializer pairs values with parameter elements by position, not by name.
            ' Swapping lngLocationID and lngShipmentID in this array would still compile and send,
            ' with each id under the other's element name. The three Long ids go out as 64-bit
            ' integers, so values above Integer range pass through intact.
            Dim results() As Object = Me.Invoke("ShipToLocationByShipmentID", New Object() {strAccessCode, lngLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' As in the other single-message operations, the reply is {table, message}. The
            ' message is read from slot 1 before the table is returned from slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipToLocationByShipmentID(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant mirrors ShipToLocationByShipmentID argument for argument. Any
            ' change to one array must be made to the other, or the asynchronous path will send a
            ' differently ordered request.
            Return Me.BeginInvoke("ShipToLocationByShipmentID", New Object() {strAccessCode, lngLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipToLocationByShipmentID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Any failure of the asynchronous call surfaces in this End call, not in the Begin
            ' call, so exception handling has to wrap the End call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceTransactionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceTransactionList(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Paged list call. The request carries the device id, a record window from intStartRec
            ' to intEndRec, and filterDynamic, sortcolumn and sortdir as plain strings. The proxy
            ' does not check the window bounds or the sort strings, so whatever the caller passes
            ' is exactly what the service receives. intTotalRecCount and strMessage are sent with
            ' their current values as in-out parameters.
            Dim results() As Object = Me.Invoke("DeviceTransactionList", New Object() {strAccessCode, lngDeviceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef parameters the reply is {table, count, message}: the count sits in
            ' slot 1 and the message in slot 2, following declaration order. CType unboxes the
            ' Integer. For example, a reply of {table, 57, "x"} leaves intTotalRecCount at 57 and
            ' strMessage at "x". A Nothing in slot 1 would become 0 under VB conversion rules.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDeviceTransactionList(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are plain inputs here. Their updated values only
            ' come back through EndDeviceTransactionList, which must receive the IAsyncResult
            ' returned by this call.
            Return Me.BeginInvoke("DeviceTransactionList", New Object() {strAccessCode, lngDeviceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeviceTransactionList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The unpacking is identical to the blocking DeviceTransactionList. The slot indexes
            ' must stay in step with it if parameters are ever added or reordered.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceReportLogList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceReportLogList(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This call has the same parameter shape as DeviceTransactionList. Only the operation
            ' name string differs, and that name alone decides which remote operation runs, so
            ' copying one of these functions means changing both the attribute and this string.
            Dim results() As Object = Me.Invoke("DeviceReportLogList", New Object() {strAccessCode, lngDeviceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the count and slot 2 the message. Reading them in the other order would
            ' put a boxed Integer into a String conversion and a string into an Integer
            ' conversion.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDeviceReportLogList(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin variant of DeviceReportLogList. The twelve arguments follow the same order as
            ' the blocking call.
            Return Me.BeginInvoke("DeviceReportLogList", New Object() {strAccessCode, lngDeviceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeviceReportLogList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacking follows the same {table, count, message} layout as the blocking call.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorTransactionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorTransactionList(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngDockDoorID takes the second position that other list calls give to a device,
            ' company or location id. The serializer names it after this method's own parameter,
            ' so the position is shared but the element name is not.
            Dim results() As Object = Me.Invoke("DockDoorTransactionList", New Object() {strAccessCode, lngDockDoorID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            ' The message is copied back even when the table is returned normally, so callers can
            ' read both after a successful call.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDockDoorTransactionList(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback and asyncState go last and are not part of the request array. They stay
            ' on the client and are not sent to the service.
            Return Me.BeginInvoke("DockDoorTransactionList", New Object() {strAccessCode, lngDockDoorID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDockDoorTransactionList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count from slot 1 replaces the value the caller passed in, whatever that value
            ' was.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorHistoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorHistoryList(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same request layout as DockDoorTransactionList, routed to a different operation by
            ' the name string.
            Dim results() As Object = Me.Invoke("DockDoorHistoryList", New Object() {strAccessCode, lngDockDoorID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The returned table is whatever the service serialized. Its columns are not fixed by
            ' this proxy, so code reading them depends only on the service.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDockDoorHistoryList(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin variant of DockDoorHistoryList; argument order matches the blocking call.
            Return Me.BeginInvoke("DockDoorHistoryList", New Object() {strAccessCode, lngDockDoorID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDockDoorHistoryList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot indexes match DockDoorHistoryList, so both paths give the caller the same count
            ' and message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyLocationList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The company id is the only filter key besides filterDynamic; the rest of the request
            ' repeats the paged list layout.
            Dim results() As Object = Me.Invoke("CompanyLocationList", New Object() {strAccessCode, lngCompanyID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Slot 0 may be Nothing when the service sends no table, as with every other operation
            ' here.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCompanyLocationList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin variant of CompanyLocationList.
            Return Me.BeginInvoke("CompanyLocationList", New Object() {strAccessCode, lngCompanyID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCompanyLocationList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is unboxed from slot 1 and the message taken from slot 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRoleList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRoleList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Location-keyed list with the shared paging, filter and sort inputs. The remaining
            ' location lists below differ from it only in the operation name.
            Dim results() As Object = Me.Invoke("LocationRoleList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table from slot 0 is returned after both ByRef values have been assigned, so
            ' callers see all three results together.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationRoleList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin variant of LocationRoleList; the request array must match the blocking call.
            Return Me.BeginInvoke("LocationRoleList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationRoleList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacking mirrors LocationRoleList.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationSKUList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same location-keyed request as LocationRoleList, sent to the LocationSKUList
            ' operation.
            Dim results() As Object = Me.Invoke("LocationSKUList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationSKUList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin variant of LocationSKUList. The IAsyncResult it returns belongs to this proxy
            ' instance and goes to EndLocationSKUList.
            Return Me.BeginInvoke("LocationSKUList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationSKUList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count and message come from slots 1 and 2, as in the other paged lists.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationUnauthorizedSKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationUnauthorizedSKUList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Another location-keyed paged list. The name string and the attribute's action must
            ' both read LocationUnauthorizedSKUList for the call to reach that operation.
            Dim results() As Object = Me.Invoke("LocationUnauthorizedSKUList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' A Nothing table means the reply held no table; the count and message are still
            ' assigned first.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationUnauthorizedSKUList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin variant of LocationUnauthorizedSKUList.
            Return Me.BeginInvoke("LocationUnauthorizedSKUList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationUnauthorizedSKUList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacking mirrors the blocking LocationUnauthorizedSKUList.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationEmailList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationEmailList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Last of the location-keyed lists, with the same twelve-argument request.
            Dim results() As Object = Me.Invoke("LocationEmailList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The DataTable from slot 0 is the function result; the count and message reach the
            ' caller only through the ByRef parameters.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationEmailList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin variant of LocationEmailList; its result must go to EndLocationEmailList.
            Return Me.BeginInvoke("LocationEmailList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationEmailList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the reply and rethrows any failure before the slots are read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the count and slot 2 the message, the same layout every paged list here
            ' uses.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

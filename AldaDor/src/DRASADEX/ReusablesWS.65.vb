' Forwards named operations to a remote SOAP web service and returns the DataTable, DataSet or
' Boolean result it sends back. Each operation has a synchronous method that blocks on Invoke,
' plus a Begin/End pair that splits the same request across BeginInvoke and EndInvoke so the
' calling thread is not held during the round trip. Every method packs its arguments into an
' object array in signature order. On return it unpacks a results array in which slot 0 is the
' return value and later slots carry the by-reference parameters in the order they are declared. A
' Begin call must be followed by the matching End call with the IAsyncResult it produced, because
' only the End call retrieves the reply and the updated by-reference values. Endpoint URL, timeout
' and credentials come from the inherited SoapHttpClientProtocol members.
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
        Public Function BeginDeviceSaveInfo(ByVal strAccessCode As String, ByVal strUsername As String, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strHardwareID As String, ByVal strSerialNumber As String, ByVal strOSVersion As String, ByVal strCFVersion As String, ByVal strAppVersion As String, ByVal strHardwareName As String, ByVal strMessage As String, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string names the operation whose SOAP metadata BeginInvoke looks up. The
            ' thirteen values must stay in that operation's parameter order, because the
            ' serializer pairs them with parameters by position. strMessage is only sent as an
            ' input value here, and any text the server returns for it is available through
            ' EndDeviceSaveInfo. The callback fires when the reply has arrived, and asyncState is
            ' exposed on the IAsyncResult it receives.
            Return Me.BeginInvoke("DeviceSaveInfo", New Object() {strAccessCode, strUsername, strManufacturer, strModelNumber, strHardwareID, strSerialNumber, strOSVersion, strCFVersion, strAppVersion, strHardwareName, strMessage, strXCoordinate, strYCoordinate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeviceSaveInfo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the reply is in if it has not already arrived. It also
            ' rethrows any transport error or SOAP fault from the call, so failures of the request
            ' surface here rather than in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds the server's value for the by-reference message parameter. If the reply
            ' carries none, the conversion yields Nothing and strMessage is cleared.
            strMessage = CType(results(1),String)
            ' Slot 0 is the operation's return value. CType throws InvalidCastException if the
            ' deserialized object is not a DataTable, and yields Nothing if the server returned no
            ' table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentTrailerInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ShipmentTrailerInfo(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke sends the request and waits for the reply, raising a SOAP fault from the
            ' server as a SoapException. strMessage goes out in the third position as the input
            ' half of its by-reference pair, so whatever the caller currently holds is sent to the
            ' server.
            Dim results() As Object = Me.Invoke("ShipmentTrailerInfo", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' Overwrites the caller's variable with the reply value, which is how status text from
            ' the server reaches the caller.
            strMessage = CType(results(1),String)
            ' For example, results = {table, "OK"} returns the table and leaves strMessage = "OK".
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentTrailerInfo(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' An asynchronous start cannot write back to a ByRef argument, so strMessage is ByVal
            ' here and only its outgoing value is sent. Read the reply text from
            ' EndShipmentTrailerInfo.
            Return Me.BeginInvoke("ShipmentTrailerInfo", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentTrailerInfo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Pass the IAsyncResult returned by BeginShipmentTrailerInfo. A handle from a
            ' different Begin call would pair this unpacking with the wrong reply layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same index layout as the synchronous ShipmentTrailerInfo, since both are described
            ' by the same operation metadata.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentInboundTrailerInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ShipmentInboundTrailerInfo(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same argument shape as ShipmentTrailerInfo, but the request names the inbound
            ' operation, so the two must not be swapped by copying the string.
            Dim results() As Object = Me.Invoke("ShipmentInboundTrailerInfo", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the message because only the return value precedes it in the reply.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentInboundTrailerInfo(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent but never updated by this call. The reply value is only
            ' obtainable through EndShipmentInboundTrailerInfo.
            Return Me.BeginInvoke("ShipmentInboundTrailerInfo", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentInboundTrailerInfo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until completion if necessary and rethrows any fault raised while the request
            ' was in flight.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' Returns Nothing when the server sent no table, so callers must check before reading
            ' rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorTrailerInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DockDoorTrailerInfo(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The Long here identifies a dock door rather than a shipment. Otherwise the
            ' six-element array matches the two trailer lookups above, message included at
            ' position three.
            Dim results() As Object = Me.Invoke("DockDoorTrailerInfo", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' A DataTable is expected, and any other deserialized type throws
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDockDoorTrailerInfo(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors DockDoorTrailerInfo's argument order exactly, which the operation metadata
            ' requires.
            Return Me.BeginInvoke("DockDoorTrailerInfo", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDockDoorTrailerInfo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The same IAsyncResult from BeginDockDoorTrailerInfo must be used, and calling this
            ' once per Begin is enough to collect the reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Updates the caller's message variable only at this point, after the asynchronous
            ' call has finished.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUVirtualInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUVirtualInventory(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal bolVirtual As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Two Long ids and the Boolean flag come before strMessage, so the message sits fifth
            ' in the outgoing array. In the reply it is still slot 1, because only the return
            ' value precedes it.
            Dim results() As Object = Me.Invoke("SKUVirtualInventory", New Object() {strAccessCode, lngLocationID, lngSKUID, bolVirtual, strMessage, strModuleName, strPageName, strUserName})
            ' For example, results = {table, "done"} sets strMessage to "done" regardless of where
            ' the message sat in the request.
            strMessage = CType(results(1),String)
            ' Slot 0 is always the return value in these replies, independent of how many
            ' parameters the operation takes.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUVirtualInventory(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal bolVirtual As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' bolVirtual travels as a plain Boolean. The outgoing strMessage value is sent but
            ' cannot be updated by this method.
            Return Me.BeginInvoke("SKUVirtualInventory", New Object() {strAccessCode, lngLocationID, lngSKUID, bolVirtual, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUVirtualInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for and collects the reply of the matching BeginSKUVirtualInventory call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' Yields Nothing if no table was returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFilteredList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetFilteredList(ByVal strAccessCode As String, ByVal strFilterType As String, ByVal strSearch As String, ByVal intPage As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal intOrderID As Integer, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Two by-reference values travel out and back: intTotalRows in position eight and
            ' strMessage in position nine, each carrying whatever the caller currently holds.
            ' intPage and the ids are forwarded without any range check on the client.
            Dim results() As Object = Me.Invoke("GetFilteredList", New Object() {strAccessCode, strFilterType, strSearch, intPage, intLocationID, intCompanyID, intOrderID, intTotalRows, strMessage, strModuleName, strUserName})
            ' With two ByRef parameters the reply is {return value, intTotalRows, strMessage},
            ' following their declaration order. Reordering them in the signature means swapping
            ' these indexes too. For example, {table, 42, ""} sets intTotalRows to 42, and a
            ' Nothing in slot 1 converts to 0.
            intTotalRows = CType(results(1),Integer)
            ' The message is slot 2 here, not 1, because the row count is declared before it.
            strMessage = CType(results(2),String)
            ' The table is read last but always comes from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetFilteredList(ByVal strAccessCode As String, ByVal strFilterType As String, ByVal strSearch As String, ByVal intPage As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal intOrderID As Integer, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRows and strMessage are ByVal here, so their initial values are only sent.
            ' The server's count and message come back through EndGetFilteredList.
            Return Me.BeginInvoke("GetFilteredList", New Object() {strAccessCode, strFilterType, strSearch, intPage, intLocationID, intCompanyID, intOrderID, intTotalRows, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetFilteredList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Must receive the IAsyncResult from BeginGetFilteredList so the three-slot layout
            ' below matches the reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot order as the synchronous method: the count in 1, the message in 2.
            intTotalRows = CType(results(1),Integer)
            ' Assigned after the count, though the order of these two assignments has no effect on
            ' the result.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFilteredList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetFilteredList_WithLog(ByRef objSystemAuditModel As SystemAuditModel, ByVal strFilterType As String, ByVal strSearch As String, ByVal intPage As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal intOrderID As Integer) As System.Data.DataTable
            ' The audit model takes the place of the access code and the message, module and user
            ' arguments used by GetFilteredList. It is serialized in full as the first element of
            ' the request.
            Dim results() As Object = Me.Invoke("GetFilteredList_WithLog", New Object() {objSystemAuditModel, strFilterType, strSearch, intPage, intLocationID, intCompanyID, intOrderID})
            ' The variable is rebound to the SystemAuditModel deserialized from the reply. Other
            ' references to the object the caller passed in do not see the server's changes.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The filtered table still comes from slot 0, with the audit model as the only
            ' by-reference output.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetFilteredList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal strFilterType As String, ByVal strSearch As String, ByVal intPage As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal intOrderID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The audit model is ByVal here, so only its outgoing state is sent. The server's
            ' version is returned through EndGetFilteredList_WithLog.
            Return Me.BeginInvoke("GetFilteredList_WithLog", New Object() {objSystemAuditModel, strFilterType, strSearch, intPage, intLocationID, intCompanyID, intOrderID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetFilteredList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Collects the reply of the matching BeginGetFilteredList_WithLog call and rethrows
            ' any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Replaces the caller's reference with the deserialized model, mirroring the
            ' synchronous method.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAssignNewTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ShipmentAssignNewTrailer(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngTrailerID As Long, ByVal strArrivalDate As String, ByVal lngCarrierID As Long, ByVal lngSizeID As Long, ByVal lngShipMethodID As Long, ByVal lngFreightTermID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' strArrivalDate is forwarded as text, with no parsing or format check on the client.
            ' strMessage sits tenth, after the user name, so the array order differs from the
            ' lookups that place the message before the module name.
            Dim results() As Object = Me.Invoke("ShipmentAssignNewTrailer", New Object() {strAccessCode, lngShipmentID, lngTrailerID, strArrivalDate, lngCarrierID, lngSizeID, lngShipMethodID, lngFreightTermID, strUserName, strMessage, strModuleName, strPageName})
            ' Slot 1 is still the message, since it is the only ByRef parameter.
            strMessage = CType(results(1),String)
            ' The Boolean result converts from slot 0, and a Nothing there becomes False, so
            ' strMessage is the only other indication of what happened.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentAssignNewTrailer(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngTrailerID As Long, ByVal strArrivalDate As String, ByVal lngCarrierID As Long, ByVal lngSizeID As Long, ByVal lngShipMethodID As Long, ByVal lngFreightTermID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order must match ShipmentAssignNewTrailer, including strMessage after
            ' strUserName. The message value is only sent.
            Return Me.BeginInvoke("ShipmentAssignNewTrailer", New Object() {strAccessCode, lngShipmentID, lngTrailerID, strArrivalDate, lngCarrierID, lngSizeID, lngShipMethodID, lngFreightTermID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentAssignNewTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Blocks until the assignment reply arrives if it has not already.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' Same Boolean conversion as the synchronous method, including False for Nothing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BucketSizeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function BucketSizeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Besides the access code, only the message and three logging-context strings are
            ' sent, so the result depends on no filter input from the client.
            Dim results() As Object = Me.Invoke("BucketSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The returned table may be Nothing if the server sent none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginBucketSizeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent ByVal, and the reply text is only available via
            ' EndBucketSizeList.
            Return Me.BeginInvoke("BucketSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndBucketSizeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Pair with the IAsyncResult from BeginBucketSizeList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SolveBucketSizeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SolveBucketSizeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same five-argument shape as BucketSizeList, but a different operation name, so the
            ' server decides what distinguishes the two lists.
            Dim results() As Object = Me.Invoke("SolveBucketSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' Cast to DataTable, so a reply of another type throws.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSolveBucketSizeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The outgoing message value is sent unchanged and cannot be updated here.
            Return Me.BeginInvoke("SolveBucketSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSolveBucketSizeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Collects the reply of BeginSolveBucketSizeList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReplenishInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ReplenishInventory(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Takes no inventory identifiers, only the access code and logging context, so
            ' whatever it acts on is chosen by the server.
            Dim results() As Object = Me.Invoke("ReplenishInventory", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' Returns the server's table, or Nothing if none was sent.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginReplenishInventory(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' As with the other Begin methods, strMessage is only an input here.
            Return Me.BeginInvoke("ReplenishInventory", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReplenishInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for and unpacks the BeginReplenishInventory reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function MRPDetail(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngBucketSizeID As Long, ByVal strEndDate As String, ByVal lngDehireID As Long, ByVal lngShipTimeID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Seven values precede strMessage, three Long ids, the end date as text and two more
            ' Long ids, so the message is eighth in the request. strEndDate is passed through
            ' without parsing.
            Dim results() As Object = Me.Invoke("MRPDetail", New Object() {strAccessCode, lngSKUID, lngLocationID, lngBucketSizeID, strEndDate, lngDehireID, lngShipTimeID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the message even though it was eighth in the request.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginMRPDetail(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngBucketSizeID As Long, ByVal strEndDate As String, ByVal lngDehireID As Long, ByVal lngShipTimeID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must keep the eleven values in MRPDetail's order, because the serializer matches
            ' them by position.
            Return Me.BeginInvoke("MRPDetail", New Object() {strAccessCode, lngSKUID, lngLocationID, lngBucketSizeID, strEndDate, lngDehireID, lngShipTimeID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndMRPDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Pair with the handle from BeginMRPDetail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCharts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LocationCharts(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' This operation returns a DataSet rather than a DataTable, so the reply can carry
            ' several tables.
            Dim results() As Object = Me.Invoke("LocationCharts", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            ' Cast to DataSet, so a reply that deserializes as a lone DataTable would throw
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationCharts(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order must match LocationCharts, including the Integer location id in
            ' position two.
            Return Me.BeginInvoke("LocationCharts", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationCharts(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Blocks until the DataSet reply is available.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' Same DataSet conversion as the synchronous method.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LocationGroupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStartRec and intEndRec set the record window. filterDynamic, sortcolumn and
            ' sortdir are sent as raw text, and intTotalRecCount goes out with the caller's
            ' current value before being overwritten.
            Dim results() As Object = Me.Invoke("LocationGroupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is {table, total count, message}. For example, {table, 250, ""} sets
            ' intTotalRecCount to 250, and a Nothing in slot 1 becomes 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is slot 2, because the count is declared before it.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationGroupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The count and message are ByVal here and only sent. Their reply values come back
            ' through EndLocationGroupGridView.
            Return Me.BeginInvoke("LocationGroupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationGroupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Must receive the IAsyncResult from BeginLocationGroupGridView so the three-slot
            ' layout matches.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot order as the synchronous method: the count in 1, the message in 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupsDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LocationGroupsDetail(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The group id is an Integer and goes second. The message travels third and is
            ' overwritten from the reply.
            Dim results() As Object = Me.Invoke("LocationGroupsDetail", New Object() {strAccessCode, intLocationGroupID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 1 is the message, the only ByRef parameter.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationGroupsDetail(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback fires when the reply has arrived. The reply, including any message
            ' text, is read by passing the returned IAsyncResult to EndInvoke.
            Return Me.BeginInvoke("LocationGroupsDetail", New Object() {strAccessCode, intLocationGroupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

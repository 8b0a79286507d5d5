' Provides a SOAP client for a group of web service operations, each available as a blocking call
' and as a Begin/End asynchronous pair. Every blocking method puts its arguments into an object
' array in parameter order and hands it to the inherited Invoke with the operation name. It then
' unpacks the response array: slot 0 is the operation's return value, and the following slots
' carry the ByRef values back in declaration order. Each Begin method sends the same array through
' BeginInvoke and returns at once. The matching End method must later receive that IAsyncResult to
' collect the same slots.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This attribute supplies the SOAPAction header value and the request and response
        ''' namespaces. Wrapped means the arguments travel as child elements of one element named
        ''' after the operation. Literal means they are serialized by plain XML schema rules rather
        ''' than SOAP encoding, so element names and order must match the service's contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipMethodList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipMethodList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Invoke finds this method's serialization metadata through the name string, so the
            ' string must stay equal to the function name. The array must follow the parameter
            ' list, because each value is written under the element of the parameter at the same
            ' position. strMessage is sent with whatever the caller holds, even though it is also
            ' an output.
            Dim results() As Object = Me.Invoke("ShipMethodList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The response array holds the return value first and then each ByRef parameter in
            ' declaration order. strMessage is the only ByRef parameter here, so it sits at index
            ' 1.
            strMessage = CType(results(1),String)
            ' The DataTable comes straight from the deserialized response. CType on a Nothing slot
            ' yields Nothing, so callers should test for it before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin methods have no SOAP attribute of their own; BeginInvoke resolves the metadata
        ''' through the same operation name as the blocking method. strMessage is ByVal here, so the
        ''' caller's variable is not updated until the End call.
        ''' </summary>
        Public Function BeginShipMethodList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback runs when the call completes. asyncState is handed back through the
            ' returned IAsyncResult, so the caller can match each completion to its request.
            Return Me.BeginInvoke("ShipMethodList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult that BeginShipMethodList returned. The results follow the
        ''' blocking call's layout, so index 1 again carries the service's message.
        ''' </summary>
        Public Function EndShipMethodList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits if the call has not finished. A SOAP fault or transport error is
            ' raised here as an exception rather than reported through strMessage.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same five-argument shape as ShipMethodList (access code, message, module, page
        ''' and user name); only the action URI and the operation name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightTermsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightTermsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Every argument here is a String, so swapping two of them in this array raises no
            ' error. For example, the module name would silently be sent under the message
            ' element.
            Dim results() As Object = Me.Invoke("FreightTermsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginFreightTermsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult is returned straight from BeginInvoke, so the caller is responsible
            ' for completion. It must call EndFreightTermsList once to obtain the table and the
            ' message.
            Return Me.BeginInvoke("FreightTermsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndFreightTermsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Both assignments read the same results array, so setting the message before casting
            ' the table has no effect on the outcome.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentTypesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentTypesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The caller's current strMessage is sent as input, and nothing here clears it first.
            ' A variable reused across calls therefore carries the previous operation's message
            ' into this request.
            Dim results() As Object = Me.Invoke("ShipmentTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginShipmentTypesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The strMessage passed here is a snapshot taken at call time; changes the caller
            ' makes to its variable afterwards are not sent.
            Return Me.BeginInvoke("ShipmentTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndShipmentTypesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' If the service returns nothing, this yields Nothing, not an empty table, because
            ' CType does not construct a DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerPercentFullList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerPercentFullList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Only identification and context strings are sent. The columns of the returned table
            ' are whatever the service puts in the response; this proxy does not define or check
            ' them.
            Dim results() As Object = Me.Invoke("TrailerPercentFullList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginTrailerPercentFullList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Takes the same five values as the blocking call. Only callback and asyncState are
            ' added, and BeginInvoke consumes them rather than sending them.
            Return Me.BeginInvoke("TrailerPercentFullList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndTrailerPercentFullList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' An empty string and Nothing are both possible for the message, depending on the
            ' response. CType passes either through unchanged.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The device descriptors come first, then strMessage, then the two coordinates. The
        ''' wrapped request lists the elements in exactly this signature order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceSaveInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceSaveInfo(ByVal strAccessCode As String, ByVal strUsername As String, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strHardwareID As String, ByVal strSerialNumber As String, ByVal strOSVersion As String, ByVal strCFVersion As String, ByVal strAppVersion As String, ByVal strHardwareName As String, ByRef strMessage As String, ByVal strXCoordinate As String, ByVal strYCoordinate As String) As System.Data.DataTable
            ' strMessage is the eleventh element sent but comes back at results(1), because out
            ' slots count only ByRef parameters, not their position in the request. The
            ' coordinates travel as strings, so their numeric format is the caller's choice.
            Dim results() As Object = Me.Invoke("DeviceSaveInfo", New Object() {strAccessCode, strUsername, strManufacturer, strModelNumber, strHardwareID, strSerialNumber, strOSVersion, strCFVersion, strAppVersion, strHardwareName, strMessage, strXCoordinate, strYCoordinate})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The thirteen service arguments come before callback and asyncState; those last two are
        ''' never sent to the service.
        ''' </summary>
        Public Function BeginDeviceSaveInfo(ByVal strAccessCode As String, ByVal strUsername As String, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strHardwareID As String, ByVal strSerialNumber As String, ByVal strOSVersion As String, ByVal strCFVersion As String, ByVal strAppVersion As String, ByVal strHardwareName As String, ByVal strMessage As String, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceSaveInfo", New Object() {strAccessCode, strUsername, strManufacturer, strModelNumber, strHardwareID, strSerialNumber, strOSVersion, strCFVersion, strAppVersion, strHardwareName, strMessage, strXCoordinate, strYCoordinate}, callback, asyncState)
        End Function
        
        Public Function EndDeviceSaveInfo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Only the message comes back besides the table; none of the device fields sent are
            ' returned through ByRef parameters.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentTrailerInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentTrailerInfo(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngShipmentID is boxed into the Object array and serialized as a 64-bit integer
            ' element. It is the only non-string argument, placed between the access code and
            ' strMessage.
            Dim results() As Object = Me.Invoke("ShipmentTrailerInfo", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The shipment ID is boxed at call time, just like the strings, so later changes to the
        ''' caller's variable are not sent.
        ''' </summary>
        Public Function BeginShipmentTrailerInfo(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentTrailerInfo", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentTrailerInfo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message slot stays at index 1 even with a numeric argument before it, because
            ' the ID is ByVal and creates no out slot.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentInboundTrailerInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentInboundTrailerInfo(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Has the same argument layout as ShipmentTrailerInfo. Only the operation name string
            ' and the action URI select the other service operation, so the two must stay in step.
            Dim results() As Object = Me.Invoke("ShipmentInboundTrailerInfo", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginShipmentInboundTrailerInfo(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Passes lngShipmentID in the second position, matching the blocking call.
            Return Me.BeginInvoke("ShipmentInboundTrailerInfo", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentInboundTrailerInfo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The table and the message are recovered exactly as in EndShipmentTrailerInfo.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorTrailerInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorTrailerInfo(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' A dock door ID replaces the shipment ID in the second position. Otherwise the layout
            ' and the index-1 message match ShipmentTrailerInfo.
            Dim results() As Object = Me.Invoke("DockDoorTrailerInfo", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginDockDoorTrailerInfo(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngDockDoorID must stay second in this array to line up with the element order the
            ' blocking method's metadata defines.
            Return Me.BeginInvoke("DockDoorTrailerInfo", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndDockDoorTrailerInfo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUVirtualInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUVirtualInventory(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal bolVirtual As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Two Long IDs and a Boolean precede strMessage, and the Boolean is sent as an XML
            ' boolean element. The results still put the message at index 1, however many inputs
            ' come before it.
            Dim results() As Object = Me.Invoke("SKUVirtualInventory", New Object() {strAccessCode, lngLocationID, lngSKUID, bolVirtual, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKUVirtualInventory(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal bolVirtual As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' bolVirtual is boxed as a Boolean, so it serializes as true or false rather than as a
            ' number.
            Return Me.BeginInvoke("SKUVirtualInventory", New Object() {strAccessCode, lngLocationID, lngSKUID, bolVirtual, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSKUVirtualInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Neither ID nor the flag comes back; only the message and the table do.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike most operations here, this one has no page-name argument and returns two outputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFilteredList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFilteredList(ByVal strAccessCode As String, ByVal strFilterType As String, ByVal strSearch As String, ByVal intPage As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal intOrderID As Integer, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRows is also sent with its current value and is overwritten only after the
            ' response. Paging is driven by intPage alone; this proxy computes no page size or
            ' offset.
            Dim results() As Object = Me.Invoke("GetFilteredList", New Object() {strAccessCode, strFilterType, strSearch, intPage, intLocationID, intCompanyID, intOrderID, intTotalRows, strMessage, strModuleName, strUserName})
            ' Two ByRef parameters give two out slots: intTotalRows, declared first, is
            ' results(1), and strMessage, declared after it, is results(2). Swapping these indexes
            ' would make CType try to turn the message text into an Integer, which throws when the
            ' text is not numeric.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table stays in slot 0 even though this operation has two outputs.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginGetFilteredList(ByVal strAccessCode As String, ByVal strFilterType As String, ByVal strSearch As String, ByVal intPage As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal intOrderID As Integer, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRows is ByVal here, so the total arrives only through EndGetFilteredList.
            Return Me.BeginInvoke("GetFilteredList", New Object() {strAccessCode, strFilterType, strSearch, intPage, intLocationID, intCompanyID, intOrderID, intTotalRows, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef outputs are declared in the same order as in the blocking method, so the index
        ''' mapping below matches.
        ''' </summary>
        Public Function EndGetFilteredList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' For example, a results array of {table, 250, message} sets intTotalRows to 250 and
            ' strMessage to the message, then returns the table.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFilteredList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFilteredList_WithLog(ByRef objSystemAuditModel As SystemAuditModel, ByVal strFilterType As String, ByVal strSearch As String, ByVal intPage As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal intOrderID As Integer) As System.Data.DataTable
            ' The audit model takes the place of the access code and the context strings of
            ' GetFilteredList and is the first element sent. This variant returns no separate
            ' message or row count; the model is the only output besides the table.
            Dim results() As Object = Me.Invoke("GetFilteredList_WithLog", New Object() {objSystemAuditModel, strFilterType, strSearch, intPage, intLocationID, intCompanyID, intOrderID})
            ' The caller's variable is reassigned to the instance taken from results(1) rather
            ' than having fields copied into it. Other variables still pointing at the object that
            ' was passed in do not see the returned values.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginGetFilteredList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal strFilterType As String, ByVal strSearch As String, ByVal intPage As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal intOrderID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The model is passed ByVal, so the caller's reference is replaced only when
            ' EndGetFilteredList_WithLog is called with a ByRef variable.
            Return Me.BeginInvoke("GetFilteredList_WithLog", New Object() {objSystemAuditModel, strFilterType, strSearch, intPage, intLocationID, intCompanyID, intOrderID}, callback, asyncState)
        End Function
        
        Public Function EndGetFilteredList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The returned model is at index 1 for the same reason the message is elsewhere: it is
            ' the only ByRef parameter.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAssignNewTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAssignNewTrailer(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngTrailerID As Long, ByVal strArrivalDate As String, ByVal lngCarrierID As Long, ByVal lngSizeID As Long, ByVal lngShipMethodID As Long, ByVal lngFreightTermID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Here the user name comes before strMessage rather than after it as in the list
            ' lookups, and the array mirrors that order. strArrivalDate is sent as text, with no
            ' parsing or checking in this proxy.
            Dim results() As Object = Me.Invoke("ShipmentAssignNewTrailer", New Object() {strAccessCode, lngShipmentID, lngTrailerID, strArrivalDate, lngCarrierID, lngSizeID, lngShipMethodID, lngFreightTermID, strUserName, strMessage, strModuleName, strPageName})
            ' Only strMessage is ByRef, so it is results(1) even though it is the tenth argument
            ' sent.
            strMessage = CType(results(1),String)
            ' The Boolean result is unboxed from results(0). If that slot were Nothing, CType
            ' would yield False, so a missing result looks the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginShipmentAssignNewTrailer(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngTrailerID As Long, ByVal strArrivalDate As String, ByVal lngCarrierID As Long, ByVal lngSizeID As Long, ByVal lngShipMethodID As Long, ByVal lngFreightTermID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends all twelve IDs and strings as they are at call time; any arrival-date format
            ' must be settled before this call.
            Return Me.BeginInvoke("ShipmentAssignNewTrailer", New Object() {strAccessCode, lngShipmentID, lngTrailerID, strArrivalDate, lngCarrierID, lngSizeID, lngShipMethodID, lngFreightTermID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentAssignNewTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is set before the Boolean is returned, so a caller checking False can
            ' read the service's explanation from strMessage.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BucketSizeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BucketSizeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The parameter is spelled strUserName here, while ShipMethodList uses strUsername. In
            ' Wrapped Literal style the element names come from the parameter names, so this
            ' casing is what goes on the wire.
            Dim results() As Object = Me.Invoke("BucketSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginBucketSizeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Matches the blocking call's five values and their order.
            Return Me.BeginInvoke("BucketSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndBucketSizeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SolveBucketSizeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolveBucketSizeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Uses the same arguments and results layout as BucketSizeList; only the action URI
            ' and the operation name string differ. If the operation is renamed, both must change
            ' together.
            Dim results() As Object = Me.Invoke("SolveBucketSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSolveBucketSizeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the SolveBucketSizeList name string, so BeginInvoke picks up the attribute on
            ' the blocking method of that name.
            Return Me.BeginInvoke("SolveBucketSizeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSolveBucketSizeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReplenishInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReplenishInventory(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Although this calls a replenishment operation, the proxy side matches the list
            ' lookups: the same five arguments are sent and a DataTable plus the message comes
            ' back.
            Dim results() As Object = Me.Invoke("ReplenishInventory", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginReplenishInventory(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback fires after the service replies, but the table and message are
            ' available only after EndReplenishInventory runs.
            Return Me.BeginInvoke("ReplenishInventory", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndReplenishInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message, as in every other single-output operation in this class.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

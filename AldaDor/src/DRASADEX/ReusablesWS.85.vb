Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the MarkDelivered call without waiting and returns the handle that
        ''' EndMarkDelivered needs. BeginInvoke looks up the operation name among this class's
        ''' methods, so it must match a method here that carries the SOAP attribute for that
        ''' operation. If callback is given, it runs once the reply or a failure arrives, possibly
        ''' on another thread. asyncState comes back unchanged in the handle's AsyncState property.
        ''' </summary>
        Public Function BeginMarkDelivered(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string and the array order must match the SOAP operation exactly.
            ' strMessage is passed by value here because the reply's message comes back only
            ' through EndMarkDelivered.
            Return Me.BeginInvoke("MarkDelivered", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' asyncResult must be the value returned by BeginMarkDelivered on this same instance.
        ''' EndInvoke waits for the reply and raises any SOAP fault here rather than in the Begin
        ''' call.
        ''' </summary>
        Public Sub EndMarkDelivered(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' If the call has not finished yet, EndInvoke blocks until it does. Calling this from
            ' inside the callback therefore returns without waiting.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Sub operations return no value, so the message is the first and only slot in
            ' results.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The action URI and the request and response namespaces must match the service
        ''' description. If they differ, the server will not map the call to this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FinishedReceiving", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FinishedReceiving(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Invoke blocks the calling thread until the reply has been read. strMessage goes out
            ' with its current value because it is ByRef. A SOAP fault or a transport error
            ' surfaces here as an exception before the next line runs, so strMessage keeps the
            ' value the caller passed in.
            Dim results() As Object = Me.Invoke("FinishedReceiving", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return slot, so results(0) is the message the service wrote back. It
            ' overwrites the caller's variable.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same operation as FinishedReceiving, started in the background. The six values are
        ''' copied into a new array at this point, so changing the caller's variables after this
        ''' returns does not alter the request.
        ''' </summary>
        Public Function BeginFinishedReceiving(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FinishedReceiving", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginFinishedReceiving and hands the reply's message back
        ''' through the ByRef argument. Any fault from the service is thrown here, not in the Begin
        ''' call.
        ''' </summary>
        Public Sub EndFinishedReceiving(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results has the same layout as in the synchronous form: no return slot, so the
            ' message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Document style, literal use and wrapped parameters together mean the request body is one
        ''' element named after the operation. It holds one child per value in the Invoke array, and
        ''' XmlSerializer writes those children rather than SOAP encoding. The first argument is the
        ''' action sent in the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentConfirmedDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentConfirmedDate(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The DataTable is the return value at index 0. The message is the only ByRef value,
            ' so it sits at index 1.
            Dim results() As Object = Me.Invoke("ShipmentConfirmedDate", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is assigned before the table is cast. If the DataTable cast on the next
            ' line threw, the caller would still hold the new message.
            strMessage = CType(results(1),String)
            ' CType passes Nothing through unchanged, so an empty result element reaches the
            ' caller as Nothing rather than as an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts ShipmentConfirmedDate in the background. Both the table and the reply's message
        ''' come back only through EndShipmentConfirmedDate.
        ''' </summary>
        Public Function BeginShipmentConfirmedDate(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentConfirmedDate", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke lays out results as Invoke does, with the return value first. The table is at
        ''' 0 and the message at 1, exactly as in ShipmentConfirmedDate.
        ''' </summary>
        Public Function EndShipmentConfirmedDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' As in the synchronous form, an absent table reaches the caller as Nothing, so
            ' callers should check before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' With the wrapped style, each child element in the request is named after the matching
        ''' parameter of this method. Renaming a parameter here therefore renames the element sent,
        ''' and the service may stop recognising it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dehire", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Dehire(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal strPickupDate As String, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The order is location, SKU, quantity, pickup date, notes. The pickup date travels as
            ' a String, so no date conversion happens on this side.
            Dim results() As Object = Me.Invoke("Dehire", New Object() {strAccessCode, lngLocationID, lngSKUID, lngQuantity, strPickupDate, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' Ten values are sent, but only the message comes back, because it is the only ByRef
            ' parameter of this Sub.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The array must list the same ten values in the same order as in Dehire. callback and
        ''' asyncState are used only on this side and are never sent to the service.
        ''' </summary>
        Public Function BeginDehire(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal strPickupDate As String, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Dehire", New Object() {strAccessCode, lngLocationID, lngSKUID, lngQuantity, strPickupDate, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginDehire. The message read here is the service's reply, not the value that
        ''' was passed to BeginDehire.
        ''' </summary>
        Public Sub EndDehire(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' bolVirtual is written as an XML boolean, and the ID and quantity values as longs,
        ''' following the .NET types declared on InventoryMovement's parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryMovement", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub InventoryMovement(ByVal strAccessCode As String, ByVal bolVirtual As Boolean, ByVal lngCompanyID As Long, ByVal lngLocationID As Long, ByVal lngWarehouseID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal strCommodityCode As String, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The thirteen values must follow the operation's parameter order. The company,
            ' location, warehouse and SKU IDs are all Long, so the compiler would not notice two
            ' of them swapped, and the wrong IDs would be sent.
            Dim results() As Object = Me.Invoke("InventoryMovement", New Object() {strAccessCode, bolVirtual, lngCompanyID, lngLocationID, lngWarehouseID, lngSKUID, lngQuantity, strCommodityCode, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' Thirteen values go out, but results holds just one entry, because strMessage is the
            ' only ByRef parameter and the method is a Sub.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The array repeats InventoryMovement's thirteen values in the same order. Dropping or
        ''' moving one here would shift every later element in the request.
        ''' </summary>
        Public Function BeginInventoryMovement(ByVal strAccessCode As String, ByVal bolVirtual As Boolean, ByVal lngCompanyID As Long, ByVal lngLocationID As Long, ByVal lngWarehouseID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal strCommodityCode As String, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InventoryMovement", New Object() {strAccessCode, bolVirtual, lngCompanyID, lngLocationID, lngWarehouseID, lngSKUID, lngQuantity, strCommodityCode, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginInventoryMovement. Only the message comes back; the IDs, quantity and
        ''' notes are not echoed.
        ''' </summary>
        Public Sub EndInventoryMovement(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This attribute ties DehireRTI to its own action string. BeginDehireRTI and EndDehireRTI
        ''' reach the same operation by passing the name "DehireRTI", which resolves to this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DehireRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DehireRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' This operation takes no page name, unlike most others here, so the array has six
            ' values. Reusing another method's array shape would misalign every parameter after
            ' the barcode.
            Dim results() As Object = Me.Invoke("DehireRTI", New Object() {strAccessCode, strBarcode, lngLocationID, strMessage, strModuleName, strUsername})
            ' strMessage is the fourth value sent, yet it is the only value returned, so it is
            ' read from index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Six values again, with no page name, matching DehireRTI one for one.
        ''' </summary>
        Public Function BeginDehireRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DehireRTI", New Object() {strAccessCode, strBarcode, lngLocationID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginDehireRTI. A fault raised by the service is thrown from EndInvoke here.
        ''' </summary>
        Public Sub EndDehireRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 for the same reason as in DehireRTI: a Sub with a single ByRef value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' ReceiveLocations, like DehireRTI, takes no page name, so the wrapped request has no
        ''' element for one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveLocations(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngFromLocationID As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' lngFromLocationID comes before lngLocationID. Both are Long, so swapping them would
            ' still compile and serialize, but would send the move in the wrong direction.
            Dim results() As Object = Me.Invoke("ReceiveLocations", New Object() {strAccessCode, strBarcode, lngFromLocationID, lngLocationID, lngDeviceID, strMessage, strModuleName, strUsername})
            ' Three Long values go out for the two locations and the device, but only the message
            ' returns.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' lngFromLocationID must stay third and lngLocationID fourth, as in ReceiveLocations. Both
        ''' are Long, so a swap here would go unnoticed by the compiler.
        ''' </summary>
        Public Function BeginReceiveLocations(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngFromLocationID As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReceiveLocations", New Object() {strAccessCode, strBarcode, lngFromLocationID, lngLocationID, lngDeviceID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginReceiveLocations and reads back just the message.
        ''' </summary>
        Public Sub EndReceiveLocations(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' intStartRec and intEndRec are sent as given, with no check here on their order or range;
        ''' the service decides which rows they select. filterDynamic, sortcolumn and sortdir are
        ''' passed through as plain strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strCategory As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are ByRef, so their current values are also sent in
            ' the request, not only read back.
            Dim results() As Object = Me.Invoke("CompanyGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' In a Function the return value takes results(0), so ByRef values start at 1: total
            ' count at 1, message at 2. Swapping these indexes would fail the Integer cast or put
            ' the text in the wrong variable.
            intTotalRecCount = CType(results(1),Integer)
            ' In the example layout {table, count, message}, this reads the third slot.
            strMessage = CType(results(2),String)
            ' An absent table reaches the caller as Nothing rather than as an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are plain inputs in this form. The values the service
        ''' returns for them arrive through EndCompanyGridView.
        ''' </summary>
        Public Function BeginCompanyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strCategory As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same thirteen values in the same order as CompanyGridView. The count and the message
            ' sit in the ninth and tenth positions.
            Return Me.BeginInvoke("CompanyGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same index layout as the synchronous call: table at 0, count at 1, message at 2.
        ''' </summary>
        Public Function EndCompanyGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the grid reply has arrived if it has not already, and throws any fault
            ' from the service.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the count slot were Nothing, CType would give 0 rather than throw, because
            ' converting Nothing to a value type yields its default.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' CompanyDetail shares the request shape of CompanyDelete and CompanyLocationsList: access
        ''' code, company ID, message, module name and user name, with no page name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyDetail(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' This operation returns a DataSet, not a DataTable, and the cast at index 0 must stay
            ' in step with that.
            Dim results() As Object = Me.Invoke("CompanyDetail", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName})
            ' results(1) holds the message because index 0 is taken by the DataSet return value.
            strMessage = CType(results(1),String)
            ' The DataSet is handed over whole. Any tables it holds are left for the caller to
            ' pick out.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Five values, in the same order as CompanyDetail. The message is sent as a plain value.
        ''' </summary>
        Public Function BeginCompanyDetail(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyDetail", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginCompanyDetail with the same index layout as the synchronous call: DataSet
        ''' at 0, message at 1.
        ''' </summary>
        Public Function EndCompanyDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Twenty values go out for CompanySave, three of them ByRef. isCreateLocation is a Boolean
        ''' in the middle of the list, with the location category and location ID after it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CompanySave(ByVal strAccessCode As String, ByRef lngCompanyID As Long, ByVal strCompanyName As String, ByVal strCompanyShortName As String, ByVal strCompanyCode As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal strCity As String, ByVal lngStateID As Long, ByVal strZipCode As String, ByVal lngCountryID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strCategory As String, ByVal isCreateLocation As Boolean, ByVal lngLocationCategoryID As Long, ByRef lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' A Sub has no return slot, so results holds only the ByRef values in declaration
            ' order: company ID at 0, location ID at 1, message at 2. Any change to this signature
            ' must keep these indexes in step with it.
            Dim results() As Object = Me.Invoke("CompanySave", New Object() {strAccessCode, lngCompanyID, strCompanyName, strCompanyShortName, strCompanyCode, strAddressLine1, strAddressLine2, strCity, lngStateID, strZipCode, lngCountryID, strXCoordinate, strYCoordinate, strCategory, isCreateLocation, lngLocationCategoryID, lngLocationID, strMessage, strModuleName, strUsername})
            ' Both IDs are sent with the request and then overwritten with what the service
            ' returns. After the call, the caller's variables hold the server's values, not the
            ' ones passed in.
            lngCompanyID = CType(results(0),Long)
            ' For example, if the caller sends 0 for both IDs and the service replies with 42 and
            ' 7, the caller ends with lngCompanyID 42 and lngLocationID 7.
            lngLocationID = CType(results(1),Long)
            ' The message comes last among the ByRef values, so it is at index 2.
            strMessage = CType(results(2),String)
        End Sub
        
        ''' <summary>
        ''' lngCompanyID and lngLocationID are ByVal here. The IDs assigned by the service can only
        ''' be seen through EndCompanySave.
        ''' </summary>
        Public Function BeginCompanySave(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal strCompanyName As String, ByVal strCompanyShortName As String, ByVal strCompanyCode As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal strCity As String, ByVal lngStateID As Long, ByVal strZipCode As String, ByVal lngCountryID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strCategory As String, ByVal isCreateLocation As Boolean, ByVal lngLocationCategoryID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The twenty values must be in the same order as in CompanySave, with the three ByRef
            ' values sent as plain values.
            Return Me.BeginInvoke("CompanySave", New Object() {strAccessCode, lngCompanyID, strCompanyName, strCompanyShortName, strCompanyCode, strAddressLine1, strAddressLine2, strCity, lngStateID, strZipCode, lngCountryID, strXCoordinate, strYCoordinate, strCategory, isCreateLocation, lngLocationCategoryID, lngLocationID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef arguments receive values in the same order as results: company ID, then
        ''' location ID, then message.
        ''' </summary>
        Public Sub EndCompanySave(ByVal asyncResult As System.IAsyncResult, ByRef lngCompanyID As Long, ByRef lngLocationID As Long, ByRef strMessage As String)
            ' If the call failed, EndInvoke throws here. None of the three ByRef arguments is
            ' changed in that case.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) holds the company ID because a Sub has no return slot.
            lngCompanyID = CType(results(0),Long)
            lngLocationID = CType(results(1),Long)
            strMessage = CType(results(2),String)
        End Sub
        
        ''' <summary>
        ''' CompanyDelete takes the same five values as CompanyDetail but is a Sub, which moves the
        ''' message from index 1 to index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CompanyDelete(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            ' lngCompanyID is sent by value. Only the message comes back, so the caller sees the
            ' result in strMessage unless an exception is thrown.
            Dim results() As Object = Me.Invoke("CompanyDelete", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts CompanyDelete in the background with the same five values in the same order.
        ''' </summary>
        Public Function BeginCompanyDelete(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyDelete", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginCompanyDelete. The message is at index 0, as in the synchronous form.
        ''' </summary>
        Public Sub EndCompanyDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same five request values as CompanyDetail, but the return type is DataTable. The cast at
        ''' index 0 must match that type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyLocationsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyLocationsList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The company ID travels as a Long. The message's current value is sent as well,
            ' because it is ByRef.
            Dim results() As Object = Me.Invoke("CompanyLocationsList", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            ' An absent table is returned as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts CompanyLocationsList in the background. The table and the message arrive through
        ''' EndCompanyLocationsList.
        ''' </summary>
        Public Function BeginCompanyLocationsList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyLocationsList", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table at 0, message at 1, matching CompanyLocationsList.
        ''' </summary>
        Public Function EndCompanyLocationsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Four request values, the fewest of any operation here. The wrapped request has only
        ''' those four child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyListNonSystem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyListNonSystem(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' No ID is sent here; the request carries only the access code, message, module name
            ' and user name.
            Dim results() As Object = Me.Invoke("CompanyListNonSystem", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            ' With the table in slot 0, the message's single ByRef slot is index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts CompanyListNonSystem with the same four values in the same order.
        ''' </summary>
        Public Function BeginCompanyListNonSystem(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyListNonSystem", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginCompanyListNonSystem with table at 0 and message at 1.
        ''' </summary>
        Public Function EndCompanyListNonSystem(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' FlagTypeGridView's paging and sorting values are passed through unchecked, just as in
        ''' CompanyGridView.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagTypeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FlagTypeGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This has the same shape as CompanyGridView but without strCategory, so the array has
            ' twelve values. The count still comes back at results(1).
            Dim results() As Object = Me.Invoke("FlagTypeGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table sits ahead of both ByRef values, at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Twelve values, matching FlagTypeGridView. Reusing CompanyGridView's array here would add
        ''' a category element that FlagTypeGridView has no parameter for.
        ''' </summary>
        Public Function BeginFlagTypeGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagTypeGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginFlagTypeGridView with table at 0, count at 1 and message at 2.
        ''' </summary>
        Public Function EndFlagTypeGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message follows the count because intTotalRecCount is declared before
            ' strMessage.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the company operations, FlagTypeDetail takes a page name. Its six values are
        ''' access code, flag type ID, message, module name, page name and user name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagTypeDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FlagTypeDetail(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' intFlagTypeID is an Integer, unlike the Long IDs used elsewhere in this class.
            ' Changing its type changes the type sent in the request.
            Dim results() As Object = Me.Invoke("FlagTypeDetail", New Object() {strAccessCode, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername})
            ' Unlike CompanyDetail, this returns a single DataTable. The message is at index 1 and
            ' the table at 0.
            strMessage = CType(results(1),String)
            ' An absent table is returned as Nothing, so callers must check before reading its
            ' rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

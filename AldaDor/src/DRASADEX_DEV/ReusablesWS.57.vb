' Wraps SOAP operations on orders, shipments and trailers as client calls, each offered three
' ways: a blocking method, a Begin method that starts the same request in the background, and an
' End method that collects that reply. Every form packs its arguments into an object array in the
' blocking method's parameter order and hands it to the inherited Invoke or BeginInvoke under the
' operation name. The reply comes back as an object array that is unpacked by position. The URL,
' timeout and credentials inherited by this instance apply to all calls. An End call needs the
' IAsyncResult returned by the matching Begin call on the same instance.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltPackAuthorize", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AltPackAuthorize(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal strAuthNumber As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The caller's current strMessage is also sent as a request element, because it is a
            ' ByRef parameter of the operation. The server's value replaces it on return. The
            ' array order must match the parameter list, since the serializer maps each entry by
            ' position onto the method's parameter metadata.
            Dim results() As Object = Me.Invoke("AltPackAuthorize", New Object() {strAccessCode, intOrderDetailID, intOrderID, strAuthNumber, strUserName, strMessage, strModuleName, strPageName})
            ' With no return value, the reply array holds only the out values, so the message sits
            ' at index 0. If Invoke throws, for example a SoapException for a server fault, this
            ' line never runs and strMessage keeps the value the caller passed in.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAltPackAuthorize(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal strAuthNumber As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string selects the blocking AltPackAuthorize's SOAP metadata, so the array
            ' must follow that method's parameter order. strMessage is ByVal here, and the
            ' server's message only reaches the caller through EndAltPackAuthorize.
            Return Me.BeginInvoke("AltPackAuthorize", New Object() {strAccessCode, intOrderDetailID, intOrderID, strAuthNumber, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAltPackAuthorize(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke waits for the reply if it has not arrived yet, and rethrows any error
            ' raised by the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: index 0 is the message, because the operation has
            ' no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssignOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intLocationID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' intLocationID sits fourth, between the order IDs and strUserName, as in the
            ' parameter list. Swapping two Integer entries would still serialize, but each value
            ' would be sent under the wrong element name.
            Dim results() As Object = Me.Invoke("AssignOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intLocationID, strUserName, strMessage, strModuleName, strPageName})
            ' Index 0 again, since AssignOrder returns nothing besides the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAssignOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intLocationID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback, if given, runs when the request completes. asyncState is not sent to the
            ' server; it is handed back on the IAsyncResult for the caller's own use.
            Return Me.BeginInvoke("AssignOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intLocationID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAssignOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Takes the IAsyncResult from BeginAssignOrder. Any exception from the request
            ' surfaces here rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is the only out value, so it is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentRequestTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentRequestTrailer(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strArrivalDate As String, ByVal lngSizeID As Long, ByVal lngFromLocationID As Long, ByVal lngCarrierID As Long, ByVal lngLocationID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' strArrivalDate travels as plain text, so its format is whatever caller and server
            ' agree on. The Long IDs go out as 64-bit numbers.
            Dim results() As Object = Me.Invoke("ShipmentRequestTrailer", New Object() {strAccessCode, intShipmentID, strArrivalDate, lngSizeID, lngFromLocationID, lngCarrierID, lngLocationID, lngShipmentMethodID, lngFreightTermID, strUserName, strMessage, strModuleName})
            ' When the operation has a return value, the reply array puts it first and the out
            ' values after it, which moves the message to index 1 here.
            strMessage = CType(results(1),String)
            ' A Nothing at index 0 would convert to False, so an absent result reads the same as a
            ' reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentRequestTrailer(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strArrivalDate As String, ByVal lngSizeID As Long, ByVal lngFromLocationID As Long, ByVal lngCarrierID As Long, ByVal lngLocationID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Twelve operation values in the blocking method's order, followed by callback and
            ' asyncState. BeginInvoke keeps those last two apart from the request body.
            Return Me.BeginInvoke("ShipmentRequestTrailer", New Object() {strAccessCode, intShipmentID, strArrivalDate, lngSizeID, lngFromLocationID, lngCarrierID, lngLocationID, lngShipmentMethodID, lngFreightTermID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentRequestTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Needs the IAsyncResult from BeginShipmentRequestTrailer on this instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 for the message, as in the blocking form.
            strMessage = CType(results(1),String)
            ' The success flag is at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignTrailerList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AssignTrailerList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The shipment ID here is a Long, and strUsername comes last instead of before
            ' strMessage. This array's order therefore differs from the update calls above and
            ' must be kept as declared.
            Dim results() As Object = Me.Invoke("AssignTrailerList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' Return value first, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' The table is the one deserialized from the reply. If the server sent none, CType
            ' gives Nothing, so callers should check before reading its rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAssignTrailerList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values and order as AssignTrailerList; the updated message is available
            ' only from EndAssignTrailerList.
            Return Me.BeginInvoke("AssignTrailerList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAssignTrailerList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the reply is complete, then unpacks it exactly as the blocking form
            ' does.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0, or Nothing if none was sent.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentAssignToList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentAssignToList(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' lngPreferredLocationID takes the second slot, where AssignTrailerList puts its
            ' shipment ID. The remaining slots follow the same order as that call.
            Dim results() As Object = Me.Invoke("TrailerShipmentAssignToList", New Object() {strAccessCode, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' Message at index 1, after the returned table.
            strMessage = CType(results(1),String)
            ' As with the other list calls, the result may be Nothing rather than an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerShipmentAssignToList(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Request values match TrailerShipmentAssignToList one for one.
            Return Me.BeginInvoke("TrailerShipmentAssignToList", New Object() {strAccessCode, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerShipmentAssignToList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Must be given the result of BeginTrailerShipmentAssignToList, not of another Begin
            ' method. Each result carries its own operation's reply layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentTrailerArrivalList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentTrailerArrivalList(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Same shape as the other two list calls: an access code, one Long key, the message,
            ' module, page and user name, in that order.
            Dim results() As Object = Me.Invoke("TrailerShipmentTrailerArrivalList", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Returned table, possibly Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerShipmentTrailerArrivalList(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request in the background; callback and asyncState are not part of
            ' the SOAP body.
            Return Me.BeginInvoke("TrailerShipmentTrailerArrivalList", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerShipmentTrailerArrivalList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any fault from the background request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAssignTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAssignTrailer(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal trailer As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' trailer is a Long sent under the element name "trailer", between the shipment ID and
            ' strUserName.
            Dim results() As Object = Me.Invoke("ShipmentAssignTrailer", New Object() {strAccessCode, intShipmentID, trailer, strUserName, strMessage, strModuleName, strPageName})
            ' Message at index 1, because a Boolean return value precedes it.
            strMessage = CType(results(1),String)
            ' Nothing here would convert to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentAssignTrailer(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal trailer As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven values as ShipmentAssignTrailer; strMessage is ByVal, so the server's
            ' reply text is read only in EndShipmentAssignTrailer.
            Return Me.BeginInvoke("ShipmentAssignTrailer", New Object() {strAccessCode, intShipmentID, trailer, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentAssignTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Pairs with BeginShipmentAssignTrailer.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Success flag at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentFinishedLoading", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentFinishedLoading(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal dblWeight As Decimal, ByVal strStopNumber As String, ByVal strRouteID As String, ByVal lngShipmentTypeID As Long, ByVal strBOLNumber As String, ByVal lngPickupLocationID As Long, ByVal intCarrierLocationID As Integer, ByVal intUnpreferredCarriersReasonID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' This call has sixteen values, the longest array here. dblWeight is a Decimal, so the
            ' weight is serialized as an exact decimal rather than a floating value. The Integer
            ' and Long IDs alternate, so each must stay at its declared position and type.
            Dim results() As Object = Me.Invoke("ShipmentFinishedLoading", New Object() {strAccessCode, intShipmentID, strProNumber, strSealNumber, dblWeight, strStopNumber, strRouteID, lngShipmentTypeID, strBOLNumber, lngPickupLocationID, intCarrierLocationID, intUnpreferredCarriersReasonID, strUserName, strMessage, strModuleName, strPageName})
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Boolean result at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentFinishedLoading(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal dblWeight As Decimal, ByVal strStopNumber As String, ByVal strRouteID As String, ByVal lngShipmentTypeID As Long, ByVal strBOLNumber As String, ByVal lngPickupLocationID As Long, ByVal intCarrierLocationID As Integer, ByVal intUnpreferredCarriersReasonID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sixteen request values in the blocking method's order, then callback and asyncState.
            Return Me.BeginInvoke("ShipmentFinishedLoading", New Object() {strAccessCode, intShipmentID, strProNumber, strSealNumber, dblWeight, strStopNumber, strRouteID, lngShipmentTypeID, strBOLNumber, lngPickupLocationID, intCarrierLocationID, intUnpreferredCarriersReasonID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentFinishedLoading(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Needs the IAsyncResult from BeginShipmentFinishedLoading.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Success flag at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentChangeCarrier", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentChangeCarrier(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal lngCarrierID As Long, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal strTrailer As String, ByVal strStopNumber As String, ByVal strRouteID As String, ByVal intShipmentTypeID As Long, ByVal lngFreightTermID As Long, ByVal strBillNumber As String, ByVal intUnpreferredCarriersReasonID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' intShipmentTypeID is declared Long, so it goes out as a 64-bit value. strTrailer is
            ' text here, unlike the Long trailer value in ShipmentAssignTrailer.
            Dim results() As Object = Me.Invoke("ShipmentChangeCarrier", New Object() {strAccessCode, intShipmentID, lngCarrierID, strProNumber, strSealNumber, strTrailer, strStopNumber, strRouteID, intShipmentTypeID, lngFreightTermID, strBillNumber, intUnpreferredCarriersReasonID, strUserName, strMessage, strModuleName, strPageName})
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Boolean result at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentChangeCarrier(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal lngCarrierID As Long, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal strTrailer As String, ByVal strStopNumber As String, ByVal strRouteID As String, ByVal intShipmentTypeID As Long, ByVal lngFreightTermID As Long, ByVal strBillNumber As String, ByVal intUnpreferredCarriersReasonID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same sixteen values as ShipmentChangeCarrier.
            Return Me.BeginInvoke("ShipmentChangeCarrier", New Object() {strAccessCode, intShipmentID, lngCarrierID, strProNumber, strSealNumber, strTrailer, strStopNumber, strRouteID, intShipmentTypeID, lngFreightTermID, strBillNumber, intUnpreferredCarriersReasonID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentChangeCarrier(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Waits for and unpacks the reply started by BeginShipmentChangeCarrier.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Success flag at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentChangeShipTo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentChangeShipTo(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal lngShipToID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' lngShipToID is the only value being changed; the other entries match the other
            ' single-field update calls.
            Dim results() As Object = Me.Invoke("ShipmentChangeShipTo", New Object() {strAccessCode, intShipmentID, lngShipToID, strUserName, strMessage, strModuleName, strPageName})
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Boolean at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentChangeShipTo(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal lngShipToID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven values as ShipmentChangeShipTo.
            Return Me.BeginInvoke("ShipmentChangeShipTo", New Object() {strAccessCode, intShipmentID, lngShipToID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentChangeShipTo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Pairs with BeginShipmentChangeShipTo.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Success flag at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentChangeSupplierReference", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentChangeSupplierReference(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strSupplierReference As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' strSupplierReference is sent as text in third position. A Nothing value is passed
            ' through to the serializer unchanged.
            Dim results() As Object = Me.Invoke("ShipmentChangeSupplierReference", New Object() {strAccessCode, intShipmentID, strSupplierReference, strUserName, strMessage, strModuleName, strPageName})
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Boolean at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentChangeSupplierReference(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strSupplierReference As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven values as ShipmentChangeSupplierReference.
            Return Me.BeginInvoke("ShipmentChangeSupplierReference", New Object() {strAccessCode, intShipmentID, strSupplierReference, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentChangeSupplierReference(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Pairs with BeginShipmentChangeSupplierReference.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Success flag at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentOpen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentOpen(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' ShipmentOpen has no return value, so the reply carries only the message.
            Dim results() As Object = Me.Invoke("ShipmentOpen", New Object() {strAccessCode, intShipmentID, strUserName, strMessage, strModuleName, strPageName})
            ' With no return value ahead of it, the message is at index 0, not 1 as in the Boolean
            ' calls around it.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginShipmentOpen(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values as ShipmentOpen.
            Return Me.BeginInvoke("ShipmentOpen", New Object() {strAccessCode, intShipmentID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndShipmentOpen(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pairs with BeginShipmentOpen.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, matching the blocking form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentExport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentExport(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strInvoiceNumber As String, ByVal strInvoiceDate As String, ByVal strBillNumber As String, ByVal strBillDate As String, ByVal strBOLNumber As String, ByVal strBOLDate As String, ByVal strETDPOL As String, ByVal strETAPOD As String, ByVal strSAPNumber As String, ByVal boolVerified As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' All invoice, bill and BOL dates travel as strings, and boolVerified as a Boolean.
            ' strModuleName is the last value, with no page name after it.
            Dim results() As Object = Me.Invoke("ShipmentExport", New Object() {strAccessCode, intShipmentID, strInvoiceNumber, strInvoiceDate, strBillNumber, strBillDate, strBOLNumber, strBOLDate, strETDPOL, strETAPOD, strSAPNumber, boolVerified, strUserName, strMessage, strModuleName})
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Boolean result at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentExport(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strInvoiceNumber As String, ByVal strInvoiceDate As String, ByVal strBillNumber As String, ByVal strBillDate As String, ByVal strBOLNumber As String, ByVal strBOLDate As String, ByVal strETDPOL As String, ByVal strETAPOD As String, ByVal strSAPNumber As String, ByVal boolVerified As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Fifteen request values in ShipmentExport's order, then callback and asyncState.
            Return Me.BeginInvoke("ShipmentExport", New Object() {strAccessCode, intShipmentID, strInvoiceNumber, strInvoiceDate, strBillNumber, strBillDate, strBOLNumber, strBOLDate, strETDPOL, strETAPOD, strSAPNumber, boolVerified, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentExport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Needs the IAsyncResult from BeginShipmentExport; any fault from the request is
            ' raised here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Success flag at index 0.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace

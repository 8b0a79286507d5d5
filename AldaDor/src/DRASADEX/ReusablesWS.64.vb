' Acts as a SOAP client for a remote web service covering trailer shipments, shipment edits,
' lookup lists and device details. Each operation packs its arguments into an Object array and
' passes it, with the operation name, to the inherited Invoke. Invoke sends a document/literal
' wrapped request to the base class's Url and returns the response values as an array. Most
' operations also have a Begin/End pair that does the same through BeginInvoke and EndInvoke.
' Every call sends an access code and a user name, and the ByRef message string is overwritten
' with the value in the response. The only state between a Begin and its End is the IAsyncResult
' handed from one to the other.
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
        
        ''' <summary>
        ''' The attribute fixes the SOAPAction and the request and response namespaces. With Literal
        ''' use and Wrapped style, the body is one element named after the operation, with one child
        ''' per parameter in signature order. Renaming or reordering parameters therefore changes
        ''' the message the service receives. The Begin/End methods carry no attribute and reach
        ''' this metadata through the operation name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentAssignToList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentAssignToList(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Invoke finds this method's metadata by the name string, so the string must match the
            ' method name exactly. Array slots are serialized positionally against the signature,
            ' so their order must match it. The current strMessage is sent as well, because a
            ' ByRef parameter is written both in the request and in the response.
            Dim results() As Object = Me.Invoke("TrailerShipmentAssignToList", New Object() {strAccessCode, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' The results array holds the return value first, then each ByRef parameter in
            ' declaration order. Here index 0 is the table and index 1 is the message. If that
            ' slot is Nothing, the caller's string becomes Nothing instead of keeping its old
            ' value.
            strMessage = CType(results(1),String)
            ' Converting a boxed DataTable back is a reference conversion, so an empty slot
            ' reaches the caller as Nothing rather than as an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here because its value is only sent. The service's replacement
        ''' message can only be read through EndTrailerShipmentAssignToList. The callback runs once
        ''' the call completes, and asyncState comes back on the IAsyncResult's AsyncState.
        ''' </summary>
        Public Function BeginTrailerShipmentAssignToList(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke returns without waiting. The array is serialized against the synchronous
            ' method's metadata, so it must follow that method's parameter order.
            Return Me.BeginInvoke("TrailerShipmentAssignToList", New Object() {strAccessCode, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by BeginTrailerShipmentAssignToList on this same proxy.
        ''' If the response has not arrived yet, the call waits for it. Any SOAP fault or transport
        ''' error from the call is raised here, not in the Begin method.
        ''' </summary>
        Public Function EndTrailerShipmentAssignToList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke returns the same layout as Invoke: the return value at 0, then the ByRef
            ' values after it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This mirrors the assign-to-list operation, but is keyed by a single trailer shipment
        ''' instead of a preferred location. The Long identifier is sent as a 64-bit integer
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentTrailerArrivalList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentTrailerArrivalList(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The array lists six values in signature order, and the message is third among them.
            Dim results() As Object = Me.Invoke("TrailerShipmentTrailerArrivalList", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is still read from index 1, because only the return value and the ByRef
            ' values appear in the response.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginTrailerShipmentTrailerArrivalList(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentTrailerArrivalList", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndTrailerShipmentTrailerArrivalList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is the fifth of seven parameters, yet it lands at results(1). The request
        ''' carries seven elements, while the response carries only two: the Boolean result and the
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAssignTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAssignTrailer(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal trailer As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The trailer goes out as a Long here, while ShipmentChangeCarrier sends a trailer as
            ' a String. Each value is serialized as the schema type of its .NET type.
            Dim results() As Object = Me.Invoke("ShipmentAssignTrailer", New Object() {strAccessCode, intShipmentID, trailer, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            ' CType of Nothing to Boolean yields False. A response without a result value
            ' therefore reads the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Takes nine parameters: the seven operation values, including the message to send, plus
        ''' the callback and asyncState.
        ''' </summary>
        Public Function BeginShipmentAssignTrailer(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal trailer As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentAssignTrailer", New Object() {strAccessCode, intShipmentID, trailer, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same Boolean and message as the synchronous ShipmentAssignTrailer, with
        ''' results(0) converted the same way.
        ''' </summary>
        Public Function EndShipmentAssignTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sixteen parameters go into one request. Integer parameters serialize as 32-bit elements
        ''' and Long parameters as 64-bit ones, so changing a declared type here changes the element
        ''' type the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentFinishedLoading", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentFinishedLoading(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal dblWeight As Decimal, ByVal strStopNumber As String, ByVal strRouteID As String, ByVal lngShipmentTypeID As Long, ByVal strBOLNumber As String, ByVal lngPickupLocationID As Long, ByVal intCarrierLocationID As Integer, ByVal intUnpreferredCarriersReasonID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Many neighbouring parameters share the String type. Swapping two of them, such as
            ' strProNumber and strSealNumber, would compile and send without error while putting
            ' each value under the other's element.
            Dim results() As Object = Me.Invoke("ShipmentFinishedLoading", New Object() {strAccessCode, intShipmentID, strProNumber, strSealNumber, dblWeight, strStopNumber, strRouteID, lngShipmentTypeID, strBOLNumber, lngPickupLocationID, intCarrierLocationID, intUnpreferredCarriersReasonID, strUserName, strMessage, strModuleName, strPageName})
            ' Even with sixteen inputs, the response has two slots: index 0 for the Boolean and
            ' index 1 for the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The argument list repeats the synchronous method's sixteen values in the same order,
        ''' then adds callback and asyncState.
        ''' </summary>
        Public Function BeginShipmentFinishedLoading(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal dblWeight As Decimal, ByVal strStopNumber As String, ByVal strRouteID As String, ByVal lngShipmentTypeID As Long, ByVal strBOLNumber As String, ByVal lngPickupLocationID As Long, ByVal intCarrierLocationID As Integer, ByVal intUnpreferredCarriersReasonID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentFinishedLoading", New Object() {strAccessCode, intShipmentID, strProNumber, strSealNumber, dblWeight, strStopNumber, strRouteID, lngShipmentTypeID, strBOLNumber, lngPickupLocationID, intCarrierLocationID, intUnpreferredCarriersReasonID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentFinishedLoading(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The trailer is sent as text here, and the shipment type is declared Long, so both
        ''' serialize with those types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentChangeCarrier", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentChangeCarrier(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal lngCarrierID As Long, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal strTrailer As String, ByVal strStopNumber As String, ByVal strRouteID As String, ByVal intShipmentTypeID As Long, ByVal lngFreightTermID As Long, ByVal strBillNumber As String, ByVal intUnpreferredCarriersReasonID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The array follows the signature exactly. The freight term and bill number come after
            ' the route and shipment type, so inserting a parameter means updating this array, the
            ' Begin array, and both signatures together.
            Dim results() As Object = Me.Invoke("ShipmentChangeCarrier", New Object() {strAccessCode, intShipmentID, lngCarrierID, strProNumber, strSealNumber, strTrailer, strStopNumber, strRouteID, intShipmentTypeID, lngFreightTermID, strBillNumber, intUnpreferredCarriersReasonID, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginShipmentChangeCarrier(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal lngCarrierID As Long, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal strTrailer As String, ByVal strStopNumber As String, ByVal strRouteID As String, ByVal intShipmentTypeID As Long, ByVal lngFreightTermID As Long, ByVal strBillNumber As String, ByVal intUnpreferredCarriersReasonID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentChangeCarrier", New Object() {strAccessCode, intShipmentID, lngCarrierID, strProNumber, strSealNumber, strTrailer, strStopNumber, strRouteID, intShipmentTypeID, lngFreightTermID, strBillNumber, intUnpreferredCarriersReasonID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Recovers both the Boolean result and the message from the completed call. It must be
        ''' given the IAsyncResult from BeginShipmentChangeCarrier.
        ''' </summary>
        Public Function EndShipmentChangeCarrier(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' A narrow update that sends only the shipment and the new ship-to identifier, alongside
        ''' the usual access, user, module and page fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentChangeShipTo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentChangeShipTo(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal lngShipToID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Seven values, with the ByRef message fifth. The response still puts it at index 1.
            Dim results() As Object = Me.Invoke("ShipmentChangeShipTo", New Object() {strAccessCode, intShipmentID, lngShipToID, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginShipmentChangeShipTo(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal lngShipToID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentChangeShipTo", New Object() {strAccessCode, intShipmentID, lngShipToID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentChangeShipTo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the supplier reference as free text. The proxy applies no length or format check
        ''' before the request goes out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentChangeSupplierReference", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentChangeSupplierReference(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strSupplierReference As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The order of values matches the signature: access code, shipment, reference, user,
            ' message, module, page.
            Dim results() As Object = Me.Invoke("ShipmentChangeSupplierReference", New Object() {strAccessCode, intShipmentID, strSupplierReference, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginShipmentChangeSupplierReference(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strSupplierReference As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentChangeSupplierReference", New Object() {strAccessCode, intShipmentID, strSupplierReference, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentChangeSupplierReference(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This operation has no return value, so the response array holds only the ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentOpen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentOpen(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Invoke is still called with all six values, including the outgoing message, even
            ' though nothing but that message comes back.
            Dim results() As Object = Me.Invoke("ShipmentOpen", New Object() {strAccessCode, intShipmentID, strUserName, strMessage, strModuleName, strPageName})
            ' Index 0 is correct here because no return value comes first. Copying index 1 from
            ' the function pattern would throw IndexOutOfRangeException on this one-element array.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginShipmentOpen(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentOpen", New Object() {strAccessCode, intShipmentID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' It has no return value, so the only way to learn the outcome, apart from an exception,
        ''' is the message written to strMessage.
        ''' </summary>
        Public Sub EndShipmentOpen(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Like the synchronous form, the single result slot is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes a module name but no page name, unlike most operations here. Dates travel as
        ''' strings, so their format is whatever the caller supplies; the proxy neither parses nor
        ''' checks them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentExport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentExport(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strInvoiceNumber As String, ByVal strInvoiceDate As String, ByVal strBillNumber As String, ByVal strBillDate As String, ByVal strBOLNumber As String, ByVal strBOLDate As String, ByVal strETDPOL As String, ByVal strETAPOD As String, ByVal strSAPNumber As String, ByVal boolVerified As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' Fifteen values in signature order. The Boolean verification flag sits just before
            ' the user name and message.
            Dim results() As Object = Me.Invoke("ShipmentExport", New Object() {strAccessCode, intShipmentID, strInvoiceNumber, strInvoiceDate, strBillNumber, strBillDate, strBOLNumber, strBOLDate, strETDPOL, strETAPOD, strSAPNumber, boolVerified, strUserName, strMessage, strModuleName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The argument list mirrors ShipmentExport's fifteen values, with strMessage passed ByVal,
        ''' followed by callback and asyncState.
        ''' </summary>
        Public Function BeginShipmentExport(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strInvoiceNumber As String, ByVal strInvoiceDate As String, ByVal strBillNumber As String, ByVal strBillDate As String, ByVal strBOLNumber As String, ByVal strBOLDate As String, ByVal strETDPOL As String, ByVal strETAPOD As String, ByVal strSAPNumber As String, ByVal boolVerified As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentExport", New Object() {strAccessCode, intShipmentID, strInvoiceNumber, strInvoiceDate, strBillNumber, strBillDate, strBOLNumber, strBOLDate, strETDPOL, strETAPOD, strSAPNumber, boolVerified, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentExport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' ShipMethodList, FreightTermsList, ShipmentTypesList and TrailerPercentFullList share one
        ''' shape: access code, message, module, page and user. Only the operation name differs
        ''' between them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipMethodList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipMethodList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Five values, with the message second. The table comes back at index 0 and the
            ' message at index 1.
            Dim results() As Object = Me.Invoke("ShipMethodList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            ' The DataTable is rebuilt from the XML in the response. Its columns come from the
            ' service's reply, not from any type declared in this class.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginShipMethodList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipMethodList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndShipMethodList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same five-parameter lookup shape as ShipMethodList. Only the operation name,
        ''' and so the service-side list, differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightTermsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightTermsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("FreightTermsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            ' A Nothing slot is returned to the caller as Nothing, so binding code must allow for
            ' a missing table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginFreightTermsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FreightTermsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndFreightTermsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same lookup shape as the other list operations, addressed by its own operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentTypesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentTypesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ShipmentTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginShipmentTypesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginShipmentTypesList, giving back the table and the message from the
        ''' response.
        ''' </summary>
        Public Function EndShipmentTypesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same lookup shape as the other list operations. It sends no shipment or trailer
        ''' identifier, only the caller fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerPercentFullList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerPercentFullList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TrailerPercentFullList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginTrailerPercentFullList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerPercentFullList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginTrailerPercentFullList on this same proxy. A
        ''' fault raised by the service surfaces here.
        ''' </summary>
        Public Function EndTrailerPercentFullList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends device and software details together with coordinates, all as strings. The message
        ''' is the eleventh of thirteen parameters, between the hardware name and the X coordinate,
        ''' and it returns a DataTable instead of a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceSaveInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceSaveInfo(ByVal strAccessCode As String, ByVal strUsername As String, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strHardwareID As String, ByVal strSerialNumber As String, ByVal strOSVersion As String, ByVal strCFVersion As String, ByVal strAppVersion As String, ByVal strHardwareName As String, ByRef strMessage As String, ByVal strXCoordinate As String, ByVal strYCoordinate As String) As System.Data.DataTable
            ' Thirteen values in signature order. The coordinates come after the message, so
            ' adding a field means keeping this array in step with the signature.
            Dim results() As Object = Me.Invoke("DeviceSaveInfo", New Object() {strAccessCode, strUsername, strManufacturer, strModelNumber, strHardwareID, strSerialNumber, strOSVersion, strCFVersion, strAppVersion, strHardwareName, strMessage, strXCoordinate, strYCoordinate})
            ' The message is still at index 1, because the response lists only the return value
            ' and the single ByRef parameter.
            strMessage = CType(results(1),String)
            ' The table is returned as the response produced it; a Nothing slot becomes Nothing
            ' for the caller.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

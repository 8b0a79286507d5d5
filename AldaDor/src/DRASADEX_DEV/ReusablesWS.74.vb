' Client proxy methods that call remote SOAP operations for receiving, shipping and listing RTI
' and SKU data. Most operations come in two forms: a blocking call, and a Begin/End pair for
' asynchronous use. Each method packs its arguments into an object array by position and hands it,
' with the operation name, to the Invoke, BeginInvoke or EndInvoke inherited from
' SoapHttpClientProtocol. Replies come back as an object array. For a Function the return value is
' at index 0 and the ByRef outputs follow in declaration order; for a Sub the first ByRef output
' is at index 0. In the blocking form ByRef parameters are in/out: the caller's current value is
' sent in the request and then overwritten by the reply.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts ReceiveRTITrailer without blocking. BeginInvoke sends the twelve listed values
        ''' and returns an IAsyncResult at once, and callback runs when the reply arrives, with
        ''' asyncState reachable through that result. strFlagMessage and strMessage are taken by
        ''' value here and go out only as request inputs. The values the service returns for them
        ''' reach the caller only through EndReceiveRTITrailer.
        ''' </summary>
        Public Function BeginReceiveRTITrailer(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The values are serialized by position, so this order must stay in step with the
            ' operation's parameter list. Inserting or dropping one entry shifts every later value
            ' into the wrong element, for example a quantity landing where a location id is
            ' expected.
            Return Me.BeginInvoke("ReceiveRTITrailer", New Object() {strAccessCode, lngTrailerID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndReceiveRTITrailer(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            ' EndInvoke waits if the call has not finished, rethrows any SOAP fault or transport
            ' error raised during it, and returns the reply's outputs. asyncResult must be the
            ' value returned by BeginReceiveRTITrailer on this same proxy instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Nothing precedes the outputs because this is a Sub. results(0) therefore fills
            ' strFlagMessage and results(1) fills strMessage, and swapping the indexes would swap
            ' the two texts without any error.
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTITrailerComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTITrailerComplete(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' This is the blocking call. Invoke sends these eleven values and waits for the reply.
            ' Whatever text the caller holds in strMessage is sent as input, and the service's
            ' value replaces it when the call returns.
            Dim results() As Object = Me.Invoke("ReceiveRTITrailerComplete", New Object() {strAccessCode, lngTrailerID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' Being a Sub with one ByRef parameter, its only output is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginReceiveRTITrailerComplete(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of ReceiveRTITrailerComplete, sending the same eleven values in
            ' the same order. strMessage is passed by value because its reply value is only handed
            ' back by EndReceiveRTITrailerComplete.
            Return Me.BeginInvoke("ReceiveRTITrailerComplete", New Object() {strAccessCode, lngTrailerID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndReceiveRTITrailerComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Completes a call started by BeginReceiveRTITrailerComplete. Exceptions from the
            ' remote call surface here, not in the Begin method, so error handling belongs around
            ' this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTITrailerCancelComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTITrailerCancelComplete(ByVal strAccessCode As String, ByVal lngYardManagementID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends six values keyed by lngYardManagementID. Unlike the receive operations, no
            ' trailer, RTI, SKU or quantity values go with it, so a caller working from trailer
            ' data needs that id first. strMessage travels both ways.
            Dim results() As Object = Me.Invoke("ReceiveRTITrailerCancelComplete", New Object() {strAccessCode, lngYardManagementID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginReceiveRTITrailerCancelComplete(ByVal strAccessCode As String, ByVal lngYardManagementID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values as ReceiveRTITrailerCancelComplete, in the same order. strMessage is
            ' input only here, and its returned value comes through
            ' EndReceiveRTITrailerCancelComplete.
            Return Me.BeginInvoke("ReceiveRTITrailerCancelComplete", New Object() {strAccessCode, lngYardManagementID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndReceiveRTITrailerCancelComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The single output is at index 0. The IAsyncResult must come from
            ' BeginReceiveRTITrailerCancelComplete, or EndInvoke rejects it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AutoReceive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AutoReceive(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends seven values: the access code, an RTI string and one location id, plus the
            ' shared message, module, page and user strings. No SKU, quantity or device id is
            ' passed, unlike ReceiveRTITrailerComplete. Only strMessage comes back.
            Dim results() As Object = Me.Invoke("AutoReceive", New Object() {strAccessCode, strRTI, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAutoReceive(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of AutoReceive with the same seven values. The reply's strMessage
            ' is read only by EndAutoReceive.
            Return Me.BeginInvoke("AutoReceive", New Object() {strAccessCode, strRTI, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAutoReceive(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Completes a call started by BeginAutoReceive, rethrowing any fault raised during it,
            ' and copies the single output from index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipRTICheckLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipRTICheckLocation(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strBarcode As String, ByRef boolDiffLocation As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends nine values. Both boolDiffLocation and strMessage are ByRef, so their current
            ' values go out in the request and are replaced from the reply. The value of
            ' boolDiffLocation that a caller sees after the call is the service's answer, not the
            ' value it passed in.
            Dim results() As Object = Me.Invoke("ShipRTICheckLocation", New Object() {strAccessCode, lngSKUID, lngLocationID, strBarcode, boolDiffLocation, strMessage, strModuleName, strPageName, strUserName})
            ' Outputs keep declaration order: boolDiffLocation is at index 0 and strMessage at
            ' index 1. CType converts the deserialized value to Boolean, so pointing this line at
            ' the message index would throw InvalidCastException for text that is not a Boolean
            ' literal.
            boolDiffLocation = CType(results(0),Boolean)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginShipRTICheckLocation(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strBarcode As String, ByVal boolDiffLocation As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of ShipRTICheckLocation. boolDiffLocation and strMessage are taken
            ' by value and sent as inputs only.
            Return Me.BeginInvoke("ShipRTICheckLocation", New Object() {strAccessCode, lngSKUID, lngLocationID, strBarcode, boolDiffLocation, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndShipRTICheckLocation(ByVal asyncResult As System.IAsyncResult, ByRef boolDiffLocation As Boolean, ByRef strMessage As String)
            ' Completes a call started by BeginShipRTICheckLocation. It then fills both ByRef
            ' outputs with the same index layout as the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            boolDiffLocation = CType(results(0),Boolean)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipRTI(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngSizeID As Long, ByVal lngCarrierID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef partofcontract As Boolean, ByRef confirmpartofcontract As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends twenty-one values in this exact order. Three of them are ByRef and come back
            ' from the reply: partofcontract, confirmpartofcontract and strMessage. Because those
            ' flags are also inputs, a caller that repeats the call with the same variables sends
            ' the values the service last returned.
            Dim results() As Object = Me.Invoke("ShipRTI", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngSizeID, lngCarrierID, lngShipmentMethodID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, partofcontract, confirmpartofcontract, strMessage, strModuleName, strPageName, strUserName})
            ' Three outputs in declaration order: results(0) is partofcontract, results(1) is
            ' confirmpartofcontract, and results(2) is strMessage.
            partofcontract = CType(results(0),Boolean)
            confirmpartofcontract = CType(results(1),Boolean)
            strMessage = CType(results(2),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginShipRTI(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngSizeID As Long, ByVal lngCarrierID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal partofcontract As Boolean, ByVal confirmpartofcontract As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of ShipRTI with the same twenty-one values. The two flags and the
            ' message are passed by value and only read back in EndShipRTI.
            Return Me.BeginInvoke("ShipRTI", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngSizeID, lngCarrierID, lngShipmentMethodID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, partofcontract, confirmpartofcontract, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndShipRTI(ByVal asyncResult As System.IAsyncResult, ByRef partofcontract As Boolean, ByRef confirmpartofcontract As Boolean, ByRef strMessage As String)
            ' Completes a call started by BeginShipRTI. It then unpacks the same three outputs at
            ' indexes 0, 1 and 2 as the blocking ShipRTI.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            partofcontract = CType(results(0),Boolean)
            confirmpartofcontract = CType(results(1),Boolean)
            strMessage = CType(results(2),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipASN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipASN(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strSupplierBOL As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends twelve values. A supplier BOL string takes the place of the shipment, dock
            ' door, carrier, trailer and driver values that ShipRTI sends, and only strMessage
            ' comes back.
            Dim results() As Object = Me.Invoke("ShipASN", New Object() {strAccessCode, lngToLocationID, strSupplierBOL, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginShipASN(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strSupplierBOL As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of ShipASN with the same twelve values. strMessage is input only
            ' here.
            Return Me.BeginInvoke("ShipASN", New Object() {strAccessCode, lngToLocationID, strSupplierBOL, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndShipASN(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Completes a call started by BeginShipASN and copies the single output from index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipRTINoTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipRTINoTrailer(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal bolOverride As Boolean, ByVal lngShipMethodID As Long) As System.Data.DataTable
            ' Sends nineteen values and returns a DataTable. The order differs from ShipRTI: there
            ' is no size id, and bolOverride and lngShipMethodID come after strUserName. An
            ' argument list copied from ShipRTI would therefore put values in the wrong positions.
            Dim results() As Object = Me.Invoke("ShipRTINoTrailer", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngCarrierID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName, bolOverride, lngShipMethodID})
            ' Because this is a Function, the DataTable takes index 0 and strMessage moves to
            ' index 1. The message is assigned before the table is returned, so it is set by the
            ' time the caller receives the table.
            strMessage = CType(results(1),String)
            ' If results(0) is Nothing, CType passes Nothing through, so callers should test the
            ' table before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipRTINoTrailer(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal bolOverride As Boolean, ByVal lngShipMethodID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of ShipRTINoTrailer with the same nineteen values in the same
            ' order. strMessage is input only.
            Return Me.BeginInvoke("ShipRTINoTrailer", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngCarrierID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName, bolOverride, lngShipMethodID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipRTINoTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Completes a call started by BeginShipRTINoTrailer. The layout matches the blocking
            ' form: the table at index 0 and the message at index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipRTINoTrailerScanner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipRTINoTrailerScanner(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal bolOverride As Boolean, ByVal lngShipMethodID As Long, ByVal strTransDate As String, ByVal lngShipmentTypeID As Long, ByVal strTenderNumber As String, ByVal lngPickupLocationID As Integer, ByVal strStopNumber As String) As System.Data.DataTable
            ' Sends twenty-four values: the nineteen of ShipRTINoTrailer followed by strTransDate,
            ' lngShipmentTypeID, strTenderNumber, lngPickupLocationID and strStopNumber.
            ' strTransDate goes as plain text in whatever format the caller builds.
            ' lngPickupLocationID is declared Integer, so a Long value passed to it must fit
            ' Integer range or the conversion fails.
            Dim results() As Object = Me.Invoke("ShipRTINoTrailerScanner", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngCarrierID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName, bolOverride, lngShipMethodID, strTransDate, lngShipmentTypeID, strTenderNumber, lngPickupLocationID, strStopNumber})
            ' The same layout as ShipRTINoTrailer: the table at index 0 and strMessage at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipRTINoTrailerScanner(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal bolOverride As Boolean, ByVal lngShipMethodID As Long, ByVal strTransDate As String, ByVal lngShipmentTypeID As Long, ByVal strTenderNumber As String, ByVal lngPickupLocationID As Integer, ByVal strStopNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of ShipRTINoTrailerScanner, sending all twenty-four values in the
            ' same order. strMessage is input only.
            Return Me.BeginInvoke("ShipRTINoTrailerScanner", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngCarrierID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName, bolOverride, lngShipMethodID, strTransDate, lngShipmentTypeID, strTenderNumber, lngPickupLocationID, strStopNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipRTINoTrailerScanner(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Completes a call started by BeginShipRTINoTrailerScanner, rethrowing any fault
            ' raised during it, then returns the table and sets the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserLocations(ByVal strAccessCode As String, ByVal intUserID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Sends five values, with no page name in this operation. The returned DataTable is at
            ' index 0 and strMessage at index 1.
            Dim results() As Object = Me.Invoke("GetUserLocations", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetUserLocations(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of GetUserLocations with the same five values. The returned table
            ' and message are read only by EndGetUserLocations.
            Return Me.BeginInvoke("GetUserLocations", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetUserLocations(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Completes a call started by BeginGetUserLocations. Both outputs use the same index
            ' layout as the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURTIsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURTIsList(ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Unlike the other operations, this one sends no access code, module, page or user
            ' strings. Its seven values are the record bounds, a SKU id, a filter string, a sort
            ' column, a sort direction and a SystemAuditModel object. The filter and sort strings
            ' are forwarded as given, with no checking here.
            Dim results() As Object = Me.Invoke("SKURTIsList", New Object() {intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The object from the reply replaces the caller's reference rather than updating the
            ' instance passed in. Any other variable still holding the original instance keeps its
            ' old contents. The index is 1 because the table is at 0.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKURTIsList(ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of SKURTIsList with the same seven values. objSystemAuditModel is
            ' serialized into the request, and the caller's reference is left unchanged until
            ' EndSKURTIsList runs.
            Return Me.BeginInvoke("SKURTIsList", New Object() {intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKURTIsList(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Completes a call started by BeginSKURTIsList. It then replaces the caller's
            ' SystemAuditModel reference with the one from the reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsLeasesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsLeasesList(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Sends six values keyed by intSKUID. The DataTable returns at index 0 and strMessage
            ' at index 1.
            Dim results() As Object = Me.Invoke("SKUsLeasesList", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUsLeasesList(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of SKUsLeasesList with the same six values. strMessage is input
            ' only.
            Return Me.BeginInvoke("SKUsLeasesList", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUsLeasesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Completes a call started by BeginSKUsLeasesList, rethrowing any fault raised during
            ' it, and unpacks the table and the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsOrdersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Sends twelve values, combining the record bounds, filter and sort strings of
            ' SKURTIsList with the access code and the message, module, page and user strings.
            ' intTotalRecCount is ByRef, so it is also sent as an input and overwritten from the
            ' reply.
            Dim results() As Object = Me.Invoke("SKUsOrdersList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' Worked layout: results(0) is the table, results(1) is the total record count and
            ' results(2) is the message. Reading the count from index 0 would try to convert a
            ' DataTable to Integer and throw.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned only after both ByRef outputs are copied, so the count and the
            ' message are already set when the caller gets it.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Lets the application call a remote SOAP service over HTTP for RTI receiving, shipping, ASN,
' location lookup and SKU RTI listing operations. Each operation has a blocking method plus a
' Begin/End pair for asynchronous use. A blocking method packs its arguments into an object array
' in signature order and passes it to the inherited Invoke. Invoke sends a document/literal
' wrapped request and returns the response's output values as an array, which the method copies
' back into its ByRef parameters. Any return value sits in slot 0, with out values after it. A
' Begin method starts the same request through BeginInvoke and returns at once; the caller must
' later pass the returned IAsyncResult to the matching End method, which unpacks the reply with
' the same slot layout.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTILocationScanner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTILocationScanner(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String)
            ' Invoke builds the request from this method's name and parameter names, so the array
            ' must list every argument in signature order. The ByRef strFlagMessage and strMessage
            ' are sent with their current values as well as read back. A SOAP fault is raised as a
            ' SoapException and a transport failure as a WebException, and in either case both
            ' ByRef arguments keep their old values.
            Dim results() As Object = Me.Invoke("ReceiveRTILocationScanner", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate})
            ' results holds only the reply's output values, in declaration order, so slot 0 is
            ' strFlagMessage and slot 1 is strMessage. If a slot is Nothing, CType leaves the
            ' String as Nothing.
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginReceiveRTILocationScanner(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request as ReceiveRTILocationScanner but does not wait for the reply.
            ' The out parameters are ByVal here because no reply exists yet, so their values only
            ' seed the request. BeginInvoke finds the operation's metadata by this name string, so
            ' the string must match the blocking method's name exactly.
            Return Me.BeginInvoke("ReceiveRTILocationScanner", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndReceiveRTILocationScanner(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            ' EndInvoke blocks until the request from BeginReceiveRTILocationScanner completes and
            ' rethrows any fault from it. asyncResult must be the object that Begin call returned,
            ' and the slots are then read exactly as in the blocking method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Differs from ReceiveRTILocationScanner only by three arguments (trailer, dock door and
        ''' carrier) appended after strTransDate; the outputs and their slot indices are unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTILocationWithDockScanner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTILocationWithDockScanner(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal strTrailer As String, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long)
            ' Sixteen arguments are sent. Adding, removing or reordering a parameter needs the
            ' same change in this array and in the Begin variant's array, because the serializer
            ' pairs array positions with the signature.
            Dim results() As Object = Me.Invoke("ReceiveRTILocationWithDockScanner", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate, strTrailer, lngDockDoorID, lngCarrierID})
            ' Slot 0 is strFlagMessage because it is the first ByRef parameter in the signature.
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Starts the dock-scanner receive without blocking. The flag and message results reach the
        ''' caller only through EndReceiveRTILocationWithDockScanner.
        ''' </summary>
        Public Function BeginReceiveRTILocationWithDockScanner(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal strTrailer As String, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReceiveRTILocationWithDockScanner", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate, strTrailer, lngDockDoorID, lngCarrierID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this with the IAsyncResult returned by BeginReceiveRTILocationWithDockScanner;
        ''' EndInvoke waits for that request if it is still running.
        ''' </summary>
        Public Sub EndReceiveRTILocationWithDockScanner(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Same signature as ReceiveRTILocationWithDockScanner; only the operation name differs.
        ''' The Invoke string must equal this method's name, because the base class finds the SOAP
        ''' attribute and the parameter list through it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTILocationWithDockScannerComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTILocationWithDockScannerComplete(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal strTrailer As String, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long)
            ' The wrapper element is named after the operation, so this payload differs from the
            ' one ReceiveRTILocationWithDockScanner sends only in that name.
            Dim results() As Object = Me.Invoke("ReceiveRTILocationWithDockScannerComplete", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate, strTrailer, lngDockDoorID, lngCarrierID})
            ' Reads strFlagMessage and then strMessage, mirroring the ByRef order in the
            ' signature.
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of the completing variant; its out arguments are ByVal and only seed
        ''' the request.
        ''' </summary>
        Public Function BeginReceiveRTILocationWithDockScannerComplete(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal strTrailer As String, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReceiveRTILocationWithDockScannerComplete", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate, strTrailer, lngDockDoorID, lngCarrierID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the request from BeginReceiveRTILocationWithDockScannerComplete and fills both
        ''' out strings from slots 0 and 1.
        ''' </summary>
        Public Sub EndReceiveRTILocationWithDockScannerComplete(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTITrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTITrailer(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Trailer variant of receiving: the first identifier is lngTrailerID rather than a
            ' destination location, and there is no strTransDate, so twelve arguments are sent.
            Dim results() As Object = Me.Invoke("ReceiveRTITrailer", New Object() {strAccessCode, lngTrailerID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 is strFlagMessage and slot 1 is strMessage, the same layout as the location
            ' receive calls.
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginReceiveRTITrailer(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of ReceiveRTITrailer; the flag and message passed here are
            ' request values only.
            Return Me.BeginInvoke("ReceiveRTITrailer", New Object() {strAccessCode, lngTrailerID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndReceiveRTITrailer(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            ' Waits for the trailer receive to finish, rethrowing any fault, before the two out
            ' strings are read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTITrailerComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTITrailerComplete(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Unlike ReceiveRTITrailer, this operation has a single ByRef parameter, strMessage,
            ' so the reply array carries one value; eleven arguments are sent.
            Dim results() As Object = Me.Invoke("ReceiveRTITrailerComplete", New Object() {strAccessCode, lngTrailerID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 is strMessage here because no flag output comes before it.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginReceiveRTITrailerComplete(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReceiveRTITrailerComplete", New Object() {strAccessCode, lngTrailerID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndReceiveRTITrailerComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Returns once the completing trailer request ends; results(0) is again strMessage.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTITrailerCancelComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTITrailerCancelComplete(ByVal strAccessCode As String, ByVal lngYardManagementID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Identifies the record only by lngYardManagementID, with no RTI, SKU or quantity. Six
            ' arguments are sent and strMessage is the single output.
            Dim results() As Object = Me.Invoke("ReceiveRTITrailerCancelComplete", New Object() {strAccessCode, lngYardManagementID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginReceiveRTITrailerCancelComplete(ByVal strAccessCode As String, ByVal lngYardManagementID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the cancel request without blocking. strMessage is sent ByVal, and its reply
            ' is available only from EndReceiveRTITrailerCancelComplete.
            Return Me.BeginInvoke("ReceiveRTITrailerCancelComplete", New Object() {strAccessCode, lngYardManagementID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndReceiveRTITrailerCancelComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until that cancel request ends; a SOAP fault returned by the server is raised
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AutoReceive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AutoReceive(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends only the RTI string, a location and the audit fields (access code, module,
            ' page, user); no SKU, quantity or device is passed. strMessage is the sole output.
            Dim results() As Object = Me.Invoke("AutoReceive", New Object() {strAccessCode, strRTI, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 is strMessage, the only ByRef parameter.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAutoReceive(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts AutoReceive without waiting; the reply message is read later by
            ' EndAutoReceive.
            Return Me.BeginInvoke("AutoReceive", New Object() {strAccessCode, strRTI, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAutoReceive(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Completes the AutoReceive request and reads strMessage from slot 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipRTICheckLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipRTICheckLocation(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strBarcode As String, ByRef boolDiffLocation As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Returns a Boolean out value, boolDiffLocation, ahead of strMessage. Its incoming
            ' value is sent in the request too, so the caller's initial value is part of the
            ' payload.
            Dim results() As Object = Me.Invoke("ShipRTICheckLocation", New Object() {strAccessCode, lngSKUID, lngLocationID, strBarcode, boolDiffLocation, strMessage, strModuleName, strPageName, strUserName})
            ' CType(results(0), Boolean) unboxes the deserialized value; if the slot were Nothing,
            ' the conversion would give False.
            boolDiffLocation = CType(results(0),Boolean)
            ' strMessage is in slot 1 because it follows boolDiffLocation in the signature.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginShipRTICheckLocation(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strBarcode As String, ByVal boolDiffLocation As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both boolDiffLocation and strMessage are ByVal here and only seed the request.
            Return Me.BeginInvoke("ShipRTICheckLocation", New Object() {strAccessCode, lngSKUID, lngLocationID, strBarcode, boolDiffLocation, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndShipRTICheckLocation(ByVal asyncResult As System.IAsyncResult, ByRef boolDiffLocation As Boolean, ByRef strMessage As String)
            ' Reads boolDiffLocation from slot 0 and strMessage from slot 1, the same layout as
            ' the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            boolDiffLocation = CType(results(0),Boolean)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipRTI(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngSizeID As Long, ByVal lngCarrierID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef partofcontract As Boolean, ByRef confirmpartofcontract As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Twenty-one arguments are sent, with partofcontract and confirmpartofcontract going
            ' out as inputs and coming back as outputs. Their 16th and 17th positions in the array
            ' must stay aligned with the signature, or the values land under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("ShipRTI", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngSizeID, lngCarrierID, lngShipmentMethodID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, partofcontract, confirmpartofcontract, strMessage, strModuleName, strPageName, strUserName})
            ' Outputs come back in signature order: partofcontract in slot 0,
            ' confirmpartofcontract in slot 1, strMessage in slot 2.
            partofcontract = CType(results(0),Boolean)
            confirmpartofcontract = CType(results(1),Boolean)
            ' strMessage is at slot 2 here, unlike every other operation in this file, where it is
            ' at 0 or 1, because two Boolean outputs come before it.
            strMessage = CType(results(2),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginShipRTI(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngSizeID As Long, ByVal lngCarrierID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal partofcontract As Boolean, ByVal confirmpartofcontract As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts ShipRTI without blocking; both Boolean flags and strMessage are sent ByVal as
            ' request values only.
            Return Me.BeginInvoke("ShipRTI", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngSizeID, lngCarrierID, lngShipmentMethodID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, partofcontract, confirmpartofcontract, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndShipRTI(ByVal asyncResult As System.IAsyncResult, ByRef partofcontract As Boolean, ByRef confirmpartofcontract As Boolean, ByRef strMessage As String)
            ' Unpacks the three outputs with the same layout as ShipRTI: the two flags, then the
            ' message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            partofcontract = CType(results(0),Boolean)
            confirmpartofcontract = CType(results(1),Boolean)
            strMessage = CType(results(2),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipASN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipASN(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strSupplierBOL As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Passes strSupplierBOL between the destination location and the RTI; strMessage is
            ' the single output, read from slot 0.
            Dim results() As Object = Me.Invoke("ShipASN", New Object() {strAccessCode, lngToLocationID, strSupplierBOL, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginShipASN(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strSupplierBOL As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of ShipASN; strMessage is sent ByVal and returned only by
            ' EndShipASN.
            Return Me.BeginInvoke("ShipASN", New Object() {strAccessCode, lngToLocationID, strSupplierBOL, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndShipASN(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the ShipASN request and reads strMessage from slot 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipRTINoTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipRTINoTrailer(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal bolOverride As Boolean, ByVal lngShipMethodID As Long) As System.Data.DataTable
            ' Because this is a Function, the reply array starts with the return value: slot 0 is
            ' the DataTable and strMessage moves to slot 1. bolOverride and lngShipMethodID are
            ' last in the signature and so last in the array.
            Dim results() As Object = Me.Invoke("ShipRTINoTrailer", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngCarrierID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName, bolOverride, lngShipMethodID})
            ' Reading slot 0 as the message would try to convert the DataTable to a String and
            ' throw InvalidCastException, so the index must stay 1.
            strMessage = CType(results(1),String)
            ' The DataTable is built from the reply, so the caller receives a new table rather
            ' than one shared with this client.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipRTINoTrailer(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal bolOverride As Boolean, ByVal lngShipMethodID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts ShipRTINoTrailer without blocking; the table arrives only through
            ' EndShipRTINoTrailer.
            Return Me.BeginInvoke("ShipRTINoTrailer", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngCarrierID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName, bolOverride, lngShipMethodID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipRTINoTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke returns the same layout as Invoke: the DataTable in slot 0 and strMessage
            ' in slot 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipRTINoTrailerScanner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipRTINoTrailerScanner(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal bolOverride As Boolean, ByVal lngShipMethodID As Long, ByVal strTransDate As String, ByVal lngShipmentTypeID As Long, ByVal strTenderNumber As String, ByVal lngPickupLocationID As Integer, ByVal strStopNumber As String) As System.Data.DataTable
            ' Adds five trailing arguments to ShipRTINoTrailer's list, from strTransDate to
            ' strStopNumber, for 24 in total. lngPickupLocationID is declared Integer, so it is
            ' serialized as a 32-bit value despite its prefix, and a Long passed for it must fit
            ' the Integer range.
            Dim results() As Object = Me.Invoke("ShipRTINoTrailerScanner", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngCarrierID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName, bolOverride, lngShipMethodID, strTransDate, lngShipmentTypeID, strTenderNumber, lngPickupLocationID, strStopNumber})
            ' Slot 1 again, since slot 0 holds the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipRTINoTrailerScanner(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal bolOverride As Boolean, ByVal lngShipMethodID As Long, ByVal strTransDate As String, ByVal lngShipmentTypeID As Long, ByVal strTenderNumber As String, ByVal lngPickupLocationID As Integer, ByVal strStopNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the scanner shipment; all 24 request values go out in the same
            ' order as the blocking call.
            Return Me.BeginInvoke("ShipRTINoTrailerScanner", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngCarrierID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName, bolOverride, lngShipMethodID, strTransDate, lngShipmentTypeID, strTenderNumber, lngPickupLocationID, strStopNumber}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipRTINoTrailerScanner(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Finishes the scanner shipment request; the DataTable and message come from slots 0
            ' and 1, as in the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserLocations(ByVal strAccessCode As String, ByVal intUserID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Sends only five arguments and no page name, with the user identified by intUserID.
            ' The parameter is spelled strUsername, and because wrapped literal style turns
            ' parameter names into element names, changing that spelling changes the request.
            Dim results() As Object = Me.Invoke("GetUserLocations", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strUsername})
            ' Slot 0 is the location table and slot 1 the message, as in the other
            ' DataTable-returning calls.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetUserLocations(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts GetUserLocations without blocking; strMessage is a request value only.
            Return Me.BeginInvoke("GetUserLocations", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetUserLocations(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Reads the same two slots after the asynchronous request ends.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURTIsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURTIsList(ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Takes no access code and no message. It sends the paging bounds intStartRec and
            ' intEndRec, the filter and sort strings, and a SystemAuditModel passed ByRef. The
            ' model is serialized into the request, and the one built from the reply replaces the
            ' caller's reference, so other variables still pointing at the original object do not
            ' see the server's changes.
            Dim results() As Object = Me.Invoke("SKURTIsList", New Object() {intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' Slot 1 because the DataTable return value takes slot 0. The caller's variable is
            ' reassigned here, before the table is returned.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

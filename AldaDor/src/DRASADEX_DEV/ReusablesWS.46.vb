' Forwards shipment, audit and grid-listing requests to a remote SOAP web service and hands back
' the replies as DataTables and ByRef outputs, on a class that also carries the HTTP SOAP client
' machinery through its base type. Each operation has a blocking call that goes through Invoke and
' a Begin method that starts the same request through BeginInvoke and returns an IAsyncResult; an
' End method takes that IAsyncResult to EndInvoke and unpacks the reply. Unpacking depends on the
' reply array's layout: for Functions, slot 0 holds the DataTable and the ByRef values follow in
' declaration order, while for Subs slot 0 holds the first ByRef value. With the asynchronous
' form, the service's ByRef outputs reach the caller only through the End method, which must
' receive the IAsyncResult returned by the matching Begin call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getShipmentAuditDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getShipmentAuditDetail(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Invoke finds this method's SOAP metadata by the name string, so the string must
            ' equal this method's name and the array must list the arguments in the declared
            ' parameter order. Because strMessage is ByRef, its incoming value is sent too, as a
            ' ByRef parameter is serialized in both directions.
            Dim results() As Object = Me.Invoke("getShipmentAuditDetail", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' The reply array puts the return value at index 0 and the ByRef values after it in
            ' declaration order, so the single ByRef strMessage sits at index 1; if that slot is
            ' Nothing, CType yields Nothing.
            strMessage = CType(results(1),String)
            ' The table is whatever the response deserializes to; when the reply carries no table
            ' the cast yields Nothing, so callers must test it before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BegingetShipmentAuditDetail(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is ByVal here, so only its current value goes out; the service's reply
            ' message is read by passing this IAsyncResult to EndgetShipmentAuditDetail.
            ' BeginInvoke uses the metadata of the synchronous method named by the string, which
            ' is why this method needs no SOAP attribute of its own.
            Return Me.BeginInvoke("getShipmentAuditDetail", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetShipmentAuditDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the request begun by BegingetShipmentAuditDetail, rethrows any
            ' failure from that call, and yields the same array the blocking Invoke would have
            ' returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: message at index 1, table at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getShipmentAuditException", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getShipmentAuditException(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Same arguments and order as getShipmentAuditDetail; only the operation name string
            ' differs, and that string alone picks which service operation and SOAP action are
            ' used.
            Dim results() As Object = Me.Invoke("getShipmentAuditException", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' Index 1 again, because the DataTable return value occupies index 0.
            strMessage = CType(results(1),String)
            ' A Nothing reply table gives Nothing here, just as in the detail call.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BegingetShipmentAuditException(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned message is available only from EndgetShipmentAuditException, since
            ' strMessage is passed by value into the request array.
            Return Me.BeginInvoke("getShipmentAuditException", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetShipmentAuditException(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the matching Begin call completes and rethrows its failure, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The index layout matches the blocking getShipmentAuditException, so both forms read
            ' the message from the same slot.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditAddBarcode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentAuditAddBarcode(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal strBarcode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strBarcode sits between lngShipmentID and lngDeviceID; the array must keep that
            ' position because the wrapped literal request is built element by element from the
            ' declared parameters.
            Dim results() As Object = Me.Invoke("ShipmentAuditAddBarcode", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, strBarcode, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return value in the reply, so the first ByRef parameter, strMessage,
            ' moves to index 0 instead of 1; apart from exceptions, this message is the caller's
            ' only feedback from the call.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginShipmentAuditAddBarcode(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal strBarcode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Any message value given here is only sent; the reply message comes back through
            ' EndShipmentAuditAddBarcode.
            Return Me.BeginInvoke("ShipmentAuditAddBarcode", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, strBarcode, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndShipmentAuditAddBarcode(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The array comes from the request started by BeginShipmentAuditAddBarcode; pairing it
            ' with a different operation's End method would read a differently shaped reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, matching the blocking Sub form, because no return value precedes the ByRef
            ' output.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentAuditComplete(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Same parameter layout as the audit lookups but with no barcode; the incoming
            ' strMessage value is sent along with the rest.
            Dim results() As Object = Me.Invoke("ShipmentAuditComplete", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' As with the other Subs, the message is the first and only reply slot.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginShipmentAuditComplete(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the completion request without waiting; its outcome message is read by
            ' EndShipmentAuditComplete.
            Return Me.BeginInvoke("ShipmentAuditComplete", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndShipmentAuditComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Any exception raised by the service call surfaces here rather than at the Begin
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, the same slot the synchronous ShipmentAuditComplete reads.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAddBarcode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAddBarcode(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal strBarcode As String, ByVal lngShipToID As Long, ByVal strPartNumber As String, ByVal strPONumber As String, ByVal strTriggerNumber As String, ByVal lngPartQty As Long, ByVal strQtyUM As String, ByVal lngCarrierID As Long, ByVal lngDockID As Long, ByVal strTrailer As String, ByVal strTrackingNumber As String, ByVal strPackingListNumber As String, ByVal strBOLNumber As String, ByVal strFreightNumber As String, ByVal dblWeight As Double, ByVal strWeightUM As String, ByVal lngDeviceID As Long, ByVal strShipmentNbr As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Twenty-five arguments travel in declared order; for example, strMessage is at array
            ' index 21, between strShipmentNbr at 20 and strModuleName at 22. Inserting or
            ' reordering a parameter means changing the signature, this array and the Begin
            ' method's array together.
            Dim results() As Object = Me.Invoke("ShipmentAddBarcode", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, strBarcode, lngShipToID, strPartNumber, strPONumber, strTriggerNumber, lngPartQty, strQtyUM, lngCarrierID, lngDockID, strTrailer, strTrackingNumber, strPackingListNumber, strBOLNumber, strFreightNumber, dblWeight, strWeightUM, lngDeviceID, strShipmentNbr, strMessage, strModuleName, strPageName, strUsername})
            ' However many inputs are sent, the reply holds only the table at index 0 and the
            ' single ByRef message at index 1.
            strMessage = CType(results(1),String)
            ' The DataTable return value takes slot 0 of the reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentAddBarcode(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal strBarcode As String, ByVal lngShipToID As Long, ByVal strPartNumber As String, ByVal strPONumber As String, ByVal strTriggerNumber As String, ByVal lngPartQty As Long, ByVal strQtyUM As String, ByVal lngCarrierID As Long, ByVal lngDockID As Long, ByVal strTrailer As String, ByVal strTrackingNumber As String, ByVal strPackingListNumber As String, ByVal strBOLNumber As String, ByVal strFreightNumber As String, ByVal dblWeight As Double, ByVal strWeightUM As String, ByVal lngDeviceID As Long, ByVal strShipmentNbr As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors the blocking call's 25-element array; the two must stay in the same order,
            ' since BeginInvoke maps them onto the synchronous method's parameters.
            Return Me.BeginInvoke("ShipmentAddBarcode", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, strBarcode, lngShipToID, strPartNumber, strPONumber, strTriggerNumber, lngPartQty, strQtyUM, lngCarrierID, lngDockID, strTrailer, strTrackingNumber, strPackingListNumber, strBOLNumber, strFreightNumber, dblWeight, strWeightUM, lngDeviceID, strShipmentNbr, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentAddBarcode(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Yields the two-slot reply of the ShipmentAddBarcode request started by
            ' BeginShipmentAddBarcode.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1, as in the blocking form.
            strMessage = CType(results(1),String)
            ' A Nothing table is passed through as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentComplete(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal dblWeight As Decimal, ByVal strRouteID As String)
            ' Here dblWeight is declared Decimal, whereas ShipmentAddBarcode's dblWeight is
            ' Double; the serializer writes the value by its declared type, so changing that type
            ' changes the request element's schema type. strMessage is the fifth argument, ahead
            ' of strProNumber, strSealNumber, dblWeight and strRouteID.
            Dim results() As Object = Me.Invoke("ShipmentComplete", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername, strProNumber, strSealNumber, dblWeight, strRouteID})
            ' As a Sub, the reply's only slot is the message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginShipmentComplete(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal dblWeight As Decimal, ByVal strRouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same twelve arguments in the same order as the blocking call, with callback and
            ' asyncState handled by BeginInvoke rather than sent.
            Return Me.BeginInvoke("ShipmentComplete", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername, strProNumber, strSealNumber, dblWeight, strRouteID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndShipmentComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the request begun by BeginShipmentComplete and rethrows its error, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message read from index 0, as in the blocking form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getShipmentDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getShipmentDetail(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Same eight-argument layout as the two audit lookups, sent under the
            ' getShipmentDetail operation name.
            Dim results() As Object = Me.Invoke("getShipmentDetail", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' Message at index 1 because the table takes index 0.
            strMessage = CType(results(1),String)
            ' The cast gives Nothing if the reply carries no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BegingetShipmentDetail(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The reply message is reachable only through EndgetShipmentDetail.
            Return Me.BeginInvoke("getShipmentDetail", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetShipmentDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the matching request finishes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot as the blocking getShipmentDetail.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EcrateGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EcrateGridView(ByVal strAccessCode As String, ByVal strType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Paging, filter and sort values are all passed as given; the client does no checking
            ' of intStartRec against intEndRec or of sortdir. intTotalRecCount is ByRef, so its
            ' incoming value is sent as well.
            Dim results() As Object = Me.Invoke("EcrateGridView", New Object() {strAccessCode, strType, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRecCount is declared before strMessage, so it takes index 1 and the message
            ' takes index 2; if the slot were Nothing, CType to Integer would give 0 rather than
            ' fail.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count because of the declaration order of the two ByRef
            ' parameters.
            strMessage = CType(results(2),String)
            ' The page of rows is the return value in slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginEcrateGridView(ByVal strAccessCode As String, ByVal strType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both intTotalRecCount and strMessage are passed by value here, so their updated
            ' values come back only through EndEcrateGridView.
            Return Me.BeginInvoke("EcrateGridView", New Object() {strAccessCode, strType, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndEcrateGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Yields the three-slot reply of the request started by BeginEcrateGridView.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count at index 1, as in the blocking call.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EcrateGridViewList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EcrateGridViewList(ByVal strAccessCode As String, ByVal strType As String, ByVal strPalletSerialNumber As String, ByVal strProductSerialNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Differs from EcrateGridView in taking pallet and product serial numbers between
            ' strType and intStartRec and no date range; the reply layout is the same.
            Dim results() As Object = Me.Invoke("EcrateGridViewList", New Object() {strAccessCode, strType, strPalletSerialNumber, strProductSerialNumber, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at index 1, ahead of the message, following the ByRef declaration order.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0, or Nothing if none is returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginEcrateGridViewList(ByVal strAccessCode As String, ByVal strType As String, ByVal strPalletSerialNumber As String, ByVal strProductSerialNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Count and message are sent by value; read the service's values from
            ' EndEcrateGridViewList.
            Return Me.BeginInvoke("EcrateGridViewList", New Object() {strAccessCode, strType, strPalletSerialNumber, strProductSerialNumber, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndEcrateGridViewList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the request begun by BeginEcrateGridViewList and rethrows its failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPGridViewList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MRPGridViewList(ByVal strAccessCode As String, ByVal strScheduleDate As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strScheduleDate is sent as a String, so no date parsing or formatting happens on the
            ' client; the value reaches the service exactly as supplied.
            Dim results() As Object = Me.Invoke("MRPGridViewList", New Object() {strAccessCode, strScheduleDate, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at index 1, with a Nothing slot turning into 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginMRPGridViewList(ByVal strAccessCode As String, ByVal strScheduleDate As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The service's count and message are returned only through EndMRPGridViewList.
            Return Me.BeginInvoke("MRPGridViewList", New Object() {strAccessCode, strScheduleDate, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndMRPGridViewList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Yields the reply of the request started by BeginMRPGridViewList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MRPGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same as MRPGridViewList without strScheduleDate, so every later argument shifts one
            ' position earlier in the array.
            Dim results() As Object = Me.Invoke("MRPGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at index 1, as in the other paged calls.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginMRPGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Count and message are sent by value; their reply values come back through
            ' EndMRPGridView.
            Return Me.BeginInvoke("MRPGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndMRPGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the request begun by BeginMRPGridView and rethrows its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Takes the same arguments in the same order as MRPGridView; only the operation name
            ' string sends it to a different service operation.
            Dim results() As Object = Me.Invoke("RRPGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at index 1, since it is declared before strMessage.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the RRPGridView request and returns the IAsyncResult; the ByRef count and
            ' message are sent here by value, so this call alone gives the caller no way to read
            ' the service's updated values.
            Return Me.BeginInvoke("RRPGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
End Namespace

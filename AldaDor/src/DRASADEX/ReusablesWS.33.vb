' Client-side SOAP proxy calls for shipment scanning, shipment audit and paged grid queries, built
' on the framework's SoapHttpClientProtocol. Each operation comes as up to three members: a
' blocking call that uses Invoke, a Begin method that starts the same request through BeginInvoke,
' and an End method that collects the reply through EndInvoke. Invoke and EndInvoke return an
' object array holding the return value first (when there is one), then each ByRef parameter in
' declaration order, and each member copies values back out by those fixed positions. Begin and
' End carry no SOAP attribute of their own; the base class looks up the operation by the name
' string passed to BeginInvoke.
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
        ''' Starts ShipmentAuditAddBarcode without blocking and returns the IAsyncResult that
        ''' EndShipmentAuditAddBarcode needs. strMessage is passed ByVal here, so the server's reply
        ''' reaches the caller only through the End method, not through this argument.
        ''' </summary>
        Public Function BeginShipmentAuditAddBarcode(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal strBarcode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string must match a proxy method carrying the SOAP attribute,
            ' because the base class reads the message layout from that method's metadata; the
            ' array order has to follow that method's parameter order.
            Return Me.BeginInvoke("ShipmentAuditAddBarcode", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, strBarcode, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginShipmentAuditAddBarcode on this same
        ''' proxy. It blocks until the reply arrives if the call has not finished yet, and a server
        ''' fault raised during the call surfaces here.
        ''' </summary>
        Public Sub EndShipmentAuditAddBarcode(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation has no return value, so slot 0 holds the first and only out value, the
            ' reply message; a missing value becomes Nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAPAction header and the request and response namespaces, and
        ''' uses literal, wrapped document style, so the parameters travel as child elements of one
        ''' element named after the operation. Both the blocking call and the Begin/End pair depend
        ''' on this metadata.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentAuditComplete(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is sent in the request as well as received, so whatever text the caller
            ' passes in goes to the server before being replaced by the reply.
            Dim results() As Object = Me.Invoke("ShipmentAuditComplete", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' As a Sub, the call has no return slot, so the message sits at index 0 rather than
            ' index 1 as in the DataTable-returning calls below.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same parameter list and order as ShipmentAuditComplete, with strMessage taken ByVal;
        ''' pair it with EndShipmentAuditComplete to get the reply message.
        ''' </summary>
        Public Function BeginShipmentAuditComplete(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentAuditComplete", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the reply with the same index layout as the blocking ShipmentAuditComplete, so the
        ''' two stay consistent only while both use slot 0 for the message.
        ''' </summary>
        Public Sub EndShipmentAuditComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the full barcode record for a shipment in one request and returns the server's
        ''' DataTable. The 25 values are positional, so adding, removing or reordering a parameter
        ''' here must be matched in the array below and in BeginShipmentAddBarcode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAddBarcode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAddBarcode(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal strBarcode As String, ByVal lngShipToID As Long, ByVal strPartNumber As String, ByVal strPONumber As String, ByVal strTriggerNumber As String, ByVal lngPartQty As Long, ByVal strQtyUM As String, ByVal lngCarrierID As Long, ByVal lngDockID As Long, ByVal strTrailer As String, ByVal strTrackingNumber As String, ByVal strPackingListNumber As String, ByVal strBOLNumber As String, ByVal strFreightNumber As String, ByVal dblWeight As Double, ByVal strWeightUM As String, ByVal lngDeviceID As Long, ByVal strShipmentNbr As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Numeric arguments go out as typed: the Long IDs and quantity, and dblWeight as a
            ' Double.
            Dim results() As Object = Me.Invoke("ShipmentAddBarcode", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, strBarcode, lngShipToID, strPartNumber, strPONumber, strTriggerNumber, lngPartQty, strQtyUM, lngCarrierID, lngDockID, strTrailer, strTrackingNumber, strPackingListNumber, strBOLNumber, strFreightNumber, dblWeight, strWeightUM, lngDeviceID, strShipmentNbr, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 is taken by the returned DataTable, so the ByRef message comes back at index
            ' 1. Example: a reply array of {table, "OK"} sets strMessage to "OK" and returns
            ' table.
            strMessage = CType(results(1),String)
            ' A missing table in the reply comes back as Nothing, so callers should check before
            ' reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ShipmentAddBarcode with the same 25 values in the same order,
        ''' followed by the callback and the state object, which the base class hands back through
        ''' the IAsyncResult.
        ''' </summary>
        Public Function BeginShipmentAddBarcode(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal strBarcode As String, ByVal lngShipToID As Long, ByVal strPartNumber As String, ByVal strPONumber As String, ByVal strTriggerNumber As String, ByVal lngPartQty As Long, ByVal strQtyUM As String, ByVal lngCarrierID As Long, ByVal lngDockID As Long, ByVal strTrailer As String, ByVal strTrackingNumber As String, ByVal strPackingListNumber As String, ByVal strBOLNumber As String, ByVal strFreightNumber As String, ByVal dblWeight As Double, ByVal strWeightUM As String, ByVal lngDeviceID As Long, ByVal strShipmentNbr As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must mirror the one in ShipmentAddBarcode exactly, because both are
            ' serialized against that method's parameter list.
            Return Me.BeginInvoke("ShipmentAddBarcode", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, strBarcode, lngShipToID, strPartNumber, strPONumber, strTriggerNumber, lngPartQty, strQtyUM, lngCarrierID, lngDockID, strTrailer, strTrackingNumber, strPackingListNumber, strBOLNumber, strFreightNumber, dblWeight, strWeightUM, lngDeviceID, strShipmentNbr, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginShipmentAddBarcode; the message comes from index 1 and the table from
        ''' index 0, the same layout as the blocking call.
        ''' </summary>
        Public Function EndShipmentAddBarcode(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Closes a shipment and sends extra values alongside the common access, location, device
        ''' and user fields. dblWeight is declared Decimal here, unlike the Double used by
        ''' ShipmentAddBarcode, so it is sent as a decimal value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentComplete(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal dblWeight As Decimal, ByVal strRouteID As String)
            ' strProNumber, strSealNumber, dblWeight and strRouteID follow the user name in the
            ' array, matching their place in the signature.
            Dim results() As Object = Me.Invoke("ShipmentComplete", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername, strProNumber, strSealNumber, dblWeight, strRouteID})
            ' No return value, so the ByRef message is at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts ShipmentComplete asynchronously; the weight stays Decimal so the request matches
        ''' the blocking call's message layout.
        ''' </summary>
        Public Function BeginShipmentComplete(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal dblWeight As Decimal, ByVal strRouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentComplete", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername, strProNumber, strSealNumber, dblWeight, strRouteID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginShipmentComplete and sets the reply message from slot 0.
        ''' </summary>
        Public Sub EndShipmentComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches the detail rows for one shipment as a DataTable, using the same identifying
        ''' fields as the audit calls, and returns the server's message through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getShipmentDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getShipmentDetail(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' strMessage is sent out with the request and then replaced by the reply value below.
            Dim results() As Object = Me.Invoke("getShipmentDetail", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' Index 1 because index 0 holds the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of getShipmentDetail; the name keeps the operation's lower-case first
        ''' letter, so the string passed below must stay "getShipmentDetail" to resolve the
        ''' attributed method.
        ''' </summary>
        Public Function BegingetShipmentDetail(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getShipmentDetail", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same table and message as getShipmentDetail once the asynchronous call
        ''' completes.
        ''' </summary>
        Public Function EndgetShipmentDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid query: intStartRec and intEndRec pick the range, filterDynamic, sortcolumn
        ''' and sortdir are passed through as strings, and the server reports the total row count
        ''' through intTotalRecCount and a message through strMessage. Both ByRef values are also
        ''' sent with the request before being overwritten.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EcrateGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EcrateGridView(ByVal strAccessCode As String, ByVal strType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are in the array in their signature positions, tenth
            ' and eleventh, so the server receives the caller's current values too.
            Dim results() As Object = Me.Invoke("EcrateGridView", New Object() {strAccessCode, strType, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply array is {table, total count, message}. Example: {table, 250, "OK"} sets
            ' intTotalRecCount to 250 and strMessage to "OK" and returns table. A missing count
            ' converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is read last, though it sits first in the array; the order of these
            ' assignments does not matter because each reads a fixed index.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here, so their values only go out with the
        ''' request; the count and message come back through EndEcrateGridView.
        ''' </summary>
        Public Function BeginEcrateGridView(ByVal strAccessCode As String, ByVal strType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EcrateGridView", New Object() {strAccessCode, strType, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the count and message as ByRef and fills them from slots 1 and 2, the same mapping
        ''' as the blocking EcrateGridView.
        ''' </summary>
        Public Function EndEcrateGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid query like EcrateGridView, except that pallet and product serial numbers are
        ''' sent in place of a date range. The reply layout is the same: table, total count,
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EcrateGridViewList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EcrateGridViewList(ByVal strAccessCode As String, ByVal strType As String, ByVal strPalletSerialNumber As String, ByVal strProductSerialNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The two serial numbers come right after strType and before the paging values, so
            ' their position in the array must keep that order.
            Dim results() As Object = Me.Invoke("EcrateGridViewList", New Object() {strAccessCode, strType, strPalletSerialNumber, strProductSerialNumber, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at index 1 and message at index 2, after the returned table at index 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts EcrateGridViewList asynchronously with the same fourteen values, then the
        ''' callback and the state object.
        ''' </summary>
        Public Function BeginEcrateGridViewList(ByVal strAccessCode As String, ByVal strType As String, ByVal strPalletSerialNumber As String, ByVal strProductSerialNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EcrateGridViewList", New Object() {strAccessCode, strType, strPalletSerialNumber, strProductSerialNumber, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes BeginEcrateGridViewList and copies back the total count and the message by the
        ''' same indexes as the blocking call.
        ''' </summary>
        Public Function EndEcrateGridViewList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid query that sends a schedule date as a string, with no date range; paging,
        ''' filtering, sorting and the count and message outputs work as in the other grid calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPGridViewList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MRPGridViewList(ByVal strAccessCode As String, ByVal strScheduleDate As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strScheduleDate is second in the array, right after the access code, matching the
            ' signature.
            Dim results() As Object = Me.Invoke("MRPGridViewList", New Object() {strAccessCode, strScheduleDate, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Same three-slot reply: table, total count, message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of MRPGridViewList; the caller's count and message go out ByVal and
        ''' come back through EndMRPGridViewList.
        ''' </summary>
        Public Function BeginMRPGridViewList(ByVal strAccessCode As String, ByVal strScheduleDate As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPGridViewList", New Object() {strAccessCode, strScheduleDate, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads count and message from slots 1 and 2 of the finished call's reply.
        ''' </summary>
        Public Function EndMRPGridViewList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid query with no extra selection fields beyond paging, filter and sort; the same
        ''' parameter list is used by RRPGridView, RRPPlanGridView and RRPTrailerGridView, which
        ''' differ only in the operation name they call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MRPGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Because the three RRP queries share this exact array shape, the operation name
            ' string alone decides which server method runs; copying a line between them without
            ' changing the name would call the wrong operation.
            Dim results() As Object = Me.Invoke("MRPGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count from slot 1, message from slot 2, table from slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts MRPGridView without blocking; finish it with EndMRPGridView to get the table,
        ''' count and message.
        ''' </summary>
        Public Function BeginMRPGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot mapping as MRPGridView.
        ''' </summary>
        Public Function EndMRPGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same parameter shape and reply layout as MRPGridView, sent to the RRPGridView operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name here must match the attributed method's name for the base class
            ' to find the SOAP metadata.
            Dim results() As Object = Me.Invoke("RRPGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count and message are copied back from slots 1 and 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of RRPGridView; the count and message are inputs only here.
        ''' </summary>
        Public Function BeginRRPGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginRRPGridView and fills the caller's count and message from the reply.
        ''' </summary>
        Public Function EndRRPGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as RRPGridView, sent to the RRPPlanGridView operation, and returns a
        ''' DataTable with the total count and message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPPlanGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPPlanGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the operation name string differs from the RRPGridView request.
            Dim results() As Object = Me.Invoke("RRPPlanGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Same three-slot reply handling as the other grid queries.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of RRPPlanGridView, paired with EndRRPPlanGridView.
        ''' </summary>
        Public Function BeginRRPPlanGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPPlanGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies count and message from the completed reply and returns the table from slot 0.
        ''' </summary>
        Public Function EndRRPPlanGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as RRPGridView, sent to the RRPTrailerGridView operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPTrailerGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPTrailerGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order matches the signature; only the operation name separates this from
            ' the other RRP queries.
            Dim results() As Object = Me.Invoke("RRPTrailerGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at index 1 and message at index 2, as in every grid query here.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of RRPTrailerGridView; the caller gets results only from
        ''' EndRRPTrailerGridView.
        ''' </summary>
        Public Function BeginRRPTrailerGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPTrailerGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginRRPTrailerGridView; it blocks until the reply
        ''' arrives, then fills the count and message and returns the table.
        ''' </summary>
        Public Function EndRRPTrailerGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Client-side SOAP proxy methods that call operations of a remote web service in wrapped
' document/literal style. Each operation is offered synchronously through Invoke and
' asynchronously through a Begin/End pair built on BeginInvoke and EndInvoke. Every call sends the
' access code, its own arguments and the module, page and user names, and every operation hands
' back a message string as an output. The reply arrives as an object array: for functions, slot 0
' holds the return value and the ByRef outputs follow in declaration order; subs have no return
' slot, so their first output sits at slot 0. Begin methods take the former ByRef arguments by
' value because those values are only sent, and the updated values are read later from the
' matching End call, which needs the IAsyncResult from that Begin.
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
        
        ''' <summary>
        ''' Starts the historical demand chart request and returns at once. The IAsyncResult it
        ''' returns is the only handle the matching End call can use to collect the table and the
        ''' message. strMessage is sent as it stands, since a by-value copy cannot be updated here.
        ''' </summary>
        Public Function BeginDBOSuppliersHistoricalDemandChart(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal intEndMonth As Integer, ByVal intEndYear As Integer, ByVal intOnOffOption As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must match the synchronous proxy method of that name, because
            ' BeginInvoke takes the SOAP action, namespaces and parameter layout from that
            ' method's attributes. The array must list the arguments in that method's parameter
            ' order.
            Return Me.BeginInvoke("DBOSuppliersHistoricalDemandChart", New Object() {strAccessCode, intLocationID, intStartMonth, intStartYear, intEndMonth, intEndYear, intOnOffOption, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginDBOSuppliersHistoricalDemandChart has finished,
        ''' then unpacks the response. A SOAP fault or transport error raised during the call
        ''' surfaces here rather than in the Begin call.
        ''' </summary>
        Public Function EndDBOSuppliersHistoricalDemandChart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke returns the same array layout as a synchronous Invoke: the return value
            ' first, then the output parameters.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds the message because strMessage is this operation's only output besides
            ' the table.
            strMessage = CType(results(1),String)
            ' CType of an empty slot yields Nothing, so a caller that binds the result directly
            ' should expect a possible Nothing table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Declares the wrapped document/literal binding. The first argument is the SOAPAction
        ''' header value, and the request and response bodies are wrapped in an element named after
        ''' the operation in the given namespace. Renaming the method without setting an explicit
        ''' element name changes what the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DBOSuppliersGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBOSuppliersGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are sent with their current values too, because
            ' ByRef parameters are in/out in a wrapped call. The filter and sort arguments go over
            ' as plain strings, and any interpretation of them happens on the service.
            Dim results() As Object = Me.Invoke("DBOSuppliersGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Outputs follow the declaration order of the ByRef parameters. For a response array
            ' {table, 340, message}, intTotalRecCount becomes 340 and the message comes from slot
            ' 2. Swapping the two ByRef parameters in the signature would swap these indexes.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of DBOSuppliersGridView. intTotalRecCount and strMessage are taken by
        ''' value here because they are only written into the request; their returned values come
        ''' back through EndDBOSuppliersGridView.
        ''' </summary>
        Public Function BeginDBOSuppliersGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke returns immediately. The callback, if one is given, runs when the
            ' response arrives, and asyncState is handed back unchanged through
            ' IAsyncResult.AsyncState.
            Return Me.BeginInvoke("DBOSuppliersGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginDBOSuppliersGridView, waits for completion if needed,
        ''' and writes both outputs before returning the table.
        ''' </summary>
        Public Function EndDBOSuppliersGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType of an empty count slot yields 0 rather than an error, because Nothing converts
            ' to the Integer default.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same wrapped binding as the other operations, but returns a DataSet rather than
        ''' a DataTable, so the reply can hold more than one table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HistoricalDemand_Comments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HistoricalDemand_Comments(ByVal strAccessCode As String, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal intLocationId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' The flag arguments travel as booleans alongside the start month and year and the
            ' location. strMessage is the only ByRef parameter, so it is the only output after the
            ' return value.
            Dim results() As Object = Me.Invoke("HistoricalDemand_Comments", New Object() {strAccessCode, intStartMonth, intStartYear, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, intLocationId, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of HistoricalDemand_Comments. The array on the next line must keep the
        ''' synchronous signature's order exactly, since elements are matched by position, not by
        ''' name.
        ''' </summary>
        Public Function BeginHistoricalDemand_Comments(ByVal strAccessCode As String, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal intLocationId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HistoricalDemand_Comments", New Object() {strAccessCode, intStartMonth, intStartYear, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, intLocationId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginHistoricalDemand_Comments. It reads the message from slot 1 before
        ''' returning the DataSet from slot 0.
        ''' </summary>
        Public Function EndHistoricalDemand_Comments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Mirrors HistoricalDemand_Comments except that intWeek takes the place of the start
        ''' month, so the service receives a week number together with the start year.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/R12_Milestone_Comments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function R12_Milestone_Comments(ByVal strAccessCode As String, ByVal intWeek As Integer, ByVal intStartYear As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal intLocationId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' The positional array is the only link between these arguments and the SOAP body.
            ' Adding a parameter means inserting it at the same position here and in
            ' BeginR12_Milestone_Comments.
            Dim results() As Object = Me.Invoke("R12_Milestone_Comments", New Object() {strAccessCode, intWeek, intStartYear, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, intLocationId, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of R12_Milestone_Comments; it returns without waiting for the network
        ''' round trip.
        ''' </summary>
        Public Function BeginR12_Milestone_Comments(ByVal strAccessCode As String, ByVal intWeek As Integer, ByVal intStartYear As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal intLocationId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("R12_Milestone_Comments", New Object() {strAccessCode, intWeek, intStartYear, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, intLocationId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits on the pending call, then unpacks it the same way R12_Milestone_Comments does:
        ''' message from slot 1, DataSet from slot 0.
        ''' </summary>
        Public Function EndR12_Milestone_Comments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' lngShipmentID is a Long, so the XML serializer writes it as a 64-bit integer. The reply
        ''' is a DataTable plus the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Shipments_GenerateDoDFlatFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Shipments_GenerateDoDFlatFile(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Only strMessage is in/out, and its current value travels in the request as well.
            Dim results() As Object = Me.Invoke("Shipments_GenerateDoDFlatFile", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the flat-file operation. The shipment ID and all the strings are
        ''' captured into the request when this method runs, so later changes to the caller's
        ''' variables have no effect on it.
        ''' </summary>
        Public Function BeginShipments_GenerateDoDFlatFile(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Shipments_GenerateDoDFlatFile", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the flat-file call, reading the message from slot 1 and the table from slot 0.
        ''' </summary>
        Public Function EndShipments_GenerateDoDFlatFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This operation returns no value, so the response array has no return slot and
        ''' strMessage, the only output, sits at slot 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommonSaveCoordinates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CommonSaveCoordinates(ByVal strAccessCode As String, ByVal lngID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strBarcode As String, ByVal decimalVoltage As Decimal, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' decimalVoltage goes over as a Decimal, while the X and Y coordinates are sent as
            ' strings, so their numeric format is left to the caller and the service.
            Dim results() As Object = Me.Invoke("CommonSaveCoordinates", New Object() {strAccessCode, lngID, strXCoordinate, strYCoordinate, strBarcode, decimalVoltage, strMessage, strModuleName, strPageName, strUsername})
            ' If this operation gained a return value, the message would move to slot 1 and this
            ' index would have to change with it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns an IAsyncResult even though the operation has no result value, because
        ''' EndCommonSaveCoordinates needs it to collect the message.
        ''' </summary>
        Public Function BeginCommonSaveCoordinates(ByVal strAccessCode As String, ByVal lngID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strBarcode As String, ByVal decimalVoltage As Decimal, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CommonSaveCoordinates", New Object() {strAccessCode, lngID, strXCoordinate, strYCoordinate, strBarcode, decimalVoltage, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A Sub because there is no return value to hand back; it writes only the message output
        ''' from slot 0.
        ''' </summary>
        Public Sub EndCommonSaveCoordinates(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches the zones for one location as a DataTable. The location ID here is a Long, while
        ''' zone IDs elsewhere in this class are Integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocationZones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLocationZones(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetLocationZones", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of GetLocationZones, with the message sent by value.
        ''' </summary>
        Public Function BeginGetLocationZones(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetLocationZones", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes GetLocationZones, reading the message from slot 1 and the table from slot 0.
        ''' </summary>
        Public Function EndGetLocationZones(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub with two outputs, intLocationzoneId and strMessage, which are read back in
        ''' declaration order. The zone ID the caller passes in is also sent in the request, so the
        ''' service sees whatever value the caller holds before the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveLocationZones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveLocationZones(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strlocationzonename As String, ByVal strcoordinates As String, ByVal intLocationType As Integer, ByVal strLocationFloorPlanS3Image As String, ByVal strFileName As String, ByRef intLocationzoneId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' intLocationzoneId sits between strFileName and strMessage here, matching its
            ' position in the signature and therefore in the wrapped request element.
            Dim results() As Object = Me.Invoke("SaveLocationZones", New Object() {strAccessCode, lngLocationID, strlocationzonename, strcoordinates, intLocationType, strLocationFloorPlanS3Image, strFileName, intLocationzoneId, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return slot, so the first output, intLocationzoneId, is at slot 0. For
            ' a response {57, message}, the caller's variable becomes 57.
            intLocationzoneId = CType(results(0),Integer)
            ' The second ByRef parameter takes the second slot.
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The zone ID and message are by value in the asynchronous form; the updated ID is
        ''' available only after EndSaveLocationZones.
        ''' </summary>
        Public Function BeginSaveLocationZones(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strlocationzonename As String, ByVal strcoordinates As String, ByVal intLocationType As Integer, ByVal strLocationFloorPlanS3Image As String, ByVal strFileName As String, ByVal intLocationzoneId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveLocationZones", New Object() {strAccessCode, lngLocationID, strlocationzonename, strcoordinates, intLocationType, strLocationFloorPlanS3Image, strFileName, intLocationzoneId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the zone ID and then the message from the completed call, using the same slot
        ''' order as SaveLocationZones.
        ''' </summary>
        Public Sub EndSaveLocationZones(ByVal asyncResult As System.IAsyncResult, ByRef intLocationzoneId As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intLocationzoneId = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Sends one Integer zone ID. The only output, the message, comes back at slot 0 because
        ''' the operation returns no value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteLocationZones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteLocationZones(ByVal strAccessCode As String, ByVal intLocationzoneId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("DeleteLocationZones", New Object() {strAccessCode, intLocationzoneId, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of DeleteLocationZones; no outputs are written until the End call.
        ''' </summary>
        Public Function BeginDeleteLocationZones(ByVal strAccessCode As String, ByVal intLocationzoneId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteLocationZones", New Object() {strAccessCode, intLocationzoneId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes DeleteLocationZones and writes only the message.
        ''' </summary>
        Public Sub EndDeleteLocationZones(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same shape as DeleteLocationZones, but keyed by the Integer intRTIID. The message is
        ''' again the sole output at slot 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteRTIAnchors", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteRTIAnchors(ByVal strAccessCode As String, ByVal intRTIID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("DeleteRTIAnchors", New Object() {strAccessCode, intRTIID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of DeleteRTIAnchors.
        ''' </summary>
        Public Function BeginDeleteRTIAnchors(ByVal strAccessCode As String, ByVal intRTIID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteRTIAnchors", New Object() {strAccessCode, intRTIID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes DeleteRTIAnchors, taking the message from slot 0 because there is no return
        ''' value ahead of it.
        ''' </summary>
        Public Sub EndDeleteRTIAnchors(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes no arguments beyond the common ones. The table comes back at slot 0 and the
        ''' message at slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOpenShipmentLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOpenShipmentLocations(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetOpenShipmentLocations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of GetOpenShipmentLocations; the callback and asyncState are passed
        ''' through to BeginInvoke unchanged.
        ''' </summary>
        Public Function BeginGetOpenShipmentLocations(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetOpenShipmentLocations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes GetOpenShipmentLocations with the usual layout: message from slot 1, table
        ''' from slot 0.
        ''' </summary>
        Public Function EndGetOpenShipmentLocations(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strTVRemoteColumn is sent as a plain string, and the service decides what it selects
        ''' with it. The reply is a table plus the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTVRemoteDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTVRemoteDetails(ByVal strAccessCode As String, ByVal strTVRemoteColumn As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetTVRemoteDetails", New Object() {strAccessCode, strTVRemoteColumn, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of GetTVRemoteDetails; the column string is captured into the request
        ''' when this runs.
        ''' </summary>
        Public Function BeginGetTVRemoteDetails(ByVal strAccessCode As String, ByVal strTVRemoteColumn As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTVRemoteDetails", New Object() {strAccessCode, strTVRemoteColumn, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes GetTVRemoteDetails, writing the message before returning the table.
        ''' </summary>
        Public Function EndGetTVRemoteDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same argument shape as GetOpenShipmentLocations: only the common arguments and the
        ''' in/out message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CMCDashboardDailyStats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CMCDashboardDailyStats(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("CMCDashboardDailyStats", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of CMCDashboardDailyStats.
        ''' </summary>
        Public Function BeginCMCDashboardDailyStats(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CMCDashboardDailyStats", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes CMCDashboardDailyStats; the message is at slot 1 and the table at slot 0.
        ''' </summary>
        Public Function EndCMCDashboardDailyStats(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same common-argument shape as the two operations above. The table in the reply is
        ''' returned as it is, with no client-side conversion beyond the cast.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAWSDashboardConfiguration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAWSDashboardConfiguration(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetAWSDashboardConfiguration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of GetAWSDashboardConfiguration.
        ''' </summary>
        Public Function BeginGetAWSDashboardConfiguration(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAWSDashboardConfiguration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes GetAWSDashboardConfiguration, writing the message from slot 1 before returning
        ''' the table.
        ''' </summary>
        Public Function EndGetAWSDashboardConfiguration(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' An empty return slot gives Nothing here, as in every other table-returning method of
            ' this class.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Calls operations of a remote SOAP web service over HTTP: colors, pickup locations, location
' zones, asset lookup by barcode, cross docks and their zip codes, and contract templates. Each
' method packs its arguments into an object array in declaration order and passes it, with the
' operation name, to the inherited Invoke or BeginInvoke. The base protocol class then serializes
' a wrapped document/literal request and parses the reply. Replies come back as an object array:
' for a Function, element 0 is the return value and later elements are the ByRef parameters in
' declaration order, while for a Sub the ByRef values start at element 0. A Begin method returns
' an IAsyncResult that must be passed to the End method with the same operation name, which reads
' the same array layout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the ColorDetail operation without blocking. The returned IAsyncResult is the only
        ''' handle to the reply, so it must be kept and passed to EndColorDetail. strMessage is
        ''' ByVal here because its value is only sent; the updated message comes back through
        ''' EndColorDetail's ByRef parameter.
        ''' </summary>
        Public Function BeginColorDetail(ByVal strAccessCode As String, ByVal lngColorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string selects the service method whose SOAP metadata describes
            ' the request, so it must match that method exactly. The array order must follow the
            ' declared parameter order, because the serializer maps elements to parameters by
            ' position.
            Return Me.BeginInvoke("ColorDetail", New Object() {strAccessCode, lngColorID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke blocks until the reply arrives if the call is still running. A SOAP fault or
        ''' transport error raised by the call is thrown here rather than from BeginColorDetail, so
        ''' neither strMessage nor the return value is set in that case.
        ''' </summary>
        Public Function EndColorDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 1 holds the only ByRef value, the server's message, because element 0 is
            ' reserved for the DataTable return value. If the reply carries no message, CType of
            ' Nothing to String gives Nothing.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Wrapped parameter style means the request body is one element named after the operation,
        ''' with one child per parameter. Literal use means the serializer writes no SOAP encoding
        ''' type annotations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ColorList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent to the server even though it is an output. Whatever the caller
            ' holds before the call goes over the wire, and the server's reply then replaces it.
            Dim results() As Object = Me.Invoke("ColorList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The ByRef is assigned only after Invoke returns normally. If Invoke throws, the
            ' caller's strMessage keeps the value it had before the call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors ColorList, but with no ByRef parameters, because the reply is only available
        ''' later through EndColorList. callback runs when the reply is ready, and asyncState is
        ''' handed back unchanged through the IAsyncResult.
        ''' </summary>
        Public Function BeginColorList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ColorList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginColorList, not one from another Begin method.
        ''' The reply is read with the ColorList layout, so a reply from a different operation would
        ''' not match these casts.
        ''' </summary>
        Public Function EndColorList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The only operation here that passes a model object instead of separate access code,
        ''' module, page and user strings. The audit data travels inside that one serialized object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ColorList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The whole SystemAuditModel is serialized into the request, so every public
            ' serializable member the caller filled in is sent to the server.
            Dim results() As Object = Me.Invoke("ColorList_WithLog", New Object() {objSystemAuditModel})
            ' The caller's variable is pointed at the SystemAuditModel instance deserialized from
            ' the reply, not at the object originally passed in. Changes the server made therefore
            ' appear through the variable, and other references to the original object do not see
            ' them.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' objSystemAuditModel is ByVal here because it is only sent. The server's version comes
        ''' back through EndColorList_WithLog's ByRef parameter.
        ''' </summary>
        Public Function BeginColorList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ColorList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any code still holding the object given to BeginColorList_WithLog sees no server
        ''' changes. Only the variable passed ByRef here is switched to the reply's instance.
        ''' </summary>
        Public Function EndColorList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 1 is the returned audit model and element 0 the DataTable, the same layout
            ' as the blocking ColorList_WithLog.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same shape as the color lookups, with a Long location id as the only key. The
        ''' returned table and message are read from elements 0 and 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PickupLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PickupLocationList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngLocationID is boxed as Long in the array, and the serializer writes it as the
            ' schema long type declared for this parameter.
            Dim results() As Object = Me.Invoke("PickupLocationList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts PickupLocationList in the background. The IAsyncResult must be passed to
        ''' EndPickupLocationList to get the table and the updated message.
        ''' </summary>
        Public Function BeginPickupLocationList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PickupLocationList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the reply has not arrived yet, and throws any fault from the call before
        ''' either output is assigned.
        ''' </summary>
        Public Function EndPickupLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub whose only output is the ByRef message, so the reply array has no return-value
        ''' slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ColorSave(ByVal strAccessCode As String, ByVal lngColorID As Long, ByVal strColorName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Sends the id and name to be saved. No table or id comes back, so the caller learns
            ' the outcome only from strMessage or from an exception.
            Dim results() As Object = Me.Invoke("ColorSave", New Object() {strAccessCode, lngColorID, strColorName, strMessage, strModuleName, strPageName, strUsername})
            ' Index 0, not 1, because a Sub has no return value occupying the first slot. Using 1
            ' here would index past the end of the one-element reply array.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts ColorSave without blocking. The result must be finished with EndColorSave, which
        ''' is where any fault from the save is thrown.
        ''' </summary>
        Public Function BeginColorSave(ByVal strAccessCode As String, ByVal lngColorID As Long, ByVal strColorName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ColorSave", New Object() {strAccessCode, lngColorID, strColorName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Like ColorSave, this reads the message from element 0 because the operation returns
        ''' nothing else.
        ''' </summary>
        Public Sub EndColorSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes by color id and, like ColorSave, reports back only through the ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ColorDelete(ByVal strAccessCode As String, ByVal lngColorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("ColorDelete", New Object() {strAccessCode, lngColorID, strMessage, strModuleName, strPageName, strUsername})
            ' Element 0 is the message, for the same Sub layout reason as in ColorSave.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts ColorDelete in the background. Until EndColorDelete is called with this
        ''' IAsyncResult, the caller cannot tell whether the delete succeeded.
        ''' </summary>
        Public Function BeginColorDelete(ByVal strAccessCode As String, ByVal lngColorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ColorDelete", New Object() {strAccessCode, lngColorID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndColorDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A paged, filtered and sorted list. Two ByRef outputs come back: the total record count,
        ''' which the caller can use to size paging controls, and the message. The start and end
        ''' record numbers, filter text and sort column and direction are sent unchanged for the
        ''' server to apply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorSKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ColorSKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intColorID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent along with the other inputs even though it is an output.
            ' Its incoming value goes over the wire, and the server's value then replaces it.
            Dim results() As Object = Me.Invoke("ColorSKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intColorID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' ByRef outputs follow the return value in declaration order: element 0 is the
            ' DataTable, 1 is intTotalRecCount (declared first) and 2 is strMessage. If the reply
            ' carries no count, CType of Nothing to Integer yields 0, so an empty count reads as
            ' zero records.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both ByRef outputs of ColorSKUsList become ByVal inputs here. Their server values are
        ''' recovered only through EndColorSKUsList.
        ''' </summary>
        Public Function BeginColorSKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intColorID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ColorSKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intColorID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The order of the ByRef parameters matches the reply order: count at element 1, then
        ''' message at element 2.
        ''' </summary>
        Public Function EndColorSKUsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same paging contract and reply layout as ColorSKUsList, keyed by an Integer
        ''' location id instead of a color id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationZoneGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationZoneGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intLocationID sits fourth in the array, the same slot the color id takes in
            ' ColorSKUsList, so both operations share one positional layout.
            Dim results() As Object = Me.Invoke("LocationZoneGridView", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total count from element 1 lets the caller page through zones without fetching
            ' every row.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts LocationZoneGridView in the background. Pass the IAsyncResult to
        ''' EndLocationZoneGridView to get the rows, count and message.
        ''' </summary>
        Public Function BeginLocationZoneGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationZoneGridView", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three-element reply as the blocking call: table, count, message.
        ''' </summary>
        Public Function EndLocationZoneGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Looks up a detail table by barcode string rather than by numeric id. The other inputs
        ''' and outputs are the same as in the color lookups.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAssetAnchorRTIDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAssetAnchorRTIDetail(ByVal strAccessCode As String, ByVal strBarcode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strBarcode is sent as given. Any trimming or validation must happen before this
            ' call, because nothing here alters it.
            Dim results() As Object = Me.Invoke("GetAssetAnchorRTIDetail", New Object() {strAccessCode, strBarcode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the barcode lookup. The table and message come back only through
        ''' EndGetAssetAnchorRTIDetail.
        ''' </summary>
        Public Function BeginGetAssetAnchorRTIDetail(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAssetAnchorRTIDetail", New Object() {strAccessCode, strBarcode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke blocks until the barcode lookup completes and rethrows any fault before either
        ''' output is assigned.
        ''' </summary>
        Public Function EndGetAssetAnchorRTIDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so the server may send back more than one
        ''' table for a save. The address fields, active flag, state id and the owning location id
        ''' are sent in the order listed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrossDockSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrossDockSave(ByVal strAccessCode As String, ByVal locationcrossdockid As Integer, ByVal isactive As Boolean, ByVal crossdock As String, ByVal addressline1 As String, ByVal addressline2 As String, ByVal city As String, ByVal stateid As Integer, ByVal zipcode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Has fourteen elements, in exactly the declared parameter order. Adding or reordering
            ' a parameter without changing this array would shift every later value onto the wrong
            ' request element.
            Dim results() As Object = Me.Invoke("CrossDockSave", New Object() {strAccessCode, locationcrossdockid, isactive, crossdock, addressline1, addressline2, city, stateid, zipcode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Element 1 is the message, the only ByRef here, and element 0 is the DataSet.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts CrossDockSave. EndCrossDockSave must be called to get the DataSet and to see any
        ''' fault from the save.
        ''' </summary>
        Public Function BeginCrossDockSave(ByVal strAccessCode As String, ByVal locationcrossdockid As Integer, ByVal isactive As Boolean, ByVal crossdock As String, ByVal addressline1 As String, ByVal addressline2 As String, ByVal city As String, ByVal stateid As Integer, ByVal zipcode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CrossDockSave", New Object() {strAccessCode, locationcrossdockid, isactive, crossdock, addressline1, addressline2, city, stateid, zipcode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts element 0 to DataSet, matching the blocking call. A reply that deserializes to a
        ''' different type fails this cast at run time.
        ''' </summary>
        Public Function EndCrossDockSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Unlike the other paged lists, the location id comes second, before the paging values, so
        ''' the array order differs from ColorSKUsList even though the reply layout is the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrossDocksList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrossDocksList(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Follows this method's own parameter order, with locationid second. Copying the array
            ' from a sibling list method would misplace it.
            Dim results() As Object = Me.Invoke("CrossDocksList", New Object() {strAccessCode, locationid, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is at element 1 and the message at element 2, the same as in the other
            ' paged lists.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts CrossDocksList. The rows, total count and message come only from
        ''' EndCrossDocksList.
        ''' </summary>
        Public Function BeginCrossDocksList(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CrossDocksList", New Object() {strAccessCode, locationid, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The shared paged-list layout: table at 0, count at 1, message at 2.
        ''' </summary>
        Public Function EndCrossDocksList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pages zip codes under one cross dock. Its key is a Long here, while the cross dock save
        ''' and zip save methods take the cross dock id as an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrossDockZipCodeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrossDockZipCodeList(ByVal strAccessCode As String, ByVal locationcrossdockid As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' locationcrossdockid is boxed as Long, so it is serialized as the schema long type
            ' declared for this parameter.
            Dim results() As Object = Me.Invoke("CrossDockZipCodeList", New Object() {strAccessCode, locationcrossdockid, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' As in the other paged lists, a missing count converts to 0 through CType.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts CrossDockZipCodeList. Pair it with EndCrossDockZipCodeList using the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginCrossDockZipCodeList(ByVal strAccessCode As String, ByVal locationcrossdockid As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CrossDockZipCodeList", New Object() {strAccessCode, locationcrossdockid, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same reply layout as the blocking zip code list: table, count, message.
        ''' </summary>
        Public Function EndCrossDockZipCodeList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves one zip code under a cross dock. The two ids identify the parent cross dock and
        ''' the zip row, and a DataSet is returned as with CrossDockSave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrossDockZipCodeSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrossDockZipCodeSave(ByVal strAccessCode As String, ByVal locationcrossdockid As Integer, ByVal locationcrossdockzipid As Integer, ByVal zipcode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Element order is parent id, zip row id, then the zip text. Swapping the two Integer
            ' ids would still serialize without error but would send the values to the wrong
            ' parameters.
            Dim results() As Object = Me.Invoke("CrossDockZipCodeSave", New Object() {strAccessCode, locationcrossdockid, locationcrossdockzipid, zipcode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at element 1 and the DataSet at element 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts CrossDockZipCodeSave. Any fault from the save surfaces only in
        ''' EndCrossDockZipCodeSave.
        ''' </summary>
        Public Function BeginCrossDockZipCodeSave(ByVal strAccessCode As String, ByVal locationcrossdockid As Integer, ByVal locationcrossdockzipid As Integer, ByVal zipcode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CrossDockZipCodeSave", New Object() {strAccessCode, locationcrossdockid, locationcrossdockzipid, zipcode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the zip save completes, then reads the DataSet and message the same way as
        ''' the blocking call.
        ''' </summary>
        Public Function EndCrossDockZipCodeSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean result along with the message, unlike ColorDelete, which returns only
        ''' a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrossDockDeleteZipCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrossDockDeleteZipCode(ByVal strAccessCode As String, ByVal locationcrossdockzipid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            Dim results() As Object = Me.Invoke("CrossDockDeleteZipCode", New Object() {strAccessCode, locationcrossdockzipid, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' If the reply has no return value, CType of Nothing to Boolean gives False, which
            ' reads the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts CrossDockDeleteZipCode. The Boolean outcome is only available from
        ''' EndCrossDockDeleteZipCode.
        ''' </summary>
        Public Function BeginCrossDockDeleteZipCode(ByVal strAccessCode As String, ByVal locationcrossdockzipid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CrossDockDeleteZipCode", New Object() {strAccessCode, locationcrossdockzipid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the Boolean from element 0 and the message from element 1, and throws any fault
        ''' before assigning either.
        ''' </summary>
        Public Function EndCrossDockDeleteZipCode(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Fetches a template by Long id and returns a DataSet, so a caller may receive several
        ''' related tables in one reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateDetail(ByVal strAccessCode As String, ByVal lngTemplateId As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ContractTemplateDetail", New Object() {strAccessCode, lngTemplateId, strMessage, strModuleName, strPageName, strUsername})
            ' Element 1 is the message and element 0 the DataSet, the same as the other
            ' DataSet-returning calls.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace

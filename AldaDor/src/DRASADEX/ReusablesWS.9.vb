' Wraps calls to remote SOAP operations so that callers get DataTables and status values back as
' ordinary method results. Each synchronous method puts its arguments into an Object array in
' declared order and passes it to the base class Invoke. It then unpacks the reply array: slot 0
' holds the return value, or the first ByRef value for a Sub, and later slots hold the remaining
' ByRef values in order. Each Begin method sends the same array through BeginInvoke and returns an
' IAsyncResult, and that result must go to the matching End method on the same client instance,
' which reads the reply the same way. The operation name string given to Invoke and BeginInvoke
' selects the attributed synchronous method whose SOAP settings shape the message, so each Begin
' and End pair relies on that attribute as well.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX

    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Document/literal wrapped style sends every argument as a child element of one
        ''' GetLocationZones element in the given namespace, and the first string goes out as the
        ''' SOAPAction header. Renaming or reordering the parameters therefore changes the XML the
        ''' server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocationZones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetLocationZones(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' strMessage is sent even though it is ByRef, because wrapped SOAP sends in/out
            ' parameters in the request as well as the reply. A SOAP fault makes Invoke throw
            ' before the next line runs, which leaves the caller's strMessage unchanged.
            Dim results() As Object = Me.Invoke("GetLocationZones", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is in slot 1 because slot 0 holds the DataTable return value, and ByRef
            ' values follow the return value in the order they are declared.
            strMessage = CType(results(1), String)
            ' This is a plain CType, so a first slot that is not a DataTable raises
            ' InvalidCastException, while a Nothing slot is returned as Nothing.
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' strMessage is ByVal here because BeginInvoke only sends it; the server's reply value can
        ''' be read only through EndGetLocationZones. The callback runs when the call completes, and
        ''' asyncState is returned on the IAsyncResult for the callback to use.
        ''' </summary>
        Public Function BeginGetLocationZones(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must list the values in exactly the order GetLocationZones declares them,
            ' because they are serialized by position against that method's parameters.
            Return Me.BeginInvoke("GetLocationZones", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Takes the IAsyncResult returned by BeginGetLocationZones. If the call has not finished
        ''' yet, EndInvoke blocks until the reply arrives.
        ''' </summary>
        Public Function EndGetLocationZones(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' A fault or transport error from the asynchronous call is thrown here, not from the
            ' Begin call, so callers must handle errors around the End call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same slot layout as the synchronous version: the DataTable in slot 0 and
            ' the message in slot 1.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Sends the zone fields for one location, together with the caller's current
        ''' intLocationzoneId. The server reports an id back through that same parameter, and it
        ''' also returns a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveLocationZones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub SaveLocationZones(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strlocationzonename As String, ByVal strcoordinates As String, ByVal intLocationType As Integer, ByVal strLocationFloorPlanS3Image As String, ByVal strFileName As String, ByRef intLocationzoneId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Twelve values in declared order. intLocationzoneId and strMessage go out with their
            ' current values because they are in/out parameters.
            Dim results() As Object = Me.Invoke("SaveLocationZones", New Object() {strAccessCode, lngLocationID, strlocationzonename, strcoordinates, intLocationType, strLocationFloorPlanS3Image, strFileName, intLocationzoneId, strMessage, strModuleName, strPageName, strUsername})
            ' As a Sub there is no return value, so slot 0 holds the first ByRef parameter,
            ' intLocationzoneId. If that slot is Nothing, CType turns it into 0.
            intLocationzoneId = CType(results(0), Integer)
            ' strMessage is the second ByRef parameter and therefore sits in slot 1. That matches
            ' the Get methods only by chance, since there slot 1 follows a return value instead.
            strMessage = CType(results(1), String)
        End Sub

        ''' <summary>
        ''' intLocationzoneId and strMessage become ByVal here because they are only sent; their
        ''' reply values are available only from EndSaveLocationZones.
        ''' </summary>
        Public Function BeginSaveLocationZones(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strlocationzonename As String, ByVal strcoordinates As String, ByVal intLocationType As Integer, ByVal strLocationFloorPlanS3Image As String, ByVal strFileName As String, ByVal intLocationzoneId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order must match SaveLocationZones, whose attribute BeginInvoke looks up by this
            ' name string.
            Return Me.BeginInvoke("SaveLocationZones", New Object() {strAccessCode, lngLocationID, strlocationzonename, strcoordinates, intLocationType, strLocationFloorPlanS3Image, strFileName, intLocationzoneId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Reads back both in/out values from the finished call. It uses the same slot order as
        ''' SaveLocationZones: the id in slot 0 and the message in slot 1.
        ''' </summary>
        Public Sub EndSaveLocationZones(ByVal asyncResult As System.IAsyncResult, ByRef intLocationzoneId As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intLocationzoneId = CType(results(0), Integer)
            strMessage = CType(results(1), String)
        End Sub

        ''' <summary>
        ''' Removes a zone selected by its Integer id. strMessage is the only ByRef parameter, so
        ''' the reply array has a single element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteLocationZones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub DeleteLocationZones(ByVal strAccessCode As String, ByVal intLocationzoneId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The zone id is an Integer and is serialized as xs:int, whereas location ids in the
            ' other methods here are Long and serialized as xs:long.
            Dim results() As Object = Me.Invoke("DeleteLocationZones", New Object() {strAccessCode, intLocationzoneId, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 holds the message because there is no return value and strMessage is the only
            ' ByRef parameter.
            strMessage = CType(results(0), String)
        End Sub

        ''' <summary>
        ''' strMessage is only sent here; read it back through EndDeleteLocationZones.
        ''' </summary>
        Public Function BeginDeleteLocationZones(ByVal strAccessCode As String, ByVal intLocationzoneId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteLocationZones", New Object() {strAccessCode, intLocationzoneId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks until the delete reply arrives, then copies the server's message into the
        ''' caller's variable.
        ''' </summary>
        Public Sub EndDeleteLocationZones(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub

        ''' <summary>
        ''' Follows the same one-output shape as DeleteLocationZones, with intRTIID as the key sent
        ''' to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteRTIAnchors", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub DeleteRTIAnchors(ByVal strAccessCode As String, ByVal intRTIID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Six values in declared order. strMessage goes out with its current value because it
            ' is in/out.
            Dim results() As Object = Me.Invoke("DeleteRTIAnchors", New Object() {strAccessCode, intRTIID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the only ByRef parameter comes back in slot 0.
            strMessage = CType(results(0), String)
        End Sub

        ''' <summary>
        ''' Pair with EndDeleteRTIAnchors on the same client instance to read the message.
        ''' </summary>
        Public Function BeginDeleteRTIAnchors(ByVal strAccessCode As String, ByVal intRTIID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteRTIAnchors", New Object() {strAccessCode, intRTIID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function

        Public Sub EndDeleteRTIAnchors(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Any fault raised by the remote delete is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub

        ''' <summary>
        ''' Takes no id or filter: only the access code, the message and three caller context
        ''' strings are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOpenShipmentLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetOpenShipmentLocations(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Five values in declared order. strMessage is included because wrapped SOAP sends
            ' in/out values both ways.
            Dim results() As Object = Me.Invoke("GetOpenShipmentLocations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 1 holds the message because the DataTable return value occupies slot 0.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Same arguments as the synchronous call, but strMessage is ByVal because it is only sent.
        ''' </summary>
        Public Function BeginGetOpenShipmentLocations(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetOpenShipmentLocations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function

        Public Function EndGetOpenShipmentLocations(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the reply is in and rethrows any fault from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Has the same shape as GetOpenShipmentLocations: no filter, a DataTable result, and the
        ''' message as the only ByRef value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTrailerList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetTrailerList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Five values in declared order, including the current strMessage.
            Dim results() As Object = Me.Invoke("GetTrailerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The message comes after the DataTable return value in the reply array.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' The returned IAsyncResult must be passed to EndGetTrailerList to get the table and
        ''' message.
        ''' </summary>
        Public Function BeginGetTrailerList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTrailerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function

        Public Function EndGetTrailerList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the call has finished and rethrows any fault it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Uses a different convention from the methods above: it sends no access code or message
        ''' string. Instead a SystemAuditModel travels both ways as a ByRef parameter alongside the
        ''' paging, filter and sort values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_SubstituteSKUsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUs_SubstituteSKUsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' intStartRec, intEndRec, filterDynamic, sortcolumn and sortdir are passed through
            ' unchanged; no range or value check happens on this side.
            Dim results() As Object = Me.Invoke("SKUs_SubstituteSKUsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' XmlSerializer builds a new object from the reply, so this assignment replaces the
            ' caller's reference. Any other variable still pointing to the old object keeps the
            ' values that were sent.
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            ' The grid rows come back in slot 0, ahead of the audit model in slot 1.
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' objSystemAuditModel is ByVal here because it is only sent; the updated model is
        ''' available only from EndSKUs_SubstituteSKUsGridView.
        ''' </summary>
        Public Function BeginSKUs_SubstituteSKUsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_SubstituteSKUsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Replaces the caller's audit model reference with the deserialized reply, just as the
        ''' synchronous call does.
        ''' </summary>
        Public Function EndSKUs_SubstituteSKUsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Same parameter list and reply layout as SKUs_SubstituteSKUsGridView; only the remote
        ''' operation differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_RolesGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUs_RolesGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Seven values in declared order, with the audit model last.
            Dim results() As Object = Me.Invoke("SKUs_RolesGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' Slot 1 because slot 0 holds the DataTable; the caller's reference is replaced by a
            ' new object.
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Pair with EndSKUs_RolesGridView to receive both the table and the updated audit model.
        ''' </summary>
        Public Function BeginSKUs_RolesGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_RolesGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function

        Public Function EndSKUs_RolesGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocks until the reply arrives and rethrows any fault from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Takes only the SKU id and the audit model, with no paging, filter or sort arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_StatsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUs_StatsGridView(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' A two-element request array, so the wrapped request element has just two children.
            Dim results() As Object = Me.Invoke("SKUs_StatsGridView", New Object() {lngSKUID, objSystemAuditModel})
            ' The audit model comes after the DataTable return value in the reply.
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Only sends the audit model; read the updated model back through EndSKUs_StatsGridView.
        ''' </summary>
        Public Function BeginSKUs_StatsGridView(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_StatsGridView", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function

        Public Function EndSKUs_StatsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocks until the stats reply is in and rethrows any fault from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' The SKU and location ids are Integer here and serialize as xs:int, unlike the Long ids
        ''' in the other SKU methods. Changing them to Long would change the schema type the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_Common_RTIPopUpGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUs_Common_RTIPopUpGrid(ByVal intSKUID As Integer, ByVal strYear As String, ByVal intLocationID As Integer, ByVal intFlagTypeId As Integer, ByVal strType As String, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Twelve values in declared order. The year stays a string and is sent as given,
            ' without being parsed on this side.
            Dim results() As Object = Me.Invoke("SKUs_Common_RTIPopUpGrid", New Object() {intSKUID, strYear, intLocationID, intFlagTypeId, strType, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The audit model is the only ByRef parameter, so it follows the DataTable in slot 1.
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Same argument order as the synchronous call. The audit model is ByVal because it is only
        ''' sent.
        ''' </summary>
        Public Function BeginSKUs_Common_RTIPopUpGrid(ByVal intSKUID As Integer, ByVal strYear As String, ByVal intLocationID As Integer, ByVal intFlagTypeId As Integer, ByVal strType As String, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_Common_RTIPopUpGrid", New Object() {intSKUID, strYear, intLocationID, intFlagTypeId, strType, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function

        Public Function EndSKUs_Common_RTIPopUpGrid(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocks until the popup grid reply arrives and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Sends Long SKU and location ids, an aging type string, and the usual paging, filter and
        ''' sort values, with the audit model going both ways.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ActiveRTIAgingByLocationRTINSPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUs_ActiveRTIAgingByLocationRTINSPopupGridView(ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Nine values in the order the synchronous method declares them, because serialization
            ' matches them by position.
            Dim results() As Object = Me.Invoke("SKUs_ActiveRTIAgingByLocationRTINSPopupGridView", New Object() {lngSKUID, lngLocationID, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' Replaces the caller's audit model reference with the new object deserialized from
            ' slot 1.
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Pair with EndSKUs_ActiveRTIAgingByLocationRTINSPopupGridView on the same instance to
        ''' read the results.
        ''' </summary>
        Public Function BeginSKUs_ActiveRTIAgingByLocationRTINSPopupGridView(ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strAgingType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ActiveRTIAgingByLocationRTINSPopupGridView", New Object() {lngSKUID, lngLocationID, strAgingType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function

        Public Function EndSKUs_ActiveRTIAgingByLocationRTINSPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocks until completion and rethrows any fault or transport error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Same shape as the other paged SKU grids: a Long SKU id, paging, filter and sort values,
        ''' and an in/out audit model.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_RelatedOrdersGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUs_RelatedOrdersGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Seven values in declared order, with the audit model sent last.
            Dim results() As Object = Me.Invoke("SKUs_RelatedOrdersGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The audit model comes back in slot 1, after the DataTable.
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Only sends the audit model; the updated copy comes from EndSKUs_RelatedOrdersGridView.
        ''' </summary>
        Public Function BeginSKUs_RelatedOrdersGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_RelatedOrdersGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function

        Public Function EndSKUs_RelatedOrdersGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocks until the reply arrives and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Uses the paged SKU grid shape, targeting the related RTIs operation by its SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_RelatedRTIsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUs_RelatedRTIsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Seven values in declared order. The filter and sort strings are passed through
            ' untouched.
            Dim results() As Object = Me.Invoke("SKUs_RelatedRTIsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' Replaces the caller's audit model with the deserialized reply object.
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Pair with EndSKUs_RelatedRTIsGridView to get the table and the updated audit model.
        ''' </summary>
        Public Function BeginSKUs_RelatedRTIsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_RelatedRTIsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function

        Public Function EndSKUs_RelatedRTIsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocks until completion and rethrows any fault from the asynchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Uses the paged SKU grid shape for the related shipments operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_RelatedShipmentsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUs_RelatedShipmentsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Seven values in declared order, with the audit model last.
            Dim results() As Object = Me.Invoke("SKUs_RelatedShipmentsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' Slot 1 holds the audit model because slot 0 holds the DataTable.
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Only sends the audit model; read the updated copy back through
        ''' EndSKUs_RelatedShipmentsGridView.
        ''' </summary>
        Public Function BeginSKUs_RelatedShipmentsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_RelatedShipmentsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function

        Public Function EndSKUs_RelatedShipmentsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Blocks until the reply is in and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Uses the paged SKU grid shape for the virtual inventory by location operation, with the
        ''' audit model in/out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_VirtualInventoryByLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUs_VirtualInventoryByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Seven values in declared order, serialized by position against this method's
            ' parameters.
            Dim results() As Object = Me.Invoke("SKUs_VirtualInventoryByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' Replaces the caller's audit model reference with the new object deserialized from
            ' slot 1.
            objSystemAuditModel = CType(results(1), SystemAuditModel)
            ' Returns the grid rows from slot 0. A Nothing slot comes back as Nothing rather than
            ' as an empty table.
            Return CType(results(0), System.Data.DataTable)
        End Function

    End Class

End Namespace

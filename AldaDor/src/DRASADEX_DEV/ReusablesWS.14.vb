' Exposes a set of remote SOAP operations as methods on the ReusablesWS client, which inherits its
' HTTP transport and XML serialization from SoapHttpClientProtocol. Each operation has a blocking
' method that calls Invoke, and most also have a Begin/End pair that runs the same request through
' BeginInvoke and EndInvoke. Arguments are packed by position into an Object array. The reply
' array holds the function's return value first, if there is one, followed by the ByRef parameters
' in declaration order, and each method copies these back to its caller. An asynchronous caller
' must pass the IAsyncResult from a Begin method to the matching End method to get those values.
' Option Strict Off allows implicit narrowing, but every reply entry here is converted with an
' explicit CType.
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
        ''' The attribute supplies the SOAPAction value and the request and response namespaces.
        ''' Literal use with the Wrapped style sends one body element named after the operation,
        ''' with one child element per parameter. Invoke and BeginInvoke find this attribute by
        ''' looking up the method whose name matches their first argument. BeginDeleteLocationRule
        ''' and EndDeleteLocationRule carry no attribute of their own and depend on this method
        ''' keeping its name and parameter list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteLocationRule", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteLocationRule(ByVal strAccessCode As String, ByVal locationruleid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The array must follow the parameter order of DeleteLocationRule exactly, because the
            ' serializer maps the values to elements by position. strMessage is ByRef, so its
            ' current value is serialized into the request as well.
            Dim results() As Object = Me.Invoke("DeleteLocationRule", New Object() {strAccessCode, locationruleid, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return value, so results(0) is the first ByRef parameter, strMessage.
            ' CType turns a Nothing entry into a Nothing string.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the same request without blocking. strMessage is ByVal here because no value can
        ''' come back until EndDeleteLocationRule runs. callback fires when the reply arrives, and
        ''' asyncState is returned through the IAsyncResult's AsyncState.
        ''' </summary>
        Public Function BeginDeleteLocationRule(ByVal strAccessCode As String, ByVal locationruleid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteLocationRule", New Object() {strAccessCode, locationruleid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the IAsyncResult returned by BeginDeleteLocationRule on this same client
        ''' instance. EndInvoke blocks until the call completes and rethrows any transport error or
        ''' SOAP fault raised during it.
        ''' </summary>
        Public Sub EndDeleteLocationRule(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply layout matches the blocking form, so strMessage is again at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes three integer keys, sent in the order intLocationID, intRuleID, intLocationRuleID.
        ''' The proxy forwards them unchecked, so a zero or negative value reaches the service
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveLocationRule", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveLocationRule(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intRuleID As Integer, ByVal intLocationRuleID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Eight values in signature order. Swapping intRuleID and intLocationRuleID here would
            ' silently send each value under the other element name.
            Dim results() As Object = Me.Invoke("SaveLocationRule", New Object() {strAccessCode, intLocationID, intRuleID, intLocationRuleID, strMessage, strModuleName, strPageName, strUserName})
            ' As a Sub with a single ByRef parameter, the reply holds only strMessage, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of SaveLocationRule. The message value it receives is sent in the
        ''' request but cannot be updated until EndSaveLocationRule.
        ''' </summary>
        Public Function BeginSaveLocationRule(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intRuleID As Integer, ByVal intLocationRuleID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveLocationRule", New Object() {strAccessCode, intLocationID, intRuleID, intLocationRuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginSaveLocationRule call and blocks if the reply has not yet arrived.
        ''' </summary>
        Public Sub EndSaveLocationRule(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns one page of a sorted, filtered grid as a DataTable and reports two more values
        ''' through ByRef parameters. The reply array therefore has three entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRuleGridView(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is ByRef, so its incoming value is sent too. intStartRec,
            ' intEndRec, sortcolumn, sortdir and filterDynamic pass through without any range
            ' check or parsing, so for example a start of 21 and an end of 40 go out as given.
            Dim results() As Object = Me.Invoke("LocationRuleGridView", New Object() {strAccessCode, intLocationID, intStartRec, intEndRec, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Traced: the reply is {table, total, message}. intTotalRecCount is declared before
            ' strMessage, so results(1) is the count and results(2) is the message. Reordering
            ' those two ByRef parameters in the signature would shift these indices.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The DataTable is rebuilt from the XML in the reply. CType yields Nothing if the
            ' entry is Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same argument list as LocationRuleGridView, but intTotalRecCount and strMessage are
        ''' ByVal, because their outputs are read only in EndLocationRuleGridView.
        ''' </summary>
        Public Function BeginLocationRuleGridView(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRuleGridView", New Object() {strAccessCode, intLocationID, intStartRec, intEndRec, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three-entry reply at the same indices as the blocking form, so both
        ''' must change together if the operation's output changes.
        ''' </summary>
        Public Function EndLocationRuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strModule and strModuleName are separate parameters and both are sent. The return value
        ''' plus one ByRef parameter gives a two-entry reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllUserGridState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllUserGridState(ByVal strAccessCode As String, ByVal strModule As String, ByVal strGridName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetAllUserGridState", New Object() {strAccessCode, strModule, strGridName, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is at index 1 here because index 0 holds the function's return value,
            ' unlike the Subs above, where the message is at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of GetAllUserGridState. The returned IAsyncResult must later go to
        ''' EndGetAllUserGridState.
        ''' </summary>
        Public Function BeginGetAllUserGridState(ByVal strAccessCode As String, ByVal strModule As String, ByVal strGridName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAllUserGridState", New Object() {strAccessCode, strModule, strGridName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table from index 0 and the message from index 1, matching the blocking
        ''' version.
        ''' </summary>
        Public Function EndGetAllUserGridState(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strGridJson is sent as a plain string element. The proxy neither parses nor validates
        ''' it, so whatever text the caller builds reaches the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateGridStateJson", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateGridStateJson(ByVal strAccessCode As String, ByVal intGridStateID As Integer, ByVal strGridJson As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Seven values in signature order. intGridStateID is second, and the ByRef strMessage
            ' is fourth.
            Dim results() As Object = Me.Invoke("UpdateGridStateJson", New Object() {strAccessCode, intGridStateID, strGridJson, strMessage, strModuleName, strPageName, strUserName})
            ' The only ByRef parameter of this Sub, so it is at results(0).
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of UpdateGridStateJson. The JSON text is captured into the request
        ''' array at this point.
        ''' </summary>
        Public Function BeginUpdateGridStateJson(ByVal strAccessCode As String, ByVal intGridStateID As Integer, ByVal strGridJson As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateGridStateJson", New Object() {strAccessCode, intGridStateID, strGridJson, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching Begin call finishes, then copies back the message.
        ''' </summary>
        Public Sub EndUpdateGridStateJson(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The Boolean return is at results(0) and strMessage at results(1). strUserName comes
        ''' before strS3FilePath and strMessage here, whereas most other operations in this class
        ''' place the user name last, so callers must follow this signature rather than the usual
        ''' order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentFileSave(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strFileName As String, ByVal strUserName As String, ByVal strS3FilePath As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' intShipmentID is an Integer here, while TrailerUnloaded takes its shipment key as a
            ' Long.
            Dim results() As Object = Me.Invoke("ShipmentFileSave", New Object() {strAccessCode, intShipmentID, strFileName, strUserName, strS3FilePath, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            ' CType converts a Nothing entry to False, so a missing result reads the same as a
            ' false one.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal, and its output is available only from EndShipmentFileSave.
        ''' </summary>
        Public Function BeginShipmentFileSave(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strFileName As String, ByVal strUserName As String, ByVal strS3FilePath As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentFileSave", New Object() {strAccessCode, intShipmentID, strFileName, strUserName, strS3FilePath, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same two indices as ShipmentFileSave: Boolean at 0, message at 1.
        ''' </summary>
        Public Function EndShipmentFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The SKU, quantity, location and device values are Long and are serialized as 64-bit
        ''' integers, unlike the Integer keys of most other operations in this class. lngQuantity is
        ''' forwarded without any sign or range check.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagScrapWithNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagScrapWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Ten values in signature order. strMessage is seventh, between lngDeviceID and
            ' strModuleName, and its input value is sent as well.
            Dim results() As Object = Me.Invoke("FlagScrapWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' The only ByRef parameter of this Sub, so it is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of FlagScrapWithNS, with the same ten values in the same order.
        ''' </summary>
        Public Function BeginFlagScrapWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagScrapWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call begun by BeginFlagScrapWithNS and rethrows any fault it produced.
        ''' </summary>
        Public Sub EndFlagScrapWithNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Apart from strAccessCode and the trailing module, page and user strings, this operation
        ''' takes no arguments. It returns a table at index 0 and the message at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveRules_FilterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveRules_FilterList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveRules_FilterList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts WaveRules_FilterList without blocking. The table is available only through
        ''' EndWaveRules_FilterList.
        ''' </summary>
        Public Function BeginWaveRules_FilterList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveRules_FilterList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The same two-entry reply as the blocking form.
        ''' </summary>
        Public Function EndWaveRules_FilterList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strType and intId are passed through together. The proxy attaches no meaning to strType
        ''' and does not check it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFiles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFiles(ByVal strAccessCode As String, ByVal strType As String, ByVal intId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Seven values, with the ByRef strMessage fourth.
            Dim results() As Object = Me.Invoke("GetFiles", New Object() {strAccessCode, strType, intId, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of GetFiles with the same argument order.
        ''' </summary>
        Public Function BeginGetFiles(ByVal strAccessCode As String, ByVal strType As String, ByVal intId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFiles", New Object() {strAccessCode, strType, intId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table at index 0 and message at index 1, as in GetFiles.
        ''' </summary>
        Public Function EndGetFiles(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as GetFiles but is a Sub, so strMessage moves from index 1 to
        ''' index 0 of the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteFile(ByVal strAccessCode As String, ByVal strType As String, ByVal intId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("DeleteFile", New Object() {strAccessCode, strType, intId, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of DeleteFile. Pair it with EndDeleteFile on the same client.
        ''' </summary>
        Public Function BeginDeleteFile(ByVal strAccessCode As String, ByVal strType As String, ByVal intId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteFile", New Object() {strAccessCode, strType, intId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message is at index 0 because the operation returns no value.
        ''' </summary>
        Public Sub EndDeleteFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strAction is sent as free text, and the proxy does not restrict it to any set of values.
        ''' strUserName comes before strMessage here, as in ShipmentFileSave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditIncludeExcludeSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditIncludeExcludeSKU(ByVal strAccessCode As String, ByVal intAuditID As Integer, ByVal intSKUID As Integer, ByVal strAction As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Eight values in signature order. strMessage is sixth.
            Dim results() As Object = Me.Invoke("AuditIncludeExcludeSKU", New Object() {strAccessCode, intAuditID, intSKUID, strAction, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of AuditIncludeExcludeSKU.
        ''' </summary>
        Public Function BeginAuditIncludeExcludeSKU(ByVal strAccessCode As String, ByVal intAuditID As Integer, ByVal intSKUID As Integer, ByVal strAction As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditIncludeExcludeSKU", New Object() {strAccessCode, intAuditID, intSKUID, strAction, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginAuditIncludeExcludeSKU call and copies the message from index 0.
        ''' </summary>
        Public Sub EndAuditIncludeExcludeSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' lngShipmentID is a Long, so a value above Integer.MaxValue can be passed here, although
        ''' ShipmentFileSave, which takes an Integer, cannot accept one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerUnloaded", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerUnloaded(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Six values. strMessage is third, directly after the shipment key.
            Dim results() As Object = Me.Invoke("TrailerUnloaded", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of TrailerUnloaded.
        ''' </summary>
        Public Function BeginTrailerUnloaded(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerUnloaded", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies back the single message value from index 0.
        ''' </summary>
        Public Sub EndTrailerUnloaded(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' filterDynamic comes before sortcolumn and sortdir here, the reverse of
        ''' LocationRuleGridView, so a call adapted from that method must reorder these strings. The
        ''' output shape is the same: table, total count, message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiresGridViewList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiresGridViewList(ByVal strAccessCode As String, ByVal strType As String, ByVal strPalletSerialNumber As String, ByVal strProductSerialNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fourteen values in signature order. intTotalRecCount is tenth, and its current value
            ' is sent with the request.
            Dim results() As Object = Me.Invoke("TiresGridViewList", New Object() {strAccessCode, strType, strPalletSerialNumber, strProductSerialNumber, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRecCount is the first ByRef parameter in the signature, so it follows the
            ' return value at index 1. strMessage follows at index 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same fourteen arguments as TiresGridViewList, with the two outputs taken ByVal.
        ''' </summary>
        Public Function BeginTiresGridViewList(ByVal strAccessCode As String, ByVal strType As String, ByVal strPalletSerialNumber As String, ByVal strProductSerialNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TiresGridViewList", New Object() {strAccessCode, strType, strPalletSerialNumber, strProductSerialNumber, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three-entry reply as the blocking form.
        ''' </summary>
        Public Function EndTiresGridViewList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes strStartDate and strEndDate as strings, so no date parsing or formatting happens
        ''' in the proxy, and whatever format the caller builds is sent unchanged. The output shape
        ''' matches TiresGridViewList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiresGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiresGridView(ByVal strAccessCode As String, ByVal strType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The first four values differ from TiresGridViewList: the paging bounds come right
            ' after strType, and then the two dates.
            Dim results() As Object = Me.Invoke("TiresGridView", New Object() {strAccessCode, strType, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' As in the other grid methods, the count is at index 1 and the message at index 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of TiresGridView, with the outputs passed ByVal.
        ''' </summary>
        Public Function BeginTiresGridView(ByVal strAccessCode As String, ByVal strType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TiresGridView", New Object() {strAccessCode, strType, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the three reply entries at the same indices as TiresGridView.
        ''' </summary>
        Public Function EndTiresGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intType is an Integer here, while the grid methods take strType as a String. The return
        ''' value plus one ByRef parameter gives a two-entry reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTiresById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTiresById(ByVal strAccessCode As String, ByVal intId As Integer, ByVal intType As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Seven values, with strMessage fourth.
            Dim results() As Object = Me.Invoke("GetTiresById", New Object() {strAccessCode, intId, intType, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message because the table takes index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

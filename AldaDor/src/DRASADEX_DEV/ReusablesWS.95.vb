' Calls the operations of a remote SOAP web service from .NET code. Each operation has a blocking
' method, and most also have a Begin/End pair for asynchronous use. Every call packs its arguments
' into an object array in declared parameter order and passes it, with the operation name, to the
' base SoapHttpClientProtocol, which serializes the request, posts it to the service and
' deserializes the reply. The reply array holds the return value first, if there is one, then each
' ByRef parameter in declaration order, and each method copies those slots back to its caller. The
' only shared state is the inherited proxy settings such as Url, credentials and Timeout.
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
        ''' The attribute fixes the SOAP action and the request and response namespaces for
        ''' CheckStatus. With Literal use and Wrapped style, the arguments travel as child elements
        ''' of one element named after the operation, so the parameter names and .NET types below
        ''' define the XML the service must accept. Renaming a parameter changes its element name on
        ''' the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckStatus(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Invoke finds this class's method named "CheckStatus" by that string and reads its
            ' attribute and parameters, so the string must match the method name exactly and the
            ' array must follow the signature's order. strMessage is sent as well, because a ByRef
            ' parameter is both an input and an output element.
            Dim results() As Object = Me.Invoke("CheckStatus", New Object() {strAccessCode, strBarcode, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' A method with a return value gets the reply array {return value, ByRef values...},
            ' so results(0) is the table and results(1) the new strMessage. For example, a reply
            ' carrying a table and the text "OK" sets strMessage to "OK" and returns that table.
            strMessage = CType(results(1),String)
            ' If the reply deserializes to Nothing in this slot, CType yields Nothing rather than
            ' an empty table, so callers must allow for a Nothing result.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same CheckStatus request without blocking. strMessage is ByVal here because
        ''' nothing can be written back until EndCheckStatus runs, so its value is only sent.
        ''' callback runs when the reply arrives, and asyncState is handed back through the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginCheckStatus(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up the metadata of the synchronous method named "CheckStatus", so
            ' that method and its attribute must stay in place for this asynchronous form to work.
            Return Me.BeginInvoke("CheckStatus", New Object() {strAccessCode, strBarcode, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginCheckStatus. EndInvoke waits if the call has
        ''' not finished and rethrows any failure from the request, then the reply array is unpacked
        ''' exactly as in CheckStatus.
        ''' </summary>
        Public Function EndCheckStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot layout as the blocking call: the message is at index 1 because index 0
            ' holds the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' AssociateRTI has no return value, so the reply array holds only ByRef values and
        ''' results(0) is strMessage. intLocationID and intDeviceID are declared Long despite their
        ''' prefixes, and the declared type, not the name, decides the XML schema type that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strRelatedItem As String, ByVal strReference As String, ByVal intLocationID As Long, ByVal intDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Invoke binds the ten entries to parameters by position, so moving strMessage or any
            ' other entry without changing the signature would send values under the wrong
            ' elements.
            Dim results() As Object = Me.Invoke("AssociateRTI", New Object() {strAccessCode, strRTI, strRelatedItem, strReference, intLocationID, intDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' Without a return value the first slot is the only ByRef output, the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of AssociateRTI. The array order must match the blocking method's
        ''' signature, and strMessage is only an input here.
        ''' </summary>
        Public Function BeginAssociateRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strRelatedItem As String, ByVal strReference As String, ByVal intLocationID As Long, ByVal intDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AssociateRTI", New Object() {strAccessCode, strRTI, strRelatedItem, strReference, intLocationID, intDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from the reply of a BeginAssociateRTI call. Index 0 is used because
        ''' the operation returns no value ahead of it.
        ''' </summary>
        Public Sub EndAssociateRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' CommissionRTI sends a SKU id, tag values, quantity, location, device and reference, and
        ''' returns only the message through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommissionRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CommissionRTI(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strRTI As String, ByVal strHumanReadable As String, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Twelve arguments. strMessage sits ninth, between strReference and strModuleName,
            ' matching its place in the signature.
            Dim results() As Object = Me.Invoke("CommissionRTI", New Object() {strAccessCode, lngSKUID, strRTI, strHumanReadable, lngQuantity, lngLocationID, lngDeviceID, strReference, strMessage, strModuleName, strPageName, strUsername})
            ' No return value, so results(0) is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of CommissionRTI. The argument order is the same as the blocking
        ''' form, and strMessage is only sent.
        ''' </summary>
        Public Function BeginCommissionRTI(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strRTI As String, ByVal strHumanReadable As String, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strReference As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CommissionRTI", New Object() {strAccessCode, lngSKUID, strRTI, strHumanReadable, lngQuantity, lngLocationID, lngDeviceID, strReference, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply of BeginCommissionRTI the same way as the blocking call, with the
        ''' message in the first slot.
        ''' </summary>
        Public Sub EndCommissionRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' BirthRTISave has the longest parameter list here, seventeen parameters. intCustomerID
        ''' and intSupplierID are Integer, so they serialize as int, while the other ids here are
        ''' Long and go as long. A service expecting a different schema type would reject or misread
        ''' them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BirthRTISave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub BirthRTISave(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strRTI As String, ByVal strHumanReadable As String, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal intCustomerID As Integer, ByVal intSupplierID As Integer, ByVal strReference As String, ByVal strRTI2 As String, ByVal strRTI3 As String, ByVal strRTI4 As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strRTI, strRTI2, strRTI3 and strRTI4 are separate positions. Swapping any two of
            ' them in this array would send each value under another element without any compile
            ' error, since all four are strings.
            Dim results() As Object = Me.Invoke("BirthRTISave", New Object() {strAccessCode, lngSKUID, strRTI, strHumanReadable, lngQuantity, lngLocationID, lngDeviceID, intCustomerID, intSupplierID, strReference, strRTI2, strRTI3, strRTI4, strMessage, strModuleName, strPageName, strUsername})
            ' results(0) is the message, because the operation has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of BirthRTISave. All seventeen values must keep the blocking method's
        ''' order.
        ''' </summary>
        Public Function BeginBirthRTISave(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strRTI As String, ByVal strHumanReadable As String, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal intCustomerID As Integer, ByVal intSupplierID As Integer, ByVal strReference As String, ByVal strRTI2 As String, ByVal strRTI3 As String, ByVal strRTI4 As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("BirthRTISave", New Object() {strAccessCode, lngSKUID, strRTI, strHumanReadable, lngQuantity, lngLocationID, lngDeviceID, intCustomerID, intSupplierID, strReference, strRTI2, strRTI3, strRTI4, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Recovers the message from the BeginBirthRTISave reply, in the first slot.
        ''' </summary>
        Public Sub EndBirthRTISave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' GetSKURulesDetail takes intSKUID as Integer, while other operations here send a SKU id
        ''' as Long, so the XML type differs between them. The last parameter is spelled
        ''' strUserName, unlike strUsername elsewhere, and because parameter names become element
        ''' names, this request carries an element with that exact casing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSKURulesDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSKURulesDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments in signature order, with strMessage third.
            Dim results() As Object = Me.Invoke("GetSKURulesDetail", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' Function with a return value: the table is in results(0) and the message in
            ' results(1).
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of GetSKURulesDetail. strMessage is only sent.
        ''' </summary>
        Public Function BeginGetSKURulesDetail(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSKURulesDetail", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same {table, message} layout as the blocking call.
        ''' </summary>
        Public Function EndGetSKURulesDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' CommissionRTIGroup has two ByRef parameters, strMasterLabel and strMessage, so both are
        ''' sent and both are overwritten from the reply. bolGenerateMasterLabel is only sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommissionRTIGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CommissionRTIGroup(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strPrefix As String, ByVal strStartingBarcode As String, ByVal strEndingBarcode As String, ByVal bolGenerateMasterLabel As Boolean, ByRef strMasterLabel As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Thirteen arguments, with strMasterLabel seventh and strMessage tenth, in signature
            ' order.
            Dim results() As Object = Me.Invoke("CommissionRTIGroup", New Object() {strAccessCode, lngSKUID, strPrefix, strStartingBarcode, strEndingBarcode, bolGenerateMasterLabel, strMasterLabel, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the ByRef outputs fill the array in declaration order:
            ' results(0) is strMasterLabel and results(1) is strMessage. For example, a reply
            ' {"M1", "done"} sets strMasterLabel to "M1" and strMessage to "done".
            strMasterLabel = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' strMasterLabel and strMessage are ByVal in this form, so their returned values can only
        ''' be read through EndCommissionRTIGroup.
        ''' </summary>
        Public Function BeginCommissionRTIGroup(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strPrefix As String, ByVal strStartingBarcode As String, ByVal strEndingBarcode As String, ByVal bolGenerateMasterLabel As Boolean, ByVal strMasterLabel As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CommissionRTIGroup", New Object() {strAccessCode, lngSKUID, strPrefix, strStartingBarcode, strEndingBarcode, bolGenerateMasterLabel, strMasterLabel, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes both outputs ByRef and must unpack them in the same order as CommissionRTIGroup.
        ''' Swapping the two assignments would put the message in the label.
        ''' </summary>
        Public Sub EndCommissionRTIGroup(ByVal asyncResult As System.IAsyncResult, ByRef strMasterLabel As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMasterLabel = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' CommodityRTI takes no page name, unlike most operations here, so its request carries
        ''' seven elements. It returns only the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommodityRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CommodityRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strCommodityCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' strMessage is fifth here, directly after lngLocationID.
            Dim results() As Object = Me.Invoke("CommodityRTI", New Object() {strAccessCode, strBarcode, strCommodityCode, lngLocationID, strMessage, strModuleName, strUsername})
            ' No return value, so index 0 is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of CommodityRTI. Like the blocking form, it sends no page name.
        ''' </summary>
        Public Function BeginCommodityRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strCommodityCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CommodityRTI", New Object() {strAccessCode, strBarcode, strCommodityCode, lngLocationID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndCommodityRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' ConfirmShipment sends a shipment id and the strConfirmBy text, and returns only the
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConfirmShipment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ConfirmShipment(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strConfirmBy As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage follows strConfirmBy, matching the signature.
            Dim results() As Object = Me.Invoke("ConfirmShipment", New Object() {strAccessCode, lngShipmentID, strConfirmBy, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of ConfirmShipment. strMessage is only an input.
        ''' </summary>
        Public Function BeginConfirmShipment(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strConfirmBy As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ConfirmShipment", New Object() {strAccessCode, lngShipmentID, strConfirmBy, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndConfirmShipment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' MarkDelivered has the same shape as FinishedReceiving, a shipment id plus the common
        ''' access, module, page and user values. Only the operation name string differs, so that
        ''' string alone decides which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarkDelivered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarkDelivered(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The first argument must match this method's name for Invoke to find the matching
            ' attribute.
            Dim results() As Object = Me.Invoke("MarkDelivered", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginMarkDelivered(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MarkDelivered", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndMarkDelivered(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' FinishedReceiving takes the same inputs as MarkDelivered and returns only the message,
        ''' in results(0).
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FinishedReceiving", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FinishedReceiving(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("FinishedReceiving", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of FinishedReceiving. strMessage is only sent.
        ''' </summary>
        Public Function BeginFinishedReceiving(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FinishedReceiving", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndFinishedReceiving(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' ShipmentConfirmedDate returns its answer as a DataTable rather than a scalar. Because
        ''' there is a return value, the message comes back in results(1).
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentConfirmedDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentConfirmedDate(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ShipmentConfirmedDate", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' Index 1, not 0, because the table occupies the first slot.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ShipmentConfirmedDate.
        ''' </summary>
        Public Function BeginShipmentConfirmedDate(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentConfirmedDate", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks {table, message} as in the blocking form.
        ''' </summary>
        Public Function EndShipmentConfirmedDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Dehire takes strPickupDate as a String, so no date conversion or formatting happens
        ''' here. The text is sent exactly as the caller passes it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dehire", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Dehire(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal strPickupDate As String, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Ten arguments. lngLocationID, lngSKUID and lngQuantity are adjacent Long values, so
            ' misordering them compiles but sends each under another element.
            Dim results() As Object = Me.Invoke("Dehire", New Object() {strAccessCode, lngLocationID, lngSKUID, lngQuantity, strPickupDate, strNotes, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of Dehire. strMessage is only sent.
        ''' </summary>
        Public Function BeginDehire(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal strPickupDate As String, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Dehire", New Object() {strAccessCode, lngLocationID, lngSKUID, lngQuantity, strPickupDate, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndDehire(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' InventoryMovement carries the bolVirtual flag and separate company, location and
        ''' warehouse ids alongside the SKU and quantity. It returns only the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryMovement", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub InventoryMovement(ByVal strAccessCode As String, ByVal bolVirtual As Boolean, ByVal lngCompanyID As Long, ByVal lngLocationID As Long, ByVal lngWarehouseID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal strCommodityCode As String, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Thirteen arguments. Five Long ids and the quantity sit next to each other, so their
            ' order here must follow the signature exactly.
            Dim results() As Object = Me.Invoke("InventoryMovement", New Object() {strAccessCode, bolVirtual, lngCompanyID, lngLocationID, lngWarehouseID, lngSKUID, lngQuantity, strCommodityCode, strNotes, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of InventoryMovement, with the same order as the blocking form.
        ''' </summary>
        Public Function BeginInventoryMovement(ByVal strAccessCode As String, ByVal bolVirtual As Boolean, ByVal lngCompanyID As Long, ByVal lngLocationID As Long, ByVal lngWarehouseID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal strCommodityCode As String, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InventoryMovement", New Object() {strAccessCode, bolVirtual, lngCompanyID, lngLocationID, lngWarehouseID, lngSKUID, lngQuantity, strCommodityCode, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message is in the first slot, because the operation has no return value.
        ''' </summary>
        Public Sub EndInventoryMovement(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' DehireRTI, like CommodityRTI, sends no page name, so its request has six elements. It
        ''' returns only the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DehireRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DehireRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("DehireRTI", New Object() {strAccessCode, strBarcode, lngLocationID, strMessage, strModuleName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of DehireRTI. strMessage is only sent.
        ''' </summary>
        Public Function BeginDehireRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DehireRTI", New Object() {strAccessCode, strBarcode, lngLocationID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndDehireRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' ReceiveLocations has only a blocking form in this class. lngFromLocationID and
        ''' lngLocationID are adjacent Long values, so passing them in swapped order compiles but
        ''' sends each under the other's element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveLocations(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngFromLocationID As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' Invoke blocks the calling thread until the reply arrives or the inherited Timeout
            ' elapses. A SOAP fault from the service is raised as an exception here, before the
            ' next line runs, so strMessage keeps the caller's value when the call fails.
            Dim results() As Object = Me.Invoke("ReceiveLocations", New Object() {strAccessCode, strBarcode, lngFromLocationID, lngLocationID, lngDeviceID, strMessage, strModuleName, strUsername})
            ' No return value, so results(0) is the message.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

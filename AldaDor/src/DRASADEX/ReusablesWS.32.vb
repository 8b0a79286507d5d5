' Client-side SOAP proxy methods for remote operations covering kit sequence checks, virtual
' inventory adjustments and history, truck association, SKU settings and shipment audits, all sent
' over HTTP through the SoapHttpClientProtocol base class. Each operation has a blocking method
' that calls Invoke, and most also have a Begin/End pair that splits the same request into
' BeginInvoke and EndInvoke for asynchronous use. Arguments are packed into an object array in the
' exact order of the method's parameters. The reply comes back as an object array holding the
' return value first, when there is one, followed by each ByRef parameter in declaration order.
' State such as the endpoint URL comes from the base class, and each Begin call must later be
' matched by its End call with the returned IAsyncResult.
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
        ''' The attribute sets the SOAPAction value and the request and response namespaces. Literal
        ''' use with Wrapped style sends the parameters as child elements of one element named after
        ''' the operation, so renaming the method or a parameter changes the XML the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateKitCheckDuplicateSequence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AssociateKitCheckDuplicateSequence(ByVal strAccessCode As String, ByVal strSequenceNumber As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' strMessage is ByRef, so its current value is sent with the request, and the server's
            ' value for it comes back in the reply array. The string passed to Invoke names the
            ' proxy method whose attribute and parameter list are used to build the message.
            Dim results() As Object = Me.Invoke("AssociateKitCheckDuplicateSequence", New Object() {strAccessCode, strSequenceNumber, strMessage, strModuleName, strPageName, strUserName})
            ' The Boolean return value sits at index 0, so the returned message is at index 1. If
            ' the server sends no message, strMessage becomes Nothing. If the return element were
            ' empty, CType would turn Nothing into False, which reads the same as a negative
            ' answer.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. strMessage is taken ByVal here because its
        ''' reply value can only be read through EndAssociateKitCheckDuplicateSequence, called later
        ''' with the IAsyncResult this returns.
        ''' </summary>
        Public Function BeginAssociateKitCheckDuplicateSequence(ByVal strAccessCode As String, ByVal strSequenceNumber As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AssociateKitCheckDuplicateSequence", New Object() {strAccessCode, strSequenceNumber, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndAssociateKitCheckDuplicateSequence(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' EndInvoke waits for the reply if it has not arrived and rethrows any failure of the
            ' request, such as a SOAP fault. In that case strMessage keeps the caller's value. The
            ' result indices match the blocking method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUAdjustVirtualInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' As a Sub with no return value, the reply array starts directly with the out
            ' parameters, so strMessage is read from index 0. The Boolean and DataTable methods
            ' read it from index 1 instead. The quantity goes out as a Long and the starting date
            ' as a plain string, both unchanged.
            Dim results() As Object = Me.Invoke("SKUAdjustVirtualInventory", New Object() {strAccessCode, lngSKUID, lngLocationID, lngQuantity, strStartingDate, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The argument array must list values in the same order as the blocking call, since the
        ''' parameter metadata of SKUAdjustVirtualInventory drives serialization.
        ''' </summary>
        Public Function BeginSKUAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUAdjustVirtualInventory", New Object() {strAccessCode, lngSKUID, lngLocationID, lngQuantity, strStartingDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndSKUAdjustVirtualInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The access code, message and caller names are not separate arguments here, unlike the
        ''' neighbouring adjustment calls. A SystemAuditModel object is sent instead and returned in
        ''' the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUAdjustVirtualInventory_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUAdjustVirtualInventory_WithLog(ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.Invoke("SKUAdjustVirtualInventory_WithLog", New Object() {lngSKUID, lngLocationID, lngQuantity, strStartingDate, objSystemAuditModel})
            ' The caller's variable is replaced by the object deserialized from the reply, not
            ' updated in place. Any other reference the caller kept to the original model still
            ' sees only the values sent.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        Public Function BeginSKUAdjustVirtualInventory_WithLog(ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The model is passed ByVal, so the caller's reference is only replaced when
            ' EndSKUAdjustVirtualInventory_WithLog is called.
            Return Me.BeginInvoke("SKUAdjustVirtualInventory_WithLog", New Object() {lngSKUID, lngLocationID, lngQuantity, strStartingDate, objSystemAuditModel}, callback, asyncState)
        End Function
        
        Public Sub EndSKUAdjustVirtualInventory_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same replacement as the blocking call: index 0 holds the returned model because the
            ' operation has no return value.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationAdjustVirtualInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The argument list and reply layout are identical to SKUAdjustVirtualInventory. Only
            ' the operation name differs, so the name string and attribute action decide which
            ' server operation runs.
            Dim results() As Object = Me.Invoke("LocationAdjustVirtualInventory", New Object() {strAccessCode, lngSKUID, lngLocationID, lngQuantity, strStartingDate, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginLocationAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Values go out in the same order as the blocking call. The message sent is whatever
            ' strMessage holds at the time of the call.
            Return Me.BeginInvoke("LocationAdjustVirtualInventory", New Object() {strAccessCode, lngSKUID, lngLocationID, lngQuantity, strStartingDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndLocationAdjustVirtualInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paging, sort and filter arguments are forwarded untouched: intStartRec, intEndRec,
        ''' intFirstTIme, strSortcolumn, strSortdir and strFilterDynamic. The two Date values are
        ''' serialized as XML date-time values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIVirtualInventoryTransactions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIVirtualInventoryTransactions(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intFirstTIme As Integer, ByVal strSortcolumn As String, ByVal strSortdir As String, ByVal strFilterDynamic As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Both intTotalRecCount and strMessage are ByRef, so their current values are sent as
            ' well as read back.
            Dim results() As Object = Me.Invoke("RTIVirtualInventoryTransactions", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intStartRec, intEndRec, intFirstTIme, strSortcolumn, strSortdir, strFilterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply order follows declaration order: results(0) is the DataTable, results(1) is
            ' intTotalRecCount because it is declared before strMessage, and results(2) is
            ' strMessage. Swapping those two ByRef parameters in the signature would swap these
            ' indices. An empty count element would arrive as Nothing and become 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both intTotalRecCount and strMessage are taken ByVal. Their server values are only
        ''' available through EndRTIVirtualInventoryTransactions.
        ''' </summary>
        Public Function BeginRTIVirtualInventoryTransactions(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intFirstTIme As Integer, ByVal strSortcolumn As String, ByVal strSortdir As String, ByVal strFilterDynamic As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIVirtualInventoryTransactions", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intStartRec, intEndRec, intFirstTIme, strSortcolumn, strSortdir, strFilterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndRTIVirtualInventoryTransactions(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The indices must stay identical to the blocking method, or the count and message
            ' would be cast from the wrong slots, and the CType to Integer would fail on a string.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIAdjustVirtualInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RTIAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngVirtualInventoryID As Long, ByVal lngQuantity As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The adjustment is keyed by a single virtual inventory ID and a quantity, not by SKU
            ' and location. The message reply is read from index 0, since the operation returns
            ' nothing.
            Dim results() As Object = Me.Invoke("RTIAdjustVirtualInventory", New Object() {strAccessCode, lngVirtualInventoryID, lngQuantity, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginRTIAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngVirtualInventoryID As Long, ByVal lngQuantity As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIAdjustVirtualInventory", New Object() {strAccessCode, lngVirtualInventoryID, lngQuantity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndRTIAdjustVirtualInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateTruckSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateTruckSave(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByVal strSequenceID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The user argument is named strUsername here, while other operations use strUserName.
            ' In wrapped literal style the parameter name becomes the XML element name, so this
            ' spelling must match what the server's operation expects.
            Dim results() As Object = Me.Invoke("AssociateTruckSave", New Object() {strAccessCode, strHumanReadable, strSequenceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAssociateTruckSave(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByVal strSequenceID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order mirrors AssociateTruckSave, and strMessage travels as an input
            ' value only.
            Return Me.BeginInvoke("AssociateTruckSave", New Object() {strAccessCode, strHumanReadable, strSequenceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndAssociateTruckSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateTruckComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateTruckComplete(ByVal strAccessCode As String, ByVal strSequenceID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' AssociateTruckComplete and AssociateTruckRemoveSAPCartList take the same arguments
            ' in the same order. Swapping one call for the other still compiles, and the operation
            ' name alone selects the server behaviour.
            Dim results() As Object = Me.Invoke("AssociateTruckComplete", New Object() {strAccessCode, strSequenceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAssociateTruckComplete(ByVal strAccessCode As String, ByVal strSequenceID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument array as the blocking call. The returned IAsyncResult must be passed
            ' to EndAssociateTruckComplete to retrieve the message.
            Return Me.BeginInvoke("AssociateTruckComplete", New Object() {strAccessCode, strSequenceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndAssociateTruckComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateTruckRemoveSAPCartList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateTruckRemoveSAPCartList(ByVal strAccessCode As String, ByVal strSequenceID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The sequence ID is sent as a string, and the message reply is read from index 0 as
            ' in the other Sub operations.
            Dim results() As Object = Me.Invoke("AssociateTruckRemoveSAPCartList", New Object() {strAccessCode, strSequenceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAssociateTruckRemoveSAPCartList(ByVal strAccessCode As String, ByVal strSequenceID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Values go out in the same order as the blocking call.
            Return Me.BeginInvoke("AssociateTruckRemoveSAPCartList", New Object() {strAccessCode, strSequenceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndAssociateTruckRemoveSAPCartList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSettings", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSettings(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The DataTable return occupies index 0, so the message is at index 1. If the reply
            ' carries no table, the CType yields Nothing, and callers must check before reading
            ' rows.
            Dim results() As Object = Me.Invoke("SKUSettings", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKUSettings(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngSKUID is the only lookup key sent besides the access code and caller details.
            Return Me.BeginInvoke("SKUSettings", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSKUSettings(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getOpenShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getOpenShipments(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The scan location and device IDs go out as Longs in that order. Reversing them in
            ' the array would send each value under the other's element.
            Dim results() As Object = Me.Invoke("getOpenShipments", New Object() {strAccessCode, lngScanLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin and End names are formed by prefixing the operation name exactly as written,
        ''' lowercase start included.
        ''' </summary>
        Public Function BegingetOpenShipments(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getOpenShipments", New Object() {strAccessCode, lngScanLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndgetOpenShipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: the table at index 0 and the message at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getShipmentAuditSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getShipmentAuditSummary(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The summary, detail and exception queries share one argument list: scan location,
            ' shipment, device, message and caller names. A call routed to the wrong one still
            ' compiles, and the operation name decides which table comes back.
            Dim results() As Object = Me.Invoke("getShipmentAuditSummary", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BegingetShipmentAuditSummary(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match getShipmentAuditSummary, since its parameter metadata
            ' drives serialization.
            Return Me.BeginInvoke("getShipmentAuditSummary", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndgetShipmentAuditSummary(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getShipmentAuditDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getShipmentAuditDetail(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Same arguments as the summary query. Only the operation name and action differ, and
            ' the table is read from index 0 with the message at index 1.
            Dim results() As Object = Me.Invoke("getShipmentAuditDetail", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BegingetShipmentAuditDetail(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the detail query without blocking. Its results are read through
            ' EndgetShipmentAuditDetail.
            Return Me.BeginInvoke("getShipmentAuditDetail", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndgetShipmentAuditDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getShipmentAuditException", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getShipmentAuditException(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Same arguments and reply layout as the summary and detail queries. Only the
            ' operation name selects the exception data.
            Dim results() As Object = Me.Invoke("getShipmentAuditException", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BegingetShipmentAuditException(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Values go out in the same order as getShipmentAuditException.
            Return Me.BeginInvoke("getShipmentAuditException", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndgetShipmentAuditException(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditAddBarcode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentAuditAddBarcode(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal strBarcode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The barcode is sent as a string between the shipment and device IDs, so its position
            ' in the array must stay in step with the parameter list. As a Sub, the only reply
            ' value is strMessage at index 0, and a SOAP fault from Invoke leaves strMessage
            ' unchanged.
            Dim results() As Object = Me.Invoke("ShipmentAuditAddBarcode", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, strBarcode, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

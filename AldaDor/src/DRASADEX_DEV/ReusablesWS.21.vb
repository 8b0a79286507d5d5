' Exposes remote SOAP operations as local methods for importing material and SKU relationships,
' creating master labels, shipping, and fetching paged lists as DataTables. Each operation comes
' in three forms: a blocking method that calls Invoke, a Begin method that starts the same request
' with BeginInvoke, and an End method that takes that IAsyncResult and returns the outputs. All
' three find the operation through the attributed blocking method's name, so they share its SOAP
' action, namespaces and message layout. Replies come back as an object array: the return value
' first, when there is one, then every ByRef parameter in declaration order.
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
        ''' Document/literal with Wrapped style puts all parameters inside one element named after
        ''' the operation. Invoke finds this attribute by looking up the method named in its first
        ''' argument, so renaming the method without changing that string breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminComplianceMaterialImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminComplianceMaterialImport(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal strSKU As String, ByVal strSubstituteSKU As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The array must list arguments in the same order as this method's parameters, because
            ' serialization maps them by position to the parameter metadata read from this
            ' signature.
            Dim results() As Object = Me.Invoke("AdminComplianceMaterialImport", New Object() {strAccessCode, strPartNumber, strPartDescription, strSKU, strSubstituteSKU, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return slot, so the only output, strMessage, is at index 0 rather than
            ' 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes no attribute of its own; BeginInvoke reuses the metadata of the blocking method
        ''' with the same name. strMessage is ByVal here because the updated value only arrives
        ''' through the End method.
        ''' </summary>
        Public Function BeginAdminComplianceMaterialImport(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal strSKU As String, ByVal strSubstituteSKU As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately with an IAsyncResult; the callback, if given, runs when the
            ' reply arrives, and asyncState is carried through unchanged for the caller's use.
            Return Me.BeginInvoke("AdminComplianceMaterialImport", New Object() {strAccessCode, strPartNumber, strPartDescription, strSKU, strSubstituteSKU, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginAdminComplianceMaterialImport on this same
        ''' proxy; a failure during the call, such as a SOAP fault, surfaces here rather than in the
        ''' Begin call.
        ''' </summary>
        Public Sub EndAdminComplianceMaterialImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke blocks until the reply arrives if the request is still running.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking form: no return value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends sixteen values in one wrapped request; intID, intDaysInQueue and intQuantityPerSKU
        ''' are written as integers and the rest as strings, so the types here must match what the
        ''' service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminImportSKURelationships", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminImportSKURelationships(ByVal strAccessCode As String, ByVal intID As Integer, ByVal strNotes As String, ByVal strStatus As String, ByVal strQueue As String, ByVal intDaysInQueue As Integer, ByVal strLocation As String, ByVal strSupplier As String, ByVal strSKU As String, ByVal strPartNumber As String, ByVal intQuantityPerSKU As Integer, ByVal strLastDemand As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage sits thirteenth in the array, between strLastDemand and strModuleName,
            ' matching the parameter order; moving it in the signature without moving it here
            ' would shift every later value into the wrong element.
            Dim results() As Object = Me.Invoke("AdminImportSKURelationships", New Object() {strAccessCode, intID, strNotes, strStatus, strQueue, intDaysInQueue, strLocation, strSupplier, strSKU, strPartNumber, intQuantityPerSKU, strLastDemand, strMessage, strModuleName, strPageName, strUsername})
            ' As the only ByRef parameter of a Sub, strMessage is again the first and only element
            ' of results.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Mirrors the blocking parameter list with the two async arguments appended; strMessage is
        ''' passed by value and its reply value must be read through EndAdminImportSKURelationships.
        ''' </summary>
        Public Function BeginAdminImportSKURelationships(ByVal strAccessCode As String, ByVal intID As Integer, ByVal strNotes As String, ByVal strStatus As String, ByVal strQueue As String, ByVal intDaysInQueue As Integer, ByVal strLocation As String, ByVal strSupplier As String, ByVal strSKU As String, ByVal strPartNumber As String, ByVal intQuantityPerSKU As Integer, ByVal strLastDemand As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must stay identical in order to the one in
            ' AdminImportSKURelationships, since both are matched against the same parameter
            ' metadata.
            Return Me.BeginInvoke("AdminImportSKURelationships", New Object() {strAccessCode, intID, strNotes, strStatus, strQueue, intDaysInQueue, strLocation, strSupplier, strSKU, strPartNumber, intQuantityPerSKU, strLastDemand, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns nothing itself; the server's message is delivered only through the ByRef
        ''' strMessage.
        ''' </summary>
        Public Sub EndAdminImportSKURelationships(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Throws here if the remote call failed, so callers using the async form should handle
            ' errors around this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' ShipmentID and SKUID are Integer here, while other operations in this class take SKU
        ''' identifiers as Long; each is serialized with the XML type of its declared .NET type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateMasterLabel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreateMasterLabel(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Seven values go out, including the caller's current strMessage, because ByRef
            ' parameters are in/out in the wrapped message.
            Dim results() As Object = Me.Invoke("CreateMasterLabel", New Object() {strAccessCode, ShipmentID, SKUID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, results holds just the one output, so index 0 is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The Begin form cannot hand back strMessage; it only starts the request and returns the
        ''' handle to pass to EndCreateMasterLabel.
        ''' </summary>
        Public Function BeginCreateMasterLabel(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CreateMasterLabel", New Object() {strAccessCode, ShipmentID, SKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginCreateMasterLabel; calling it with a handle from a different operation
        ''' would read the wrong reply.
        ''' </summary>
        Public Sub EndCreateMasterLabel(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 because CreateMasterLabel is a Sub with a single ByRef output.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable and has two ByRef outputs, so the reply carries three values: the
        ''' table, then intTotalRecCount, then strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelShipmentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelShipmentList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intMasterLabelID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount goes out with whatever value the caller holds, since ByRef
            ' parameters are sent as input too.
            Dim results() As Object = Me.Invoke("MasterLabelShipmentList", New Object() {strAccessCode, intStartRec, intEndRec, intMasterLabelID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The return value takes index 0, so the first ByRef output, intTotalRecCount, is at
            ' 1; an absent value converts to 0 through CType to Integer.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is the second ByRef parameter in declaration order, hence index 2.
            strMessage = CType(results(2),String)
            ' The ByRef outputs are assigned before this line because Return leaves the method at
            ' once.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here; their updated values only come back
        ''' through EndMasterLabelShipmentList.
        ''' </summary>
        Public Function BeginMasterLabelShipmentList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intMasterLabelID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MasterLabelShipmentList", New Object() {strAccessCode, intStartRec, intEndRec, intMasterLabelID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same index layout as MasterLabelShipmentList: 0 for the table, 1 for the count,
        ''' 2 for the message.
        ''' </summary>
        Public Function EndMasterLabelShipmentList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Must read index 1, not 0, because the DataTable occupies the first slot whenever the
            ' operation has a return value.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The object is cast rather than converted, so the reply element must deserialize as a
            ' DataTable for this to succeed.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no paging or sorting inputs, unlike the grid list operations; the only output
        ''' besides the table is strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardSKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardSKUList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five values go out, with strMessage second, matching its place in the signature.
            Dim results() As Object = Me.Invoke("DashboardSKUList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The table takes index 0, so the single ByRef output is at index 1 rather than 0 as
            ' in the Sub operations.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same arguments as DashboardSKUList plus callback and asyncState; strMessage is sent by
        ''' value only.
        ''' </summary>
        Public Function BeginDashboardSKUList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardSKUList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table and fills strMessage from the reply started by BeginDashboardSKUList.
        ''' </summary>
        Public Function EndDashboardSKUList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 for the message, the same layout as the blocking form, because this
            ' operation returns a value.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' All numeric inputs are Long, so they are written as 64-bit integers; strRTI is the only
        ''' string among the shipment values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipRTITransactionOnly", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipRTITransactionOnly(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is eighth in the array, after lngDeviceID, matching the signature; it is
            ' both sent and replaced.
            Dim results() As Object = Me.Invoke("ShipRTITransactionOnly", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub with one ByRef output, so results(0) is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the shipment call without waiting; the message is only available after
        ''' EndShipRTITransactionOnly.
        ''' </summary>
        Public Function BeginShipRTITransactionOnly(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipRTITransactionOnly", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault raised by the service for the shipment is thrown from here in the async form.
        ''' </summary>
        Public Sub EndShipRTITransactionOnly(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, matching the blocking form of this Sub.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Unlike the operations above, this takes no access code, module, page or user strings and
        ''' returns no message; objSystemAuditModel is the only ByRef value sent and returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ActiveRTIsAgingByLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ActiveRTIsAgingByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The caller's SystemAuditModel is serialized into the request as the last element,
            ' after the paging and sort values.
            Dim results() As Object = Me.Invoke("SKUs_ActiveRTIsAgingByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The variable is replaced by a new object deserialized from the reply, so other
            ' references to the object passed in do not see the server's changes.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The table is results(0) because functions place their return value ahead of the
            ' ByRef outputs.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' objSystemAuditModel is ByVal here; its reply version is only available through the End
        ''' method's ByRef parameter.
        ''' </summary>
        Public Function BeginSKUs_ActiveRTIsAgingByLocationGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ActiveRTIsAgingByLocationGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same layout as the blocking form: 0 for the table, 1 for the audit model.
        ''' </summary>
        Public Function EndSKUs_ActiveRTIsAgingByLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Overwrites the caller's reference with the deserialized reply object.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Adds lngDisplayID after lngSKUID; otherwise this matches
        ''' SKUs_ActiveRTIsAgingByLocationGridView in inputs and outputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ActiveRTIsAgingByLocationNSGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ActiveRTIsAgingByLocationNSGridView(ByVal lngSKUID As Long, ByVal lngDisplayID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' lngDisplayID is second in the array, so every later argument is one position later
            ' than in the non-NS variant.
            Dim results() As Object = Me.Invoke("SKUs_ActiveRTIsAgingByLocationNSGridView", New Object() {lngSKUID, lngDisplayID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The audit model stays at index 1 because there is still only one ByRef parameter
            ' after the return value.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Must keep lngDisplayID in the same position as the blocking form, since both are matched
        ''' to the same parameter metadata.
        ''' </summary>
        Public Function BeginSKUs_ActiveRTIsAgingByLocationNSGridView(ByVal lngSKUID As Long, ByVal lngDisplayID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ActiveRTIsAgingByLocationNSGridView", New Object() {lngSKUID, lngDisplayID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table and replaces objSystemAuditModel with the reply's version.
        ''' </summary>
        Public Function EndSKUs_ActiveRTIsAgingByLocationNSGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the audit model regardless of how many inputs were sent, since only
            ' ByRef parameters come back.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' lngDurationID is passed through to the service unchanged; nothing here checks its value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_TransactionsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_TransactionsGridView(ByVal lngSKUID As Long, ByVal lngDurationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Eight values go out, with the audit model last, matching the signature order.
            Dim results() As Object = Me.Invoke("SKUs_TransactionsGridView", New Object() {lngSKUID, lngDurationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The caller's reference is replaced by the object read from the reply.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same inputs as the blocking form, with the audit model sent by value.
        ''' </summary>
        Public Function BeginSKUs_TransactionsGridView(ByVal lngSKUID As Long, ByVal lngDurationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_TransactionsGridView", New Object() {lngSKUID, lngDurationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginSKUs_TransactionsGridView and returns the same two outputs as the
        ''' blocking form.
        ''' </summary>
        Public Function EndSKUs_TransactionsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 after the table at index 0.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the audit model form of the request;
        ''' SKUs_ContractAuthorizedLocationsGridView_Mobile below asks for the same list with access
        ''' code and message strings instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ContractAuthorizedLocationsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ContractAuthorizedLocationsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Seven values, the audit model last, in signature order.
            Dim results() As Object = Me.Invoke("SKUs_ContractAuthorizedLocationsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The reply's audit model replaces the caller's object rather than updating it in
            ' place.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the request; the table and audit model are only available after the End call.
        ''' </summary>
        Public Function BeginSKUs_ContractAuthorizedLocationsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ContractAuthorizedLocationsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same 0 and 1 layout as the blocking form.
        ''' </summary>
        Public Function EndSKUs_ContractAuthorizedLocationsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Follows the MasterLabelShipmentList pattern rather than the audit model pattern: two
        ''' ByRef outputs, intTotalRecCount and strMessage, alongside the returned table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_ContractAuthorizedLocationsGridView_Mobile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_ContractAuthorizedLocationsGridView_Mobile(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values go out, with strAccessCode first and the two ByRef values eighth and
            ' ninth.
            Dim results() As Object = Me.Invoke("SKUs_ContractAuthorizedLocationsGridView_Mobile", New Object() {strAccessCode, lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is at index 1 because the table holds index 0.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is the second ByRef parameter, so it follows the count at index 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and message are sent by value here and come back only through the End method.
        ''' </summary>
        Public Function BeginSKUs_ContractAuthorizedLocationsGridView_Mobile(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_ContractAuthorizedLocationsGridView_Mobile", New Object() {strAccessCode, lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same index layout as the blocking form: table at 0, count at 1, message at 2.
        ''' </summary>
        Public Function EndSKUs_ContractAuthorizedLocationsGridView_Mobile(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 for the message; swapping it with index 1 would make the Integer and String
            ' conversions fail or mix up the values.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as SKUs_ContractAuthorizedLocationsGridView: SKU id, paging and sort values
        ''' in, a table and audit model out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_SubstituteSKUsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_SubstituteSKUsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The audit model is sent with the caller's current contents, then replaced by the
            ' reply.
            Dim results() As Object = Me.Invoke("SKUs_SubstituteSKUsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' Index 1, after the returned table.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The audit model is by value here; read its reply version through
        ''' EndSKUs_SubstituteSKUsGridView.
        ''' </summary>
        Public Function BeginSKUs_SubstituteSKUsGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_SubstituteSKUsGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from index 0 and the audit model from index 1.
        ''' </summary>
        Public Function EndSKUs_SubstituteSKUsGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same inputs and outputs as SKUs_SubstituteSKUsGridView; only the operation name, and so
        ''' the SOAP action and wrapper element, differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_RolesGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_RolesGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The operation name string must match this method's name for Invoke to find its
            ' attribute.
            Dim results() As Object = Me.Invoke("SKUs_RolesGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The caller's audit model is replaced by the deserialized reply object.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the roles list request; results are collected with EndSKUs_RolesGridView.
        ''' </summary>
        Public Function BeginSKUs_RolesGridView(ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_RolesGridView", New Object() {lngSKUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault from the roles request is thrown here.
        ''' </summary>
        Public Function EndSKUs_RolesGridView(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 for the audit model, with the table at index 0.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Acts as a SOAP client for a remote service, inheriting HTTP transport, XML serialization and
' fault handling from SoapHttpClientProtocol. Each blocking method packs its arguments into an
' object array in signature order and passes it to Invoke, which returns the response as an array:
' slot 0 holds the return value and later slots hold the ByRef parameters in declaration order.
' Begin methods send the same array to BeginInvoke under the same operation name, and End methods
' unpack EndInvoke's array exactly as the blocking method does. Most operations send an access
' code plus module, page and user names and get a message string back. The _WithLog operations
' exchange a SystemAuditModel in both directions instead. Option Strict Off relaxes implicit
' conversions for the whole file, but the unpacking still uses explicit CType casts.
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
        ''' The attribute fixes the SOAPAction header and the request and response namespaces.
        ''' Wrapped style puts the parameters inside one element named after the operation, and
        ''' Literal use serializes them as plain schema-typed XML. The Begin/End pair looks up this
        ''' method by the name "SKUImport", so its attributes also govern the asynchronous calls.
        ''' Renaming this method or changing the attribute without updating the name strings breaks
        ''' both paths.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUImport(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal strSKUCategory As String, ByVal strSKUSubCategory As String, ByVal strColor As String, ByVal strOwner As String, ByVal strLoop As String, ByVal strCost As String, ByVal strLostDays As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String) As System.Data.DataTable
            ' The order of this array must match the parameter order of the signature above,
            ' because Invoke maps the values to that method's parameters by position. strMessage
            ' is sent as its current value and also comes back, because it is ByRef. Cost and lost
            ' days travel as strings here, unlike the numeric types SKUSave uses. A SOAP fault
            ' from the service surfaces as an exception from Invoke, so neither assignment below
            ' runs.
            Dim results() As Object = Me.Invoke("SKUImport", New Object() {strAccessCode, strPartNumber, strPartDescription, strSKUCategory, strSKUSubCategory, strColor, strOwner, strLoop, strCost, strLostDays, strUsername, strMessage, strModuleName})
            ' Slot 1 is the first ByRef output, strMessage. If the response omits it, CType turns
            ' Nothing into Nothing and the caller's variable is cleared.
            strMessage = CType(results(1),String)
            ' Slot 0 is the operation's return value. A missing table yields Nothing rather than
            ' an empty DataTable, so callers should check for Nothing before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here, so its value is only sent. The value the service returns is
        ''' reachable only through EndSKUImport, which must be given the IAsyncResult returned by
        ''' this call.
        ''' </summary>
        Public Function BeginSKUImport(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal strSKUCategory As String, ByVal strSKUSubCategory As String, ByVal strColor As String, ByVal strOwner As String, ByVal strLoop As String, ByVal strCost As String, ByVal strLostDays As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must match the blocking method above, because BeginInvoke serializes
            ' the array with that method's metadata. callback runs when the response arrives, and
            ' asyncState is handed back unchanged on the IAsyncResult.
            Return Me.BeginInvoke("SKUImport", New Object() {strAccessCode, strPartNumber, strPartDescription, strSKUCategory, strSKUSubCategory, strColor, strOwner, strLoop, strCost, strLostDays, strUsername, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once with the IAsyncResult from BeginSKUImport. It blocks if the call has not
        ''' yet finished.
        ''' </summary>
        Public Function EndSKUImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke rethrows any transport error or SOAP fault raised during the asynchronous
            ' call, so the unpacking below runs only on success.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot positions match the blocking method: 0 is the table and 1 is the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Read-only listing call that sends identifying context (access code, module, user, page)
        ''' and receives a table plus a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The parameter order here differs from SKUImport: the message comes second, and the
            ' user name comes before the page name. The array must follow this method's own
            ' signature, not a shared pattern.
            Dim results() As Object = Me.Invoke("SKUList", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts SKUList without blocking. The strMessage sent here is only an input; the returned
        ''' message is read in EndSKUList.
        ''' </summary>
        Public Function BeginSKUList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUList", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same two slots as SKUList: 0 for the table and 1 for the message.
        ''' </summary>
        Public Function EndSKUList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Save call with two ByRef parameters, lngSKUID and strMessage. The response array
        ''' therefore carries three values: the Boolean result, the id and the message. The
        ''' XmlElementAttribute on bytePartImage sends the byte array as base64 text inside its
        ''' element, and the async pair inherits that encoding through this method's metadata.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSave(ByVal strAccessCode As String, ByRef lngSKUID As Long, ByVal bolActive As Boolean, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal lngLoopID As Long, ByVal dblCost As Double, ByVal lngLostDays As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytePartImage() As Byte, ByVal dcWidth As Decimal, ByVal dcLength As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal strUsername As String, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal strNotes As String, ByVal intFullTruckSizeQuantity As Integer, ByVal intFullTruckSizeQuantityCollapsed As Integer, ByVal intFullPallettSize As Integer, ByVal SKUImagePathOnS3 As String, ByVal SKUThumbnailImagePathOnS3 As String, ByVal MinimumQuantity As Integer, ByVal Multiples As Integer, ByVal lngLengthUOMID As Long, ByVal lngWeightUOMID As Long, ByVal lngAltPackSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Thirty-seven values in signature order; inserting or reordering a parameter without
            ' changing this array silently shifts every later value onto the wrong SOAP element.
            ' lngSKUID is sent as given and read back after the call.
            Dim results() As Object = Me.Invoke("SKUSave", New Object() {strAccessCode, lngSKUID, bolActive, strPartNumber, strPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, lngLoopID, dblCost, lngLostDays, bytePartImage, dcWidth, dcLength, dcHeight, dcWeight, strUsername, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, strNotes, intFullTruckSizeQuantity, intFullTruckSizeQuantityCollapsed, intFullPallettSize, SKUImagePathOnS3, SKUThumbnailImagePathOnS3, MinimumQuantity, Multiples, lngLengthUOMID, lngWeightUOMID, lngAltPackSKUID, strMessage, strModuleName, strPageName})
            ' Slot 1 is the first ByRef parameter, lngSKUID. For example, a response array of
            ' {True, 42, ""} sets lngSKUID to 42. If the slot is Nothing, CType gives 0.
            lngSKUID = CType(results(1),Long)
            ' Slot 2 is the second ByRef parameter, strMessage, because ByRef outputs follow the
            ' return value in declaration order.
            strMessage = CType(results(2),String)
            ' Slot 0 is the return flag; if the response holds Nothing there, CType converts it to
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Every ByRef parameter of SKUSave becomes ByVal here, so lngSKUID and strMessage are only
        ''' sent. Their returned values, along with the Boolean, come back through EndSKUSave.
        ''' </summary>
        Public Function BeginSKUSave(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal bolActive As Boolean, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal lngLoopID As Long, ByVal dblCost As Double, ByVal lngLostDays As Long, ByVal bytePartImage() As Byte, ByVal dcWidth As Decimal, ByVal dcLength As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal strUsername As String, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal strNotes As String, ByVal intFullTruckSizeQuantity As Integer, ByVal intFullTruckSizeQuantityCollapsed As Integer, ByVal intFullPallettSize As Integer, ByVal SKUImagePathOnS3 As String, ByVal SKUThumbnailImagePathOnS3 As String, ByVal MinimumQuantity As Integer, ByVal Multiples As Integer, ByVal lngLengthUOMID As Long, ByVal lngWeightUOMID As Long, ByVal lngAltPackSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSave", New Object() {strAccessCode, lngSKUID, bolActive, strPartNumber, strPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, lngLoopID, dblCost, lngLostDays, bytePartImage, dcWidth, dcLength, dcHeight, dcWeight, strUsername, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, strNotes, intFullTruckSizeQuantity, intFullTruckSizeQuantityCollapsed, intFullPallettSize, SKUImagePathOnS3, SKUThumbnailImagePathOnS3, MinimumQuantity, Multiples, lngLengthUOMID, lngWeightUOMID, lngAltPackSKUID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Mirrors the slot layout of SKUSave: 0 for the Boolean, 1 for the id, 2 for the message.
        ''' Both ByRef parameters are overwritten even when the result is False.
        ''' </summary>
        Public Function EndSKUSave(ByVal asyncResult As System.IAsyncResult, ByRef lngSKUID As Long, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngSKUID = CType(results(1),Long)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same save operation, but it drops the access code, user name, module and page arguments
        ''' and adds packaging base, lid and height values. The second ByRef output is a
        ''' SystemAuditModel rather than a message string. dblPackagingHeight is declared Decimal
        ''' despite its prefix, and it serializes as a decimal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSave_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSave_WithLog(ByRef lngSKUID As Long, ByVal bolActive As Boolean, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal lngLoopID As Long, ByVal dblCost As Double, ByVal lngLostDays As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytePartImage() As Byte, ByVal dcWidth As Decimal, ByVal dcLength As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal strNotes As String, ByVal intFullTruckSizeQuantity As Integer, ByVal intFullTruckSizeQuantityCollapsed As Integer, ByVal intFullPallettSize As Integer, ByVal SKUImagePathOnS3 As String, ByVal SKUThumbnailImagePathOnS3 As String, ByVal MinimumQuantity As Integer, ByVal Multiples As Integer, ByVal lngLengthUOMID As Long, ByVal lngWeightUOMID As Long, ByVal lngAltPackSKUID As Long, ByVal lngPackagingBaseSKUID As Long, ByVal lngPackagingLidSKUID As Long, ByVal dblPackagingHeight As Decimal, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            ' objSystemAuditModel is serialized as the last element. It is ByRef, so the service's
            ' version replaces it after the call.
            Dim results() As Object = Me.Invoke("SKUSave_WithLog", New Object() {lngSKUID, bolActive, strPartNumber, strPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, lngLoopID, dblCost, lngLostDays, bytePartImage, dcWidth, dcLength, dcHeight, dcWeight, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, strNotes, intFullTruckSizeQuantity, intFullTruckSizeQuantityCollapsed, intFullPallettSize, SKUImagePathOnS3, SKUThumbnailImagePathOnS3, MinimumQuantity, Multiples, lngLengthUOMID, lngWeightUOMID, lngAltPackSKUID, lngPackagingBaseSKUID, lngPackagingLidSKUID, dblPackagingHeight, objSystemAuditModel})
            lngSKUID = CType(results(1),Long)
            ' Slot 2 holds the returned audit model, which replaces the caller's reference. The
            ' object passed in is not updated in place, so other references to it keep the old
            ' state.
            objSystemAuditModel = CType(results(2),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Both lngSKUID and objSystemAuditModel are ByVal here. Their updated values are available
        ''' only from EndSKUSave_WithLog.
        ''' </summary>
        Public Function BeginSKUSave_WithLog(ByVal lngSKUID As Long, ByVal bolActive As Boolean, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal lngLoopID As Long, ByVal dblCost As Double, ByVal lngLostDays As Long, ByVal bytePartImage() As Byte, ByVal dcWidth As Decimal, ByVal dcLength As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal strNotes As String, ByVal intFullTruckSizeQuantity As Integer, ByVal intFullTruckSizeQuantityCollapsed As Integer, ByVal intFullPallettSize As Integer, ByVal SKUImagePathOnS3 As String, ByVal SKUThumbnailImagePathOnS3 As String, ByVal MinimumQuantity As Integer, ByVal Multiples As Integer, ByVal lngLengthUOMID As Long, ByVal lngWeightUOMID As Long, ByVal lngAltPackSKUID As Long, ByVal lngPackagingBaseSKUID As Long, ByVal lngPackagingLidSKUID As Long, ByVal dblPackagingHeight As Decimal, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSave_WithLog", New Object() {lngSKUID, bolActive, strPartNumber, strPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, lngLoopID, dblCost, lngLostDays, bytePartImage, dcWidth, dcLength, dcHeight, dcWeight, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, strNotes, intFullTruckSizeQuantity, intFullTruckSizeQuantityCollapsed, intFullPallettSize, SKUImagePathOnS3, SKUThumbnailImagePathOnS3, MinimumQuantity, Multiples, lngLengthUOMID, lngWeightUOMID, lngAltPackSKUID, lngPackagingBaseSKUID, lngPackagingLidSKUID, dblPackagingHeight, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same three-slot layout as SKUSave_WithLog: 0 for the Boolean, 1 for the id, 2
        ''' for the audit model.
        ''' </summary>
        Public Function EndSKUSave_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngSKUID = CType(results(1),Long)
            objSystemAuditModel = CType(results(2),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Lookup that takes a category id and returns a table. The message and context strings
        ''' follow the id in this operation's own order, with page before user.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoriesBySKUCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSubCategoriesBySKUCategory(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUSubCategoriesBySKUCategory", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the category lookup. Pair it with EndSKUSubCategoriesBySKUCategory
        ''' to get the table and the returned message.
        ''' </summary>
        Public Function BeginSKUSubCategoriesBySKUCategory(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoriesBySKUCategory", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 is the table and slot 1 is the message, the same layout as the blocking lookup.
        ''' </summary>
        Public Function EndSKUSubCategoriesBySKUCategory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Audit-model form of the category lookup. Only the id and the model are sent, and the
        ''' model comes back in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoriesBySKUCategory_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSubCategoriesBySKUCategory_WithLog(ByVal lngSKUCategoryID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The array holds exactly two values, the id then the model, matching the
            ' two-parameter signature.
            Dim results() As Object = Me.Invoke("SKUSubCategoriesBySKUCategory_WithLog", New Object() {lngSKUCategoryID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The audit model is sent by value. The service's returned model is assigned only by
        ''' EndSKUSubCategoriesBySKUCategory_WithLog.
        ''' </summary>
        Public Function BeginSKUSubCategoriesBySKUCategory_WithLog(ByVal lngSKUCategoryID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoriesBySKUCategory_WithLog", New Object() {lngSKUCategoryID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's model with slot 1 and returns the table from slot 0.
        ''' </summary>
        Public Function EndSKUSubCategoriesBySKUCategory_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes a sub-category id rather than a category id and otherwise has the same shape as
        ''' SKUSubCategoriesBySKUCategory: a table result and a ByRef message in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoryDimensions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSubCategoryDimensions(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUSubCategoryDimensions", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The argument order here must stay identical to SKUSubCategoryDimensions, because
        ''' BeginInvoke serializes with that method's metadata.
        ''' </summary>
        Public Function BeginSKUSubCategoryDimensions(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoryDimensions", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the table from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndSKUSubCategoryDimensions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Audit-model form of the dimensions lookup, keyed by the sub-category id alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoryDimensions_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSubCategoryDimensions_WithLog(ByVal lngSKUSubCategoryID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUSubCategoryDimensions_WithLog", New Object() {lngSKUSubCategoryID, objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the audit-model dimensions lookup; the model passed here is only the outgoing
        ''' value.
        ''' </summary>
        Public Function BeginSKUSubCategoryDimensions_WithLog(ByVal lngSKUSubCategoryID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoryDimensions_WithLog", New Object() {lngSKUSubCategoryID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Assigns the returned model from slot 1 before returning the table from slot 0.
        ''' </summary>
        Public Function EndSKUSubCategoryDimensions_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends a whole-number limit and a start and end Date, which are serialized as schema
        ''' dateTime values. The method does not check the range, so validating it (for example,
        ''' start before end) is left to the caller or the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCyclesSummaryData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCyclesSummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The message sits fifth in the array, after the two dates, because it follows them in
            ' the signature.
            Dim results() As Object = Me.Invoke("GetCyclesSummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking summary query. The message value sent here is input only.
        ''' </summary>
        Public Function BeginGetCyclesSummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCyclesSummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the summary table from slot 0 and copies the message from slot 1.
        ''' </summary>
        Public Function EndGetCyclesSummaryData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same date-range query as GetCyclesSummaryData, narrowed further by skuID and locationID,
        ''' both typed Integer here even though other operations use Long ids.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAndFoundTimeSeries", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAndFoundTimeSeries(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal skuID As Integer, ByVal locationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' skuID and locationID sit between the dates and the message, in signature order.
            Dim results() As Object = Me.Invoke("LostAndFoundTimeSeries", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, skuID, locationID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the time-series query; collect its table and message with
        ''' EndLostAndFoundTimeSeries.
        ''' </summary>
        Public Function BeginLostAndFoundTimeSeries(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal skuID As Integer, ByVal locationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAndFoundTimeSeries", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, skuID, locationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 is the table and slot 1 is the message, the same as the blocking call.
        ''' </summary>
        Public Function EndLostAndFoundTimeSeries(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same parameter list and result shape as LostAndFoundTimeSeries, sent under a different
        ''' operation name and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleTimeSeries", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleTimeSeries(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal skuID As Integer, ByVal locationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Differs from LostAndFoundTimeSeries only in the operation name passed to Invoke,
            ' which selects this method's attribute and thus the SOAPAction sent.
            Dim results() As Object = Me.Invoke("CycleTimeSeries", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, skuID, locationID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the cycle time-series call with the same arguments as the blocking form plus the
        ''' callback and state.
        ''' </summary>
        Public Function BeginCycleTimeSeries(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal skuID As Integer, ByVal locationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult can be waited on or checked for completion. Its AsyncState
            ' is the asyncState passed here, and the outputs are read from the array that
            ' EndInvoke returns for it.
            Return Me.BeginInvoke("CycleTimeSeries", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, skuID, locationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

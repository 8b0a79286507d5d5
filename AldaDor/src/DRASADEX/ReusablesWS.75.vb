' Client-side proxy methods that call operations of a SOAP web service over HTTP, using the
' Invoke, BeginInvoke and EndInvoke methods inherited from SoapHttpClientProtocol. Each operation
' comes as a blocking method, a Begin method and an End method, apart from UserSave, which appears
' here only as its Begin/End pair. Begin packs the arguments into an object array and returns an
' IAsyncResult, and the matching End must later be called with that same result to collect the
' reply. In every reply array, slot 0 holds the operation's return value when it has one, and the
' following slots hold the ByRef parameters in declaration order; the methods copy those back to
' the caller. Arguments are matched to the service's parameters by their position in the array, so
' the array order must follow the parameter list exactly.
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
        ''' Starts a UserSave call without blocking. The callback, if one is given, runs when the
        ''' reply arrives, and asyncState is handed back through the returned IAsyncResult.
        ''' lngUserID and strMessage are ByVal here because a call that has only been started cannot
        ''' write back to the caller. Their updated values are available only from EndUserSave.
        ''' </summary>
        Public Function BeginUserSave(ByVal strAccessCode As String, ByVal lngUserID As Integer, ByVal bolIsActive As Boolean, ByVal strUserName As String, ByVal strEmail As String, ByVal strTitle As String, ByVal strPhoneNumber As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal lngLocationID As Long, ByVal strEmailURL As String, ByVal intResourceFileID As Integer, ByVal intTimeZoneID As Integer, ByVal intDateTimeFormatID As Integer, ByVal intMeasurementSystemID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strCreatedBy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The 19 values are sent in exactly this order. Swapping two entries of the same type,
            ' such as strFirstName and strLastName, would still compile but would send the values
            ' to the wrong service parameters.
            Return Me.BeginInvoke("UserSave", New Object() {strAccessCode, lngUserID, bolIsActive, strUserName, strEmail, strTitle, strPhoneNumber, strFirstName, strLastName, lngLocationID, strEmailURL, intResourceFileID, intTimeZoneID, intDateTimeFormatID, intMeasurementSystemID, strMessage, strModuleName, strPageName, strCreatedBy}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a UserSave started by BeginUserSave, blocking until the reply is in if it has
        ''' not arrived yet. A SOAP fault or transport error from the call is raised here as an
        ''' exception, not in BeginUserSave. Call it once for each IAsyncResult.
        ''' </summary>
        Public Function EndUserSave(ByVal asyncResult As System.IAsyncResult, ByRef lngUserID As Integer, ByRef strMessage As String) As Boolean
            ' EndInvoke returns the reply as an object array with the same layout as a blocking
            ' call: the return value first, then the out values.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Example: a reply of {True, 42, "Saved"} sets lngUserID to 42 and strMessage to
            ' "Saved", and the method returns True. With Option Strict Off, CType performs a
            ' runtime conversion, so a slot holding Nothing yields 0 instead of raising an error.
            lngUserID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Document/literal wrapped style: the arguments are written as child elements of a single
        ''' request element named after the operation. The first attribute argument becomes the
        ''' SOAPAction header. The Begin/End pair below has no attribute of its own and passes only
        ''' the operation name to BeginInvoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTVRecords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTVRecords(ByVal strAccessCode As String, ByVal lngCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' strMessage is ByRef, so it is sent in the request as well as read back. Whatever the
            ' caller has stored in it goes to the service.
            Dim results() As Object = Me.Invoke("GetTVRecords", New Object() {strAccessCode, lngCategoryID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the only out value. The DataSet is the return value in slot 0 and is
            ' returned to the caller as it was deserialized.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as GetTVRecords, but strMessage is ByVal. The reply's message
        ''' can only be read through EndGetTVRecords.
        ''' </summary>
        Public Function BeginGetTVRecords(ByVal strAccessCode As String, ByVal lngCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTVRecords", New Object() {strAccessCode, lngCategoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The casts assume the same layout as the blocking call: the DataSet in slot 0 and the
        ''' message in slot 1.
        ''' </summary>
        Public Function EndGetTVRecords(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The record bounds, filter, grid and sort arguments are sent exactly as given. Nothing is
        ''' checked on this side, so any rule such as intStartRec not exceeding intEndRec, or the
        ''' allowed values of sortdir, is enforced only by the service, if at all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleAnalysisGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleAnalysisGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterid As Integer, ByVal SystemFilterValues As String, ByVal gridviewid As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' intTotalRecCount is ByRef, so its current value is also sent. The caller's input is
            ' then overwritten by the value in the reply.
            Dim results() As Object = Me.Invoke("CycleAnalysisGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterid, SystemFilterValues, gridviewid, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The out values follow the parameter list: slot 1 is intTotalRecCount and slot 2 is
            ' strMessage. Example: a reply of {ds, 250, ""} leaves the caller with a count of 250
            ' and an empty message, and ds is returned separately as the result.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are sent by value here. Their returned values come only
        ''' from EndCycleAnalysisGridView.
        ''' </summary>
        Public Function BeginCycleAnalysisGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterid As Integer, ByVal SystemFilterValues As String, ByVal gridviewid As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleAnalysisGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterid, SystemFilterValues, gridviewid, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three slots as CycleAnalysisGridView, in the same order. Pass it the
        ''' IAsyncResult returned by BeginCycleAnalysisGridView.
        ''' </summary>
        Public Function EndCycleAnalysisGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Unlike the access-code operations here, this one sends only the SKU id and a
        ''' SystemAuditModel object. The object is serialized to XML as part of the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUDelete_WithLog(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel)
            ' The operation has no return value, so the reply array begins directly with the out
            ' values.
            Dim results() As Object = Me.Invoke("SKUDelete_WithLog", New Object() {lngSKUID, objSystemAuditModel})
            ' Slot 0 is therefore the audit model, not a status. The caller's variable is set to
            ' the object deserialized from the reply, so other references to the instance that was
            ' passed in do not see what came back.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The audit model is passed ByVal here. The object returned by the service is obtained
        ''' only through EndSKUDelete_WithLog.
        ''' </summary>
        Public Function BeginSKUDelete_WithLog(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUDelete_WithLog", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As in the blocking form, the model is in slot 0 because the operation returns no value.
        ''' </summary>
        Public Sub EndSKUDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Every field of the row is sent as text, including strCost and strLostDays. Any
        ''' conversion of those strings to numbers happens on the service. The reply is a DataTable
        ''' rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUImport(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal strSKUCategory As String, ByVal strSKUSubCategory As String, ByVal strColor As String, ByVal strOwner As String, ByVal strLoop As String, ByVal strCost As String, ByVal strLostDays As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String) As System.Data.DataTable
            ' strMessage sits between strUsername and strModuleName in the array, following the
            ' parameter list. It is sent out and also read back.
            Dim results() As Object = Me.Invoke("SKUImport", New Object() {strAccessCode, strPartNumber, strPartDescription, strSKUCategory, strSKUSubCategory, strColor, strOwner, strLoop, strCost, strLostDays, strUsername, strMessage, strModuleName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same 13 values as SKUImport, with strMessage sent by value. The returned message is read
        ''' in EndSKUImport.
        ''' </summary>
        Public Function BeginSKUImport(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal strSKUCategory As String, ByVal strSKUSubCategory As String, ByVal strColor As String, ByVal strOwner As String, ByVal strLoop As String, ByVal strCost As String, ByVal strLostDays As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUImport", New Object() {strAccessCode, strPartNumber, strPartDescription, strSKUCategory, strSKUSubCategory, strColor, strOwner, strLoop, strCost, strLostDays, strUsername, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataTable is in slot 0 and the message in slot 1, as in SKUImport.
        ''' </summary>
        Public Function EndSKUImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends only the access code and the context strings, with no filter. strMessage is both
        ''' sent and returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The array order here is access code, message, module name, user name, page name.
            ' This differs from SKUSubCategoriesBySKUCategory, where the page name comes before
            ' the user name, so the two calls cannot share one argument-building routine.
            Dim results() As Object = Me.Invoke("SKUList", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The reply's message is available only through EndSKUList, because strMessage is ByVal
        ''' here.
        ''' </summary>
        Public Function BeginSKUList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUList", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is in slot 0 and the message in slot 1.
        ''' </summary>
        Public Function EndSKUList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The largest call in this class, with 37 values. bytePartImage is marked base64Binary, so
        ''' the byte array is sent as base64 text inside the XML. lngSKUID is ByRef: the value
        ''' passed in is sent, then replaced by the value in the reply. For example, passing 0 and
        ''' receiving 1017 leaves lngSKUID at 1017.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSave(ByVal strAccessCode As String, ByRef lngSKUID As Long, ByVal bolActive As Boolean, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal lngLoopID As Long, ByVal dblCost As Double, ByVal lngLostDays As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytePartImage() As Byte, ByVal dcWidth As Decimal, ByVal dcLength As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal strUsername As String, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal strNotes As String, ByVal intFullTruckSizeQuantity As Integer, ByVal intFullTruckSizeQuantityCollapsed As Integer, ByVal intFullPallettSize As Integer, ByVal SKUImagePathOnS3 As String, ByVal SKUThumbnailImagePathOnS3 As String, ByVal MinimumQuantity As Integer, ByVal Multiples As Integer, ByVal lngLengthUOMID As Long, ByVal lngWeightUOMID As Long, ByVal lngAltPackSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The normal dimensions go in the order width, length, height, weight, but the
            ' collapsed ones go length, width, height, weight. Keep both orders when editing this
            ' array, because swapping two Decimals would not be caught at compile time.
            Dim results() As Object = Me.Invoke("SKUSave", New Object() {strAccessCode, lngSKUID, bolActive, strPartNumber, strPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, lngLoopID, dblCost, lngLostDays, bytePartImage, dcWidth, dcLength, dcHeight, dcWeight, strUsername, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, strNotes, intFullTruckSizeQuantity, intFullTruckSizeQuantityCollapsed, intFullPallettSize, SKUImagePathOnS3, SKUThumbnailImagePathOnS3, MinimumQuantity, Multiples, lngLengthUOMID, lngWeightUOMID, lngAltPackSKUID, strMessage, strModuleName, strPageName})
            ' Slot 1 is the SKU id and slot 2 the message, which are the two ByRef parameters in
            ' declaration order. Slot 0 is the Boolean result.
            lngSKUID = CType(results(1),Long)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same 37 values in the same order as SKUSave, with lngSKUID and strMessage ByVal. Their
        ''' returned values are read in EndSKUSave.
        ''' </summary>
        Public Function BeginSKUSave(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal bolActive As Boolean, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal lngLoopID As Long, ByVal dblCost As Double, ByVal lngLostDays As Long, ByVal bytePartImage() As Byte, ByVal dcWidth As Decimal, ByVal dcLength As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal strUsername As String, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal strNotes As String, ByVal intFullTruckSizeQuantity As Integer, ByVal intFullTruckSizeQuantityCollapsed As Integer, ByVal intFullPallettSize As Integer, ByVal SKUImagePathOnS3 As String, ByVal SKUThumbnailImagePathOnS3 As String, ByVal MinimumQuantity As Integer, ByVal Multiples As Integer, ByVal lngLengthUOMID As Long, ByVal lngWeightUOMID As Long, ByVal lngAltPackSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSave", New Object() {strAccessCode, lngSKUID, bolActive, strPartNumber, strPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, lngLoopID, dblCost, lngLostDays, bytePartImage, dcWidth, dcLength, dcHeight, dcWeight, strUsername, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, strNotes, intFullTruckSizeQuantity, intFullTruckSizeQuantityCollapsed, intFullPallettSize, SKUImagePathOnS3, SKUThumbnailImagePathOnS3, MinimumQuantity, Multiples, lngLengthUOMID, lngWeightUOMID, lngAltPackSKUID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the reply of a call started by BeginSKUSave. It reads the id from slot 1, the
        ''' message from slot 2 and the Boolean result from slot 0.
        ''' </summary>
        Public Function EndSKUSave(ByVal asyncResult As System.IAsyncResult, ByRef lngSKUID As Long, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngSKUID = CType(results(1),Long)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Takes the same SKU fields as SKUSave but without the access code, user name, message,
        ''' module and page strings. A SystemAuditModel object is the last argument instead, for 33
        ''' values in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSave_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSave_WithLog(ByRef lngSKUID As Long, ByVal bolActive As Boolean, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal lngLoopID As Long, ByVal dblCost As Double, ByVal lngLostDays As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytePartImage() As Byte, ByVal dcWidth As Decimal, ByVal dcLength As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal strNotes As String, ByVal intFullTruckSizeQuantity As Integer, ByVal intFullTruckSizeQuantityCollapsed As Integer, ByVal intFullPallettSize As Integer, ByVal SKUImagePathOnS3 As String, ByVal SKUThumbnailImagePathOnS3 As String, ByVal MinimumQuantity As Integer, ByVal Multiples As Integer, ByVal lngLengthUOMID As Long, ByVal lngWeightUOMID As Long, ByVal lngAltPackSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            ' lngSKUID now comes first in the array because there is no access code ahead of it.
            ' The collapsed dimensions keep the length-before-width order used in SKUSave.
            Dim results() As Object = Me.Invoke("SKUSave_WithLog", New Object() {lngSKUID, bolActive, strPartNumber, strPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, lngLoopID, dblCost, lngLostDays, bytePartImage, dcWidth, dcLength, dcHeight, dcWeight, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, strNotes, intFullTruckSizeQuantity, intFullTruckSizeQuantityCollapsed, intFullPallettSize, SKUImagePathOnS3, SKUThumbnailImagePathOnS3, MinimumQuantity, Multiples, lngLengthUOMID, lngWeightUOMID, lngAltPackSKUID, objSystemAuditModel})
            lngSKUID = CType(results(1),Long)
            ' Both ByRef parameters come back: the id in slot 1 and the audit model in slot 2.
            ' Each replaces the caller's value.
            objSystemAuditModel = CType(results(2),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' All 33 values are sent by value. The returned id and audit model are available only from
        ''' EndSKUSave_WithLog.
        ''' </summary>
        Public Function BeginSKUSave_WithLog(ByVal lngSKUID As Long, ByVal bolActive As Boolean, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal lngLoopID As Long, ByVal dblCost As Double, ByVal lngLostDays As Long, ByVal bytePartImage() As Byte, ByVal dcWidth As Decimal, ByVal dcLength As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal strNotes As String, ByVal intFullTruckSizeQuantity As Integer, ByVal intFullTruckSizeQuantityCollapsed As Integer, ByVal intFullPallettSize As Integer, ByVal SKUImagePathOnS3 As String, ByVal SKUThumbnailImagePathOnS3 As String, ByVal MinimumQuantity As Integer, ByVal Multiples As Integer, ByVal lngLengthUOMID As Long, ByVal lngWeightUOMID As Long, ByVal lngAltPackSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSave_WithLog", New Object() {lngSKUID, bolActive, strPartNumber, strPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, lngLoopID, dblCost, lngLostDays, bytePartImage, dcWidth, dcLength, dcHeight, dcWeight, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, strNotes, intFullTruckSizeQuantity, intFullTruckSizeQuantityCollapsed, intFullPallettSize, SKUImagePathOnS3, SKUThumbnailImagePathOnS3, MinimumQuantity, Multiples, lngLengthUOMID, lngWeightUOMID, lngAltPackSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the id from slot 1, the audit model from slot 2 and the Boolean result from slot
        ''' 0, as in SKUSave_WithLog.
        ''' </summary>
        Public Function EndSKUSave_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngSKUID = CType(results(1),Long)
            objSystemAuditModel = CType(results(2),SystemAuditModel)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends a single category id with the usual access code and context strings. The result is
        ''' a DataTable, and strMessage is both sent and returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoriesBySKUCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSubCategoriesBySKUCategory(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Here the page name comes before the user name, which is the reverse of the order
            ' used in SKUList.
            Dim results() As Object = Me.Invoke("SKUSubCategoriesBySKUCategory", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same six values as the blocking form, with strMessage by value.
        ''' </summary>
        Public Function BeginSKUSubCategoriesBySKUCategory(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoriesBySKUCategory", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is in slot 0 and the message in slot 1.
        ''' </summary>
        Public Function EndSKUSubCategoriesBySKUCategory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same category id as SKUSubCategoriesBySKUCategory, but the access code and
        ''' string arguments are replaced by a SystemAuditModel object that is sent and returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoriesBySKUCategory_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSubCategoriesBySKUCategory_WithLog(ByVal lngSKUCategoryID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Only two values are sent: the id and the audit model.
            Dim results() As Object = Me.Invoke("SKUSubCategoriesBySKUCategory_WithLog", New Object() {lngSKUCategoryID, objSystemAuditModel})
            ' Unlike SKUDelete_WithLog, this operation has a return value, so the model is in slot
            ' 1 and the table in slot 0.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The audit model is sent by value. The model returned by the service is read in
        ''' EndSKUSubCategoriesBySKUCategory_WithLog.
        ''' </summary>
        Public Function BeginSKUSubCategoriesBySKUCategory_WithLog(ByVal lngSKUCategoryID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoriesBySKUCategory_WithLog", New Object() {lngSKUCategoryID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot layout as the blocking form: the table in slot 0 and the model in
        ''' slot 1.
        ''' </summary>
        Public Function EndSKUSubCategoriesBySKUCategory_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends one subcategory id with the access code and context strings, and returns a
        ''' DataTable. strMessage is sent and read back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoryDimensions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSubCategoryDimensions(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Uses the same argument order as SKUSubCategoriesBySKUCategory, with
            ' lngSKUSubCategoryID in the second position.
            Dim results() As Object = Me.Invoke("SKUSubCategoryDimensions", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here. The message from the reply comes only through
        ''' EndSKUSubCategoryDimensions.
        ''' </summary>
        Public Function BeginSKUSubCategoryDimensions(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoryDimensions", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the reply of a call started by BeginSKUSubCategoryDimensions, reading the table
        ''' from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndSKUSubCategoryDimensions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

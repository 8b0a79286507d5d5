' Client-side SOAP proxy that turns plain method calls into document/literal web service requests
' for purchase orders, tickets, attachments, company profile data and RMA causes. Each operation
' has a synchronous method that calls Invoke, and most also have a Begin/End pair that calls
' BeginInvoke and EndInvoke with the same operation name and argument array. The inherited
' protocol reads the parameter list of the synchronous method named by that string, so each array
' must list values in that method's signature order. Replies arrive as an object array: the return
' value comes first if there is one, then each ByRef parameter in declaration order, and every
' method unpacks it by position.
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
        ''' Finishes an asynchronous ServiceRTINoPO call. This End method is a Sub, so the reply has
        ''' no return slot and the output parameters start at index 0: the message is at 0 and the
        ''' ticket at 1.
        ''' </summary>
        Public Overloads Sub EndServiceRTINoPO(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef strTicket As String)
            ' EndInvoke waits for the reply if it has not arrived yet, and rethrows any SOAP fault
            ' or transport error from the request, so the assignments below run only when the call
            ' succeeded.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' These indexes must match the order in which the service returns its output
            ' parameters. Both values are strings, so a mismatch would silently swap message and
            ' ticket, because CType has nothing to reject.
            strMessage = CType(results(0),String)
            strTicket = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' With the wrapped literal binding, the request body is one element named after the
        ''' operation, with one child per parameter. The first string of the attribute is sent as
        ''' the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderPrint", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderPrint(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Runs the call on the calling thread. strMessage is also placed in the request,
            ' because ByRef parameters are serialized in both directions, so its incoming value
            ' reaches the service.
            Dim results() As Object = Me.Invoke("PurchaseOrderPrint", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName})
            ' When there is a return value, results(0) holds it and results(1) holds the first
            ' ByRef parameter. For a reply of {table, text}, strMessage becomes text and the table
            ' is returned.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without waiting. The ByRef message is taken ByVal here because
        ''' only its outgoing value is needed; its returned value comes back through
        ''' EndPurchaseOrderPrint.
        ''' </summary>
        Public Function BeginPurchaseOrderPrint(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs on completion, and asyncState is handed back in the IAsyncResult
            ' so the caller can match replies to requests. The operation name string must stay
            ' identical to the synchronous method's name, because parameter metadata is found
            ' through it.
            Return Me.BeginInvoke("PurchaseOrderPrint", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by BeginPurchaseOrderPrint on this same proxy and
        ''' unpacks the reply.
        ''' </summary>
        Public Function EndPurchaseOrderPrint(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The unpacking mirrors PurchaseOrderPrint. Changing one set of indexes without the
            ' other would give synchronous and asynchronous callers different values.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a supplier ticket. lngTicketHistoryID is in/out: the caller's value is sent, and
        ''' whatever ID the service returns replaces it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveSupplierTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSaveSupplierTicket(ByVal strAccessCode As String, ByRef lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngTicketCategoryID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The twelve arguments are listed in signature order, and the serializer relies on
            ' these positions to name each element. Adding a parameter means updating the
            ' signature, this array and the Begin array together.
            Dim results() As Object = Me.Invoke("TicketSaveSupplierTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngTicketCategoryID, lngSKUID, lngQuantity, strMessage, strModuleName, strPageName, strUserName})
            ' As a Sub there is no return slot, so results(0) is the first ByRef parameter, the
            ' ticket history ID, and results(1) is the message.
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of the supplier ticket save. Both in/out values go out ByVal and are
        ''' read back only through EndTicketSaveSupplierTicket.
        ''' </summary>
        Public Function BeginTicketSaveSupplierTicket(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngTicketCategoryID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSaveSupplierTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngTicketCategoryID, lngSKUID, lngQuantity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the ID and message from the finished call, using the same indexes as the
        ''' synchronous version.
        ''' </summary>
        Public Sub EndTicketSaveSupplierTicket(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketHistoryID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Saves a ticket that also carries severity, application, browser and release fields. Like
        ''' the other ticket saves, it returns the history ID and a message through ByRef
        ''' parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveWaveTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSaveWaveTicket(ByVal strAccessCode As String, ByRef lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngSeverityID As Long, ByVal lngTicketCategoryID As Long, ByVal lngApplicationID As Long, ByVal strAppVersion As String, ByVal lngWebBrowserID As Long, ByVal strWebBrowserVersion As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strRequestedRelease As Long, ByVal strActualRelease As Long)
            ' Seventeen arguments, in signature order. The two release values are declared Long
            ' despite their prefix, so they serialize as numeric elements, not text.
            Dim results() As Object = Me.Invoke("TicketSaveWaveTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngSeverityID, lngTicketCategoryID, lngApplicationID, strAppVersion, lngWebBrowserID, strWebBrowserVersion, strMessage, strModuleName, strPageName, strUserName, strRequestedRelease, strActualRelease})
            ' There is no return value, so the ID sits at index 0 and the message at index 1,
            ' matching their order in the parameter list.
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Must pass the same seventeen values in the same order as TicketSaveWaveTicket, because
        ''' the metadata looked up by operation name is applied to this array by position.
        ''' </summary>
        Public Function BeginTicketSaveWaveTicket(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngSeverityID As Long, ByVal lngTicketCategoryID As Long, ByVal lngApplicationID As Long, ByVal strAppVersion As String, ByVal lngWebBrowserID As Long, ByVal strWebBrowserVersion As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strRequestedRelease As Long, ByVal strActualRelease As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSaveWaveTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngSeverityID, lngTicketCategoryID, lngApplicationID, strAppVersion, lngWebBrowserID, strWebBrowserVersion, strMessage, strModuleName, strPageName, strUserName, strRequestedRelease, strActualRelease}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the wave ticket save, reading the ID before the message at the same indexes as
        ''' the synchronous path.
        ''' </summary>
        Public Sub EndTicketSaveWaveTicket(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketHistoryID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Saves an internal ticket together with SKU data, normal and collapsed dimensions, and
        ''' unit IDs. The effective and need-by dates travel as strings, so their format is whatever
        ''' the caller supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveInternalTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSaveInternalTicket(ByVal strAccessCode As String, ByRef lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngSupplierID As Long, ByVal lngSKUID As Long, ByVal lngChangeSKUID As Long, ByVal strStensil As String, ByVal strEffectiveDate As String, ByVal strPartNumber As String, ByVal strNeedByDate As String, ByVal lngQuantity As Long, ByVal strFootprint As String, ByVal strPartOrientation As String, ByVal lngSubCategoryID As Long, ByVal lngTicketCategoryID As Long, ByVal lngOptionalQuantity As Long, ByVal strSKUPartNumber As String, ByVal strSKUPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal dcLength As Decimal, ByVal dcWidth As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal intLengthUOMID As Integer, ByVal intWeightUOMID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Thirty-nine arguments in signature order; the Decimal dimensions serialize as XML
            ' decimals and the unit IDs as integers. A misplaced value would be written under
            ' another parameter's element name, or fail to serialize if the types differ.
            Dim results() As Object = Me.Invoke("TicketSaveInternalTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngSupplierID, lngSKUID, lngChangeSKUID, strStensil, strEffectiveDate, strPartNumber, strNeedByDate, lngQuantity, strFootprint, strPartOrientation, lngSubCategoryID, lngTicketCategoryID, lngOptionalQuantity, strSKUPartNumber, strSKUPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, dcLength, dcWidth, dcHeight, dcWeight, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, intLengthUOMID, intWeightUOMID, strMessage, strModuleName, strPageName, strUserName})
            ' Although thirty-nine values go out, only the two ByRef ones come back: the ID at
            ' index 0 and the message at index 1.
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the internal ticket save. Its argument list must stay identical to
        ''' the synchronous one, apart from the trailing callback and state.
        ''' </summary>
        Public Function BeginTicketSaveInternalTicket(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngSupplierID As Long, ByVal lngSKUID As Long, ByVal lngChangeSKUID As Long, ByVal strStensil As String, ByVal strEffectiveDate As String, ByVal strPartNumber As String, ByVal strNeedByDate As String, ByVal lngQuantity As Long, ByVal strFootprint As String, ByVal strPartOrientation As String, ByVal lngSubCategoryID As Long, ByVal lngTicketCategoryID As Long, ByVal lngOptionalQuantity As Long, ByVal strSKUPartNumber As String, ByVal strSKUPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal dcLength As Decimal, ByVal dcWidth As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal intLengthUOMID As Integer, ByVal intWeightUOMID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSaveInternalTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngSupplierID, lngSKUID, lngChangeSKUID, strStensil, strEffectiveDate, strPartNumber, strNeedByDate, lngQuantity, strFootprint, strPartOrientation, lngSubCategoryID, lngTicketCategoryID, lngOptionalQuantity, strSKUPartNumber, strSKUPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, dcLength, dcWidth, dcHeight, dcWeight, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, intLengthUOMID, intWeightUOMID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the ID and message from the completed internal ticket save, in the same order
        ''' as TicketSaveInternalTicket.
        ''' </summary>
        Public Sub EndTicketSaveInternalTicket(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketHistoryID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Uploads a file for a ticket. The byte array is marked base64Binary, so the whole file is
        ''' encoded as base64 text inside the SOAP body, which makes it about a third larger on the
        ''' wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSaveAttachment(ByVal strAccessCode As String, ByVal tickethistoryid As Long, ByVal strTicketType As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal attachment() As Byte, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The file bytes travel in a single request together with the ticket ID, ticket type,
            ' file name and storage path, so a large attachment makes the whole call large.
            Dim results() As Object = Me.Invoke("TicketSaveAttachment", New Object() {strAccessCode, tickethistoryid, strTicketType, attachment, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the only ByRef parameter and the method returns nothing, so the
            ' message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The XmlElement attribute is not repeated on this byte array, because the serializer
        ''' takes parameter metadata from TicketSaveAttachment through the operation name.
        ''' </summary>
        Public Function BeginTicketSaveAttachment(ByVal strAccessCode As String, ByVal tickethistoryid As Long, ByVal strTicketType As String, ByVal attachment() As Byte, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSaveAttachment", New Object() {strAccessCode, tickethistoryid, strTicketType, attachment, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single message slot from the finished upload.
        ''' </summary>
        Public Sub EndTicketSaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches the company profile as a DataTable. Only access code, message, module name and
        ''' user name are sent; unlike most operations here, there is no page name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyProfileDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyProfileDetail(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The DataTable is rebuilt from XML and arrives as results(0); results(1) carries the
            ' message.
            Dim results() As Object = Me.Invoke("CompanyProfileDetail", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the profile fetch. Complete it with EndCompanyProfileDetail on the
        ''' same proxy.
        ''' </summary>
        Public Function BeginCompanyProfileDetail(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyProfileDetail", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same unpacking as CompanyProfileDetail: table at index 0, message at index 1.
        ''' </summary>
        Public Function EndCompanyProfileDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves company details, including an image sent as base64 text. Coordinates go as strings
        ''' and country and state as integer IDs, and the Boolean result is returned exactly as the
        ''' service sends it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyProfileSaveCompanyDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyProfileSaveCompanyDetails(ByVal strAccessCode As String, ByVal intCompanyProfileID As Integer, ByVal strCompanyName As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal intCountryId As Integer, ByVal strPhoneNumber As String, ByVal strCity As String, ByVal intState As Integer, ByVal strZipCode As String, ByVal strXCoOrdinate As String, ByVal strYCoOrdinate As String, ByVal strCompanyWebSite As String, ByVal strSupplierNumber As String, ByVal strModuleName As String, ByVal strUserName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytCompanyImage() As Byte, ByRef strMessage As String) As Boolean
            ' Here strMessage is the last parameter, so it is the last element of the array, yet
            ' the reply still puts the Boolean first and the message second.
            Dim results() As Object = Me.Invoke("CompanyProfileSaveCompanyDetails", New Object() {strAccessCode, intCompanyProfileID, strCompanyName, strAddressLine1, strAddressLine2, intCountryId, strPhoneNumber, strCity, intState, strZipCode, strXCoOrdinate, strYCoOrdinate, strCompanyWebSite, strSupplierNumber, strModuleName, strUserName, bytCompanyImage, strMessage})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Must keep the eighteen values in the synchronous order, with the image bytes just before
        ''' the message.
        ''' </summary>
        Public Function BeginCompanyProfileSaveCompanyDetails(ByVal strAccessCode As String, ByVal intCompanyProfileID As Integer, ByVal strCompanyName As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal intCountryId As Integer, ByVal strPhoneNumber As String, ByVal strCity As String, ByVal intState As Integer, ByVal strZipCode As String, ByVal strXCoOrdinate As String, ByVal strYCoOrdinate As String, ByVal strCompanyWebSite As String, ByVal strSupplierNumber As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal bytCompanyImage() As Byte, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyProfileSaveCompanyDetails", New Object() {strAccessCode, intCompanyProfileID, strCompanyName, strAddressLine1, strAddressLine2, intCountryId, strPhoneNumber, strCity, intState, strZipCode, strXCoOrdinate, strYCoOrdinate, strCompanyWebSite, strSupplierNumber, strModuleName, strUserName, bytCompanyImage, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the message from index 1, then returns the Boolean from index 0.
        ''' </summary>
        Public Function EndCompanyProfileSaveCompanyDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Saves billing address fields for a profile ID. It has the same shape as the company save
        ''' but no name, web site, supplier number or image.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyProfileSaveBillingDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyProfileSaveBillingDetails(ByVal strAccessCode As String, ByVal intCompanyProfileID As Integer, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal intCountryId As Integer, ByVal strPhoneNumber As String, ByVal strCity As String, ByVal intState As Integer, ByVal strZipCode As String, ByVal strXCoOrdinate As String, ByVal strYCoOrdinate As String, ByVal strModuleName As String, ByVal strUserName As String, ByRef strMessage As String) As Boolean
            ' Fourteen values with the message last, following the signature exactly. The reply
            ' again holds the Boolean first and the message second.
            Dim results() As Object = Me.Invoke("CompanyProfileSaveBillingDetails", New Object() {strAccessCode, intCompanyProfileID, strAddressLine1, strAddressLine2, intCountryId, strPhoneNumber, strCity, intState, strZipCode, strXCoOrdinate, strYCoOrdinate, strModuleName, strUserName, strMessage})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the billing save. Keep its array in step with
        ''' CompanyProfileSaveBillingDetails.
        ''' </summary>
        Public Function BeginCompanyProfileSaveBillingDetails(ByVal strAccessCode As String, ByVal intCompanyProfileID As Integer, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal intCountryId As Integer, ByVal strPhoneNumber As String, ByVal strCity As String, ByVal intState As Integer, ByVal strZipCode As String, ByVal strXCoOrdinate As String, ByVal strYCoOrdinate As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyProfileSaveBillingDetails", New Object() {strAccessCode, intCompanyProfileID, strAddressLine1, strAddressLine2, intCountryId, strPhoneNumber, strCity, intState, strZipCode, strXCoOrdinate, strYCoOrdinate, strModuleName, strUserName, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boolean at index 0, message at index 1, as in the synchronous billing save.
        ''' </summary>
        Public Function EndCompanyProfileSaveBillingDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Queries RMA causes for a grid. The record bounds, status filter, filter text and sort
        ''' values are passed through unchanged for the service to apply, and the reply carries a
        ''' table, a total record count and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMACauseGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMACauseGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is ByRef, so its incoming value is also sent to the service
            ' alongside the query values.
            Dim results() As Object = Me.Invoke("RMACauseGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef outputs follow the return value: the count at index 1 and the message at
            ' index 2. For a reply of {table, 42, text}, the count becomes 42 and the table is
            ' returned.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the grid query. The ByRef count and message are sent by value
        ''' here.
        ''' </summary>
        Public Function BeginRMACauseGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RMACauseGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the count and message from indexes 1 and 2, and returns the table from index 0.
        ''' </summary>
        Public Function EndRMACauseGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one RMA cause by its Long ID as a DataTable, with the message returned through a
        ''' ByRef parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMACauseDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMACauseDetail(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' With literal binding, element names come from parameter names, so strUsername is
            ' sent with exactly this casing.
            Dim results() As Object = Me.Invoke("RMACauseDetail", New Object() {strAccessCode, lngRMACauseID, strMessage, strModuleName, strPageName, strUsername})
            ' Table at index 0 and message at index 1, as for the other queries with a single
            ' output.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the detail fetch. Complete it with EndRMACauseDetail.
        ''' </summary>
        Public Function BeginRMACauseDetail(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RMACauseDetail", New Object() {strAccessCode, lngRMACauseID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same indexes as the synchronous RMACauseDetail.
        ''' </summary>
        Public Function EndRMACauseDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves RMA cause text under the given ID. The only output is the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMACauseSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RMACauseSave(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByVal strRMACause As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' With no return value and one ByRef parameter, the reply array has a single element,
            ' read at index 0 below.
            Dim results() As Object = Me.Invoke("RMACauseSave", New Object() {strAccessCode, lngRMACauseID, strRMACause, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

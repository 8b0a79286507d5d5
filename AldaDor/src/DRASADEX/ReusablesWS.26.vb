' Client-side proxy that forwards inventory, shipment, SKU and labeling operations to a remote
' SOAP web service as document/literal wrapped requests. Each operation packs its arguments by
' position into an object array and passes it to the base class Invoke, or to BeginInvoke for the
' asynchronous form where one exists. The returned object array is then unpacked into the ByRef
' message and, for the list operations, into a DataTable and a record count. An asynchronous
' caller must pass the IAsyncResult from a Begin call to the matching End call to get the message
' back. Option Strict Off relaxes compile-time conversion checks, but every result here is still
' converted with an explicit CType.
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
        ''' The first attribute argument becomes the SOAPAction header the server uses to route the
        ''' request. Wrapped puts all parameters inside one element named after the operation.
        ''' Literal adds no SOAP-encoding type annotations, so the parameter names and order in the
        ''' signature must match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminFlagRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminFlagRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngFlagTypeID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Invoke finds the method named by this string on the class to read its SOAP metadata,
            ' then matches array elements to parameters by position. The array order must
            ' therefore mirror the signature exactly. strMessage is sent as well, because a ByRef
            ' parameter is serialized in both directions. A SOAP fault from the server is raised
            ' here as a SoapException, and strMessage is then left as it was.
            Dim results() As Object = Me.Invoke("AdminFlagRTI", New Object() {strAccessCode, strRTI, lngFlagTypeID, strMessage, strModuleName, strPageName, strUsername})
            ' The result array holds the return value first, then each ByRef parameter in
            ' signature order. A Sub with one ByRef parameter has only the message, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. strMessage is ByVal here
        ''' because nothing comes back until EndAdminFlagRTI. The callback fires when the response
        ''' arrives, and asyncState is available to it through the IAsyncResult.
        ''' </summary>
        Public Function BeginAdminFlagRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngFlagTypeID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminFlagRTI", New Object() {strAccessCode, strRTI, lngFlagTypeID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by BeginAdminFlagRTI. EndInvoke blocks if the call is
        ''' still running and rethrows any fault or transport error the call produced.
        ''' </summary>
        Public Sub EndAdminFlagRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke returns the same layout as Invoke, so the message is again at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same binding settings as the other operations, with a distinct SOAPAction so the server
        ''' tells this request apart from AdminFlagRTI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminRemoveFlagRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminRemoveFlagRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Six elements with no flag type, so strMessage moves to the third position. That
            ' position has to match the third parameter of AdminRemoveFlagRTI.
            Dim results() As Object = Me.Invoke("AdminRemoveFlagRTI", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The callback and asyncState are not part of the array; BeginInvoke keeps them to
        ''' complete the IAsyncResult.
        ''' </summary>
        Public Function BeginAdminRemoveFlagRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminRemoveFlagRTI", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this exactly once per Begin call, and only after or while waiting for completion.
        ''' The IAsyncResult carries the response.
        ''' </summary>
        Public Sub EndAdminRemoveFlagRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Unlike the flag operations, the location identifier comes before the RTI string here.
        ''' Swapping the two would fail to compile, because their types differ between Long and
        ''' String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminReceiveRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminReceiveRTI(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' lngLocationID travels as a 64-bit integer. Any Long value is accepted locally, and
            ' any range check is left to the server.
            Dim results() As Object = Me.Invoke("AdminReceiveRTI", New Object() {strAccessCode, lngLocationID, strRTI, strMessage, strModuleName, strPageName, strUsername})
            ' If the server sends an empty or nil message element, CType yields Nothing or an
            ' empty string rather than raising an error.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The argument order must stay identical to AdminReceiveRTI, because both resolve to the
        ''' same SOAP operation metadata.
        ''' </summary>
        Public Function BeginAdminReceiveRTI(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminReceiveRTI", New Object() {strAccessCode, lngLocationID, strRTI, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginAdminReceiveRTI call, overwriting the caller's strMessage variable with
        ''' the server's reply.
        ''' </summary>
        Public Sub EndAdminReceiveRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This is the only operation in the class whose identifier is a 32-bit Integer instead of
        ''' a Long. It also spells the user parameter strUserName. With Literal use, element names
        ''' come from parameter names and XML is case-sensitive, so renaming the parameter would
        ''' change the element sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketAuthorizeSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketAuthorizeSKU(ByVal strAccessCode As String, ByVal ticketid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' ticketid is boxed as Integer in the array. If it were changed to Long here but not
            ' in the signature, the element type would no longer match the declared parameter.
            Dim results() As Object = Me.Invoke("TicketAuthorizeSKU", New Object() {strAccessCode, ticketid, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous form mirrors the synchronous signature except that strMessage becomes
        ''' ByVal input only.
        ''' </summary>
        Public Function BeginTicketAuthorizeSKU(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketAuthorizeSKU", New Object() {strAccessCode, ticketid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply message is read from the array EndInvoke returns, just as in the synchronous
        ''' form.
        ''' </summary>
        Public Sub EndTicketAuthorizeSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' AdminChangeSKU and AdminGroupCommissionRTI share an identical parameter list. Only the
        ''' operation name and SOAPAction tell them apart, so copying one to make the other needs
        ''' both strings changed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminChangeSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminChangeSKU(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The method name string must match this Sub's name, or Invoke cannot find the SOAP
            ' metadata for the request.
            Dim results() As Object = Me.Invoke("AdminChangeSKU", New Object() {strAccessCode, strRTI, lngSKUID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns without waiting. The request is complete only when EndAdminChangeSKU is called
        ''' or the callback runs.
        ''' </summary>
        Public Function BeginAdminChangeSKU(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminChangeSKU", New Object() {strAccessCode, strRTI, lngSKUID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any server-side failure during the asynchronous call is rethrown here, not in
        ''' BeginAdminChangeSKU.
        ''' </summary>
        Public Sub EndAdminChangeSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends an RTI string and a SKU identifier under its own SOAPAction. The reply is only a
        ''' message string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminGroupCommissionRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminGroupCommissionRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Seven arguments in signature order, with lngSKUID boxed as Long.
            Dim results() As Object = Me.Invoke("AdminGroupCommissionRTI", New Object() {strAccessCode, strRTI, lngSKUID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The caller's strMessage value is sent but cannot be updated from here. Only
        ''' EndAdminGroupCommissionRTI writes back a reply.
        ''' </summary>
        Public Function BeginAdminGroupCommissionRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminGroupCommissionRTI", New Object() {strAccessCode, strRTI, lngSKUID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Assigns the reply to the caller's variable through ByRef, the only output this operation
        ''' has.
        ''' </summary>
        Public Sub EndAdminGroupCommissionRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Physical movement, planned shipments and filler returns take the same eleven parameters.
        ''' Quantity and date go as plain strings with no parsing or validation on this side, so
        ''' their format is whatever the caller supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminPhysicalMovement", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminPhysicalMovement(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage sits at index 7 of the outgoing array but returns at index 0, because the
            ' response array holds only return values and ByRef parameters.
            Dim results() As Object = Me.Invoke("AdminPhysicalMovement", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A caller that starts many movements this way must keep each IAsyncResult, so that each
        ''' reply can be matched to its request.
        ''' </summary>
        Public Function BeginAdminPhysicalMovement(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminPhysicalMovement", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gets the reply for one movement request and puts it into the caller's variable.
        ''' </summary>
        Public Sub EndAdminPhysicalMovement(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Signature identical to AdminPhysicalMovement; the two requests differ only by operation
        ''' name and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminPlannedShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminPlannedShipments(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' From and to locations are strings here, unlike the Long location identifiers used by
            ' the receive and ship operations.
            Dim results() As Object = Me.Invoke("AdminPlannedShipments", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of planned shipments; the completion callback receives the same IAsyncResult
        ''' this returns.
        ''' </summary>
        Public Function BeginAdminPlannedShipments(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminPlannedShipments", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the planned-shipment reply arrives if it has not yet, then unpacks the
        ''' message.
        ''' </summary>
        Public Sub EndAdminPlannedShipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Third operation with the movement-style parameter list. Date and quantity strings are
        ''' passed through unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminFillerReturns", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminFillerReturns(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Eleven elements in the exact order of the AdminFillerReturns parameters.
            Dim results() As Object = Me.Invoke("AdminFillerReturns", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the filler-return request in the background; no result is available until
        ''' EndAdminFillerReturns.
        ''' </summary>
        Public Function BeginAdminFillerReturns(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminFillerReturns", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply message is the only output.
        ''' </summary>
        Public Sub EndAdminFillerReturns(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends part number, description, SKU and substitute SKU as strings. Empty strings are
        ''' serialized as empty elements, and the server decides how to treat them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminComplianceMaterialImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminComplianceMaterialImport(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal strSKU As String, ByVal strSubstituteSKU As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is the sixth element, matching its place after strSubstituteSKU in the
            ' signature.
            Dim results() As Object = Me.Invoke("AdminComplianceMaterialImport", New Object() {strAccessCode, strPartNumber, strPartDescription, strSKU, strSubstituteSKU, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same argument order as the synchronous call, followed by the callback and state.
        ''' </summary>
        Public Function BeginAdminComplianceMaterialImport(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strPartDescription As String, ByVal strSKU As String, ByVal strSubstituteSKU As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminComplianceMaterialImport", New Object() {strAccessCode, strPartNumber, strPartDescription, strSKU, strSubstituteSKU, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message comes back at index 0 even though it was sent sixth.
        ''' </summary>
        Public Sub EndAdminComplianceMaterialImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Carries the longest argument list in the class: sixteen parameters, mixing Integer and
        ''' String values. Reordering or inserting a parameter shifts every later position, and the
        ''' array built on the next line must be changed in step.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminImportSKURelationships", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminImportSKURelationships(ByVal strAccessCode As String, ByVal intID As Integer, ByVal strNotes As String, ByVal strStatus As String, ByVal strQueue As String, ByVal intDaysInQueue As Integer, ByVal strLocation As String, ByVal strSupplier As String, ByVal strSKU As String, ByVal strPartNumber As String, ByVal intQuantityPerSKU As Integer, ByVal strLastDemand As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Example: strMessage is the thirteenth element (index 12) on the way out. The
            ' response has only one ByRef parameter, so it comes back at index 0, as the next line
            ' reads.
            Dim results() As Object = Me.Invoke("AdminImportSKURelationships", New Object() {strAccessCode, intID, strNotes, strStatus, strQueue, intDaysInQueue, strLocation, strSupplier, strSKU, strPartNumber, intQuantityPerSKU, strLastDemand, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous form passes all sixteen values plus callback and state; keep the order
        ''' in step with the synchronous form.
        ''' </summary>
        Public Function BeginAdminImportSKURelationships(ByVal strAccessCode As String, ByVal intID As Integer, ByVal strNotes As String, ByVal strStatus As String, ByVal strQueue As String, ByVal intDaysInQueue As Integer, ByVal strLocation As String, ByVal strSupplier As String, ByVal strSKU As String, ByVal strPartNumber As String, ByVal intQuantityPerSKU As Integer, ByVal strLastDemand As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminImportSKURelationships", New Object() {strAccessCode, intID, strNotes, strStatus, strQueue, intDaysInQueue, strLocation, strSupplier, strSKU, strPartNumber, intQuantityPerSKU, strLastDemand, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from the completed asynchronous call.
        ''' </summary>
        Public Sub EndAdminImportSKURelationships(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' ShipmentID and SKUID are 32-bit Integers here, while other SKU operations use Long.
        ''' Values above Int32.MaxValue cannot be passed through this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateMasterLabel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreateMasterLabel(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Boxed Integers keep their type, so the serializer writes them as int elements.
            Dim results() As Object = Me.Invoke("CreateMasterLabel", New Object() {strAccessCode, ShipmentID, SKUID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns immediately; the label request completes later.
        ''' </summary>
        Public Function BeginCreateMasterLabel(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CreateMasterLabel", New Object() {strAccessCode, ShipmentID, SKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error raised during the asynchronous request before the message is
        ''' assigned.
        ''' </summary>
        Public Sub EndCreateMasterLabel(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged list query: the start and end record numbers, filter string, and sort column and
        ''' direction go to the server unchanged, with no check here that start is at most end. The
        ''' server returns one page as a DataTable together with the total record count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelShipmentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelShipmentList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intMasterLabelID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is ByRef, so it is sent as input too even though only the returned
            ' value matters to the caller.
            Dim results() As Object = Me.Invoke("MasterLabelShipmentList", New Object() {strAccessCode, intStartRec, intEndRec, intMasterLabelID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' For a Function, index 0 is the return value and the ByRef parameters follow in
            ' order. For example, a response of {table, 57, "OK"} gives intTotalRecCount = 57.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is the second ByRef parameter, so it is at index 2.
            strMessage = CType(results(2),String)
            ' Returns the deserialized page. A nil result gives Nothing, which the caller must
            ' handle.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both ByRef values become ByVal inputs here; the count and message come back only through
        ''' EndMasterLabelShipmentList.
        ''' </summary>
        Public Function BeginMasterLabelShipmentList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intMasterLabelID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MasterLabelShipmentList", New Object() {strAccessCode, intStartRec, intEndRec, intMasterLabelID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three-element layout as the synchronous form: table, count, message.
        ''' </summary>
        Public Function EndMasterLabelShipmentList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A missing count converts from Nothing to 0 under CType, so a zero total cannot be
            ' told apart from an absent one.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no filter or paging. The response holds a DataTable and the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardSKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardSKUList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five elements, with strMessage second, matching the signature.
            Dim results() As Object = Me.Invoke("DashboardSKUList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the only ByRef parameter of a Function, so it follows the return
            ' value at index 1 rather than 0.
            strMessage = CType(results(1),String)
            ' The DataTable return value always occupies index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous form mirrors the synchronous signature, with strMessage passed by
        ''' value.
        ''' </summary>
        Public Function BeginDashboardSKUList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardSKUList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table and assigns the message from the same indexes as the synchronous form.
        ''' </summary>
        Public Function EndDashboardSKUList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Ships by numeric identifiers for the destination, SKU, quantity, source location and
        ''' device, all as Long, plus the RTI string. It is called synchronously and returns only
        ''' the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipRTITransactionOnly", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipRTITransactionOnly(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Eleven arguments in signature order, with strMessage at index 7.
            Dim results() As Object = Me.Invoke("ShipRTITransactionOnly", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' As with the other Sub operations, the reply message is the sole entry at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

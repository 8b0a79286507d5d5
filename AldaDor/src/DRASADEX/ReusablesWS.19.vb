' Client-side calls to a SOAP web service. Each remote operation gets a blocking method plus a
' Begin/End pair for the asynchronous pattern, and all of them go through the Invoke, BeginInvoke
' and EndInvoke members inherited from SoapHttpClientProtocol. A call packs its arguments into an
' object array in signature order, and the base class serializes them into a wrapped
' document-literal request. The reply comes back as an object array holding the return value
' first, if there is one, and then every ByRef value in declaration order. ByRef message, count
' and audit-model arguments travel both ways: they are sent with the request and then overwritten
' with the server's values. A Begin call's outputs can only be read by passing its IAsyncResult to
' the matching End method.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The action URI, namespaces, literal use and wrapped style fix the wire format. The
        ''' request element is named after the operation, and each parameter becomes a child element
        ''' named after that parameter, so renaming a parameter changes the XML the server receives.
        ''' The Begin and End methods carry no attribute because BeginInvoke finds this method's
        ''' metadata by the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUserSecurityGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteUserSecurityGroup(ByVal strAccessCode As String, ByVal inUserSecurityGroupID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' Invoke blocks until the reply arrives. The array must list the arguments in
            ' signature order, because the base class pairs values with parameters by position.
            ' strMessage is included even though it is an output, since a ByRef parameter is
            ' serialized as an in-out element. A SOAP fault or transport failure surfaces here as
            ' an exception, and strMessage is then left as the caller passed it.
            Dim results() As Object = Me.Invoke("DeleteUserSecurityGroup", New Object() {strAccessCode, inUserSecurityGroupID, strUserName, strMessage, strModuleName})
            ' A Sub has no return value, so slot 0 of the reply holds the first and only ByRef
            ' parameter. The caller's strMessage is replaced by the server's text.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteUserSecurityGroup(ByVal strAccessCode As String, ByVal inUserSecurityGroupID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request without waiting. strMessage is ByVal here because its
            ' returned value can only be read through EndDeleteUserSecurityGroup. The callback
            ' runs when the reply arrives, and asyncState is handed back through the IAsyncResult.
            Return Me.BeginInvoke("DeleteUserSecurityGroup", New Object() {strAccessCode, inUserSecurityGroupID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteUserSecurityGroup(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke waits if the request has not finished yet and rethrows any fault raised
            ' during the call. asyncResult must be the value returned by
            ' BeginDeleteUserSecurityGroup.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot as the synchronous version, because the operation returns nothing but the
            ' message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same wire settings as the other operations. This one has a return value, which moves
        ''' every ByRef output one slot later in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentEmailNotificationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentEmailNotificationList(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The user name comes last here, after the module name, unlike
            ' DeleteUserSecurityGroup. Each array follows its own method's signature, not a
            ' pattern shared across operations.
            Dim results() As Object = Me.Invoke("ShipmentEmailNotificationList", New Object() {strAccessCode, intShipmentID, strMessage, strModuleName, strUserName})
            ' The DataTable return value takes slot 0, so strMessage is in slot 1. Reading slot 0
            ' here would try to convert the table to a String.
            strMessage = CType(results(1),String)
            ' If slot 0 is Nothing, CType passes it through, so callers may receive a null table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentEmailNotificationList(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order matches the synchronous array exactly; the message sent here is only
            ' the request's initial value.
            Return Me.BeginInvoke("ShipmentEmailNotificationList", New Object() {strAccessCode, intShipmentID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentEmailNotificationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Must receive the IAsyncResult from BeginShipmentEmailNotificationList; it waits here
            ' if the reply is still pending.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slots mirror the synchronous method: the table is in 0 and the message in 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Eleven arguments are wrapped under one request element. The Long IDs and the quantity
        ''' serialize as 64-bit integer elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelationshipSave(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal strPartNumber As String, ByVal lngQuantity As Long, ByVal lngSupplierID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The array position, not the variable name, decides which element a value is written
            ' to. Swapping two Long entries, such as the location ID and the SKU ID, would send
            ' each under the other's element without any compile error.
            Dim results() As Object = Me.Invoke("SKURelationshipSave", New Object() {strAccessCode, lngSKURelationshipID, lngLocationID, lngSKUID, strPartNumber, lngQuantity, lngSupplierID, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub whose only ByRef output is the message, so the message is read from slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelationshipSave(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal strPartNumber As String, ByVal lngQuantity As Long, ByVal lngSupplierID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same eleven values in the same order without blocking; the results are
            ' collected by EndSKURelationshipSave.
            Return Me.BeginInvoke("SKURelationshipSave", New Object() {strAccessCode, lngSKURelationshipID, lngLocationID, lngSKUID, strPartNumber, lngQuantity, lngSupplierID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelationshipSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the reply if it has not arrived yet, and rethrows any SOAP fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the synchronous call, the message is the only value returned.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The delete operation takes only the relationship ID plus the common access, message,
        ''' module, page and user arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelationshipDelete(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The order is access code, ID, message, module, page and then user, matching the
            ' signature.
            Dim results() As Object = Me.Invoke("SKURelationshipDelete", New Object() {strAccessCode, lngSKURelationshipID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 holds the server's message, because the Sub returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelationshipDelete(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as the blocking call.
            Return Me.BeginInvoke("SKURelationshipDelete", New Object() {strAccessCode, lngSKURelationshipID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelationshipDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The IAsyncResult must come from BeginSKURelationshipDelete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message comes back in slot 0, as in the synchronous version.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A reason ID and free-text notes are sent along with the relationship ID; strNotes is
        ''' sent as a plain string element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipReasonSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelationshipReasonSave(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal lngReasonID As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage comes fifth, after the notes, so the message element follows the reason
            ' data in the request.
            Dim results() As Object = Me.Invoke("SKURelationshipReasonSave", New Object() {strAccessCode, lngSKURelationshipID, lngReasonID, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' The message is the single ByRef output, so it is in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelationshipReasonSave(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal lngReasonID As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the same eight values in signature order.
            Return Me.BeginInvoke("SKURelationshipReasonSave", New Object() {strAccessCode, lngSKURelationshipID, lngReasonID, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelationshipReasonSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the reply arrives if it is still pending.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot as the blocking call.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable plus two ByRef values, the total record count and the message, both
        ''' of which are sent and returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDemandGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUDemandGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal lngSKURelationshipID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent with whatever value the caller holds, even though only the
            ' returned value is kept afterwards.
            Dim results() As Object = Me.Invoke("SKUDemandGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, lngSKURelationshipID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With the table in slot 0, the ByRef values follow in declaration order: the count in
            ' slot 1 and the message in slot 2. For example, a reply of {table, 250, text} sets
            ' intTotalRecCount to 250. A Nothing in slot 1 converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is slot 2, after the count, because intTotalRecCount is declared before
            ' strMessage.
            strMessage = CType(results(2),String)
            ' The table is read last; both ByRef values are already updated by the time it is
            ' returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUDemandGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal lngSKURelationshipID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The count and the message are ByVal here, so they serve only as request values; the
            ' returned ones come from EndSKUDemandGridView.
            Return Me.BeginInvoke("SKUDemandGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, lngSKURelationshipID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUDemandGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The IAsyncResult must come from BeginSKUDemandGridView, otherwise the slot layout
            ' below would not apply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the synchronous call: count in 1, message in 2, table in 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The user name comes before the page name here, the reverse of the SKURelationship
        ''' operations. bolReverse is serialized as a boolean element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelatedSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelatedSave(ByVal strAccessCode As String, ByVal lngSKURelatedID As Long, ByVal lngRelatedSKUID As Long, ByVal lngSKUID As Long, ByVal bolReverse As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' The array matches this signature's order, including the user-before-page ordering.
            Dim results() As Object = Me.Invoke("SKURelatedSave", New Object() {strAccessCode, lngSKURelatedID, lngRelatedSKUID, lngSKUID, bolReverse, strMessage, strModuleName, strUsername, strPageName})
            ' The message is the only ByRef output, so it is in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelatedSave(ByVal strAccessCode As String, ByVal lngSKURelatedID As Long, ByVal lngRelatedSKUID As Long, ByVal lngSKUID As Long, ByVal bolReverse As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same nine values in the same order, sent without waiting.
            Return Me.BeginInvoke("SKURelatedSave", New Object() {strAccessCode, lngSKURelatedID, lngRelatedSKUID, lngSKUID, bolReverse, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelatedSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for completion and rethrows any fault from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads slot 0, as in the blocking call.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This variant drops the access code, message, module, page and user strings; a single
        ''' audit model travels in both directions instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelatedSave_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelatedSave_WithLog(ByVal lngSKURelatedID As Long, ByVal lngRelatedSKUID As Long, ByVal lngSKUID As Long, ByVal bolReverse As Boolean, ByRef objSystemAuditModel As SystemAuditModel)
            ' The audit model is XML-serialized into the request, and the reply carries it back as
            ' a new object built from the XML.
            Dim results() As Object = Me.Invoke("SKURelatedSave_WithLog", New Object() {lngSKURelatedID, lngRelatedSKUID, lngSKUID, bolReverse, objSystemAuditModel})
            ' The caller's reference is replaced, so any other variable still pointing to the
            ' original model does not see the server's values.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelatedSave_WithLog(ByVal lngSKURelatedID As Long, ByVal lngRelatedSKUID As Long, ByVal lngSKUID As Long, ByVal bolReverse As Boolean, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the audit model ByVal; the updated copy is only available from
            ' EndSKURelatedSave_WithLog.
            Return Me.BeginInvoke("SKURelatedSave_WithLog", New Object() {lngSKURelatedID, lngRelatedSKUID, lngSKUID, bolReverse, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelatedSave_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            ' The IAsyncResult must come from BeginSKURelatedSave_WithLog.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0, because the Sub returns nothing but the audit model.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Uses the same user-before-page order as SKURelatedSave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelatedDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelatedDelete(ByVal strAccessCode As String, ByVal lngSKURelatedID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' The ID follows the access code, and the common strings follow in signature order.
            Dim results() As Object = Me.Invoke("SKURelatedDelete", New Object() {strAccessCode, lngSKURelatedID, strMessage, strModuleName, strUsername, strPageName})
            ' The message is the only ByRef output, so it is in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelatedDelete(ByVal strAccessCode As String, ByVal lngSKURelatedID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the same six values.
            Return Me.BeginInvoke("SKURelatedDelete", New Object() {strAccessCode, lngSKURelatedID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelatedDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the reply arrives if it has not already.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot as the synchronous version.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Audit-model variant of SKURelatedDelete: only the ID and the model are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelatedDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelatedDelete_WithLog(ByVal lngSKURelatedID As Long, ByRef objSystemAuditModel As SystemAuditModel)
            ' The two-element array follows the signature: the ID first, then the model.
            Dim results() As Object = Me.Invoke("SKURelatedDelete_WithLog", New Object() {lngSKURelatedID, objSystemAuditModel})
            ' The returned model replaces the caller's reference.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelatedDelete_WithLog(ByVal lngSKURelatedID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Passes the model ByVal; the updated copy comes back through the End call.
            Return Me.BeginInvoke("SKURelatedDelete_WithLog", New Object() {lngSKURelatedID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelatedDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            ' The IAsyncResult must come from BeginSKURelatedDelete_WithLog.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The model is in slot 0, as in the blocking call.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable for one contract revenue ID, plus the message output.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUContractLocationDetail(ByVal strAccessCode As String, ByVal lngContractRevenueID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The order is access code, ID, message, module, page and then user.
            Dim results() As Object = Me.Invoke("SKUContractLocationDetail", New Object() {strAccessCode, lngContractRevenueID, strMessage, strModuleName, strPageName, strUserName})
            ' The table holds slot 0, so the message moves to slot 1.
            strMessage = CType(results(1),String)
            ' If slot 0 is Nothing, the result is a null table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUContractLocationDetail(ByVal strAccessCode As String, ByVal lngContractRevenueID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values in the same order, sent without blocking.
            Return Me.BeginInvoke("SKUContractLocationDetail", New Object() {strAccessCode, lngContractRevenueID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUContractLocationDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for completion and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slots as the blocking call: message in 1, table in 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Audit-model version of SKUContractLocationDetail, returning a table as well as the
        ''' updated model.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationDetail_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUContractLocationDetail_WithLog(ByVal lngContractRevenueID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Only the revenue ID and the audit model are sent.
            Dim results() As Object = Me.Invoke("SKUContractLocationDetail_WithLog", New Object() {lngContractRevenueID, objSystemAuditModel})
            ' Because a table is returned, the model is in slot 1, not slot 0 as in the Sub-based
            ' _WithLog calls.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The table is read from slot 0 after the model has already been replaced.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUContractLocationDetail_WithLog(ByVal lngContractRevenueID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the model ByVal; the table and the returned model are read by the End method.
            Return Me.BeginInvoke("SKUContractLocationDetail_WithLog", New Object() {lngContractRevenueID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUContractLocationDetail_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The IAsyncResult must come from BeginSKUContractLocationDetail_WithLog.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The model is in slot 1, matching the synchronous layout.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The table is in slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a whole DataSet rather than a DataTable, filtered by owner and sub-owner IDs,
        ''' with a total row count and a message as ByRef outputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsByOwnerReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsByOwnerReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' intTotalRows comes after filterDynamic and before strMessage, and that order sets
            ' the reply slots below.
            Dim results() As Object = Me.Invoke("SKUsByOwnerReport", New Object() {strAccessCode, intStartRec, intEndRec, lngOwnerID, lngSubOwnerID, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' With the DataSet in slot 0, intTotalRows is in slot 1; a Nothing there converts to
            ' 0.
            intTotalRows = CType(results(1),Integer)
            ' The message is in slot 2, following intTotalRows in declaration order.
            strMessage = CType(results(2),String)
            ' Returns the DataSet; a Nothing in slot 0 passes through the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUsByOwnerReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The count and the message are ByVal here and only seed the request.
            Return Me.BeginInvoke("SKUsByOwnerReport", New Object() {strAccessCode, intStartRec, intEndRec, lngOwnerID, lngSubOwnerID, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUsByOwnerReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataSet
            ' The IAsyncResult must come from BeginSKUsByOwnerReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: rows in 1, message in 2, DataSet in 0.
            intTotalRows = CType(results(1),Integer)
            ' The message is read from slot 2.
            strMessage = CType(results(2),String)
            ' Returns the DataSet from slot 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Like SKUsByOwnerReport but keyed by a single loop ID; it also returns a DataSet with a
        ''' count and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopAnalysisByLocationStatusReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopAnalysisByLocationStatusReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLoopID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Twelve values are sent in signature order, with intTotalRecCount eighth and
            ' strMessage ninth.
            Dim results() As Object = Me.Invoke("LoopAnalysisByLocationStatusReport", New Object() {strAccessCode, intStartRec, intEndRec, lngLoopID, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is in slot 1, right after the DataSet.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is in slot 2.
            strMessage = CType(results(2),String)
            ' Returns the DataSet once both ByRef values are set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginLoopAnalysisByLocationStatusReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLoopID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same twelve values, with the count and the message sent ByVal.
            Return Me.BeginInvoke("LoopAnalysisByLocationStatusReport", New Object() {strAccessCode, intStartRec, intEndRec, lngLoopID, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLoopAnalysisByLocationStatusReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            ' Waits for the reply; the IAsyncResult must come from
            ' BeginLoopAnalysisByLocationStatusReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot layout matches the synchronous method: the count in 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message in 2.
            strMessage = CType(results(2),String)
            ' The DataSet in 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace

' Calls a remote SOAP web service from the client side. Each operation has a blocking method that
' sends its arguments through Invoke and copies the reply back, and a Begin/End pair that does the
' same asynchronously. All three forms name the operation by the same string, which the
' SoapHttpClientProtocol base uses to find the blocking method's SOAP attributes, so Begin and End
' rely on that method's metadata. Every reply arrives as an object array holding the return value
' first, if there is one, then each ByRef argument in declared order. An End call needs the
' IAsyncResult from its own Begin call.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelationshipDelete(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The array must follow the declared parameter order exactly, because the base class
            ' pairs each entry with the parameter at the same position when it writes the request
            ' elements. strMessage is sent as well, since a ByRef parameter travels both ways. The
            ' string must match this method's name, or the action and namespaces in the attribute
            ' above are not found.
            Dim results() As Object = Me.Invoke("SKURelationshipDelete", New Object() {strAccessCode, lngSKURelationshipID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, slot 0 of the reply holds the only ByRef parameter, so the
            ' server's message replaces whatever the caller passed in.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelationshipDelete(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin has no SOAP attribute of its own; passing the blocking method's name makes the
            ' base class reuse that method's action and namespaces. strMessage is ByVal here
            ' because this returns before any reply exists, so its value is only sent and the
            ' reply's message comes back through EndSKURelationshipDelete.
            Return Me.BeginInvoke("SKURelationshipDelete", New Object() {strAccessCode, lngSKURelationshipID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelationshipDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke waits for the reply if it has not yet arrived and rethrows any fault or
            ' transport error from the call, so failures surface here rather than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout matches the blocking call: there is one ByRef output and no return
            ' value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipReasonSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelationshipReasonSave(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal lngReasonID As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage sits fifth, between strNotes and strModuleName, matching the signature.
            ' Moving it would shift every later value onto the wrong request element.
            Dim results() As Object = Me.Invoke("SKURelationshipReasonSave", New Object() {strAccessCode, lngSKURelationshipID, lngReasonID, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' As in the delete call, the only reply slot is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelationshipReasonSave(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal lngReasonID As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This mirrors the blocking signature with strMessage made ByVal. Reordering these
            ' entries would send values under the wrong element names.
            Return Me.BeginInvoke("SKURelationshipReasonSave", New Object() {strAccessCode, lngSKURelationshipID, lngReasonID, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelationshipReasonSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' asyncResult must be the one returned by BeginSKURelationshipReasonSave, so that the
            ' reply read here has the one-slot layout cast below.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is copied back from slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDemandGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUDemandGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal lngSKURelationshipID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are ByRef, so their current values go out with the
            ' paging, filter and sort arguments and are then overwritten from the reply.
            Dim results() As Object = Me.Invoke("SKUDemandGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, lngSKURelationshipID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply lists the DataTable first, then the ByRef parameters in declaration order.
            ' intTotalRecCount is declared before strMessage, so it is at index 1, and CType
            ' unboxes the Integer.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage follows at index 2. For example, a reply of {table, 120, "OK"} sets
            ' intTotalRecCount to 120 and strMessage to "OK".
            strMessage = CType(results(2),String)
            ' The table was read from the response XML. CType throws an InvalidCastException if
            ' slot 0 holds a different type.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUDemandGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal lngSKURelationshipID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The thirteen arguments keep the blocking call's order. The two outputs go out as
            ' plain values and come back through EndSKUDemandGridView.
            Return Me.BeginInvoke("SKUDemandGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, lngSKURelationshipID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUDemandGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' This blocks until the reply for this Begin call is in, then yields the same
            ' three-slot array as the synchronous path.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the total count, index 2 the message and index 0 the table, exactly as in
            ' SKUDemandGridView.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelatedSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelatedSave(ByVal strAccessCode As String, ByVal lngSKURelatedID As Long, ByVal lngRelatedSKUID As Long, ByVal lngSKUID As Long, ByVal bolReverse As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' Unlike most calls here, this signature declares strUsername before strPageName, and
            ' the array keeps that order. Copying the order from a neighbouring method would send
            ' the user name as the page name and the page name as the user name.
            Dim results() As Object = Me.Invoke("SKURelatedSave", New Object() {strAccessCode, lngSKURelatedID, lngRelatedSKUID, lngSKUID, bolReverse, strMessage, strModuleName, strUsername, strPageName})
            ' The only ByRef output, strMessage, arrives in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelatedSave(ByVal strAccessCode As String, ByVal lngSKURelatedID As Long, ByVal lngRelatedSKUID As Long, ByVal lngSKUID As Long, ByVal bolReverse As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This keeps the strUsername-before-strPageName order of SKURelatedSave, so both forms
            ' put the same values in the same request elements.
            Return Me.BeginInvoke("SKURelatedSave", New Object() {strAccessCode, lngSKURelatedID, lngRelatedSKUID, lngSKUID, bolReverse, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelatedSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' There is no return value, so slot 0 carries strMessage back.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelatedSave_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelatedSave_WithLog(ByVal lngSKURelatedID As Long, ByVal lngRelatedSKUID As Long, ByVal lngSKUID As Long, ByVal bolReverse As Boolean, ByRef objSystemAuditModel As SystemAuditModel)
            ' The _WithLog form drops the access code and the separate message, module, page and
            ' user strings. It sends a SystemAuditModel instead, which is serialized out and read
            ' back as a whole.
            Dim results() As Object = Me.Invoke("SKURelatedSave_WithLog", New Object() {lngSKURelatedID, lngRelatedSKUID, lngSKUID, bolReverse, objSystemAuditModel})
            ' The caller's variable is reassigned to the model read from slot 0 of the reply.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelatedSave_WithLog(ByVal lngSKURelatedID As Long, ByVal lngRelatedSKUID As Long, ByVal lngSKUID As Long, ByVal bolReverse As Boolean, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' objSystemAuditModel is ByVal, so its contents are only sent. The returned model is
            ' obtained from EndSKURelatedSave_WithLog.
            Return Me.BeginInvoke("SKURelatedSave_WithLog", New Object() {lngSKURelatedID, lngRelatedSKUID, lngSKUID, bolReverse, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelatedSave_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The caller's model is reassigned from slot 0, the same as in the blocking form.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelatedDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelatedDelete(ByVal strAccessCode As String, ByVal lngSKURelatedID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' Like SKURelatedSave, this delete declares strUsername before strPageName, and the
            ' array follows that order.
            Dim results() As Object = Me.Invoke("SKURelatedDelete", New Object() {strAccessCode, lngSKURelatedID, strMessage, strModuleName, strUsername, strPageName})
            ' The message comes back in slot 0 because the Sub has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelatedDelete(ByVal strAccessCode As String, ByVal lngSKURelatedID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This uses the same argument order as SKURelatedDelete, with strMessage only sent.
            Return Me.BeginInvoke("SKURelatedDelete", New Object() {strAccessCode, lngSKURelatedID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelatedDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message comes from slot 0 of the finished call.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelatedDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelatedDelete_WithLog(ByVal lngSKURelatedID As Long, ByRef objSystemAuditModel As SystemAuditModel)
            ' Only the related-record ID and the audit model go out; the model also carries the
            ' reply's context back.
            Dim results() As Object = Me.Invoke("SKURelatedDelete_WithLog", New Object() {lngSKURelatedID, objSystemAuditModel})
            ' The model is at slot 0 because this Sub returns nothing else.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelatedDelete_WithLog(ByVal lngSKURelatedID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The model passed here is sent but not updated; EndSKURelatedDelete_WithLog supplies
            ' the returned one.
            Return Me.BeginInvoke("SKURelatedDelete_WithLog", New Object() {lngSKURelatedID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelatedDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The caller's model is reassigned from slot 0.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUContractLocationDetail(ByVal strAccessCode As String, ByVal lngContractRevenueID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This returns a DataTable, so the reply has two slots: the table, then strMessage.
            Dim results() As Object = Me.Invoke("SKUContractLocationDetail", New Object() {strAccessCode, lngContractRevenueID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1, not 0, because the return value takes slot 0. Compare the
            ' Sub-based calls above, where the message sits at 0.
            strMessage = CType(results(1),String)
            ' The table from slot 0 is returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUContractLocationDetail(ByVal strAccessCode As String, ByVal lngContractRevenueID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same six arguments as SKUContractLocationDetail are sent, with strMessage as a
            ' plain value.
            Return Me.BeginInvoke("SKUContractLocationDetail", New Object() {strAccessCode, lngContractRevenueID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUContractLocationDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 again, because the table occupies index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationDetail_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUContractLocationDetail_WithLog(ByVal lngContractRevenueID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Only the ID and the audit model are sent, in signature order.
            Dim results() As Object = Me.Invoke("SKUContractLocationDetail_WithLog", New Object() {lngContractRevenueID, objSystemAuditModel})
            ' The audit model is at index 1 here because the DataTable return occupies index 0. In
            ' SKURelatedSave_WithLog, which returns nothing, it sits at 0.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The table from slot 0 is returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUContractLocationDetail_WithLog(ByVal lngContractRevenueID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Unlike the blocking form, the model is ByVal, so
            ' EndSKUContractLocationDetail_WithLog must be called to receive the returned model.
            Return Me.BeginInvoke("SKUContractLocationDetail_WithLog", New Object() {lngContractRevenueID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUContractLocationDetail_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The model comes from slot 1 and the table from slot 0, as in the blocking call.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsByOwnerReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsByOwnerReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' This returns a DataSet, which can hold several tables. The paging bounds, owner and
            ' sub-owner IDs, sort and filter go out together with the two in/out values.
            Dim results() As Object = Me.Invoke("SKUsByOwnerReport", New Object() {strAccessCode, intStartRec, intEndRec, lngOwnerID, lngSubOwnerID, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRows precedes strMessage in the signature, so it comes back in slot 1.
            intTotalRows = CType(results(1),Integer)
            ' The message is in slot 2.
            strMessage = CType(results(2),String)
            ' The cast is to DataSet, so a DataTable in slot 0 would fail to convert.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUsByOwnerReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order matches SKUsByOwnerReport; intTotalRows and strMessage are only sent here.
            Return Me.BeginInvoke("SKUsByOwnerReport", New Object() {strAccessCode, intStartRec, intEndRec, lngOwnerID, lngSubOwnerID, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUsByOwnerReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count and message come from slots 1 and 2 of the completed call.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopAnalysisByLocationStatusReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopAnalysisByLocationStatusReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLoopID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' This has the same shape as SKUsByOwnerReport, with a single loop ID in place of the
            ' owner pair and the count named intTotalRecCount.
            Dim results() As Object = Me.Invoke("LoopAnalysisByLocationStatusReport", New Object() {strAccessCode, intStartRec, intEndRec, lngLoopID, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is in slot 1, just after the DataSet.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is in slot 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginLoopAnalysisByLocationStatusReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLoopID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The twelve arguments follow the blocking signature, with the two outputs sent by
            ' value.
            Return Me.BeginInvoke("LoopAnalysisByLocationStatusReport", New Object() {strAccessCode, intStartRec, intEndRec, lngLoopID, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLoopAnalysisByLocationStatusReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same three-slot layout applies: DataSet, count, then message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopAnalysisByProgressionReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopAnalysisByProgressionReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLoopID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The parameter list is identical to LoopAnalysisByLocationStatusReport. Only the
            ' operation name differs, and it selects a different SOAP action and request wrapper
            ' element.
            Dim results() As Object = Me.Invoke("LoopAnalysisByProgressionReport", New Object() {strAccessCode, intStartRec, intEndRec, lngLoopID, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count comes from slot 1, following the same rule as the other paged reports.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginLoopAnalysisByProgressionReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLoopID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same argument order as the blocking call is used, keyed to this operation's
            ' name.
            Return Me.BeginInvoke("LoopAnalysisByProgressionReport", New Object() {strAccessCode, intStartRec, intEndRec, lngLoopID, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLoopAnalysisByProgressionReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count and message are read from slots 1 and 2 after EndInvoke returns.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLoopAnalysisData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLoopAnalysisData(ByVal strAccessCode As String, ByVal lngLoopID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This is a single-ID lookup returning a DataTable, with strMessage sent out and
            ' returned.
            Dim results() As Object = Me.Invoke("GetLoopAnalysisData", New Object() {strAccessCode, lngLoopID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is in slot 1 because the table takes slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetLoopAnalysisData(ByVal strAccessCode As String, ByVal lngLoopID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is only sent; EndGetLoopAnalysisData reads the server's message.
            Return Me.BeginInvoke("GetLoopAnalysisData", New Object() {strAccessCode, lngLoopID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetLoopAnalysisData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message comes from slot 1, as in the blocking call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIByTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIByTime(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This has the same shape as GetLoopAnalysisData but is keyed by lngRTIID.
            Dim results() As Object = Me.Invoke("RTIByTime", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 and the table at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRTIByTime(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The arguments are sent in the blocking method's order.
            Return Me.BeginInvoke("RTIByTime", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTIByTime(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The finished reply has the same two-slot layout as RTIByTime, so the message is at
            ' index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

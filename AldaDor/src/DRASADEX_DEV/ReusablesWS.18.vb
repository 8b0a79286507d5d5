' Wraps calls to a SOAP web service on top of SoapHttpClientProtocol, which does the XML
' serialization and the HTTP transport. Most operations have a blocking form that calls Invoke and
' a Begin/End pair that calls BeginInvoke and EndInvoke. Each form packs its arguments into an
' Object array in declared order, and the base class sends them as a document-literal, wrapped
' request. The reply comes back as an Object array: the return value comes first when there is
' one, then the ByRef values in the order they were declared. The wrappers cast those elements
' back into the ByRef arguments and the return value. The only state shared between calls is what
' the base class keeps on the instance, such as its Url.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV

    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Starts IneventoryBySupplierGridView without blocking and returns the IAsyncResult that
        ''' must later be given to EndIneventoryBySupplierGridView. intTotalRecCount and strMessage
        ''' are taken by value here because at this stage they are only request inputs; the
        ''' service's values for them come back through the End method. callback runs when the reply
        ''' arrives, and asyncState is handed back unchanged through the IAsyncResult.
        ''' </summary>
        Public Function BeginIneventoryBySupplierGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strLocationId As String, ByVal intPreferedLocationId As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must match a method on this class that carries the SOAP method
            ' attribute, because the base class looks up the action and namespaces by that name.
            ' The array elements are matched to that method's parameters by position, so the order
            ' here must match its parameter list exactly.
            Return Me.BeginInvoke("IneventoryBySupplierGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strLocationId, intPreferedLocationId, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a call started by BeginIneventoryBySupplierGridView. EndInvoke waits until the
        ''' reply is in, and a SOAP fault or transport error surfaces here rather than at the Begin
        ''' call.
        ''' </summary>
        Public Function EndIneventoryBySupplierGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke yields the same array layout that Invoke would have returned for this
            ' operation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataTable is at index 0 and the ByRef values follow in declaration order, so
            ' index 1 is the record count and index 2 is the message. A null element cast to
            ' Integer becomes 0 rather than throwing.
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            ' A null table in the reply comes back as Nothing rather than as an exception.
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Blocking call: it sends the request and waits for the reply on the calling thread. The
        ''' attribute fixes the SOAPAction and the request and response namespaces, and it selects
        ''' literal, wrapped messages. Because the messages are wrapped, the parameter names become
        ''' element names in the request body, so renaming a parameter changes the XML the service
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportsActiveRTIsByLocationRTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ReportsActiveRTIsByLocationRTIPopupGridView(ByVal strAccessCode As String, ByVal intSKUId As Integer, ByVal intLocationId As Integer, ByVal intPreferedLocationId As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRec and strMessage go out with whatever values the caller passed in, because
            ' ByRef parameters are sent in the request as well as read back from the reply.
            Dim results() As Object = Me.Invoke("ReportsActiveRTIsByLocationRTIPopupGridView", New Object() {strAccessCode, intSKUId, intLocationId, intPreferedLocationId, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' Worked layout: with a table return and two ByRef values, results has three elements:
            ' (0) the table, (1) intTotalRec, (2) strMessage. Both outputs are written before the
            ' return, so the caller sees them once the call returns.
            intTotalRec = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Asynchronous start for the same operation. The arguments and their order match the
        ''' blocking form, except that the two ByRef values become plain inputs and callback and
        ''' asyncState are appended.
        ''' </summary>
        Public Function BeginReportsActiveRTIsByLocationRTIPopupGridView(ByVal strAccessCode As String, ByVal intSKUId As Integer, ByVal intLocationId As Integer, ByVal intPreferedLocationId As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportsActiveRTIsByLocationRTIPopupGridView", New Object() {strAccessCode, intSKUId, intLocationId, intPreferedLocationId, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Takes the IAsyncResult from BeginReportsActiveRTIsByLocationRTIPopupGridView and reads
        ''' the outputs at the same indexes as the blocking form: table 0, count 1, message 2.
        ''' </summary>
        Public Function EndReportsActiveRTIsByLocationRTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so one reply can carry several tables.
        ''' strLocationIds and strSKUIds are passed through as plain strings; any list format inside
        ''' them is left to the service. Besides the return value there is one ByRef output,
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportCenterParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ReportCenterParameters(ByVal strAccessCode As String, ByVal strLocationIds As String, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strSKUIds As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ReportCenterParameters", New Object() {strAccessCode, strLocationIds, intLocationID, intSKUID, strOwnerID, strSubOwnerID, intSKUCategoryID, strSKUIds, strUserName, strMessage, strModuleName, strPageName})
            ' The message is at index 1 because index 0 holds the DataSet return value.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' strMessage is only an input here. The service's message is read back in
        ''' EndReportCenterParameters.
        ''' </summary>
        Public Function BeginReportCenterParameters(ByVal strAccessCode As String, ByVal strLocationIds As String, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strSKUIds As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportCenterParameters", New Object() {strAccessCode, strLocationIds, intLocationID, intSKUID, strOwnerID, strSubOwnerID, intSKUCategoryID, strSKUIds, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Same layout as the blocking form: DataSet at 0, message at 1.
        ''' </summary>
        Public Function EndReportCenterParameters(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' A Sub has no return value, so the reply has no return slot. results(0) is the first
        ''' ByRef value (intSKUHistoryID) and results(1) is the second (strMessage). For example, a
        ''' reply of {42, "OK"} sets intSKUHistoryID to 42 and strMessage to OK.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub SKUs_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intSKUID As Integer, ByRef intSKUHistoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The caller's current intSKUHistoryID is sent too, because ByRef parameters travel in
            ' both directions.
            Dim results() As Object = Me.Invoke("SKUs_AddComment", New Object() {strAccessCode, strComment, intSKUID, intSKUHistoryID, strMessage, strModuleName, strPageName, strUserName})
            intSKUHistoryID = CType(results(0), Integer)
            strMessage = CType(results(1), String)
        End Sub

        ''' <summary>
        ''' The history id and message are inputs only here. The id the service assigns is read back
        ''' in EndSKUs_AddComment.
        ''' </summary>
        Public Function BeginSKUs_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intSKUID As Integer, ByVal intSKUHistoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AddComment", New Object() {strAccessCode, strComment, intSKUID, intSKUHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Uses the same layout as the blocking Sub: there is no return slot, so the outputs start
        ''' at index 0.
        ''' </summary>
        Public Sub EndSKUs_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef intSKUHistoryID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intSKUHistoryID = CType(results(0), Integer)
            strMessage = CType(results(1), String)
        End Sub

        ''' <summary>
        ''' Unlike SKUs_AddComment, this takes no access code, message, module, page or user name.
        ''' Instead objSystemAuditModel travels in both directions: it is serialized into the
        ''' request and then replaced by the object deserialized from the reply. The history id is
        ''' still at index 0, and the audit model takes index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AddComment_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub SKUs_AddComment_WithLog(ByVal strComment As String, ByVal intSKUID As Integer, ByRef intSKUHistoryID As Integer, ByRef objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel)
            Dim results() As Object = Me.Invoke("SKUs_AddComment_WithLog", New Object() {strComment, intSKUID, intSKUHistoryID, objSystemAuditModel})
            intSKUHistoryID = CType(results(0), Integer)
            ' After this line the caller's variable refers to a new instance built from the reply.
            ' Any other reference to the object passed in still sees the values it had when the
            ' request was sent.
            objSystemAuditModel = CType(results(1), AldaDor.DRASADEX_DEV.SystemAuditModel)
        End Sub

        ''' <summary>
        ''' The audit model is sent as it stands now. The service's updated copy is only available
        ''' through EndSKUs_AddComment_WithLog.
        ''' </summary>
        Public Function BeginSKUs_AddComment_WithLog(ByVal strComment As String, ByVal intSKUID As Integer, ByVal intSKUHistoryID As Integer, ByVal objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AddComment_WithLog", New Object() {strComment, intSKUID, intSKUHistoryID, objSystemAuditModel}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Reads the history id at index 0 and the new audit model at index 1, the same layout as
        ''' the blocking form.
        ''' </summary>
        Public Sub EndSKUs_AddComment_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef intSKUHistoryID As Integer, ByRef objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intSKUHistoryID = CType(results(0), Integer)
            objSystemAuditModel = CType(results(1), AldaDor.DRASADEX_DEV.SystemAuditModel)
        End Sub

        ''' <summary>
        ''' The only output is strMessage, so it is at results(0). No file bytes are sent by this
        ''' call, only the file name and the FilePathOnS3Bucket string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub SKUs_SaveAttachment(ByVal strAccessCode As String, ByVal skuhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' skuhistoryid is a Long, so an Integer history id such as the one SKUs_AddComment
            ' returns widens implicitly when passed here.
            Dim results() As Object = Me.Invoke("SKUs_SaveAttachment", New Object() {strAccessCode, skuhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0), String)
        End Sub

        ''' <summary>
        ''' strMessage is an input only here; its reply value comes from EndSKUs_SaveAttachment.
        ''' </summary>
        Public Function BeginSKUs_SaveAttachment(ByVal strAccessCode As String, ByVal skuhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_SaveAttachment", New Object() {strAccessCode, skuhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' The message is at index 0 because this operation has no return value and no other ByRef
        ''' output.
        ''' </summary>
        Public Sub EndSKUs_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub

        ''' <summary>
        ''' The audit model is the only ByRef value, so the reply holds just that one element, at
        ''' results(0). The caller's reference is replaced by the deserialized copy, just as in
        ''' SKUs_AddComment_WithLog.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_SaveAttachment_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub SKUs_SaveAttachment_WithLog(ByVal skuhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel)
            Dim results() As Object = Me.Invoke("SKUs_SaveAttachment_WithLog", New Object() {skuhistoryid, filename, FilePathOnS3Bucket, objSystemAuditModel})
            objSystemAuditModel = CType(results(0), AldaDor.DRASADEX_DEV.SystemAuditModel)
        End Sub

        ''' <summary>
        ''' The audit model is serialized as it stands when this is called; later changes to it do
        ''' not reach the request.
        ''' </summary>
        Public Function BeginSKUs_SaveAttachment_WithLog(ByVal skuhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_SaveAttachment_WithLog", New Object() {skuhistoryid, filename, FilePathOnS3Bucket, objSystemAuditModel}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Gives the caller a new audit model instance from the reply, at index 0.
        ''' </summary>
        Public Sub EndSKUs_SaveAttachment_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0), AldaDor.DRASADEX_DEV.SystemAuditModel)
        End Sub

        ''' <summary>
        ''' ScorecardProgramGridView, ScorecardCompanyGridView and ScorecardLocationGridView share
        ''' one signature and one reply layout: table at index 0, total record count at 1, message
        ''' at 2. The start and end record numbers, the filter string and the sort column and
        ''' direction are passed straight through, so paging, filtering and sorting are decided by
        ''' the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScorecardProgramGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ScorecardProgramGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The incoming intTotalRecCount is sent as well, but only the value from the reply is
            ' kept.
            Dim results() As Object = Me.Invoke("ScorecardProgramGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' The ByRef values of the blocking form become inputs here. The count and the message come
        ''' back through EndScorecardProgramGridView.
        ''' </summary>
        Public Function BeginScorecardProgramGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ScorecardProgramGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Reads the same index layout as the blocking form: table 0, count 1, message 2.
        ''' </summary>
        Public Function EndScorecardProgramGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Same layout as ScorecardProgramGridView; only the operation name differs. A typo in the
        ''' name string calls a different or unknown operation at run time rather than failing at
        ''' compile time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScorecardCompanyGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ScorecardCompanyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ScorecardCompanyGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Begin form for ScorecardCompanyGridView; the count and message are inputs only.
        ''' </summary>
        Public Function BeginScorecardCompanyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ScorecardCompanyGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Table 0, count 1, message 2, as in the blocking form.
        ''' </summary>
        Public Function EndScorecardCompanyGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Same layout as the other scorecard grid views. The operation name string must match this
        ''' method's name so the attribute above is found.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScorecardLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ScorecardLocationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ScorecardLocationGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Begin form for ScorecardLocationGridView; outputs arrive through the End method.
        ''' </summary>
        Public Function BeginScorecardLocationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ScorecardLocationGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Table 0, count 1, message 2, as in the blocking form.
        ''' </summary>
        Public Function EndScorecardLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Returns a Boolean together with a message: results(0) is the flag and results(1) is the
        ''' message. The argument order differs from the grid views: the user name comes before the
        ''' message and there is no page name. An argument list copied from another wrapper would
        ''' therefore put values in the wrong places.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentsUpdateTrailerArrival", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrailerShipmentsUpdateTrailerArrival(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal lngTrailerArrivalID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            Dim results() As Object = Me.Invoke("TrailerShipmentsUpdateTrailerArrival", New Object() {strAccessCode, intTrailerShipmentID, lngTrailerArrivalID, strUserName, strMessage, strModuleName})
            ' If the reply's message element is null, strMessage becomes Nothing.
            strMessage = CType(results(1), String)
            ' CType turns a null element into False rather than throwing, so strMessage is the
            ' other signal to check alongside the flag.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' strMessage is an input only here; the flag and the message come from
        ''' EndTrailerShipmentsUpdateTrailerArrival.
        ''' </summary>
        Public Function BeginTrailerShipmentsUpdateTrailerArrival(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal lngTrailerArrivalID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentsUpdateTrailerArrival", New Object() {strAccessCode, intTrailerShipmentID, lngTrailerArrivalID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Flag at index 0, message at index 1, the same as the blocking form.
        ''' </summary>
        Public Function EndTrailerShipmentsUpdateTrailerArrival(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Same shape as TrailerShipmentsUpdateTrailerArrival, with lngAssignToID in place of the
        ''' arrival id. The Boolean and the message come back at indexes 0 and 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentsAssignTo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrailerShipmentsAssignTo(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal lngAssignToID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            Dim results() As Object = Me.Invoke("TrailerShipmentsAssignTo", New Object() {strAccessCode, intTrailerShipmentID, lngAssignToID, strUserName, strMessage, strModuleName})
            strMessage = CType(results(1), String)
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Begin form; the message passed here only goes into the request.
        ''' </summary>
        Public Function BeginTrailerShipmentsAssignTo(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal lngAssignToID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentsAssignTo", New Object() {strAccessCode, intTrailerShipmentID, lngAssignToID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Flag at 0, message at 1.
        ''' </summary>
        Public Function EndTrailerShipmentsAssignTo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Takes only the shipment id besides the access code, user name and module name. The reply
        ''' layout is the same: Boolean at 0, message at 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentsNoTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrailerShipmentsNoTrailer(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            Dim results() As Object = Me.Invoke("TrailerShipmentsNoTrailer", New Object() {strAccessCode, intTrailerShipmentID, strUserName, strMessage, strModuleName})
            strMessage = CType(results(1), String)
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Begin form; the message is an input only.
        ''' </summary>
        Public Function BeginTrailerShipmentsNoTrailer(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentsNoTrailer", New Object() {strAccessCode, intTrailerShipmentID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Flag at 0, message at 1, as in the blocking form.
        ''' </summary>
        Public Function EndTrailerShipmentsNoTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Same arguments and reply layout as TrailerShipmentsNoTrailer; only the operation name
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentsNoTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrailerShipmentsNoTime(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' The operation name string must match this method's name, because the base class
            ' finds the SOAP attribute above by that name.
            Dim results() As Object = Me.Invoke("TrailerShipmentsNoTime", New Object() {strAccessCode, intTrailerShipmentID, strUserName, strMessage, strModuleName})
            strMessage = CType(results(1), String)
            Return CType(results(0), Boolean)
        End Function

    End Class

End Namespace

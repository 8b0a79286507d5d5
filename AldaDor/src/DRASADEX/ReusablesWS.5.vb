' Client-side SOAP proxy calls that send requests to a remote web service and turn its replies
' into DataTables, DataSets, Booleans and ByRef output values. An operation appears here as a
' blocking call, a Begin/End asynchronous pair, or both. Each call packs its arguments into an
' object array in the service's parameter order. The reply array holds the return value first,
' when there is one, and then the ByRef parameters in declaration order. ByRef arguments travel
' both ways, so whatever the caller holds in them is sent in the request before being overwritten.
' A Begin call and its End call are linked only by the IAsyncResult that passes between them.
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
        ''' Starts TagTypeList without blocking. strMessage is ByVal here because no value can come
        ''' back until EndTagTypeList runs, but its current content is still sent to the service.
        ''' </summary>
        Public Function BeginTagTypeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name passed to BeginInvoke must match a method of this proxy that
            ' carries the SOAP attributes, because the framework reads the action and namespaces
            ' from that method.
            Return Me.BeginInvoke("TagTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from BeginTagTypeList, or the one given to its callback. EndInvoke
        ''' blocks until the reply arrives and rethrows any fault or transport error raised during
        ''' the call.
        ''' </summary>
        Public Function EndTagTypeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read before the table is returned because the caller receives it only
            ' through this ByRef assignment. Slot 1 holds it since slot 0 is the return value.
            strMessage = CType(results(1),String)
            ' If the reply carries no table, CType of Nothing yields Nothing, so callers should
            ' check before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Literal, wrapped document style: the arguments are serialized as child elements of one
        ''' element named after the operation. Renaming a parameter changes the XML the service
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportNonSerializedSKUs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportNonSerializedSKUs(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent in the request even though it is mainly an output. Callers
            ' usually pass an empty or stale value, and the service's reply replaces it.
            Dim results() As Object = Me.Invoke("ReportNonSerializedSKUs", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' results(1) is strMessage because it is the only ByRef parameter and follows the
            ' return value in slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of ReportNonSerializedSKUs. The argument order must stay the same as
        ''' in the blocking call, because the same serialization mapping is used for both.
        ''' </summary>
        Public Function BeginReportNonSerializedSKUs(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportNonSerializedSKUs", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply exactly as the blocking call does: slot 0 is the table and slot 1 is
        ''' the message.
        ''' </summary>
        Public Function EndReportNonSerializedSKUs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged, filtered and sorted grid query. The start and end record numbers, filter text and
        ''' sort column and direction are passed to the service unchanged, and this proxy does not
        ''' check that they are valid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IneventoryBySupplierGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IneventoryBySupplierGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strLocationId As String, ByVal intPreferedLocationId As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent as well as received. Its incoming value is serialized into
            ' the request along with the paging arguments.
            Dim results() As Object = Me.Invoke("IneventoryBySupplierGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strLocationId, intPreferedLocationId, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot layout for this call: results(0) holds the table page, results(1) holds
            ' intTotalRecCount and results(2) holds strMessage. This follows the order of the two
            ' ByRef parameters in the signature. A missing count converts to 0 through CType.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both output parameters become ByVal inputs in the asynchronous form. Their final values
        ''' are available only from EndIneventoryBySupplierGridView.
        ''' </summary>
        Public Function BeginIneventoryBySupplierGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strLocationId As String, ByVal intPreferedLocationId As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("IneventoryBySupplierGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strLocationId, intPreferedLocationId, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef parameters here must match the blocking signature's ByRef parameters in the
        ''' same order, because the reply array is indexed by that order.
        ''' </summary>
        Public Function EndIneventoryBySupplierGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Grid query scoped by SKU and location, with the same paging and sorting arguments as the
        ''' other grid views. The total record count is named intTotalRec here, not
        ''' intTotalRecCount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportsActiveRTIsByLocationRTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportsActiveRTIsByLocationRTIPopupGridView(ByVal strAccessCode As String, ByVal intSKUId As Integer, ByVal intLocationId As Integer, ByVal intPreferedLocationId As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fourteen arguments are sent in signature order. Inserting or reordering one here
            ' without doing the same in the signature would shift every later value into the wrong
            ' request element.
            Dim results() As Object = Me.Invoke("ReportsActiveRTIsByLocationRTIPopupGridView", New Object() {strAccessCode, intSKUId, intLocationId, intPreferedLocationId, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' The reply has three slots: the page table, then intTotalRec, then strMessage.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The callback, if supplied, runs when the reply arrives. It should call the matching End
        ''' method to collect the table and the two outputs.
        ''' </summary>
        Public Function BeginReportsActiveRTIsByLocationRTIPopupGridView(ByVal strAccessCode As String, ByVal intSKUId As Integer, ByVal intLocationId As Integer, ByVal intPreferedLocationId As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportsActiveRTIsByLocationRTIPopupGridView", New Object() {strAccessCode, intSKUId, intLocationId, intPreferedLocationId, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot indices mirror the blocking call. Changing one without the other would make the two
        ''' paths return different values for the same reply.
        ''' </summary>
        Public Function EndReportsActiveRTIsByLocationRTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet instead of a single table, so the reply can carry several tables of
        ''' parameter values at once. Location, SKU, owner and category filters are sent as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportCenterParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportCenterParameters(ByVal strAccessCode As String, ByVal strLocationIds As String, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strSKUIds As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataSet
            ' strUserName appears before strMessage here, unlike most calls in this class, so the
            ' array order must follow this signature rather than the common pattern.
            Dim results() As Object = Me.Invoke("ReportCenterParameters", New Object() {strAccessCode, strLocationIds, intLocationID, intSKUID, strOwnerID, strSubOwnerID, intSKUCategoryID, strSKUIds, strUserName, strMessage, strModuleName, strPageName})
            ' The only ByRef parameter is strMessage, so it occupies slot 1 after the DataSet.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous form that keeps the same argument order, including strUserName placed
        ''' before strMessage.
        ''' </summary>
        Public Function BeginReportCenterParameters(ByVal strAccessCode As String, ByVal strLocationIds As String, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strSKUIds As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportCenterParameters", New Object() {strAccessCode, strLocationIds, intLocationID, intSKUID, strOwnerID, strSubOwnerID, intSKUCategoryID, strSKUIds, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts slot 0 to DataSet. Casting to DataTable as the other End methods do would fail at
        ''' run time.
        ''' </summary>
        Public Function EndReportCenterParameters(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sub operation: there is no return value, so the reply array starts directly with the
        ''' ByRef outputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intSKUID As Integer, ByRef intSKUHistoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intSKUHistoryID is included in the request with whatever value the caller passed,
            ' typically before the service assigns one.
            Dim results() As Object = Me.Invoke("SKUs_AddComment", New Object() {strAccessCode, strComment, intSKUID, intSKUHistoryID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return slot, results(0) is intSKUHistoryID and results(1) is strMessage.
            ' Index 0 here does not mean a return value as it does in the functions.
            intSKUHistoryID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Starts the comment call. The new history ID is only available through
        ''' EndSKUs_AddComment.
        ''' </summary>
        Public Function BeginSKUs_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intSKUID As Integer, ByVal intSKUHistoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AddComment", New Object() {strAccessCode, strComment, intSKUID, intSKUHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same two-slot reply as the blocking Sub: ID first, message second.
        ''' </summary>
        Public Sub EndSKUs_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef intSKUHistoryID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intSKUHistoryID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Variant with no access code, module, page or user arguments. Instead, an object of type
        ''' SystemAuditModel is passed by reference and sent in both directions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AddComment_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_AddComment_WithLog(ByVal strComment As String, ByVal intSKUID As Integer, ByRef intSKUHistoryID As Integer, ByRef objSystemAuditModel As SystemAuditModel)
            ' objSystemAuditModel is serialized into the request, so its current fields are sent
            ' to the service.
            Dim results() As Object = Me.Invoke("SKUs_AddComment_WithLog", New Object() {strComment, intSKUID, intSKUHistoryID, objSystemAuditModel})
            intSKUHistoryID = CType(results(0),Integer)
            ' The caller's reference is replaced with a new instance deserialized from the reply.
            ' Any other variable that still points at the old object does not see the service's
            ' changes.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form. The audit object is sent as it stands when this call is made.
        ''' </summary>
        Public Function BeginSKUs_AddComment_WithLog(ByVal strComment As String, ByVal intSKUID As Integer, ByVal intSKUHistoryID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AddComment_WithLog", New Object() {strComment, intSKUID, intSKUHistoryID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's audit object with the one from the reply, in slot 1 after the
        ''' history ID.
        ''' </summary>
        Public Sub EndSKUs_AddComment_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef intSKUHistoryID As Integer, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intSKUHistoryID = CType(results(0),Integer)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Records an attachment against a SKU history entry, identified as a Long. The file itself
        ''' is not sent, only its name and the storage path string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_SaveAttachment(ByVal strAccessCode As String, ByVal skuhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' skuhistoryid is Long here while SKUs_AddComment returns an Integer ID. The Integer
            ' widens to Long without loss when it is passed here.
            Dim results() As Object = Me.Invoke("SKUs_SaveAttachment", New Object() {strAccessCode, skuhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            ' The only output is strMessage, so it sits in slot 0 of the reply.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the attachment save. Any message from the service is read in
        ''' EndSKUs_SaveAttachment.
        ''' </summary>
        Public Function BeginSKUs_SaveAttachment(ByVal strAccessCode As String, ByVal skuhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_SaveAttachment", New Object() {strAccessCode, skuhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single output from slot 0, matching the blocking call.
        ''' </summary>
        Public Sub EndSKUs_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Audit-model variant of the attachment save, with no separate access code, message or
        ''' user arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_SaveAttachment_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_SaveAttachment_WithLog(ByVal skuhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef objSystemAuditModel As SystemAuditModel)
            ' The audit object is sent along with the history ID and file details.
            Dim results() As Object = Me.Invoke("SKUs_SaveAttachment_WithLog", New Object() {skuhistoryid, filename, FilePathOnS3Bucket, objSystemAuditModel})
            ' The only ByRef output is the audit object, so the reply's slot 0 replaces the
            ' caller's reference.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form. The audit object is serialized when this call starts.
        ''' </summary>
        Public Function BeginSKUs_SaveAttachment_WithLog(ByVal skuhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_SaveAttachment_WithLog", New Object() {skuhistoryid, filename, FilePathOnS3Bucket, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's audit object from slot 0 of the reply.
        ''' </summary>
        Public Sub EndSKUs_SaveAttachment_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Grid query with the common paging, filter and sort arguments plus a total record count
        ''' and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScorecardProgramGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScorecardProgramGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order must match the signature: paging and sort arguments, then the count,
            ' then the message, then module, page and user.
            Dim results() As Object = Me.Invoke("ScorecardProgramGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the total count and slot 2 is the message, the same layout as the other
            ' grid views.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and message are passed by value and are sent only as request content. Read
        ''' their results from the End method.
        ''' </summary>
        Public Function BeginScorecardProgramGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ScorecardProgramGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same three-slot unpacking as the blocking form.
        ''' </summary>
        Public Function EndScorecardProgramGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same argument shape as ScorecardProgramGridView, sent under a different operation name
        ''' and SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScorecardCompanyGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScorecardCompanyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Serialized in the same order as the other scorecard grid calls, so a shared change
            ' to their signatures must be applied here too.
            Dim results() As Object = Me.Invoke("ScorecardCompanyGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the company grid query.
        ''' </summary>
        Public Function BeginScorecardCompanyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ScorecardCompanyGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the table, the count and the message from slots 0, 1 and 2.
        ''' </summary>
        Public Function EndScorecardCompanyGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Third scorecard grid query, with an argument list identical to the program and company
        ''' forms.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScorecardLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScorecardLocationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same packing order as the other two scorecard grid calls.
            Dim results() As Object = Me.Invoke("ScorecardLocationGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the location grid query.
        ''' </summary>
        Public Function BeginScorecardLocationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ScorecardLocationGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same reply layout as the blocking call.
        ''' </summary>
        Public Function EndScorecardLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean from the service. The module name is the last argument, and there is
        ''' no page-name argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentsUpdateTrailerArrival", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentsUpdateTrailerArrival(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal lngTrailerArrivalID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' strUserName comes before strMessage in this request, following this signature.
            Dim results() As Object = Me.Invoke("TrailerShipmentsUpdateTrailerArrival", New Object() {strAccessCode, intTrailerShipmentID, lngTrailerArrivalID, strUserName, strMessage, strModuleName})
            ' strMessage is the only ByRef output, so it is slot 1 after the Boolean.
            strMessage = CType(results(1),String)
            ' CType of a missing value to Boolean yields False, so an empty reply looks the same
            ' as a negative result.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous form with the same six request values.
        ''' </summary>
        Public Function BeginTrailerShipmentsUpdateTrailerArrival(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal lngTrailerArrivalID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentsUpdateTrailerArrival", New Object() {strAccessCode, intTrailerShipmentID, lngTrailerArrivalID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the Boolean from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndTrailerShipmentsUpdateTrailerArrival(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same argument shape as TrailerShipmentsUpdateTrailerArrival, but the Long argument is an
        ''' assign-to ID instead of an arrival ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentsAssignTo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentsAssignTo(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal lngAssignToID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' Sent in signature order. Only a blocking form of this operation appears in this
            ' class.
            Dim results() As Object = Me.Invoke("TrailerShipmentsAssignTo", New Object() {strAccessCode, intTrailerShipmentID, lngAssignToID, strUserName, strMessage, strModuleName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace

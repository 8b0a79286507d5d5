' Wraps a SOAP web service as a client proxy. Each operation is sent through the inherited Invoke,
' BeginInvoke and EndInvoke under the method name given as a string. Most operations come in three
' forms: a blocking call, a Begin call that starts the request and returns an IAsyncResult, and an
' End call that takes that IAsyncResult and unpacks the reply. Replies arrive as an object array:
' the return value comes first when the operation has one, then each ByRef parameter in
' declaration order. The blocking form and the End form copy those array slots back into the
' caller's ByRef arguments.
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
        ''' The SOAP action, the request and response namespaces, literal use and wrapped style must
        ''' match what the service expects. With wrapped style the parameter names become XML
        ''' element names, so renaming a parameter here changes the message that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocationGroups", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLocationGroups(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Blocks until the response arrives. The argument array must list the parameters in
            ' the same order as the signature, because the serializer maps the array to the
            ' parameter list by position. strMessage is sent as an input too, since it is ByRef.
            Dim results() As Object = Me.Invoke("GetLocationGroups", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 1 holds the returned strMessage because the DataTable return value takes slot
            ' 0. If Invoke throws on a SOAP fault or a transport error, this line never runs and
            ' the caller's strMessage keeps its old value.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here, so any reply text can only be read through
        ''' EndGetLocationGroups. callback and asyncState are passed to BeginInvoke unchanged, and
        ''' the returned IAsyncResult is what the End call needs.
        ''' </summary>
        Public Function BeginGetLocationGroups(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetLocationGroups", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginGetLocationGroups. EndInvoke blocks until
        ''' the reply is in, then the result array is unpacked with the same layout as the blocking
        ''' call.
        ''' </summary>
        Public Function EndGetLocationGroups(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Any error raised by the asynchronous request comes out of EndInvoke here, before
            ' strMessage is assigned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot rule as the synchronous form: slot 0 is the table and slot 1 the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean from the service, with strMessage carrying reply text back to the
        ''' caller. lngUserID goes on the wire as a 64-bit Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NotifyResetAccount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NotifyResetAccount(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As Boolean
            ' The array order matches the signature: access code, user ID, email URL, message,
            ' module name, user name. Reordering the array without reordering the signature would
            ' send values under the wrong element names.
            Dim results() As Object = Me.Invoke("NotifyResetAccount", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName})
            ' strMessage is the only ByRef parameter, so it sits in slot 1 right after the Boolean
            ' result.
            strMessage = CType(results(1),String)
            ' The Boolean comes from slot 0 through an explicit CType, because the array is typed
            ' as Object.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts NotifyResetAccount without blocking. The message argument is sent but cannot be
        ''' returned through this call.
        ''' </summary>
        Public Function BeginNotifyResetAccount(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("NotifyResetAccount", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply of a request started by BeginNotifyResetAccount, with the same
        ''' two-slot layout as the blocking call.
        ''' </summary>
        Public Function EndNotifyResetAccount(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Like the other Boolean operations: slot 0 is the result and slot 1 is the echoed
        ''' strMessage. Both strEmail and strUserName are sent whatever their values, including
        ''' Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ForgotUserName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ForgotUserName(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strUserName As String, ByVal strEmailURL As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' Parameter order in this array is access code, email, user name, email URL, message
            ' and module name. This order differs from NotifyForgotUserName, so copying one array
            ' into the other would mismatch the values.
            Dim results() As Object = Me.Invoke("ForgotUserName", New Object() {strAccessCode, strEmail, strUserName, strEmailURL, strMessage, strModuleName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for ForgotUserName, sending the same six values in the same order as
        ''' the blocking form.
        ''' </summary>
        Public Function BeginForgotUserName(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strUserName As String, ByVal strEmailURL As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ForgotUserName", New Object() {strAccessCode, strEmail, strUserName, strEmailURL, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a ForgotUserName request. The caller gets the Boolean result and the updated
        ''' message only from this call.
        ''' </summary>
        Public Function EndForgotUserName(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shares its parameter list and order with NotifyResetAccount but sends the
        ''' NotifyForgotUserName SOAP action, so the service tells the two apart only by the action
        ''' and operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NotifyForgotUserName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NotifyForgotUserName(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As Boolean
            ' The operation name string must match the method name used to build the SOAP message
            ' metadata; Invoke looks the method up by this name.
            Dim results() As Object = Me.Invoke("NotifyForgotUserName", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for NotifyForgotUserName; strMessage travels out only.
        ''' </summary>
        Public Function BeginNotifyForgotUserName(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strEmailURL As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("NotifyForgotUserName", New Object() {strAccessCode, lngUserID, strEmailURL, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results are read exactly as in the blocking NotifyForgotUserName.
        ''' </summary>
        Public Function EndNotifyForgotUserName(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same signature shape as GetLocationGroups: a DataTable result, with strMessage returned
        ''' in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipActionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRelationshipActionList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Five values are sent in signature order; strMessage is included because ByRef
            ' parameters are sent in the request as well as returned.
            Dim results() As Object = Me.Invoke("LocationRelationshipActionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for LocationRelationshipActionList.
        ''' </summary>
        Public Function BeginLocationRelationshipActionList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRelationshipActionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the request started by BeginLocationRelationshipActionList and returns its
        ''' DataTable.
        ''' </summary>
        Public Function EndLocationRelationshipActionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends a single SystemAuditModel instead of separate strings. Because the parameter is
        ''' ByRef, the service's returned copy of the model replaces the caller's object reference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipActionList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRelationshipActionList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The model is serialized into the request as one wrapped element named
            ' objSystemAuditModel.
            Dim results() As Object = Me.Invoke("LocationRelationshipActionList_WithLog", New Object() {objSystemAuditModel})
            ' After this assignment the caller's variable points to a newly deserialized
            ' SystemAuditModel from slot 1, not to the instance that was passed in. Any reference
            ' the caller kept to the old object does not see the server's changes.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The model is passed ByVal here, so the server's updated model is only available through
        ''' EndLocationRelationshipActionList_WithLog.
        ''' </summary>
        Public Function BeginLocationRelationshipActionList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRelationshipActionList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's SystemAuditModel reference with the one from slot 1 and returns
        ''' the DataTable from slot 0.
        ''' </summary>
        Public Function EndLocationRelationshipActionList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This operation has two ByRef parameters, TotalRec and strMessage, so the reply has three
        ''' slots. intStartRec and intEndRec, the five filter_ strings, sortcolumn and sortdir are
        ''' all passed through unchanged to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditRTIList(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal lngSKUID As Long, ByVal strType As String, ByVal strFilter As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_sku As String, ByVal filter_rti As String, ByVal filter_location As String, ByVal filter_activity As String, ByVal filter_activitydate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef TotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Nineteen values are sent in signature order. TotalRec is sent as well, because it is
            ' ByRef.
            Dim results() As Object = Me.Invoke("AuditRTIList", New Object() {strAccessCode, lngAuditID, lngSKUID, strType, strFilter, intStartRec, intEndRec, filter_sku, filter_rti, filter_location, filter_activity, filter_activitydate, sortcolumn, sortdir, TotalRec, strMessage, strModuleName, strUserName, strPageName})
            ' TotalRec comes before strMessage in the signature, so it takes slot 1. With Option
            ' Strict Off, CType of a missing Nothing value to Integer yields 0.
            TotalRec = CType(results(1),Integer)
            ' strMessage is in slot 2, so the layout is {DataTable, TotalRec, strMessage}. Reading
            ' slot 1 as the message would fail the cast or return the wrong value.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both TotalRec and strMessage are ByVal in this form; their returned values are read in
        ''' EndAuditRTIList.
        ''' </summary>
        Public Function BeginAuditRTIList(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal lngSKUID As Long, ByVal strType As String, ByVal strFilter As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_sku As String, ByVal filter_rti As String, ByVal filter_location As String, ByVal filter_activity As String, ByVal filter_activitydate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal TotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditRTIList", New Object() {strAccessCode, lngAuditID, lngSKUID, strType, strFilter, intStartRec, intEndRec, filter_sku, filter_rti, filter_location, filter_activity, filter_activitydate, sortcolumn, sortdir, TotalRec, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three-slot layout as AuditRTIList: the table from slot 0, TotalRec from
        ''' slot 1 and strMessage from slot 2.
        ''' </summary>
        Public Function EndAuditRTIList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A paged grid query with the same three-slot reply layout as AuditRTIList.
        ''' intTotalRecCount is slot 1, strMessage is slot 2 and the table is slot 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values in signature order. intStatusFilterID and filterDynamic sit between
            ' the record range and the sort settings.
            Dim results() As Object = Me.Invoke("POCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for POCategoryGridView; the count and the message are sent but not
        ''' returned here.
        ''' </summary>
        Public Function BeginPOCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes POCategoryGridView and fills both ByRef outputs from slots 1 and 2.
        ''' </summary>
        Public Function EndPOCategoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the category ID as a Long. The DataTable comes from slot 0 and the message from
        ''' slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategoryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POCategoryDetail(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("POCategoryDetail", New Object() {strAccessCode, lngPOCategoryID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for POCategoryDetail.
        ''' </summary>
        Public Function BeginPOCategoryDetail(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategoryDetail", New Object() {strAccessCode, lngPOCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a POCategoryDetail request, with the same two-slot unpacking as the blocking
        ''' call.
        ''' </summary>
        Public Function EndPOCategoryDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub, so the service returns no value of its own. The only data that comes back is
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategorySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POCategorySave(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByVal strPOCategory As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Seven values are sent in signature order, including the category name string to
            ' save.
            Dim results() As Object = Me.Invoke("POCategorySave", New Object() {strAccessCode, lngPOCategoryID, strPOCategory, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the first ByRef parameter takes slot 0. For example, the reply
            ' array here is just {strMessage}, so reading slot 1 would go out of range.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for POCategorySave.
        ''' </summary>
        Public Function BeginPOCategorySave(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByVal strPOCategory As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategorySave", New Object() {strAccessCode, lngPOCategoryID, strPOCategory, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A Sub like POCategorySave, so slot 0 of the EndInvoke result is the message.
        ''' </summary>
        Public Sub EndPOCategorySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reading slot 0 follows from the missing return value; keep this index in step with
            ' the blocking form if the operation ever gains a result.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Like POCategorySave, nothing is returned apart from strMessage, which arrives in slot 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategoryDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POCategoryDelete(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("POCategoryDelete", New Object() {strAccessCode, lngPOCategoryID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 is strMessage because the operation has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for POCategoryDelete, sending the same six values.
        ''' </summary>
        Public Function BeginPOCategoryDelete(ByVal strAccessCode As String, ByVal lngPOCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategoryDelete", New Object() {strAccessCode, lngPOCategoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes POCategoryDelete and reads the message from slot 0.
        ''' </summary>
        Public Sub EndPOCategoryDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A paged purchase order query for one category, using the three-slot reply {DataTable,
        ''' intTotalRecCount, strMessage}. intPOCategoryID is an Integer here, while
        ''' POCategoryDetail takes a Long category ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategoryPurchaseOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POCategoryPurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPOCategoryID As Integer, ByVal filter_po As String, ByVal filter_date As String, ByVal filter_location As String, ByVal filter_shipto As String, ByVal filter_contact As String, ByVal filter_status As String, ByVal filter_total As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Nineteen values in signature order. lngPreferredLocationID is sent just before the
            ' two ByRef values.
            Dim results() As Object = Me.Invoke("POCategoryPurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, intPOCategoryID, filter_po, filter_date, filter_location, filter_shipto, filter_contact, filter_status, filter_total, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is in slot 1 and the message in slot 2, for the same reason as in
            ' AuditRTIList.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for POCategoryPurchaseOrders; the count and the message only come
        ''' back through the End call.
        ''' </summary>
        Public Function BeginPOCategoryPurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPOCategoryID As Integer, ByVal filter_po As String, ByVal filter_date As String, ByVal filter_location As String, ByVal filter_shipto As String, ByVal filter_contact As String, ByVal filter_status As String, ByVal filter_total As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategoryPurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, intPOCategoryID, filter_po, filter_date, filter_location, filter_shipto, filter_contact, filter_status, filter_total, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the count and the message from slots 1 and 2 and returns the table from slot 0.
        ''' </summary>
        Public Function EndPOCategoryPurchaseOrders(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the five-parameter lookup shape shared with GetLocationGroups and
        ''' POServiceTypeList: a table in slot 0 and the message in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POCategoryList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("POCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for POCategoryList.
        ''' </summary>
        Public Function BeginPOCategoryList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes POCategoryList using the same slot layout.
        ''' </summary>
        Public Function EndPOCategoryList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Another five-parameter lookup: the DataTable comes from slot 0 and strMessage from slot
        ''' 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("POServiceTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for POServiceTypeList.
        ''' </summary>
        Public Function BeginPOServiceTypeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes POServiceTypeList and returns its table.
        ''' </summary>
        Public Function EndPOServiceTypeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A blocking query keyed by a purchase order ID sent as a Long, returning a DataTable with
        ''' strMessage in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractServices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractServices(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The array order is access code, purchase order ID, message, module name, page name
            ' and user name, which matches the signature.
            Dim results() As Object = Me.Invoke("ContractServices", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Client proxy for a SOAP web service that handles contract templates, program-permission grids,
' contact definitions and supplier onboarding steps. Each operation comes in three forms: a
' blocking call that runs Invoke, and a Begin/End pair that runs the same exchange asynchronously
' through BeginInvoke and EndInvoke. In every form the arguments go into an Object array whose
' order must match the service's parameter order. The reply comes back as an Object array with the
' return value first, if there is one, and then each ByRef value in signature order. The methods
' share no state except the inherited client settings, such as Url and credentials.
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
        ''' Starts the ContractTemplateDetail exchange and returns at once. The callback runs when
        ''' the reply arrives, and asyncState comes back to the caller through
        ''' IAsyncResult.AsyncState. The strMessage value is sent in the request as an input, just
        ''' as the blocking form would send it.
        ''' </summary>
        Public Function BeginContractTemplateDetail(ByVal strAccessCode As String, ByVal lngTemplateId As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Array positions map to request elements in order, so reordering this list would send
            ' values under the wrong element names.
            Return Me.BeginInvoke("ContractTemplateDetail", New Object() {strAccessCode, lngTemplateId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginContractTemplateDetail. If the reply has
        ''' not arrived yet, EndInvoke blocks until it does. A SOAP fault or transport failure
        ''' surfaces here as an exception, not in the Begin call.
        ''' </summary>
        Public Function EndContractTemplateDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the DataSet return value, so the ByRef message comes from slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Literal use with wrapped style means the parameters are written as child elements of one
        ''' wrapper element named after the operation, in the namespace given here. The SOAPAction
        ''' header is sent as the first argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateSave(ByVal strAccessCode As String, ByRef lngTemplateId As Long, ByVal lngLocationCategoryID As Long, ByVal strTemplateName As String, ByVal intWarehouseID As Integer, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Because lngTemplateId is ByRef, the caller's current value is serialized into the
            ' request and then replaced by the value the service sends back.
            Dim results() As Object = Me.Invoke("ContractTemplateSave", New Object() {strAccessCode, lngTemplateId, lngLocationCategoryID, strTemplateName, intWarehouseID, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return value, so the reply array starts directly with the ByRef values:
            ' slot 0 is the template id and slot 1 is the message. With Option Strict Off, CType
            ' on an Object uses Visual Basic conversion, so a Nothing slot becomes 0 rather than
            ' throwing.
            lngTemplateId = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The id and message are passed ByVal here and only go into the request; their updated
        ''' values can be read only through EndContractTemplateSave.
        ''' </summary>
        Public Function BeginContractTemplateSave(ByVal strAccessCode As String, ByVal lngTemplateId As Long, ByVal lngLocationCategoryID As Long, ByVal strTemplateName As String, ByVal intWarehouseID As Integer, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateSave", New Object() {strAccessCode, lngTemplateId, lngLocationCategoryID, strTemplateName, intWarehouseID, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes both ByRef outputs in the same slot order as the blocking ContractTemplateSave,
        ''' id first and message second.
        ''' </summary>
        Public Sub EndContractTemplateSave(ByVal asyncResult As System.IAsyncResult, ByRef lngTemplateId As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTemplateId = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Delete takes the template key under the element name lngContractTemplateId, not
        ''' lngTemplateId as Save uses. The name must stay as it is because wrapped literal style
        ''' uses it for the request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateDelete(ByVal strAccessCode As String, ByVal lngContractTemplateId As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The message is the only value the service returns here, so nothing else from the
            ' reply is read.
            Dim results() As Object = Me.Invoke("ContractTemplateDelete", New Object() {strAccessCode, lngContractTemplateId, strMessage, strModuleName, strPageName, strUsername})
            ' As with any Sub, slot 0 is the first ByRef value, which here is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same six arguments in the same order as the blocking ContractTemplateDelete; the message
        ''' only travels in the request.
        ''' </summary>
        Public Function BeginContractTemplateDelete(ByVal strAccessCode As String, ByVal lngContractTemplateId As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateDelete", New Object() {strAccessCode, lngContractTemplateId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads only slot 0, which matches the single ByRef output of the blocking form.
        ''' </summary>
        Public Sub EndContractTemplateDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged grid query. The start and end record numbers, a filter string, a sort column and a
        ''' sort direction all go to the service as given. The reply carries the page's rows, a
        ''' total record count and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are ByRef, so their incoming values are sent along
            ' and then overwritten from the reply.
            Dim results() As Object = Me.Invoke("ContractTemplateGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is a three-slot array: the DataTable return value in slot 0, then the
            ' ByRef values in declaration order. That puts the total count in slot 1 and the
            ' message in slot 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Under Option Strict Off this CType to DataTable gives Nothing if the service
            ' returned no table, so callers should handle a null result.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same eleven arguments in the same order as ContractTemplateGridView, with the
        ''' count and message passed ByVal as request-only inputs.
        ''' </summary>
        Public Function BeginContractTemplateGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Repeats the synchronous slot mapping: slot 0 is the table, slot 1 the count, slot 2 the
        ''' message.
        ''' </summary>
        Public Function EndContractTemplateGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same paging contract as the other grid views, with one extra integer status filter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AllowInProgramGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AllowInProgramGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStatusFilterID sits fourth, between intEndRec and filterDynamic. Any change to
            ' this array order has to follow the same position in the service signature.
            Dim results() As Object = Me.Invoke("AllowInProgramGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The extra input does not shift the outputs; the count is still in slot 1 and the
            ' message in slot 2, because only the return value and ByRef values occupy the reply.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Argument array identical to the blocking AllowInProgramGridView, including the status
        ''' filter in fourth position.
        ''' </summary>
        Public Function BeginAllowInProgramGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AllowInProgramGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three reply slots as the synchronous form.
        ''' </summary>
        Public Function EndAllowInProgramGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends one contact's name, email and phone, tied to a user id and a location id, and
        ''' returns the service's Boolean result along with a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DefineContact", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DefineContact(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strName As String, ByVal strEmail As String, ByVal strPhone As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Only strMessage among these arguments is ByRef, so it is the sole value written back
            ' apart from the return value.
            Dim results() As Object = Me.Invoke("DefineContact", New Object() {strAccessCode, intUserID, strName, strEmail, strPhone, intLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' Slot 0 is the Boolean return value. Through Visual Basic conversion a Nothing slot
            ' becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same ten request values as DefineContact, in the same order.
        ''' </summary>
        Public Function BeginDefineContact(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strName As String, ByVal strEmail As String, ByVal strPhone As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DefineContact", New Object() {strAccessCode, intUserID, strName, strEmail, strPhone, intLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 1 holds the message and slot 0 the Boolean, matching the blocking call.
        ''' </summary>
        Public Function EndDefineContact(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Takes only the access code and the three trailing context strings, and returns a
        ''' DataTable of counts together with a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOnboardSupplierCounts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOnboardSupplierCounts(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage sits second in the request array, between the access code and the module
            ' name, matching the service signature.
            Dim results() As Object = Me.Invoke("GetOnboardSupplierCounts", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same five request values as GetOnboardSupplierCounts.
        ''' </summary>
        Public Function BeginGetOnboardSupplierCounts(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetOnboardSupplierCounts", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 holds the counts table and slot 1 the message.
        ''' </summary>
        Public Function EndGetOnboardSupplierCounts(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same parameter list and reply shape as ContractTemplateGridView; only the operation name
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendIntroductionEmailGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendIntroductionEmailGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name string must match the service operation exactly. It also has to
            ' agree with the attribute's SOAPAction and the method name.
            Dim results() As Object = Me.Invoke("SendIntroductionEmailGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Request-only counterpart of SendIntroductionEmailGridView; the count and message go out
        ''' ByVal.
        ''' </summary>
        Public Function BeginSendIntroductionEmailGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SendIntroductionEmailGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table in slot 0, count in slot 1, message in slot 2.
        ''' </summary>
        Public Function EndSendIntroductionEmailGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The operation and action strings use the spelling ScheduleIntoductoryMeetingGridView.
        ''' Changing them on this side alone would stop the request from matching the service
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScheduleIntoductoryMeetingGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScheduleIntoductoryMeetingGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same eleven-value array layout as the other grid views with no status filter.
            Dim results() As Object = Me.Invoke("ScheduleIntoductoryMeetingGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same operation name string as the blocking method, so both forms reach the same
        ''' service operation.
        ''' </summary>
        Public Function BeginScheduleIntoductoryMeetingGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ScheduleIntoductoryMeetingGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three reply slots as the synchronous ScheduleIntoductoryMeetingGridView.
        ''' </summary>
        Public Function EndScheduleIntoductoryMeetingGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same grid contract as ScheduleIntoductoryMeetingGridView under a separate operation
        ''' name, which also keeps the spelling Intoductory.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IntoductoryMeetingGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IntoductoryMeetingGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Request array order: access code, paging bounds, filter, sort column, sort
            ' direction, count, message, then the three context strings.
            Dim results() As Object = Me.Invoke("IntoductoryMeetingGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Request-only counterpart; the returned count and message are read through
        ''' EndIntoductoryMeetingGridView.
        ''' </summary>
        Public Function BeginIntoductoryMeetingGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("IntoductoryMeetingGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table in slot 0, count in slot 1, message in slot 2.
        ''' </summary>
        Public Function EndIntoductoryMeetingGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Another paged grid operation with the same eleven parameters and the same three-part
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommunicationMeetingGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommunicationMeetingGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The count and message are passed in by value through the array, and their updated
            ' values are read back from the reply below.
            Dim results() As Object = Me.Invoke("CommunicationMeetingGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same argument order as CommunicationMeetingGridView, with the callback and state
        ''' appended at the end.
        ''' </summary>
        Public Function BeginCommunicationMeetingGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CommunicationMeetingGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three reply slots as the synchronous form.
        ''' </summary>
        Public Function EndCommunicationMeetingGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Looks up onboarding details for one location id and returns a DataSet, which can hold
        ''' more than one table, plus a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOnBoardSupplierDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOnBoardSupplierDetails(ByVal strAccessCode As String, ByVal locationId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' locationId is the only operation-specific input; it sits second in the array, after
            ' the access code.
            Dim results() As Object = Me.Invoke("GetOnBoardSupplierDetails", New Object() {strAccessCode, locationId, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same six request values as GetOnBoardSupplierDetails.
        ''' </summary>
        Public Function BeginGetOnBoardSupplierDetails(ByVal strAccessCode As String, ByVal locationId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetOnBoardSupplierDetails", New Object() {strAccessCode, locationId, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 holds the DataSet and slot 1 the message.
        ''' </summary>
        Public Function EndGetOnBoardSupplierDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Saves one supplier onboarding record: email fields, an optional meeting date, notes, a
        ''' completion flag, email text and a status. It returns a Boolean and a message. IsNullable
        ''' makes a missing meetingdate go out as an element marked nil instead of being left out of
        ''' the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveOnBoardSupplier", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveOnBoardSupplier(ByVal strAccessCode As String, ByVal onboardsupplierid As Integer, ByVal emailto As String, ByVal additionalemail As String, ByVal emailsubject As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal meetingdate As System.Nullable(Of Date), ByVal meetingnotes As String, ByVal iscomplete As Boolean, ByVal emailText As String, ByVal status As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal locationid As Integer, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' locationid sits between strModuleName and strPageName, not beside onboardsupplierid.
            ' This position must be kept because the service reads the wrapped elements in this
            ' order.
            Dim results() As Object = Me.Invoke("SaveOnBoardSupplier", New Object() {strAccessCode, onboardsupplierid, emailto, additionalemail, emailsubject, meetingdate, meetingnotes, iscomplete, emailText, status, strMessage, strModuleName, locationid, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' Slot 0 is the Boolean return value and slot 1 the message. A Nothing return slot
            ' converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Builds the same fifteen-value array as SaveOnBoardSupplier, so the meeting date,
        ''' including a missing one, goes into the request the same way.
        ''' </summary>
        Public Function BeginSaveOnBoardSupplier(ByVal strAccessCode As String, ByVal onboardsupplierid As Integer, ByVal emailto As String, ByVal additionalemail As String, ByVal emailsubject As String, ByVal meetingdate As System.Nullable(Of Date), ByVal meetingnotes As String, ByVal iscomplete As Boolean, ByVal emailText As String, ByVal status As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal locationid As Integer, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveOnBoardSupplier", New Object() {strAccessCode, onboardsupplierid, emailto, additionalemail, emailsubject, meetingdate, meetingnotes, iscomplete, emailText, status, strMessage, strModuleName, locationid, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Mirrors the blocking SaveOnBoardSupplier reply layout: the Boolean in slot 0 and the
        ''' message in slot 1.
        ''' </summary>
        Public Function EndSaveOnBoardSupplier(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace

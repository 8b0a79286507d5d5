' Client-side SOAP proxy methods that send shipment audit imports, system log queries, SKU rule
' and contract rule maintenance, and SKU-to-rule links to a remote web service, then unpack its
' replies. Each operation comes as a triplet: a blocking method carrying the SoapDocumentMethod
' attribute, a Begin method that starts the same call without waiting, and an End method that
' collects the outcome. The Begin and End variants find their call settings by the operation name
' string, so they reuse the wire settings of the attributed blocking method. Each reply is an
' object array with the return value first and the ByRef parameters after it, in declaration
' order. Methods with no return value start their ByRef values at index 0.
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
        ''' The attribute sets the SOAPAction header and the request and response wrapper
        ''' namespaces. In wrapped document/literal style each parameter name becomes an XML element
        ''' name, so renaming a parameter here changes what the service receives even though callers
        ''' still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAuditImport(ByVal strAccessCode As String, ByVal strShipment As String, ByVal strItem As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke serializes this array by position against this method's parameter list, so
            ' the order must match the signature exactly. strMessage is also sent in its current
            ' state, because ByRef parameters travel both ways. A SOAP fault from the service
            ' surfaces here as a SoapException, not through strMessage.
            Dim results() As Object = Me.Invoke("ShipmentAuditImport", New Object() {strAccessCode, strShipment, strItem, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 0 holds the DataTable return value, so the only ByRef output sits at index 1.
            ' Assigning it back is what makes the server's message visible to the caller.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is taken ByVal because the output can only be read once the call completes,
        ''' but its value is still sent as a request element. Pass the returned IAsyncResult to
        ''' EndShipmentAuditImport to get the table and the message.
        ''' </summary>
        Public Function BeginShipmentAuditImport(ByVal strAccessCode As String, ByVal strShipment As String, ByVal strItem As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' No attribute is needed on this method, because BeginInvoke finds the call settings
            ' by the name string. That string must stay identical to the blocking method's name,
            ' or the lookup fails.
            Return Me.BeginInvoke("ShipmentAuditImport", New Object() {strAccessCode, strShipment, strItem, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes back the outputs of a call started by BeginShipmentAuditImport. The asyncResult
        ''' must be the one that Begin method returned.
        ''' </summary>
        Public Function EndShipmentAuditImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the reply if it has not arrived yet, and rethrows any fault
            ' raised during the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout matches the blocking call: the table is at 0 and the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Two ByRef parameters make this call return two outputs besides the table: the service
        ''' fills intTotalRecCount, then strMessage. intStartRec, intEndRec, the status filter, both
        ''' filter strings and the sort column and direction are passed through unchecked; none is
        ''' validated or clamped here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SystemLogListByPageView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemLogListByPageView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' intTotalRecCount is sent with whatever value the caller holds, because ByRef
            ' parameters go into the request as well as being read from the reply.
            Dim results() As Object = Me.Invoke("SystemLogListByPageView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' Outputs follow declaration order: intTotalRecCount is declared before strMessage, so
            ' the count is at index 1 and the message at 2. Swapping the two ByRef parameters in
            ' the signature would shift these indexes, and CType would then fail or assign the
            ' wrong value.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The argument list matches the blocking call, with both outputs taken ByVal. They are
        ''' only sent here; EndSystemLogListByPageView returns their filled values.
        ''' </summary>
        Public Function BeginSystemLogListByPageView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SystemLogListByPageView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the reply the same way as SystemLogListByPageView. For example, a result array of
        ''' {table, 250, msg} leaves intTotalRecCount = 250, sets strMessage to msg and returns the
        ''' table.
        ''' </summary>
        Public Function EndSystemLogListByPageView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strStartDate is a String, not a Date, so this proxy does no date formatting or parsing.
        ''' The text goes into the request exactly as the caller built it, alongside strCreatedBy
        ''' and strByPageName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SystemLogListByPageViewDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemLogListByPageViewDetail(ByVal strAccessCode As String, ByVal strCreatedBy As String, ByVal strByPageName As String, ByVal strStartDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The ByRef strMessage is sent along with the inputs and read back from the reply
            ' below.
            Dim results() As Object = Me.Invoke("SystemLogListByPageViewDetail", New Object() {strAccessCode, strCreatedBy, strByPageName, strStartDate, strMessage, strModuleName, strPageName, strUsername})
            ' There is only one output, so the message follows the table at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The message is taken ByVal and only sent. EndSystemLogListByPageViewDetail returns the
        ''' filled value.
        ''' </summary>
        Public Function BeginSystemLogListByPageViewDetail(ByVal strAccessCode As String, ByVal strCreatedBy As String, ByVal strByPageName As String, ByVal strStartDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SystemLogListByPageViewDetail", New Object() {strAccessCode, strCreatedBy, strByPageName, strStartDate, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginSystemLogListByPageViewDetail. Any fault raised
        ''' during the call is rethrown here.
        ''' </summary>
        Public Function EndSystemLogListByPageViewDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A paged grid query shaped like SystemLogListByPageView but with no SystemFilterValues
        ''' argument. The reply again carries the table, then the total count, then the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array omits SystemFilterValues, so filterDynamic directly follows
            ' intStatusFilterID. The order must mirror this method's signature, not the log
            ' query's.
            Dim results() As Object = Me.Invoke("SKURuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total count is at index 1 and the message at 2, matching the declaration order
            ' of the ByRef parameters.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both outputs are taken ByVal and only sent. Use EndSKURuleGridView to read the count and
        ''' the message.
        ''' </summary>
        Public Function BeginSKURuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the table at 0, the count at 1 and the message at 2. Call it with the
        ''' IAsyncResult from BeginSKURuleGridView.
        ''' </summary>
        Public Function EndSKURuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Here the caller details come in the order strModuleName, strUsername, strPageName,
        ''' unlike ShipmentAuditImport and the log queries, where the page name comes before the
        ''' user name. All three are Strings, so passing them in the wrong order compiles and
        ''' silently sends swapped values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURuleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURuleDetail(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' lngSKURuleID is a Long, so it is serialized as a 64-bit integer element.
            Dim results() As Object = Me.Invoke("SKURuleDetail", New Object() {strAccessCode, lngSKURuleID, strMessage, strModuleName, strUsername, strPageName})
            ' The single ByRef output follows the table at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Keeps the same caller-detail order as SKURuleDetail. strMessage is sent but cannot come
        ''' back through this method.
        ''' </summary>
        Public Function BeginSKURuleDetail(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURuleDetail", New Object() {strAccessCode, lngSKURuleID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same layout as SKURuleDetail: the table at 0 and the message at 1.
        ''' </summary>
        Public Function EndSKURuleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' SKURuleSave is a Sub, so the reply has no return value and the message is its only
        ''' element. lngSKURuleID, strDescription and strSKURule are sent as given; this proxy does
        ''' not itself choose between creating and updating a rule.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURuleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURuleSave(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal strDescription As String, ByVal strSKURule As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            Dim results() As Object = Me.Invoke("SKURuleSave", New Object() {strAccessCode, lngSKURuleID, strDescription, strSKURule, strMessage, strModuleName, strUsername, strPageName})
            ' The index is 0, not 1, because with no return value the ByRef output moves to the
            ' front of the result array.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns an IAsyncResult even though the blocking call is a Sub. Only EndSKURuleSave
        ''' gives access to the message.
        ''' </summary>
        Public Function BeginSKURuleSave(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal strDescription As String, ByVal strSKURule As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURuleSave", New Object() {strAccessCode, lngSKURuleID, strDescription, strSKURule, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 0, matching the blocking Sub's layout.
        ''' </summary>
        Public Sub EndSKURuleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends only the rule ID and the caller details. The outcome text comes back through
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURuleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURuleDelete(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            Dim results() As Object = Me.Invoke("SKURuleDelete", New Object() {strAccessCode, lngSKURuleID, strMessage, strModuleName, strUsername, strPageName})
            ' As with every Sub here, the only output is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The message is sent ByVal. Pair this call with EndSKURuleDelete to read the outcome.
        ''' </summary>
        Public Function BeginSKURuleDelete(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURuleDelete", New Object() {strAccessCode, lngSKURuleID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any SOAP fault from the delete is rethrown by EndInvoke here, not reported through
        ''' strMessage.
        ''' </summary>
        Public Sub EndSKURuleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' No filter or paging arguments: apart from the caller details, only the access code is
        ''' sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURulesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURulesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKURulesList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName})
            ' The message is at 1, after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same arguments as SKURulesList, with strMessage only sent.
        ''' </summary>
        Public Function BeginSKURulesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURulesList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table at 0 and the message at 1.
        ''' </summary>
        Public Function EndSKURulesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Everything the other calls pass separately travels inside objSystemAuditModel. It is
        ''' sent to the service and, on return, replaced by the instance deserialized from the
        ''' reply. Other references to the old object therefore do not see the server's changes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURulesList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURulesList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The model is the only argument, so the array has a single element.
            Dim results() As Object = Me.Invoke("SKURulesList_WithLog", New Object() {objSystemAuditModel})
            ' The table is at 0 and the updated audit model at 1. The assignment overwrites the
            ' caller's variable because the parameter is ByRef.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The model is passed ByVal here. The updated copy is only available from
        ''' EndSKURulesList_WithLog.
        ''' </summary>
        Public Function BeginSKURulesList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURulesList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gives back both the table and the deserialized audit model. The model at index 1
        ''' replaces the caller's reference.
        ''' </summary>
        Public Function EndSKURulesList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Filters by intContractRuleCategoryID, an Integer, whereas the SKU rule IDs in this class
        ''' are Long. The caller-detail order is module, user name, page name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRulesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRulesList(ByVal strAccessCode As String, ByVal intContractRuleCategoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ContractRulesList", New Object() {strAccessCode, intContractRuleCategoryID, strMessage, strModuleName, strUsername, strPageName})
            ' The message is at 1, after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Keeps the same parameter order as ContractRulesList, with strMessage only sent.
        ''' </summary>
        Public Function BeginContractRulesList(ByVal strAccessCode As String, ByVal intContractRuleCategoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractRulesList", New Object() {strAccessCode, intContractRuleCategoryID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same layout as ContractRulesList.
        ''' </summary>
        Public Function EndContractRulesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no filter at all, only the access code and the caller details.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRuleCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRuleCategoryList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ContractRuleCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName})
            ' The message is at 1, after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is sent ByVal. Read the reply through EndContractRuleCategoryList.
        ''' </summary>
        Public Function BeginContractRuleCategoryList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractRuleCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table and sets the message from index 1.
        ''' </summary>
        Public Function EndContractRuleCategoryList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Links a SKU to a SKU rule. Both IDs are Long and strBarcode is sent alongside them. This
        ''' proxy does not decide which identifier the service relies on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsSKURuleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUsSKURuleSave(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal lngSKUID As Long, ByVal strBarcode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            Dim results() As Object = Me.Invoke("SKUsSKURuleSave", New Object() {strAccessCode, lngSKURuleID, lngSKUID, strBarcode, strMessage, strModuleName, strUsername, strPageName})
            ' As a Sub, the only output, the message, is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same argument order as SKUsSKURuleSave. The message travels only one way here.
        ''' </summary>
        Public Function BeginSKUsSKURuleSave(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal lngSKUID As Long, ByVal strBarcode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsSKURuleSave", New Object() {strAccessCode, lngSKURuleID, lngSKUID, strBarcode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Retrieves the message at index 0 once the save has finished.
        ''' </summary>
        Public Sub EndSKUsSKURuleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Performs the same link operation as SKUsSKURuleSave. The access code, message and caller
        ''' details are dropped from the signature and carried inside objSystemAuditModel instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsSKURuleSave_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUsSKURuleSave_WithLog(ByVal lngSKURuleID As Long, ByVal lngSKUID As Long, ByVal strBarcode As String, ByRef objSystemAuditModel As SystemAuditModel)
            ' The IDs and the barcode come first and the model last, so the array must keep that
            ' order to match the signature.
            Dim results() As Object = Me.Invoke("SKUsSKURuleSave_WithLog", New Object() {lngSKURuleID, lngSKUID, strBarcode, objSystemAuditModel})
            ' Being a Sub, the updated audit model is at index 0 rather than 1.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The model is passed ByVal. The updated copy arrives only through
        ''' EndSKUsSKURuleSave_WithLog.
        ''' </summary>
        Public Function BeginSKUsSKURuleSave_WithLog(ByVal lngSKURuleID As Long, ByVal lngSKUID As Long, ByVal strBarcode As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsSKURuleSave_WithLog", New Object() {lngSKURuleID, lngSKUID, strBarcode, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's model reference with the deserialized reply at index 0.
        ''' </summary>
        Public Sub EndSKUsSKURuleSave_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Deletes a link by intID, an Integer, while saving a link takes Long IDs. The value is
        ''' serialized as a 32-bit int element, so IDs beyond Integer range cannot be passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsSKURuleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUsSKURuleDelete(ByVal strAccessCode As String, ByVal intID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            Dim results() As Object = Me.Invoke("SKUsSKURuleDelete", New Object() {strAccessCode, intID, strMessage, strModuleName, strUsername, strPageName})
            ' The message is at index 0 because there is no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same arguments as SKUsSKURuleDelete, with the message only sent.
        ''' </summary>
        Public Function BeginSKUsSKURuleDelete(ByVal strAccessCode As String, ByVal intID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsSKURuleDelete", New Object() {strAccessCode, intID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the outcome message at index 0.
        ''' </summary>
        Public Sub EndSKUsSKURuleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The audit-model form of SKUsSKURuleDelete: the Integer link ID plus the model, with no
        ''' separate access code or caller details.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsSKURuleDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUsSKURuleDelete_WithLog(ByVal intID As Integer, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.Invoke("SKUsSKURuleDelete_WithLog", New Object() {intID, objSystemAuditModel})
            ' The updated model is at index 0 and overwrites the caller's reference.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The model is sent ByVal. Collect the updated copy through EndSKUsSKURuleDelete_WithLog.
        ''' </summary>
        Public Function BeginSKUsSKURuleDelete_WithLog(ByVal intID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsSKURuleDelete_WithLog", New Object() {intID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginSKUsSKURuleDelete_WithLog. It reads the model at
        ''' index 0, the same layout as the blocking Sub.
        ''' </summary>
        Public Sub EndSKUsSKURuleDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
    End Class
        
End Namespace

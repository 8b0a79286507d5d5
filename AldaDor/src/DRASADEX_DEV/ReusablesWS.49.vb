' Client proxy for a SOAP web service covering SKU rules, SKU-to-rule links, contract rules and
' categories, an integration grid, and job lookups and saves. Each operation is exposed three
' ways: a synchronous method that blocks inside Invoke, and a Begin/End pair where Begin starts
' the request and End, given the IAsyncResult that Begin returned, collects the same outputs.
' Replies come back as an object array: for functions, slot 0 holds the return value, followed by
' the ByRef values in parameter order; for Subs, slot 0 is the first ByRef value. The _WithLog
' variants drop the access code, module, user and page strings and instead send one
' SystemAuditModel, which also comes back in the reply. Option Strict Off lets the CType casts and
' the object-array packing compile without explicit conversions.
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
        ''' The SOAP action and the request and response namespaces here must match what the service
        ''' publishes, or it will reject or misroute the call. With wrapped literal style, each
        ''' argument becomes a child element named after its parameter. Renaming a parameter in this
        ''' signature therefore changes the XML sent, even though callers compile unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURuleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURuleDetail(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' Invoke serializes the array positionally against this method's signature, so the
            ' array order must match the parameter list exactly. The ByRef strMessage is sent as
            ' an input too, carrying whatever value the caller passed in.
            Dim results() As Object = Me.Invoke("SKURuleDetail", New Object() {strAccessCode, lngSKURuleID, strMessage, strModuleName, strUsername, strPageName})
            ' For this function, slot 0 is the DataTable return value and slot 1 is the only ByRef
            ' output. Reading the slots in the wrong order would cast the table to String.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here because no output can exist yet; the reply's message is only
        ''' available from EndSKURuleDetail. The callback runs when the response arrives, and
        ''' asyncState is handed back through the IAsyncResult so the callback can tell requests
        ''' apart.
        ''' </summary>
        Public Function BeginSKURuleDetail(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURuleDetail", New Object() {strAccessCode, lngSKURuleID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndSKURuleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits if the request has not finished. Any fault from the call, such as a
            ' SOAP fault or a transport error, surfaces here rather than in Begin, so error
            ' handling belongs around the End call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout matches the synchronous SKURuleDetail: table in slot 0, message in
            ' slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURuleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURuleSave(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal strDescription As String, ByVal strSKURule As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' The rule ID, description and rule text are sent along with the caller's current
            ' strMessage and the module, user and page strings, in this exact order.
            Dim results() As Object = Me.Invoke("SKURuleSave", New Object() {strAccessCode, lngSKURuleID, strDescription, strSKURule, strMessage, strModuleName, strUsername, strPageName})
            ' SKURuleSave is a Sub with no return value, so the ByRef message moves up to slot 0
            ' rather than slot 1 as in the functions.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Mirrors SKURuleSave's argument order, but with strMessage passed by value; the updated
        ''' message is read through EndSKURuleSave.
        ''' </summary>
        Public Function BeginSKURuleSave(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal strDescription As String, ByVal strSKURule As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURuleSave", New Object() {strAccessCode, lngSKURuleID, strDescription, strSKURule, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Sub EndSKURuleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the synchronous Sub, slot 0 is the message because there is no return value
            ' ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURuleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURuleDelete(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' Only the rule ID identifies what to delete; the remaining strings are the same
            ' access, module, user and page context sent by the other SKU rule calls.
            Dim results() As Object = Me.Invoke("SKURuleDelete", New Object() {strAccessCode, lngSKURuleID, strMessage, strModuleName, strUsername, strPageName})
            ' The message is the only output, so it sits in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginSKURuleDelete(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURuleDelete", New Object() {strAccessCode, lngSKURuleID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Sub EndSKURuleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Faults raised by the delete surface from EndInvoke above, before this cast runs.
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURulesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURulesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' Takes no ID, so the array holds five values, with the message second, right after
            ' the access code.
            Dim results() As Object = Me.Invoke("SKURulesList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName})
            ' Slot 0 is the list table and slot 1 the message, matching the other list functions.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKURulesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURulesList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndSKURulesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURulesList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURulesList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The audit model is the only argument and also the only ByRef output. It is sent,
            ' then replaced by the instance deserialized from the reply, so any other reference to
            ' the object the caller passed in does not see the server's changes.
            Dim results() As Object = Me.Invoke("SKURulesList_WithLog", New Object() {objSystemAuditModel})
            ' Slot 1 holds the returned audit model, and slot 0 the table.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The model is passed ByVal because the updated copy only arrives through
        ''' EndSKURulesList_WithLog.
        ''' </summary>
        Public Function BeginSKURulesList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURulesList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        Public Function EndSKURulesList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the synchronous variant: table in slot 0, audit model in slot 1.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRulesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRulesList(ByVal strAccessCode As String, ByVal intContractRuleCategoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' The category ID is an Integer, while the SKU methods use Long IDs. Each type must
            ' match the service's schema for that element, or the request will not deserialize on
            ' the server.
            Dim results() As Object = Me.Invoke("ContractRulesList", New Object() {strAccessCode, intContractRuleCategoryID, strMessage, strModuleName, strUsername, strPageName})
            ' The filtered rule table is in slot 0 and the message in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginContractRulesList(ByVal strAccessCode As String, ByVal intContractRuleCategoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractRulesList", New Object() {strAccessCode, intContractRuleCategoryID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndContractRulesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRuleCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRuleCategoryList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' Same five-value shape as SKURulesList: access code, message, module, user name, page
            ' name.
            Dim results() As Object = Me.Invoke("ContractRuleCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginContractRuleCategoryList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractRuleCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndContractRuleCategoryList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsSKURuleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUsSKURuleSave(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal lngSKUID As Long, ByVal strBarcode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' Sends both the rule ID and the SKU ID as Long values, plus a barcode string; the
            ' message follows in fifth position.
            Dim results() As Object = Me.Invoke("SKUsSKURuleSave", New Object() {strAccessCode, lngSKURuleID, lngSKUID, strBarcode, strMessage, strModuleName, strUsername, strPageName})
            ' A Sub, so the message is in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginSKUsSKURuleSave(ByVal strAccessCode As String, ByVal lngSKURuleID As Long, ByVal lngSKUID As Long, ByVal strBarcode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsSKURuleSave", New Object() {strAccessCode, lngSKURuleID, lngSKUID, strBarcode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Sub EndSKUsSKURuleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsSKURuleSave_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUsSKURuleSave_WithLog(ByVal lngSKURuleID As Long, ByVal lngSKUID As Long, ByVal strBarcode As String, ByRef objSystemAuditModel As SystemAuditModel)
            ' Has no access-code, module, user or page arguments. The audit model is the last
            ' element of the array and the only ByRef value.
            Dim results() As Object = Me.Invoke("SKUsSKURuleSave_WithLog", New Object() {lngSKURuleID, lngSKUID, strBarcode, objSystemAuditModel})
            ' With no return value, the returned audit model occupies slot 0 and replaces the
            ' caller's reference.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        Public Function BeginSKUsSKURuleSave_WithLog(ByVal lngSKURuleID As Long, ByVal lngSKUID As Long, ByVal strBarcode As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The model is passed ByVal here; read the updated model from
            ' EndSKUsSKURuleSave_WithLog.
            Return Me.BeginInvoke("SKUsSKURuleSave_WithLog", New Object() {lngSKURuleID, lngSKUID, strBarcode, objSystemAuditModel}, callback, asyncState)
        End Function
        
        Public Sub EndSKUsSKURuleSave_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsSKURuleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUsSKURuleDelete(ByVal strAccessCode As String, ByVal intID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' Deletes by an Integer intID, not by the Long rule and SKU IDs that SKUsSKURuleSave
            ' takes.
            Dim results() As Object = Me.Invoke("SKUsSKURuleDelete", New Object() {strAccessCode, intID, strMessage, strModuleName, strUsername, strPageName})
            ' The message is the sole output and sits in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginSKUsSKURuleDelete(ByVal strAccessCode As String, ByVal intID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsSKURuleDelete", New Object() {strAccessCode, intID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Sub EndSKUsSKURuleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsSKURuleDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUsSKURuleDelete_WithLog(ByVal intID As Integer, ByRef objSystemAuditModel As SystemAuditModel)
            ' The array has two elements: the ID first, then the audit model.
            Dim results() As Object = Me.Invoke("SKUsSKURuleDelete_WithLog", New Object() {intID, objSystemAuditModel})
            ' The returned audit model is in slot 0, since this is a Sub.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        Public Function BeginSKUsSKURuleDelete_WithLog(ByVal intID As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsSKURuleDelete_WithLog", New Object() {intID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        Public Sub EndSKUsSKURuleDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IntegrationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IntegrationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends a record range (intStartRec to intEndRec), a status filter, a free-form filter
            ' string, and a sort column and direction. Unlike the SKU calls, the trailing context
            ' is ordered module, page, then user. Two ByRef values are sent in and also returned.
            Dim results() As Object = Me.Invoke("IntegrationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Three slots come back: the table in slot 0, then the ByRef outputs in parameter
            ' order. intTotalRecCount is in slot 1 and strMessage in slot 2. Swapping these
            ' indices would try to convert the message string to an Integer.
            intTotalRecCount = CType(results(1),Integer)
            ' Because intTotalRecCount comes before strMessage in the parameter list, the message
            ' lands in slot 2, not slot 1 as in the other functions.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both intTotalRecCount and strMessage are sent ByVal here; their returned values are read
        ''' only through EndIntegrationGridView.
        ''' </summary>
        Public Function BeginIntegrationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("IntegrationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndIntegrationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same three-slot layout as the synchronous call: table, total count, message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JobFrequencies", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JobFrequencies(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Like IntegrationGridView, this sends the page name before the user name, the
            ' opposite of the SKU rule methods. Both are strings, so swapping them would compile
            ' but send each value under the other's element.
            Dim results() As Object = Me.Invoke("JobFrequencies", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The lookup table is in slot 0 and the message in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginJobFrequencies(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("JobFrequencies", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndJobFrequencies(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JobConnectionTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JobConnectionTypes(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same argument order as JobFrequencies: access code, message, module, page, user.
            Dim results() As Object = Me.Invoke("JobConnectionTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The table is in slot 0 and the message in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginJobConnectionTypes(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("JobConnectionTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndJobConnectionTypes(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JobsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub JobsSave(ByVal strAccessCode As String, ByVal strJobName As String, ByVal intJobFrequencyID As Integer, ByVal intJobStatus As Integer, ByVal intJobConnectiontypeID As Integer, ByVal strJobTime As String, ByVal bolRunOnMon As Boolean, ByVal bolRunOnTue As Boolean, ByVal bolRunOnWed As Boolean, ByVal bolRunOnThu As Boolean, ByVal bolRunOnFri As Boolean, ByVal bolRunOnSat As Boolean, ByVal bolRunOnSun As Boolean, ByVal intMonthDay As Integer, ByVal strFTPUserName As String, ByVal strPassword As String, ByVal strProtocol As String, ByVal strPort As String, ByVal strHostName As String, ByVal bolVPN As Boolean, ByVal strSourceFolder As String, ByVal strDestinationFolder As String, ByVal strFileName As String, ByVal strFileFormat As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends 28 positional values, in order: job identity and IDs, the run time, seven
            ' weekday flags from Monday to Sunday, the day of the month, connection details, the
            ' VPN flag, folders, file name and format, the message, then module, page and user.
            ' Many neighbours share a type, such as the weekday Booleans or the source and
            ' destination folders. Swapping two of them in the array or at a call site still
            ' compiles but saves the wrong job settings.
            Dim results() As Object = Me.Invoke("JobsSave", New Object() {strAccessCode, strJobName, intJobFrequencyID, intJobStatus, intJobConnectiontypeID, strJobTime, bolRunOnMon, bolRunOnTue, bolRunOnWed, bolRunOnThu, bolRunOnFri, bolRunOnSat, bolRunOnSun, intMonthDay, strFTPUserName, strPassword, strProtocol, strPort, strHostName, bolVPN, strSourceFolder, strDestinationFolder, strFileName, strFileFormat, strMessage, strModuleName, strPageName, strUserName})
            ' JobsSave returns nothing, so slot 0 is the ByRef message.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginJobsSave(ByVal strAccessCode As String, ByVal strJobName As String, ByVal intJobFrequencyID As Integer, ByVal intJobStatus As Integer, ByVal intJobConnectiontypeID As Integer, ByVal strJobTime As String, ByVal bolRunOnMon As Boolean, ByVal bolRunOnTue As Boolean, ByVal bolRunOnWed As Boolean, ByVal bolRunOnThu As Boolean, ByVal bolRunOnFri As Boolean, ByVal bolRunOnSat As Boolean, ByVal bolRunOnSun As Boolean, ByVal intMonthDay As Integer, ByVal strFTPUserName As String, ByVal strPassword As String, ByVal strProtocol As String, ByVal strPort As String, ByVal strHostName As String, ByVal bolVPN As Boolean, ByVal strSourceFolder As String, ByVal strDestinationFolder As String, ByVal strFileName As String, ByVal strFileFormat As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must list the same 28 values in the same order as JobsSave. Here strMessage is
            ' ByVal, and its returned value comes from EndJobsSave.
            Return Me.BeginInvoke("JobsSave", New Object() {strAccessCode, strJobName, intJobFrequencyID, intJobStatus, intJobConnectiontypeID, strJobTime, bolRunOnMon, bolRunOnTue, bolRunOnWed, bolRunOnThu, bolRunOnFri, bolRunOnSat, bolRunOnSun, intMonthDay, strFTPUserName, strPassword, strProtocol, strPort, strHostName, bolVPN, strSourceFolder, strDestinationFolder, strFileName, strFileFormat, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndJobsSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Slot 0 is the message, as in the synchronous JobsSave; faults from the save surface
            ' from EndInvoke on the line above.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
    End Class
    
End Namespace
